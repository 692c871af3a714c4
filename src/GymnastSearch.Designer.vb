<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GymnastSearch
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GymnastSearch))
        Me.lblLevel = New System.Windows.Forms.Label()
        Me.cboLevel = New System.Windows.Forms.ComboBox()
        Me.SortedLevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SoltaBexDataSet = New SoltaBex.SoltaBexDataSet()
        Me.LEVELTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.LEVELTableAdapter()
        Me.lblBeginDate = New System.Windows.Forms.Label()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.dtBegDate = New System.Windows.Forms.DateTimePicker()
        Me.dtEndDate = New System.Windows.Forms.DateTimePicker()
        Me.lblEvent = New System.Windows.Forms.Label()
        Me.cboEvent = New System.Windows.Forms.ComboBox()
        Me.EVENTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EVENTTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.EVENTTableAdapter()
        Me.lblGymnastName = New System.Windows.Forms.Label()
        Me.cboName = New System.Windows.Forms.ComboBox()
        Me.SortedGymnastNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GYMNASTTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.GYMNASTTableAdapter()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.SortedLevelTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.SortedLevelTableAdapter()
        Me.SortedGymnastNameTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.SortedGymnastNameTableAdapter()
        Me.SearchResultsTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.SearchResultsTableAdapter()
        Me.TableAdapterManager = New SoltaBex.SoltaBexDataSetTableAdapters.TableAdapterManager()
        Me.SearchResultsDataGridView = New System.Windows.Forms.DataGridView()
        Me.GymnastLevelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GymnastFullNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Score = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScoreDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SearchResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAvgScore = New System.Windows.Forms.Label()
        Me.lblMinScore = New System.Windows.Forms.Label()
        Me.lblMaxScore = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblHitRate = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblNumScores = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.SortedLevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoltaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EVENTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SortedGymnastNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResultsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLevel
        '
        Me.lblLevel.AutoSize = True
        Me.lblLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel.Location = New System.Drawing.Point(99, 135)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(45, 15)
        Me.lblLevel.TabIndex = 1
        Me.lblLevel.Text = "Level:"
        '
        'cboLevel
        '
        Me.cboLevel.DataSource = Me.SortedLevelBindingSource
        Me.cboLevel.DisplayMember = "Level_Number"
        Me.cboLevel.FormattingEnabled = True
        Me.cboLevel.Location = New System.Drawing.Point(150, 134)
        Me.cboLevel.Name = "cboLevel"
        Me.cboLevel.Size = New System.Drawing.Size(121, 21)
        Me.cboLevel.TabIndex = 2
        Me.cboLevel.ValueMember = "Level_Number"
        '
        'SortedLevelBindingSource
        '
        Me.SortedLevelBindingSource.DataMember = "SortedLevel"
        Me.SortedLevelBindingSource.DataSource = Me.SoltaBexDataSet
        '
        'SoltaBexDataSet
        '
        Me.SoltaBexDataSet.DataSetName = "SoltaBexDataSet"
        Me.SoltaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LEVELTableAdapter
        '
        Me.LEVELTableAdapter.ClearBeforeFill = True
        '
        'lblBeginDate
        '
        Me.lblBeginDate.AutoSize = True
        Me.lblBeginDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeginDate.Location = New System.Drawing.Point(332, 102)
        Me.lblBeginDate.Name = "lblBeginDate"
        Me.lblBeginDate.Size = New System.Drawing.Size(82, 15)
        Me.lblBeginDate.TabIndex = 3
        Me.lblBeginDate.Text = "Begin Date:"
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndDate.Location = New System.Drawing.Point(344, 140)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(70, 15)
        Me.lblEndDate.TabIndex = 4
        Me.lblEndDate.Text = "End Date:"
        '
        'dtBegDate
        '
        Me.dtBegDate.Location = New System.Drawing.Point(420, 102)
        Me.dtBegDate.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtBegDate.Name = "dtBegDate"
        Me.dtBegDate.Size = New System.Drawing.Size(197, 20)
        Me.dtBegDate.TabIndex = 5
        Me.dtBegDate.Value = New Date(2020, 5, 12, 0, 0, 0, 0)
        '
        'dtEndDate
        '
        Me.dtEndDate.Location = New System.Drawing.Point(420, 140)
        Me.dtEndDate.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtEndDate.Name = "dtEndDate"
        Me.dtEndDate.Size = New System.Drawing.Size(197, 20)
        Me.dtEndDate.TabIndex = 6
        Me.dtEndDate.Value = New Date(2020, 5, 12, 0, 0, 0, 0)
        '
        'lblEvent
        '
        Me.lblEvent.AutoSize = True
        Me.lblEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvent.Location = New System.Drawing.Point(98, 164)
        Me.lblEvent.Name = "lblEvent"
        Me.lblEvent.Size = New System.Drawing.Size(46, 15)
        Me.lblEvent.TabIndex = 7
        Me.lblEvent.Text = "Event:"
        '
        'cboEvent
        '
        Me.cboEvent.DataSource = Me.EVENTBindingSource
        Me.cboEvent.DisplayMember = "Event_ID"
        Me.cboEvent.FormattingEnabled = True
        Me.cboEvent.Location = New System.Drawing.Point(150, 163)
        Me.cboEvent.Name = "cboEvent"
        Me.cboEvent.Size = New System.Drawing.Size(121, 21)
        Me.cboEvent.TabIndex = 8
        Me.cboEvent.ValueMember = "Event_ID"
        '
        'EVENTBindingSource
        '
        Me.EVENTBindingSource.DataMember = "EVENT"
        Me.EVENTBindingSource.DataSource = Me.SoltaBexDataSet
        '
        'EVENTTableAdapter
        '
        Me.EVENTTableAdapter.ClearBeforeFill = True
        '
        'lblGymnastName
        '
        Me.lblGymnastName.AutoSize = True
        Me.lblGymnastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGymnastName.Location = New System.Drawing.Point(95, 108)
        Me.lblGymnastName.Name = "lblGymnastName"
        Me.lblGymnastName.Size = New System.Drawing.Size(49, 15)
        Me.lblGymnastName.TabIndex = 9
        Me.lblGymnastName.Text = "Name:"
        '
        'cboName
        '
        Me.cboName.DataSource = Me.SortedGymnastNameBindingSource
        Me.cboName.DisplayMember = "Gymnast_FullName"
        Me.cboName.FormattingEnabled = True
        Me.cboName.Location = New System.Drawing.Point(150, 105)
        Me.cboName.Name = "cboName"
        Me.cboName.Size = New System.Drawing.Size(121, 21)
        Me.cboName.TabIndex = 10
        Me.cboName.ValueMember = "Gymnast_FullName"
        '
        'SortedGymnastNameBindingSource
        '
        Me.SortedGymnastNameBindingSource.DataMember = "SortedGymnastName"
        Me.SortedGymnastNameBindingSource.DataSource = Me.SoltaBexDataSet
        '
        'GYMNASTTableAdapter
        '
        Me.GYMNASTTableAdapter.ClearBeforeFill = True
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(347, 194)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 11
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'SortedLevelTableAdapter
        '
        Me.SortedLevelTableAdapter.ClearBeforeFill = True
        '
        'SortedGymnastNameTableAdapter
        '
        Me.SortedGymnastNameTableAdapter.ClearBeforeFill = True
        '
        'SearchResultsTableAdapter
        '
        Me.SearchResultsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.COACHTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.EVENTTableAdapter = Nothing
        Me.TableAdapterManager.GYMNAST_LEVELTableAdapter = Nothing
        Me.TableAdapterManager.GYMNASTTableAdapter = Nothing
        Me.TableAdapterManager.HOUSEHOLDTableAdapter = Nothing
        Me.TableAdapterManager.LEVEL_COACHTableAdapter = Nothing
        Me.TableAdapterManager.LEVELTableAdapter = Nothing
        Me.TableAdapterManager.PREV_EXPERIENCETableAdapter = Nothing
        Me.TableAdapterManager.SCORETableAdapter = Nothing
        Me.TableAdapterManager.SortedGymnastNameTableAdapter = Nothing
        Me.TableAdapterManager.SortedLevelTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SoltaBex.SoltaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SearchResultsDataGridView
        '
        Me.SearchResultsDataGridView.AllowUserToAddRows = False
        Me.SearchResultsDataGridView.AllowUserToDeleteRows = False
        Me.SearchResultsDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchResultsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SearchResultsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SearchResultsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GymnastLevelDataGridViewTextBoxColumn, Me.GymnastFullNameDataGridViewTextBoxColumn, Me.EventIDDataGridViewTextBoxColumn, Me.Score, Me.ScoreDateDataGridViewTextBoxColumn})
        Me.SearchResultsDataGridView.DataSource = Me.SearchResultsBindingSource
        Me.SearchResultsDataGridView.Location = New System.Drawing.Point(191, 314)
        Me.SearchResultsDataGridView.Name = "SearchResultsDataGridView"
        Me.SearchResultsDataGridView.ReadOnly = True
        Me.SearchResultsDataGridView.Size = New System.Drawing.Size(414, 220)
        Me.SearchResultsDataGridView.TabIndex = 12
        '
        'GymnastLevelDataGridViewTextBoxColumn
        '
        Me.GymnastLevelDataGridViewTextBoxColumn.DataPropertyName = "Gymnast_Level"
        Me.GymnastLevelDataGridViewTextBoxColumn.HeaderText = "Level"
        Me.GymnastLevelDataGridViewTextBoxColumn.Name = "GymnastLevelDataGridViewTextBoxColumn"
        Me.GymnastLevelDataGridViewTextBoxColumn.ReadOnly = True
        Me.GymnastLevelDataGridViewTextBoxColumn.Width = 60
        '
        'GymnastFullNameDataGridViewTextBoxColumn
        '
        Me.GymnastFullNameDataGridViewTextBoxColumn.DataPropertyName = "Gymnast_FullName"
        Me.GymnastFullNameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.GymnastFullNameDataGridViewTextBoxColumn.Name = "GymnastFullNameDataGridViewTextBoxColumn"
        Me.GymnastFullNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EventIDDataGridViewTextBoxColumn
        '
        Me.EventIDDataGridViewTextBoxColumn.DataPropertyName = "Event_ID"
        Me.EventIDDataGridViewTextBoxColumn.HeaderText = "Event"
        Me.EventIDDataGridViewTextBoxColumn.Name = "EventIDDataGridViewTextBoxColumn"
        Me.EventIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.EventIDDataGridViewTextBoxColumn.Width = 50
        '
        'Score
        '
        Me.Score.DataPropertyName = "Score"
        Me.Score.HeaderText = "Score"
        Me.Score.Name = "Score"
        Me.Score.ReadOnly = True
        Me.Score.Width = 75
        '
        'ScoreDateDataGridViewTextBoxColumn
        '
        Me.ScoreDateDataGridViewTextBoxColumn.DataPropertyName = "Score_Date"
        Me.ScoreDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.ScoreDateDataGridViewTextBoxColumn.Name = "ScoreDateDataGridViewTextBoxColumn"
        Me.ScoreDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.ScoreDateDataGridViewTextBoxColumn.Width = 75
        '
        'SearchResultsBindingSource
        '
        Me.SearchResultsBindingSource.DataMember = "SearchResults"
        Me.SearchResultsBindingSource.DataSource = Me.SoltaBexDataSet
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(411, 283)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Average Score:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(292, 283)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Min Score:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(170, 283)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Max Score:"
        '
        'lblAvgScore
        '
        Me.lblAvgScore.AutoSize = True
        Me.lblAvgScore.Location = New System.Drawing.Point(512, 283)
        Me.lblAvgScore.Name = "lblAvgScore"
        Me.lblAvgScore.Size = New System.Drawing.Size(0, 13)
        Me.lblAvgScore.TabIndex = 16
        '
        'lblMinScore
        '
        Me.lblMinScore.AutoSize = True
        Me.lblMinScore.Location = New System.Drawing.Point(366, 283)
        Me.lblMinScore.Name = "lblMinScore"
        Me.lblMinScore.Size = New System.Drawing.Size(0, 13)
        Me.lblMinScore.TabIndex = 17
        '
        'lblMaxScore
        '
        Me.lblMaxScore.AutoSize = True
        Me.lblMaxScore.Location = New System.Drawing.Point(247, 283)
        Me.lblMaxScore.Name = "lblMaxScore"
        Me.lblMaxScore.Size = New System.Drawing.Size(0, 13)
        Me.lblMaxScore.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(570, 283)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Hit Rate:"
        '
        'lblHitRate
        '
        Me.lblHitRate.AutoSize = True
        Me.lblHitRate.Location = New System.Drawing.Point(634, 283)
        Me.lblHitRate.Name = "lblHitRate"
        Me.lblHitRate.Size = New System.Drawing.Size(0, 13)
        Me.lblHitRate.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(327, 259)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Number of Scores:"
        '
        'lblNumScores
        '
        Me.lblNumScores.AutoSize = True
        Me.lblNumScores.Location = New System.Drawing.Point(446, 259)
        Me.lblNumScores.Name = "lblNumScores"
        Me.lblNumScores.Size = New System.Drawing.Size(0, 13)
        Me.lblNumScores.TabIndex = 22
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(680, 38)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 23
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(201, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(404, 38)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Gymnast Search"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(22, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'GymnastSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(800, 556)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblNumScores)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblHitRate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblMaxScore)
        Me.Controls.Add(Me.lblMinScore)
        Me.Controls.Add(Me.lblAvgScore)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SearchResultsDataGridView)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.cboName)
        Me.Controls.Add(Me.lblGymnastName)
        Me.Controls.Add(Me.cboEvent)
        Me.Controls.Add(Me.lblEvent)
        Me.Controls.Add(Me.dtEndDate)
        Me.Controls.Add(Me.dtBegDate)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.lblBeginDate)
        Me.Controls.Add(Me.cboLevel)
        Me.Controls.Add(Me.lblLevel)
        Me.Name = "GymnastSearch"
        Me.Text = "GymnastSearch"
        CType(Me.SortedLevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoltaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EVENTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SortedGymnastNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResultsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblLevel As Label
    Friend WithEvents cboLevel As ComboBox
    Friend WithEvents SoltaBexDataSet As SoltaBexDataSet
    Friend WithEvents LEVELTableAdapter As SoltaBexDataSetTableAdapters.LEVELTableAdapter
    Friend WithEvents lblBeginDate As Label
    Friend WithEvents lblEndDate As Label
    Friend WithEvents dtBegDate As DateTimePicker
    Friend WithEvents dtEndDate As DateTimePicker
    Friend WithEvents lblEvent As Label
    Friend WithEvents cboEvent As ComboBox
    Friend WithEvents EVENTTableAdapter As SoltaBexDataSetTableAdapters.EVENTTableAdapter
    Friend WithEvents lblGymnastName As Label
    Friend WithEvents cboName As ComboBox
    Friend WithEvents GYMNASTTableAdapter As SoltaBexDataSetTableAdapters.GYMNASTTableAdapter
    Friend WithEvents btnSearch As Button
    Friend WithEvents SortedLevelTableAdapter As SoltaBexDataSetTableAdapters.SortedLevelTableAdapter
    Friend WithEvents SortedGymnastNameTableAdapter As SoltaBexDataSetTableAdapters.SortedGymnastNameTableAdapter
    Friend WithEvents SearchResultsTableAdapter As SoltaBexDataSetTableAdapters.SearchResultsTableAdapter
    Friend WithEvents TableAdapterManager As SoltaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SearchResultsDataGridView As DataGridView
    Friend WithEvents SortedLevelBindingSource As BindingSource
    Friend WithEvents SearchResultsBindingSource As BindingSource
    Friend WithEvents EVENTBindingSource As BindingSource
    Friend WithEvents SortedGymnastNameBindingSource As BindingSource
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents lblAvgScore As Label
    Friend WithEvents lblMinScore As Label
    Friend WithEvents lblMaxScore As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents lblHitRate As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents lblNumScores As Label
    Friend WithEvents GymnastLevelDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GymnastFullNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EventIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Score As DataGridViewTextBoxColumn
    Friend WithEvents ScoreDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents btnClose As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
