'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SoltaBexDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SoltaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCOACH As COACHDataTable
    
    Private tableEVENT As EVENTDataTable
    
    Private tableGYMNAST As GYMNASTDataTable
    
    Private tableGYMNAST_LEVEL As GYMNAST_LEVELDataTable
    
    Private tableHOUSEHOLD As HOUSEHOLDDataTable
    
    Private tableLEVEL As LEVELDataTable
    
    Private tableLEVEL_COACH As LEVEL_COACHDataTable
    
    Private tablePREV_EXPERIENCE As PREV_EXPERIENCEDataTable
    
    Private tableSCORE As SCOREDataTable
    
    Private tableGymnastAverages As GymnastAveragesDataTable
    
    Private tableSortedLevel As SortedLevelDataTable
    
    Private tableSortedGymnastName As SortedGymnastNameDataTable
    
    Private tableSearchResults As SearchResultsDataTable
    
    Private relationfk_HouseholdID As Global.System.Data.DataRelation
    
    Private relationfk_GymnastID_GymnastLevel As Global.System.Data.DataRelation
    
    Private relationfk_LevelID As Global.System.Data.DataRelation
    
    Private relationfk_CoachID As Global.System.Data.DataRelation
    
    Private relationfk_LevelID_LevelCoach As Global.System.Data.DataRelation
    
    Private relationfk_GymnastID As Global.System.Data.DataRelation
    
    Private relationfk_EventID As Global.System.Data.DataRelation
    
    Private relationfk_GymnastID_Score As Global.System.Data.DataRelation
    
    Private relationfk_LevelID1 As Global.System.Data.DataRelation
    
    Private relationfk_LevelID_LevelCoach1 As Global.System.Data.DataRelation
    
    Private relationfk_GymnastID_GymnastLevel1 As Global.System.Data.DataRelation
    
    Private relationfk_GymnastID1 As Global.System.Data.DataRelation
    
    Private relationfk_GymnastID_Score1 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("COACH")) Is Nothing) Then
                MyBase.Tables.Add(New COACHDataTable(ds.Tables("COACH")))
            End If
            If (Not (ds.Tables("EVENT")) Is Nothing) Then
                MyBase.Tables.Add(New EVENTDataTable(ds.Tables("EVENT")))
            End If
            If (Not (ds.Tables("GYMNAST")) Is Nothing) Then
                MyBase.Tables.Add(New GYMNASTDataTable(ds.Tables("GYMNAST")))
            End If
            If (Not (ds.Tables("GYMNAST_LEVEL")) Is Nothing) Then
                MyBase.Tables.Add(New GYMNAST_LEVELDataTable(ds.Tables("GYMNAST_LEVEL")))
            End If
            If (Not (ds.Tables("HOUSEHOLD")) Is Nothing) Then
                MyBase.Tables.Add(New HOUSEHOLDDataTable(ds.Tables("HOUSEHOLD")))
            End If
            If (Not (ds.Tables("LEVEL")) Is Nothing) Then
                MyBase.Tables.Add(New LEVELDataTable(ds.Tables("LEVEL")))
            End If
            If (Not (ds.Tables("LEVEL_COACH")) Is Nothing) Then
                MyBase.Tables.Add(New LEVEL_COACHDataTable(ds.Tables("LEVEL_COACH")))
            End If
            If (Not (ds.Tables("PREV_EXPERIENCE")) Is Nothing) Then
                MyBase.Tables.Add(New PREV_EXPERIENCEDataTable(ds.Tables("PREV_EXPERIENCE")))
            End If
            If (Not (ds.Tables("SCORE")) Is Nothing) Then
                MyBase.Tables.Add(New SCOREDataTable(ds.Tables("SCORE")))
            End If
            If (Not (ds.Tables("GymnastAverages")) Is Nothing) Then
                MyBase.Tables.Add(New GymnastAveragesDataTable(ds.Tables("GymnastAverages")))
            End If
            If (Not (ds.Tables("SortedLevel")) Is Nothing) Then
                MyBase.Tables.Add(New SortedLevelDataTable(ds.Tables("SortedLevel")))
            End If
            If (Not (ds.Tables("SortedGymnastName")) Is Nothing) Then
                MyBase.Tables.Add(New SortedGymnastNameDataTable(ds.Tables("SortedGymnastName")))
            End If
            If (Not (ds.Tables("SearchResults")) Is Nothing) Then
                MyBase.Tables.Add(New SearchResultsDataTable(ds.Tables("SearchResults")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COACH() As COACHDataTable
        Get
            Return Me.tableCOACH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _EVENT() As EVENTDataTable
        Get
            Return Me.tableEVENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GYMNAST() As GYMNASTDataTable
        Get
            Return Me.tableGYMNAST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GYMNAST_LEVEL() As GYMNAST_LEVELDataTable
        Get
            Return Me.tableGYMNAST_LEVEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HOUSEHOLD() As HOUSEHOLDDataTable
        Get
            Return Me.tableHOUSEHOLD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LEVEL() As LEVELDataTable
        Get
            Return Me.tableLEVEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LEVEL_COACH() As LEVEL_COACHDataTable
        Get
            Return Me.tableLEVEL_COACH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PREV_EXPERIENCE() As PREV_EXPERIENCEDataTable
        Get
            Return Me.tablePREV_EXPERIENCE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SCORE() As SCOREDataTable
        Get
            Return Me.tableSCORE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GymnastAverages() As GymnastAveragesDataTable
        Get
            Return Me.tableGymnastAverages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SortedLevel() As SortedLevelDataTable
        Get
            Return Me.tableSortedLevel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SortedGymnastName() As SortedGymnastNameDataTable
        Get
            Return Me.tableSortedGymnastName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchResults() As SearchResultsDataTable
        Get
            Return Me.tableSearchResults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SoltaBexDataSet = CType(MyBase.Clone,SoltaBexDataSet)
        cln.InitVars
        cln.InitExpressions()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("COACH")) Is Nothing) Then
                MyBase.Tables.Add(New COACHDataTable(ds.Tables("COACH")))
            End If
            If (Not (ds.Tables("EVENT")) Is Nothing) Then
                MyBase.Tables.Add(New EVENTDataTable(ds.Tables("EVENT")))
            End If
            If (Not (ds.Tables("GYMNAST")) Is Nothing) Then
                MyBase.Tables.Add(New GYMNASTDataTable(ds.Tables("GYMNAST")))
            End If
            If (Not (ds.Tables("GYMNAST_LEVEL")) Is Nothing) Then
                MyBase.Tables.Add(New GYMNAST_LEVELDataTable(ds.Tables("GYMNAST_LEVEL")))
            End If
            If (Not (ds.Tables("HOUSEHOLD")) Is Nothing) Then
                MyBase.Tables.Add(New HOUSEHOLDDataTable(ds.Tables("HOUSEHOLD")))
            End If
            If (Not (ds.Tables("LEVEL")) Is Nothing) Then
                MyBase.Tables.Add(New LEVELDataTable(ds.Tables("LEVEL")))
            End If
            If (Not (ds.Tables("LEVEL_COACH")) Is Nothing) Then
                MyBase.Tables.Add(New LEVEL_COACHDataTable(ds.Tables("LEVEL_COACH")))
            End If
            If (Not (ds.Tables("PREV_EXPERIENCE")) Is Nothing) Then
                MyBase.Tables.Add(New PREV_EXPERIENCEDataTable(ds.Tables("PREV_EXPERIENCE")))
            End If
            If (Not (ds.Tables("SCORE")) Is Nothing) Then
                MyBase.Tables.Add(New SCOREDataTable(ds.Tables("SCORE")))
            End If
            If (Not (ds.Tables("GymnastAverages")) Is Nothing) Then
                MyBase.Tables.Add(New GymnastAveragesDataTable(ds.Tables("GymnastAverages")))
            End If
            If (Not (ds.Tables("SortedLevel")) Is Nothing) Then
                MyBase.Tables.Add(New SortedLevelDataTable(ds.Tables("SortedLevel")))
            End If
            If (Not (ds.Tables("SortedGymnastName")) Is Nothing) Then
                MyBase.Tables.Add(New SortedGymnastNameDataTable(ds.Tables("SortedGymnastName")))
            End If
            If (Not (ds.Tables("SearchResults")) Is Nothing) Then
                MyBase.Tables.Add(New SearchResultsDataTable(ds.Tables("SearchResults")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCOACH = CType(MyBase.Tables("COACH"),COACHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOACH) Is Nothing) Then
                Me.tableCOACH.InitVars
            End If
        End If
        Me.tableEVENT = CType(MyBase.Tables("EVENT"),EVENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEVENT) Is Nothing) Then
                Me.tableEVENT.InitVars
            End If
        End If
        Me.tableGYMNAST = CType(MyBase.Tables("GYMNAST"),GYMNASTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGYMNAST) Is Nothing) Then
                Me.tableGYMNAST.InitVars
            End If
        End If
        Me.tableGYMNAST_LEVEL = CType(MyBase.Tables("GYMNAST_LEVEL"),GYMNAST_LEVELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGYMNAST_LEVEL) Is Nothing) Then
                Me.tableGYMNAST_LEVEL.InitVars
            End If
        End If
        Me.tableHOUSEHOLD = CType(MyBase.Tables("HOUSEHOLD"),HOUSEHOLDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHOUSEHOLD) Is Nothing) Then
                Me.tableHOUSEHOLD.InitVars
            End If
        End If
        Me.tableLEVEL = CType(MyBase.Tables("LEVEL"),LEVELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLEVEL) Is Nothing) Then
                Me.tableLEVEL.InitVars
            End If
        End If
        Me.tableLEVEL_COACH = CType(MyBase.Tables("LEVEL_COACH"),LEVEL_COACHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLEVEL_COACH) Is Nothing) Then
                Me.tableLEVEL_COACH.InitVars
            End If
        End If
        Me.tablePREV_EXPERIENCE = CType(MyBase.Tables("PREV_EXPERIENCE"),PREV_EXPERIENCEDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePREV_EXPERIENCE) Is Nothing) Then
                Me.tablePREV_EXPERIENCE.InitVars
            End If
        End If
        Me.tableSCORE = CType(MyBase.Tables("SCORE"),SCOREDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSCORE) Is Nothing) Then
                Me.tableSCORE.InitVars
            End If
        End If
        Me.tableGymnastAverages = CType(MyBase.Tables("GymnastAverages"),GymnastAveragesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGymnastAverages) Is Nothing) Then
                Me.tableGymnastAverages.InitVars
            End If
        End If
        Me.tableSortedLevel = CType(MyBase.Tables("SortedLevel"),SortedLevelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSortedLevel) Is Nothing) Then
                Me.tableSortedLevel.InitVars
            End If
        End If
        Me.tableSortedGymnastName = CType(MyBase.Tables("SortedGymnastName"),SortedGymnastNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSortedGymnastName) Is Nothing) Then
                Me.tableSortedGymnastName.InitVars
            End If
        End If
        Me.tableSearchResults = CType(MyBase.Tables("SearchResults"),SearchResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchResults) Is Nothing) Then
                Me.tableSearchResults.InitVars
            End If
        End If
        Me.relationfk_HouseholdID = Me.Relations("fk_HouseholdID")
        Me.relationfk_GymnastID_GymnastLevel = Me.Relations("fk_GymnastID_GymnastLevel")
        Me.relationfk_LevelID = Me.Relations("fk_LevelID")
        Me.relationfk_CoachID = Me.Relations("fk_CoachID")
        Me.relationfk_LevelID_LevelCoach = Me.Relations("fk_LevelID_LevelCoach")
        Me.relationfk_GymnastID = Me.Relations("fk_GymnastID")
        Me.relationfk_EventID = Me.Relations("fk_EventID")
        Me.relationfk_GymnastID_Score = Me.Relations("fk_GymnastID_Score")
        Me.relationfk_LevelID1 = Me.Relations("fk_LevelID1")
        Me.relationfk_LevelID_LevelCoach1 = Me.Relations("fk_LevelID_LevelCoach1")
        Me.relationfk_GymnastID_GymnastLevel1 = Me.Relations("fk_GymnastID_GymnastLevel1")
        Me.relationfk_GymnastID1 = Me.Relations("fk_GymnastID1")
        Me.relationfk_GymnastID_Score1 = Me.Relations("fk_GymnastID_Score1")
    End Sub
    
End Class
