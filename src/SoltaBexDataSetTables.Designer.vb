Option Strict Off
Option Explicit On

Partial Public Class SoltaBexDataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SoltaBexDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SoltaBexDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCOACH = New COACHDataTable()
        MyBase.Tables.Add(Me.tableCOACH)
        Me.tableEVENT = New EVENTDataTable()
        MyBase.Tables.Add(Me.tableEVENT)
        Me.tableGYMNAST = New GYMNASTDataTable()
        MyBase.Tables.Add(Me.tableGYMNAST)
        Me.tableGYMNAST_LEVEL = New GYMNAST_LEVELDataTable()
        MyBase.Tables.Add(Me.tableGYMNAST_LEVEL)
        Me.tableHOUSEHOLD = New HOUSEHOLDDataTable()
        MyBase.Tables.Add(Me.tableHOUSEHOLD)
        Me.tableLEVEL = New LEVELDataTable()
        MyBase.Tables.Add(Me.tableLEVEL)
        Me.tableLEVEL_COACH = New LEVEL_COACHDataTable()
        MyBase.Tables.Add(Me.tableLEVEL_COACH)
        Me.tablePREV_EXPERIENCE = New PREV_EXPERIENCEDataTable()
        MyBase.Tables.Add(Me.tablePREV_EXPERIENCE)
        Me.tableSCORE = New SCOREDataTable()
        MyBase.Tables.Add(Me.tableSCORE)
        Me.tableGymnastAverages = New GymnastAveragesDataTable()
        MyBase.Tables.Add(Me.tableGymnastAverages)
        Me.tableSortedLevel = New SortedLevelDataTable()
        MyBase.Tables.Add(Me.tableSortedLevel)
        Me.tableSortedGymnastName = New SortedGymnastNameDataTable()
        MyBase.Tables.Add(Me.tableSortedGymnastName)
        Me.tableSearchResults = New SearchResultsDataTable()
        MyBase.Tables.Add(Me.tableSearchResults)
        Me.relationfk_HouseholdID = New Global.System.Data.DataRelation("fk_HouseholdID", New Global.System.Data.DataColumn() {Me.tableHOUSEHOLD.Household_IDColumn}, New Global.System.Data.DataColumn() {Me.tableGYMNAST.Household_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_HouseholdID)
        Me.relationfk_GymnastID_GymnastLevel = New Global.System.Data.DataRelation("fk_GymnastID_GymnastLevel", New Global.System.Data.DataColumn() {Me.tableGYMNAST.Gymnast_IDColumn}, New Global.System.Data.DataColumn() {Me.tableGYMNAST_LEVEL.Gymnast_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_GymnastID_GymnastLevel)
        Me.relationfk_LevelID = New Global.System.Data.DataRelation("fk_LevelID", New Global.System.Data.DataColumn() {Me.tableLEVEL.Level_IDColumn}, New Global.System.Data.DataColumn() {Me.tableGYMNAST_LEVEL.Level_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_LevelID)
        Me.relationfk_CoachID = New Global.System.Data.DataRelation("fk_CoachID", New Global.System.Data.DataColumn() {Me.tableCOACH.Coach_IDColumn}, New Global.System.Data.DataColumn() {Me.tableLEVEL_COACH.Coach_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_CoachID)
        Me.relationfk_LevelID_LevelCoach = New Global.System.Data.DataRelation("fk_LevelID_LevelCoach", New Global.System.Data.DataColumn() {Me.tableLEVEL.Level_IDColumn}, New Global.System.Data.DataColumn() {Me.tableLEVEL_COACH.Level_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_LevelID_LevelCoach)
        Me.relationfk_GymnastID = New Global.System.Data.DataRelation("fk_GymnastID", New Global.System.Data.DataColumn() {Me.tableGYMNAST.Gymnast_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePREV_EXPERIENCE.Gymnast_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_GymnastID)
        Me.relationfk_EventID = New Global.System.Data.DataRelation("fk_EventID", New Global.System.Data.DataColumn() {Me.tableEVENT.Event_IDColumn}, New Global.System.Data.DataColumn() {Me.tableSCORE.Event_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_EventID)
        Me.relationfk_GymnastID_Score = New Global.System.Data.DataRelation("fk_GymnastID_Score", New Global.System.Data.DataColumn() {Me.tableGYMNAST.Gymnast_IDColumn}, New Global.System.Data.DataColumn() {Me.tableSCORE.Gymnast_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_GymnastID_Score)
        Me.relationfk_LevelID1 = New Global.System.Data.DataRelation("fk_LevelID1", New Global.System.Data.DataColumn() {Me.tableSortedLevel.Level_IDColumn}, New Global.System.Data.DataColumn() {Me.tableGYMNAST_LEVEL.Level_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_LevelID1)
        Me.relationfk_LevelID_LevelCoach1 = New Global.System.Data.DataRelation("fk_LevelID_LevelCoach1", New Global.System.Data.DataColumn() {Me.tableSortedLevel.Level_IDColumn}, New Global.System.Data.DataColumn() {Me.tableLEVEL_COACH.Level_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_LevelID_LevelCoach1)
        Me.relationfk_GymnastID_GymnastLevel1 = New Global.System.Data.DataRelation("fk_GymnastID_GymnastLevel1", New Global.System.Data.DataColumn() {Me.tableSortedGymnastName.Gymnast_IDColumn}, New Global.System.Data.DataColumn() {Me.tableGYMNAST_LEVEL.Gymnast_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_GymnastID_GymnastLevel1)
        Me.relationfk_GymnastID1 = New Global.System.Data.DataRelation("fk_GymnastID1", New Global.System.Data.DataColumn() {Me.tableSortedGymnastName.Gymnast_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePREV_EXPERIENCE.Gymnast_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_GymnastID1)
        Me.relationfk_GymnastID_Score1 = New Global.System.Data.DataRelation("fk_GymnastID_Score1", New Global.System.Data.DataColumn() {Me.tableSortedGymnastName.Gymnast_IDColumn}, New Global.System.Data.DataColumn() {Me.tableSCORE.Gymnast_IDColumn}, false)
        Me.Relations.Add(Me.relationfk_GymnastID_Score1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitExpressions()
        Me.GYMNAST.Gymnast_FullNameColumn.Expression = "Gymnast_FName + ' ' + Gymnast_LName"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class COACHDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnCoach_ID As Global.System.Data.DataColumn
        
        Private columnCoach_FName As Global.System.Data.DataColumn
        
        Private columnCoach_LName As Global.System.Data.DataColumn
        
        Private columnCoach_DoB As Global.System.Data.DataColumn
        
        Private columnCoach_Phone As Global.System.Data.DataColumn
        
        Private columnCoach_Email As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "COACH"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Coach_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoach_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCoach_ID = MyBase.Columns("Coach_ID")
            Me.columnCoach_FName = MyBase.Columns("Coach_FName")
            Me.columnCoach_LName = MyBase.Columns("Coach_LName")
            Me.columnCoach_DoB = MyBase.Columns("Coach_DoB")
            Me.columnCoach_Phone = MyBase.Columns("Coach_Phone")
            Me.columnCoach_Email = MyBase.Columns("Coach_Email")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCoach_ID = New Global.System.Data.DataColumn("Coach_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoach_ID)
            Me.columnCoach_FName = New Global.System.Data.DataColumn("Coach_FName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoach_FName)
            Me.columnCoach_LName = New Global.System.Data.DataColumn("Coach_LName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoach_LName)
            Me.columnCoach_DoB = New Global.System.Data.DataColumn("Coach_DoB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoach_DoB)
            Me.columnCoach_Phone = New Global.System.Data.DataColumn("Coach_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoach_Phone)
            Me.columnCoach_Email = New Global.System.Data.DataColumn("Coach_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoach_Email)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCoach_ID}, true))
            Me.columnCoach_ID.AutoIncrement = true
            Me.columnCoach_ID.AutoIncrementSeed = -1
            Me.columnCoach_ID.AutoIncrementStep = -1
            Me.columnCoach_ID.AllowDBNull = false
            Me.columnCoach_ID.ReadOnly = true
            Me.columnCoach_ID.Unique = true
            Me.columnCoach_FName.AllowDBNull = false
            Me.columnCoach_LName.AllowDBNull = false
            Me.columnCoach_DoB.AllowDBNull = false
            Me.columnCoach_Phone.AllowDBNull = false
            Me.columnCoach_Email.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class EVENTDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnEvent_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EVENT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Event_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEvent_ID = MyBase.Columns("Event_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEvent_ID = New Global.System.Data.DataColumn("Event_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEvent_ID}, true))
            Me.columnEvent_ID.AllowDBNull = false
            Me.columnEvent_ID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class GYMNASTDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGymnast_ID As Global.System.Data.DataColumn
        
        Private columnHousehold_ID As Global.System.Data.DataColumn
        
        Private columnGymnast_FName As Global.System.Data.DataColumn
        
        Private columnGymnast_LName As Global.System.Data.DataColumn
        
        Private columnGymnast_DoB As Global.System.Data.DataColumn
        
        Private columnGymnast_FullName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GYMNAST"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Gymnast_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGymnast_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Household_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousehold_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Gymnast_FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGymnast_FullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGymnast_ID = MyBase.Columns("Gymnast_ID")
            Me.columnHousehold_ID = MyBase.Columns("Household_ID")
            Me.columnGymnast_FName = MyBase.Columns("Gymnast_FName")
            Me.columnGymnast_LName = MyBase.Columns("Gymnast_LName")
            Me.columnGymnast_DoB = MyBase.Columns("Gymnast_DoB")
            Me.columnGymnast_FullName = MyBase.Columns("Gymnast_FullName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGymnast_ID = New Global.System.Data.DataColumn("Gymnast_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_ID)
            Me.columnHousehold_ID = New Global.System.Data.DataColumn("Household_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousehold_ID)
            Me.columnGymnast_FName = New Global.System.Data.DataColumn("Gymnast_FName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_FName)
            Me.columnGymnast_LName = New Global.System.Data.DataColumn("Gymnast_LName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_LName)
            Me.columnGymnast_DoB = New Global.System.Data.DataColumn("Gymnast_DoB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_DoB)
            Me.columnGymnast_FullName = New Global.System.Data.DataColumn("Gymnast_FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_FullName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGymnast_ID}, true))
            Me.columnGymnast_ID.AllowDBNull = false
            Me.columnGymnast_ID.Unique = true
            Me.columnGymnast_FName.AllowDBNull = false
            Me.columnGymnast_LName.AllowDBNull = false
            Me.columnGymnast_FullName.ReadOnly = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class GYMNAST_LEVELDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGymnast_ID As Global.System.Data.DataColumn
        
        Private columnLevel_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GYMNAST_LEVEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Gymnast_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGymnast_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Level_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevel_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGymnast_ID = MyBase.Columns("Gymnast_ID")
            Me.columnLevel_ID = MyBase.Columns("Level_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGymnast_ID = New Global.System.Data.DataColumn("Gymnast_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_ID)
            Me.columnLevel_ID = New Global.System.Data.DataColumn("Level_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGymnast_ID, Me.columnLevel_ID}, true))
            Me.columnGymnast_ID.AllowDBNull = false
            Me.columnLevel_ID.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class HOUSEHOLDDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnHousehold_ID As Global.System.Data.DataColumn
        
        Private columnHousehold_LName As Global.System.Data.DataColumn
        
        Private columnHousehold_Email As Global.System.Data.DataColumn
        
        Private columnHousehold_Phone As Global.System.Data.DataColumn
        
        Private columnHousehold_Primary_Contact As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HOUSEHOLD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Household_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHousehold_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHousehold_ID = MyBase.Columns("Household_ID")
            Me.columnHousehold_LName = MyBase.Columns("Household_LName")
            Me.columnHousehold_Email = MyBase.Columns("Household_Email")
            Me.columnHousehold_Phone = MyBase.Columns("Household_Phone")
            Me.columnHousehold_Primary_Contact = MyBase.Columns("Household_Primary_Contact")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHousehold_ID = New Global.System.Data.DataColumn("Household_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousehold_ID)
            Me.columnHousehold_LName = New Global.System.Data.DataColumn("Household_LName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousehold_LName)
            Me.columnHousehold_Email = New Global.System.Data.DataColumn("Household_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousehold_Email)
            Me.columnHousehold_Phone = New Global.System.Data.DataColumn("Household_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousehold_Phone)
            Me.columnHousehold_Primary_Contact = New Global.System.Data.DataColumn("Household_Primary_Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousehold_Primary_Contact)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHousehold_ID}, true))
            Me.columnHousehold_ID.AllowDBNull = false
            Me.columnHousehold_ID.Unique = true
            Me.columnHousehold_LName.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class LEVELDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnLevel_ID As Global.System.Data.DataColumn
        
        Private columnLevel_Number As Global.System.Data.DataColumn
        
        Private columnLevel_Requirements As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LEVEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Level_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevel_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLevel_ID = MyBase.Columns("Level_ID")
            Me.columnLevel_Number = MyBase.Columns("Level_Number")
            Me.columnLevel_Requirements = MyBase.Columns("Level_Requirements")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLevel_ID = New Global.System.Data.DataColumn("Level_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_ID)
            Me.columnLevel_Number = New Global.System.Data.DataColumn("Level_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_Number)
            Me.columnLevel_Requirements = New Global.System.Data.DataColumn("Level_Requirements", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_Requirements)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLevel_ID}, true))
            Me.columnLevel_ID.AllowDBNull = false
            Me.columnLevel_ID.Unique = true
            Me.columnLevel_Number.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class LEVEL_COACHDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnCoach_ID As Global.System.Data.DataColumn
        
        Private columnLevel_ID As Global.System.Data.DataColumn
        
        Private columnStart_Date As Global.System.Data.DataColumn
        
        Private columnLevel_Assigned As Global.System.Data.DataColumn
        
        Private columnCoach_Duties As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LEVEL_COACH"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Coach_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoach_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Level_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevel_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCoach_ID = MyBase.Columns("Coach_ID")
            Me.columnLevel_ID = MyBase.Columns("Level_ID")
            Me.columnStart_Date = MyBase.Columns("Start_Date")
            Me.columnLevel_Assigned = MyBase.Columns("Level_Assigned")
            Me.columnCoach_Duties = MyBase.Columns("Coach_Duties")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCoach_ID = New Global.System.Data.DataColumn("Coach_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoach_ID)
            Me.columnLevel_ID = New Global.System.Data.DataColumn("Level_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_ID)
            Me.columnStart_Date = New Global.System.Data.DataColumn("Start_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart_Date)
            Me.columnLevel_Assigned = New Global.System.Data.DataColumn("Level_Assigned", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_Assigned)
            Me.columnCoach_Duties = New Global.System.Data.DataColumn("Coach_Duties", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoach_Duties)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCoach_ID, Me.columnLevel_ID, Me.columnStart_Date}, true))
            Me.columnCoach_ID.AllowDBNull = false
            Me.columnLevel_ID.AllowDBNull = false
            Me.columnStart_Date.AllowDBNull = false
            Me.columnCoach_Duties.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class PREV_EXPERIENCEDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnPrevExp_ID As Global.System.Data.DataColumn
        
        Private columnGymnast_ID As Global.System.Data.DataColumn
        
        Private columnGym_Name As Global.System.Data.DataColumn
        
        Private columnGym_City As Global.System.Data.DataColumn
        
        Private columnGym_State As Global.System.Data.DataColumn
        
        Private columnGymnast_Start_Date As Global.System.Data.DataColumn
        
        Private columnGymnast_End_Date As Global.System.Data.DataColumn
        
        Private columnGymnast_Level_Reached As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PREV_EXPERIENCE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Gymnast_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGymnast_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPrevExp_ID = MyBase.Columns("PrevExp_ID")
            Me.columnGymnast_ID = MyBase.Columns("Gymnast_ID")
            Me.columnGym_Name = MyBase.Columns("Gym_Name")
            Me.columnGym_City = MyBase.Columns("Gym_City")
            Me.columnGym_State = MyBase.Columns("Gym_State")
            Me.columnGymnast_Start_Date = MyBase.Columns("Gymnast_Start_Date")
            Me.columnGymnast_End_Date = MyBase.Columns("Gymnast_End_Date")
            Me.columnGymnast_Level_Reached = MyBase.Columns("Gymnast_Level_Reached")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPrevExp_ID = New Global.System.Data.DataColumn("PrevExp_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrevExp_ID)
            Me.columnGymnast_ID = New Global.System.Data.DataColumn("Gymnast_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_ID)
            Me.columnGym_Name = New Global.System.Data.DataColumn("Gym_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGym_Name)
            Me.columnGym_City = New Global.System.Data.DataColumn("Gym_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGym_City)
            Me.columnGym_State = New Global.System.Data.DataColumn("Gym_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGym_State)
            Me.columnGymnast_Start_Date = New Global.System.Data.DataColumn("Gymnast_Start_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_Start_Date)
            Me.columnGymnast_End_Date = New Global.System.Data.DataColumn("Gymnast_End_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_End_Date)
            Me.columnGymnast_Level_Reached = New Global.System.Data.DataColumn("Gymnast_Level_Reached", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_Level_Reached)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrevExp_ID}, true))
            Me.columnPrevExp_ID.AutoIncrement = true
            Me.columnPrevExp_ID.AutoIncrementSeed = -1
            Me.columnPrevExp_ID.AutoIncrementStep = -1
            Me.columnPrevExp_ID.AllowDBNull = false
            Me.columnPrevExp_ID.ReadOnly = true
            Me.columnPrevExp_ID.Unique = true
            Me.columnGym_Name.AllowDBNull = false
            Me.columnGym_City.AllowDBNull = false
            Me.columnGym_State.AllowDBNull = false
            Me.columnGymnast_Start_Date.AllowDBNull = false
            Me.columnGymnast_End_Date.AllowDBNull = false
            Me.columnGymnast_Level_Reached.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class SCOREDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnScore_ID As Global.System.Data.DataColumn
        
        Private columnGymnast_ID As Global.System.Data.DataColumn
        
        Private columnEvent_ID As Global.System.Data.DataColumn
        
        Private columnScore As Global.System.Data.DataColumn
        
        Private columnRoutine_Description As Global.System.Data.DataColumn
        
        Private columnRoutine_Feedback As Global.System.Data.DataColumn
        
        Private columnScore_Date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SCORE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Gymnast_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGymnast_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Event_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnScore_ID = MyBase.Columns("Score_ID")
            Me.columnGymnast_ID = MyBase.Columns("Gymnast_ID")
            Me.columnEvent_ID = MyBase.Columns("Event_ID")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnRoutine_Description = MyBase.Columns("Routine_Description")
            Me.columnRoutine_Feedback = MyBase.Columns("Routine_Feedback")
            Me.columnScore_Date = MyBase.Columns("Score_Date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnScore_ID = New Global.System.Data.DataColumn("Score_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore_ID)
            Me.columnGymnast_ID = New Global.System.Data.DataColumn("Gymnast_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_ID)
            Me.columnEvent_ID = New Global.System.Data.DataColumn("Event_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_ID)
            Me.columnScore = New Global.System.Data.DataColumn("Score", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore)
            Me.columnRoutine_Description = New Global.System.Data.DataColumn("Routine_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutine_Description)
            Me.columnRoutine_Feedback = New Global.System.Data.DataColumn("Routine_Feedback", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutine_Feedback)
            Me.columnScore_Date = New Global.System.Data.DataColumn("Score_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore_Date)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnScore_ID}, true))
            Me.columnScore_ID.AutoIncrement = true
            Me.columnScore_ID.AutoIncrementSeed = -1
            Me.columnScore_ID.AutoIncrementStep = -1
            Me.columnScore_ID.AllowDBNull = false
            Me.columnScore_ID.ReadOnly = true
            Me.columnScore_ID.Unique = true
            Me.columnScore.AllowDBNull = false
            Me.columnRoutine_Description.AllowDBNull = false
            Me.columnRoutine_Feedback.AllowDBNull = false
            Me.columnScore_Date.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class GymnastAveragesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GymnastAverages"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class SortedLevelDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnLevel_ID As Global.System.Data.DataColumn
        
        Private columnLevel_Number As Global.System.Data.DataColumn
        
        Private columnLevel_Requirements As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SortedLevel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Level_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevel_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLevel_ID = MyBase.Columns("Level_ID")
            Me.columnLevel_Number = MyBase.Columns("Level_Number")
            Me.columnLevel_Requirements = MyBase.Columns("Level_Requirements")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLevel_ID = New Global.System.Data.DataColumn("Level_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_ID)
            Me.columnLevel_Number = New Global.System.Data.DataColumn("Level_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_Number)
            Me.columnLevel_Requirements = New Global.System.Data.DataColumn("Level_Requirements", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_Requirements)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLevel_ID}, true))
            Me.columnLevel_ID.AllowDBNull = false
            Me.columnLevel_ID.Unique = true
            Me.columnLevel_Number.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class SortedGymnastNameDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGymnast_ID As Global.System.Data.DataColumn
        
        Private columnGymnast_FullName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SortedGymnastName"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Gymnast_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGymnast_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGymnast_ID = MyBase.Columns("Gymnast_ID")
            Me.columnGymnast_FullName = MyBase.Columns("Gymnast_FullName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGymnast_ID = New Global.System.Data.DataColumn("Gymnast_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_ID)
            Me.columnGymnast_FullName = New Global.System.Data.DataColumn("Gymnast_FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_FullName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGymnast_ID}, true))
            Me.columnGymnast_ID.AllowDBNull = false
            Me.columnGymnast_ID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class SearchResultsDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGymnast_Level As Global.System.Data.DataColumn
        
        Private columnGymnast_FullName As Global.System.Data.DataColumn
        
        Private columnEvent_ID As Global.System.Data.DataColumn
        
        Private columnScore As Global.System.Data.DataColumn
        
        Private columnScore_Date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SearchResults"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGymnast_Level = MyBase.Columns("Gymnast_Level")
            Me.columnGymnast_FullName = MyBase.Columns("Gymnast_FullName")
            Me.columnEvent_ID = MyBase.Columns("Event_ID")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnScore_Date = MyBase.Columns("Score_Date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGymnast_Level = New Global.System.Data.DataColumn("Gymnast_Level", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_Level)
            Me.columnGymnast_FullName = New Global.System.Data.DataColumn("Gymnast_FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGymnast_FullName)
            Me.columnEvent_ID = New Global.System.Data.DataColumn("Event_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_ID)
            Me.columnScore = New Global.System.Data.DataColumn("Score", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore)
            Me.columnScore_Date = New Global.System.Data.DataColumn("Score_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore_Date)
        End Sub
    End Class
End Class
