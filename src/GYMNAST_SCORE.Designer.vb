<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GYMNAST_SCORE
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Gymnast_IDLabel As System.Windows.Forms.Label
        Dim Household_IDLabel As System.Windows.Forms.Label
        Dim Gymnast_FNameLabel As System.Windows.Forms.Label
        Dim Gymnast_LNameLabel As System.Windows.Forms.Label
        Dim Gymnast_DoBLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GYMNAST_SCORE))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SoltaBexDataSet = New SoltaBex.SoltaBexDataSet()
        Me.GYMNASTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GYMNASTTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.GYMNASTTableAdapter()
        Me.TableAdapterManager = New SoltaBex.SoltaBexDataSetTableAdapters.TableAdapterManager()
        Me.GYMNASTBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GYMNASTBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Gymnast_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Gymnast_FNameTextBox = New System.Windows.Forms.TextBox()
        Me.Gymnast_LNameTextBox = New System.Windows.Forms.TextBox()
        Me.Gymnast_DoBDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SCOREBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SCORETableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.SCORETableAdapter()
        Me.SCOREDataGridView = New System.Windows.Forms.DataGridView()
        Me.Score_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.EVENTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EVENTTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.EVENTTableAdapter()
        Me.AddScore = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.HOUSEHOLDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HOUSEHOLDTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.HOUSEHOLDTableAdapter()
        Me.FillByToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Gymnast_FNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Gymnast_FNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillBy1ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Gymnast_LNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Gymnast_LNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillBy1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Gymnast_IDLabel = New System.Windows.Forms.Label()
        Household_IDLabel = New System.Windows.Forms.Label()
        Gymnast_FNameLabel = New System.Windows.Forms.Label()
        Gymnast_LNameLabel = New System.Windows.Forms.Label()
        Gymnast_DoBLabel = New System.Windows.Forms.Label()
        CType(Me.SoltaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GYMNASTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GYMNASTBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GYMNASTBindingNavigator.SuspendLayout()
        CType(Me.SCOREBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCOREDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EVENTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HOUSEHOLDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByToolStrip.SuspendLayout()
        Me.FillBy1ToolStrip.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Gymnast_IDLabel
        '
        Gymnast_IDLabel.AutoSize = True
        Gymnast_IDLabel.Location = New System.Drawing.Point(70, 202)
        Gymnast_IDLabel.Name = "Gymnast_IDLabel"
        Gymnast_IDLabel.Size = New System.Drawing.Size(65, 13)
        Gymnast_IDLabel.TabIndex = 1
        Gymnast_IDLabel.Text = "Gymnast ID:"
        '
        'Household_IDLabel
        '
        Household_IDLabel.AutoSize = True
        Household_IDLabel.Location = New System.Drawing.Point(421, 202)
        Household_IDLabel.Name = "Household_IDLabel"
        Household_IDLabel.Size = New System.Drawing.Size(75, 13)
        Household_IDLabel.TabIndex = 3
        Household_IDLabel.Text = "Household ID:"
        '
        'Gymnast_FNameLabel
        '
        Gymnast_FNameLabel.AutoSize = True
        Gymnast_FNameLabel.Location = New System.Drawing.Point(70, 229)
        Gymnast_FNameLabel.Name = "Gymnast_FNameLabel"
        Gymnast_FNameLabel.Size = New System.Drawing.Size(60, 13)
        Gymnast_FNameLabel.TabIndex = 5
        Gymnast_FNameLabel.Text = "First Name:"
        '
        'Gymnast_LNameLabel
        '
        Gymnast_LNameLabel.AutoSize = True
        Gymnast_LNameLabel.Location = New System.Drawing.Point(70, 255)
        Gymnast_LNameLabel.Name = "Gymnast_LNameLabel"
        Gymnast_LNameLabel.Size = New System.Drawing.Size(61, 13)
        Gymnast_LNameLabel.TabIndex = 7
        Gymnast_LNameLabel.Text = "Last Name:"
        '
        'Gymnast_DoBLabel
        '
        Gymnast_DoBLabel.AutoSize = True
        Gymnast_DoBLabel.Location = New System.Drawing.Point(70, 282)
        Gymnast_DoBLabel.Name = "Gymnast_DoBLabel"
        Gymnast_DoBLabel.Size = New System.Drawing.Size(69, 13)
        Gymnast_DoBLabel.TabIndex = 9
        Gymnast_DoBLabel.Text = "Date of Birth:"
        '
        'SoltaBexDataSet
        '
        Me.SoltaBexDataSet.DataSetName = "SoltaBexDataSet"
        Me.SoltaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GYMNASTBindingSource
        '
        Me.GYMNASTBindingSource.DataMember = "GYMNAST"
        Me.GYMNASTBindingSource.DataSource = Me.SoltaBexDataSet
        '
        'GYMNASTTableAdapter
        '
        Me.GYMNASTTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.COACHTableAdapter = Nothing
        Me.TableAdapterManager.EVENTTableAdapter = Nothing
        Me.TableAdapterManager.GYMNAST_LEVELTableAdapter = Nothing
        Me.TableAdapterManager.GYMNASTTableAdapter = Me.GYMNASTTableAdapter
        Me.TableAdapterManager.HOUSEHOLDTableAdapter = Nothing
        Me.TableAdapterManager.LEVEL_COACHTableAdapter = Nothing
        Me.TableAdapterManager.LEVELTableAdapter = Nothing
        Me.TableAdapterManager.PREV_EXPERIENCETableAdapter = Nothing
        Me.TableAdapterManager.SCORETableAdapter = Me.SCORETableAdapter
        Me.TableAdapterManager.SortedGymnastNameTableAdapter = Nothing
        Me.TableAdapterManager.SortedLevelTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SoltaBex.SoltaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GYMNASTBindingNavigator
        '
        Me.GYMNASTBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.GYMNASTBindingNavigator.BindingSource = Me.GYMNASTBindingSource
        Me.GYMNASTBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.GYMNASTBindingNavigator.DeleteItem = Nothing
        Me.GYMNASTBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.GYMNASTBindingNavigatorSaveItem})
        Me.GYMNASTBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.GYMNASTBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.GYMNASTBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.GYMNASTBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.GYMNASTBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.GYMNASTBindingNavigator.Name = "GYMNASTBindingNavigator"
        Me.GYMNASTBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.GYMNASTBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.GYMNASTBindingNavigator.TabIndex = 0
        Me.GYMNASTBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'GYMNASTBindingNavigatorSaveItem
        '
        Me.GYMNASTBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GYMNASTBindingNavigatorSaveItem.Image = CType(resources.GetObject("GYMNASTBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.GYMNASTBindingNavigatorSaveItem.Name = "GYMNASTBindingNavigatorSaveItem"
        Me.GYMNASTBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.GYMNASTBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Gymnast_IDTextBox
        '
        Me.Gymnast_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYMNASTBindingSource, "Gymnast_ID", True))
        Me.Gymnast_IDTextBox.Location = New System.Drawing.Point(177, 199)
        Me.Gymnast_IDTextBox.Name = "Gymnast_IDTextBox"
        Me.Gymnast_IDTextBox.ReadOnly = True
        Me.Gymnast_IDTextBox.Size = New System.Drawing.Size(55, 20)
        Me.Gymnast_IDTextBox.TabIndex = 2
        '
        'Gymnast_FNameTextBox
        '
        Me.Gymnast_FNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYMNASTBindingSource, "Gymnast_FName", True))
        Me.Gymnast_FNameTextBox.Location = New System.Drawing.Point(177, 226)
        Me.Gymnast_FNameTextBox.Name = "Gymnast_FNameTextBox"
        Me.Gymnast_FNameTextBox.Size = New System.Drawing.Size(118, 20)
        Me.Gymnast_FNameTextBox.TabIndex = 6
        '
        'Gymnast_LNameTextBox
        '
        Me.Gymnast_LNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYMNASTBindingSource, "Gymnast_LName", True))
        Me.Gymnast_LNameTextBox.Location = New System.Drawing.Point(177, 252)
        Me.Gymnast_LNameTextBox.Name = "Gymnast_LNameTextBox"
        Me.Gymnast_LNameTextBox.Size = New System.Drawing.Size(151, 20)
        Me.Gymnast_LNameTextBox.TabIndex = 8
        '
        'Gymnast_DoBDateTimePicker
        '
        Me.Gymnast_DoBDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GYMNASTBindingSource, "Gymnast_DoB", True))
        Me.Gymnast_DoBDateTimePicker.Location = New System.Drawing.Point(177, 278)
        Me.Gymnast_DoBDateTimePicker.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.Gymnast_DoBDateTimePicker.Name = "Gymnast_DoBDateTimePicker"
        Me.Gymnast_DoBDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Gymnast_DoBDateTimePicker.TabIndex = 10
        Me.Gymnast_DoBDateTimePicker.Value = New Date(2020, 5, 12, 0, 0, 0, 0)
        '
        'SCOREBindingSource
        '
        Me.SCOREBindingSource.DataSource = Me.GYMNASTBindingSource
        Me.SCOREBindingSource.DataMember = "fk_GymnastID_Score"
        '
        'SCORETableAdapter
        '
        Me.SCORETableAdapter.ClearBeforeFill = True
        '
        'SCOREDataGridView
        '
        Me.SCOREDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SCOREDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SCOREDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SCOREDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Score_ID, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.SCOREDataGridView.DataSource = Me.SCOREBindingSource
        Me.SCOREDataGridView.Location = New System.Drawing.Point(60, 321)
        Me.SCOREDataGridView.Name = "SCOREDataGridView"
        Me.SCOREDataGridView.Size = New System.Drawing.Size(681, 220)
        Me.SCOREDataGridView.TabIndex = 11
        '
        'Score_ID
        '
        Me.Score_ID.DataPropertyName = "Score_ID"
        Me.Score_ID.HeaderText = "Score ID"
        Me.Score_ID.Name = "Score_ID"
        Me.Score_ID.ReadOnly = True
        Me.Score_ID.Width = 65
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Gymnast_ID"
        Me.DataGridViewTextBoxColumn2.DataSource = Me.GYMNASTBindingSource
        Me.DataGridViewTextBoxColumn2.DisplayMember = "Gymnast_FullName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Gymnast Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn2.ValueMember = "Gymnast_ID"
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Score_Date"
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = "##/##/####"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn7.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Event_ID"
        Me.DataGridViewTextBoxColumn3.DataSource = Me.EVENTBindingSource
        Me.DataGridViewTextBoxColumn3.DisplayMember = "Event_ID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Event"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "Event_ID"
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'EVENTBindingSource
        '
        Me.EVENTBindingSource.DataMember = "EVENT"
        Me.EVENTBindingSource.DataSource = Me.SoltaBexDataSet
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Score"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Score"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Routine_Description"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Routine Description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Routine_Feedback"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Routine Feedback"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 125
        '
        'EVENTTableAdapter
        '
        Me.EVENTTableAdapter.ClearBeforeFill = True
        '
        'AddScore
        '
        Me.AddScore.Location = New System.Drawing.Point(424, 282)
        Me.AddScore.Name = "AddScore"
        Me.AddScore.Size = New System.Drawing.Size(75, 23)
        Me.AddScore.TabIndex = 12
        Me.AddScore.Text = "Add Score"
        Me.AddScore.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.GYMNASTBindingSource, "Household_ID", True))
        Me.ComboBox1.DataSource = Me.HOUSEHOLDBindingSource
        Me.ComboBox1.DisplayMember = "Household_LName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(502, 198)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(57, 21)
        Me.ComboBox1.TabIndex = 13
        Me.ComboBox1.ValueMember = "Household_ID"
        '
        'HOUSEHOLDBindingSource
        '
        Me.HOUSEHOLDBindingSource.DataMember = "HOUSEHOLD"
        Me.HOUSEHOLDBindingSource.DataSource = Me.SoltaBexDataSet
        '
        'HOUSEHOLDTableAdapter
        '
        Me.HOUSEHOLDTableAdapter.ClearBeforeFill = True
        '
        'FillByToolStrip
        '
        Me.FillByToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Gymnast_FNameToolStripLabel, Me.Gymnast_FNameToolStripTextBox, Me.FillByToolStripButton})
        Me.FillByToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillByToolStrip.Name = "FillByToolStrip"
        Me.FillByToolStrip.Size = New System.Drawing.Size(800, 25)
        Me.FillByToolStrip.TabIndex = 14
        Me.FillByToolStrip.Text = "FillByToolStrip"
        '
        'Gymnast_FNameToolStripLabel
        '
        Me.Gymnast_FNameToolStripLabel.Name = "Gymnast_FNameToolStripLabel"
        Me.Gymnast_FNameToolStripLabel.Size = New System.Drawing.Size(67, 22)
        Me.Gymnast_FNameToolStripLabel.Text = "First Name:"
        '
        'Gymnast_FNameToolStripTextBox
        '
        Me.Gymnast_FNameToolStripTextBox.Name = "Gymnast_FNameToolStripTextBox"
        Me.Gymnast_FNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByToolStripButton
        '
        Me.FillByToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByToolStripButton.Name = "FillByToolStripButton"
        Me.FillByToolStripButton.Size = New System.Drawing.Size(46, 22)
        Me.FillByToolStripButton.Text = "Search"
        '
        'FillBy1ToolStrip
        '
        Me.FillBy1ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Gymnast_LNameToolStripLabel, Me.Gymnast_LNameToolStripTextBox, Me.FillBy1ToolStripButton})
        Me.FillBy1ToolStrip.Location = New System.Drawing.Point(0, 50)
        Me.FillBy1ToolStrip.Name = "FillBy1ToolStrip"
        Me.FillBy1ToolStrip.Size = New System.Drawing.Size(800, 25)
        Me.FillBy1ToolStrip.TabIndex = 15
        Me.FillBy1ToolStrip.Text = "FillBy1ToolStrip"
        '
        'Gymnast_LNameToolStripLabel
        '
        Me.Gymnast_LNameToolStripLabel.Name = "Gymnast_LNameToolStripLabel"
        Me.Gymnast_LNameToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.Gymnast_LNameToolStripLabel.Text = "Last Name:"
        '
        'Gymnast_LNameToolStripTextBox
        '
        Me.Gymnast_LNameToolStripTextBox.Name = "Gymnast_LNameToolStripTextBox"
        Me.Gymnast_LNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillBy1ToolStripButton
        '
        Me.FillBy1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBy1ToolStripButton.Name = "FillBy1ToolStripButton"
        Me.FillBy1ToolStripButton.Size = New System.Drawing.Size(46, 22)
        Me.FillBy1ToolStripButton.Text = "Search"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(694, 102)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 16
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(202, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(404, 35)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Gymnast and Scores"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(23, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'GYMNAST_SCORE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(800, 567)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.FillBy1ToolStrip)
        Me.Controls.Add(Me.FillByToolStrip)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.AddScore)
        Me.Controls.Add(Me.SCOREDataGridView)
        Me.Controls.Add(Gymnast_IDLabel)
        Me.Controls.Add(Me.Gymnast_IDTextBox)
        Me.Controls.Add(Household_IDLabel)
        Me.Controls.Add(Gymnast_FNameLabel)
        Me.Controls.Add(Me.Gymnast_FNameTextBox)
        Me.Controls.Add(Gymnast_LNameLabel)
        Me.Controls.Add(Me.Gymnast_LNameTextBox)
        Me.Controls.Add(Gymnast_DoBLabel)
        Me.Controls.Add(Me.Gymnast_DoBDateTimePicker)
        Me.Controls.Add(Me.GYMNASTBindingNavigator)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "GYMNAST_SCORE"
        Me.Text = "GYMNAST_SCORE"
        CType(Me.SoltaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GYMNASTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GYMNASTBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GYMNASTBindingNavigator.ResumeLayout(False)
        Me.GYMNASTBindingNavigator.PerformLayout()
        CType(Me.SCOREBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCOREDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EVENTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HOUSEHOLDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByToolStrip.ResumeLayout(False)
        Me.FillByToolStrip.PerformLayout()
        Me.FillBy1ToolStrip.ResumeLayout(False)
        Me.FillBy1ToolStrip.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SoltaBexDataSet As SoltaBex.SoltaBexDataSet
    Friend WithEvents GYMNASTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GYMNASTTableAdapter As SoltaBex.SoltaBexDataSetTableAdapters.GYMNASTTableAdapter
    Friend WithEvents TableAdapterManager As SoltaBex.SoltaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents GYMNASTBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GYMNASTBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Gymnast_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Gymnast_FNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Gymnast_LNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Gymnast_DoBDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SCOREBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SCORETableAdapter As SoltaBex.SoltaBexDataSetTableAdapters.SCORETableAdapter
    Friend WithEvents SCOREDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents EVENTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EVENTTableAdapter As SoltaBex.SoltaBexDataSetTableAdapters.EVENTTableAdapter
    Friend WithEvents AddScore As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents HOUSEHOLDBindingSource As BindingSource
    Friend WithEvents HOUSEHOLDTableAdapter As SoltaBexDataSetTableAdapters.HOUSEHOLDTableAdapter
    Friend WithEvents FillByToolStrip As ToolStrip
    Friend WithEvents Gymnast_FNameToolStripLabel As ToolStripLabel
    Friend WithEvents Gymnast_FNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByToolStripButton As ToolStripButton
    Friend WithEvents FillBy1ToolStrip As ToolStrip
    Friend WithEvents Gymnast_LNameToolStripLabel As ToolStripLabel
    Friend WithEvents Gymnast_LNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillBy1ToolStripButton As ToolStripButton
    Friend WithEvents Score_ID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents btnClose As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
