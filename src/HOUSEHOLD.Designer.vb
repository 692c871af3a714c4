<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HOUSEHOLD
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
        Dim Household_IDLabel As System.Windows.Forms.Label
        Dim Household_LNameLabel As System.Windows.Forms.Label
        Dim Household_EmailLabel As System.Windows.Forms.Label
        Dim Household_PhoneLabel As System.Windows.Forms.Label
        Dim Household_Primary_ContactLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HOUSEHOLD))
        Me.SoltaBexDataSet = New SoltaBex.SoltaBexDataSet()
        Me.HOUSEHOLDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HOUSEHOLDTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.HOUSEHOLDTableAdapter()
        Me.TableAdapterManager = New SoltaBex.SoltaBexDataSetTableAdapters.TableAdapterManager()
        Me.GYMNASTTableAdapter = New SoltaBex.SoltaBexDataSetTableAdapters.GYMNASTTableAdapter()
        Me.HOUSEHOLDBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.HOUSEHOLDBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Household_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Household_LNameTextBox = New System.Windows.Forms.TextBox()
        Me.Household_EmailTextBox = New System.Windows.Forms.TextBox()
        Me.Household_Primary_ContactTextBox = New System.Windows.Forms.TextBox()
        Me.GYMNASTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.FillByToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Household_LNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Household_LNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Household_IDLabel = New System.Windows.Forms.Label()
        Household_LNameLabel = New System.Windows.Forms.Label()
        Household_EmailLabel = New System.Windows.Forms.Label()
        Household_PhoneLabel = New System.Windows.Forms.Label()
        Household_Primary_ContactLabel = New System.Windows.Forms.Label()
        CType(Me.SoltaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HOUSEHOLDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HOUSEHOLDBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HOUSEHOLDBindingNavigator.SuspendLayout()
        CType(Me.GYMNASTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByToolStrip.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Household_IDLabel
        '
        Household_IDLabel.AutoSize = True
        Household_IDLabel.Location = New System.Drawing.Point(52, 163)
        Household_IDLabel.Name = "Household_IDLabel"
        Household_IDLabel.Size = New System.Drawing.Size(75, 13)
        Household_IDLabel.TabIndex = 1
        Household_IDLabel.Text = "Household ID:"
        '
        'Household_LNameLabel
        '
        Household_LNameLabel.AutoSize = True
        Household_LNameLabel.Location = New System.Drawing.Point(52, 189)
        Household_LNameLabel.Name = "Household_LNameLabel"
        Household_LNameLabel.Size = New System.Drawing.Size(115, 13)
        Household_LNameLabel.TabIndex = 3
        Household_LNameLabel.Text = "Household Last Name:"
        '
        'Household_EmailLabel
        '
        Household_EmailLabel.AutoSize = True
        Household_EmailLabel.Location = New System.Drawing.Point(352, 163)
        Household_EmailLabel.Name = "Household_EmailLabel"
        Household_EmailLabel.Size = New System.Drawing.Size(89, 13)
        Household_EmailLabel.TabIndex = 5
        Household_EmailLabel.Text = "Household Email:"
        '
        'Household_PhoneLabel
        '
        Household_PhoneLabel.AutoSize = True
        Household_PhoneLabel.Location = New System.Drawing.Point(352, 192)
        Household_PhoneLabel.Name = "Household_PhoneLabel"
        Household_PhoneLabel.Size = New System.Drawing.Size(95, 13)
        Household_PhoneLabel.TabIndex = 7
        Household_PhoneLabel.Text = "Household Phone:"
        '
        'Household_Primary_ContactLabel
        '
        Household_Primary_ContactLabel.AutoSize = True
        Household_Primary_ContactLabel.Location = New System.Drawing.Point(52, 216)
        Household_Primary_ContactLabel.Name = "Household_Primary_ContactLabel"
        Household_Primary_ContactLabel.Size = New System.Drawing.Size(138, 13)
        Household_Primary_ContactLabel.TabIndex = 9
        Household_Primary_ContactLabel.Text = "Household Primary Contact:"
        '
        'SoltaBexDataSet
        '
        Me.SoltaBexDataSet.DataSetName = "SoltaBexDataSet"
        Me.SoltaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.COACHTableAdapter = Nothing
        Me.TableAdapterManager.EVENTTableAdapter = Nothing
        Me.TableAdapterManager.GYMNAST_LEVELTableAdapter = Nothing
        Me.TableAdapterManager.GYMNASTTableAdapter = Me.GYMNASTTableAdapter
        Me.TableAdapterManager.HOUSEHOLDTableAdapter = Me.HOUSEHOLDTableAdapter
        Me.TableAdapterManager.LEVEL_COACHTableAdapter = Nothing
        Me.TableAdapterManager.LEVELTableAdapter = Nothing
        Me.TableAdapterManager.PREV_EXPERIENCETableAdapter = Nothing
        Me.TableAdapterManager.SCORETableAdapter = Nothing
        Me.TableAdapterManager.SortedGymnastNameTableAdapter = Nothing
        Me.TableAdapterManager.SortedLevelTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SoltaBex.SoltaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GYMNASTTableAdapter
        '
        Me.GYMNASTTableAdapter.ClearBeforeFill = True
        '
        'HOUSEHOLDBindingNavigator
        '
        Me.HOUSEHOLDBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.HOUSEHOLDBindingNavigator.BindingSource = Me.HOUSEHOLDBindingSource
        Me.HOUSEHOLDBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HOUSEHOLDBindingNavigator.DeleteItem = Nothing
        Me.HOUSEHOLDBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.HOUSEHOLDBindingNavigatorSaveItem})
        Me.HOUSEHOLDBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.HOUSEHOLDBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HOUSEHOLDBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HOUSEHOLDBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HOUSEHOLDBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HOUSEHOLDBindingNavigator.Name = "HOUSEHOLDBindingNavigator"
        Me.HOUSEHOLDBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HOUSEHOLDBindingNavigator.Size = New System.Drawing.Size(650, 25)
        Me.HOUSEHOLDBindingNavigator.TabIndex = 0
        Me.HOUSEHOLDBindingNavigator.Text = "BindingNavigator1"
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
        'HOUSEHOLDBindingNavigatorSaveItem
        '
        Me.HOUSEHOLDBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HOUSEHOLDBindingNavigatorSaveItem.Image = CType(resources.GetObject("HOUSEHOLDBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.HOUSEHOLDBindingNavigatorSaveItem.Name = "HOUSEHOLDBindingNavigatorSaveItem"
        Me.HOUSEHOLDBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.HOUSEHOLDBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Household_IDTextBox
        '
        Me.Household_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HOUSEHOLDBindingSource, "Household_ID", True))
        Me.Household_IDTextBox.Location = New System.Drawing.Point(196, 160)
        Me.Household_IDTextBox.Name = "Household_IDTextBox"
        Me.Household_IDTextBox.ReadOnly = True
        Me.Household_IDTextBox.Size = New System.Drawing.Size(43, 20)
        Me.Household_IDTextBox.TabIndex = 2
        '
        'Household_LNameTextBox
        '
        Me.Household_LNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HOUSEHOLDBindingSource, "Household_LName", True))
        Me.Household_LNameTextBox.Location = New System.Drawing.Point(196, 186)
        Me.Household_LNameTextBox.Name = "Household_LNameTextBox"
        Me.Household_LNameTextBox.Size = New System.Drawing.Size(129, 20)
        Me.Household_LNameTextBox.TabIndex = 4
        '
        'Household_EmailTextBox
        '
        Me.Household_EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HOUSEHOLDBindingSource, "Household_Email", True))
        Me.Household_EmailTextBox.Location = New System.Drawing.Point(458, 160)
        Me.Household_EmailTextBox.Name = "Household_EmailTextBox"
        Me.Household_EmailTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Household_EmailTextBox.TabIndex = 6
        '
        'Household_Primary_ContactTextBox
        '
        Me.Household_Primary_ContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HOUSEHOLDBindingSource, "Household_Primary_Contact", True))
        Me.Household_Primary_ContactTextBox.Location = New System.Drawing.Point(196, 213)
        Me.Household_Primary_ContactTextBox.Name = "Household_Primary_ContactTextBox"
        Me.Household_Primary_ContactTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Household_Primary_ContactTextBox.TabIndex = 10
        '
        'GYMNASTBindingSource
        '
        Me.GYMNASTBindingSource.DataSource = Me.HOUSEHOLDBindingSource
        Me.GYMNASTBindingSource.DataMember = "fk_HouseholdID"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HOUSEHOLDBindingSource, "Household_Phone", True))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(458, 186)
        Me.MaskedTextBox1.Mask = "(999) 000-0000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox1.TabIndex = 12
        '
        'FillByToolStrip
        '
        Me.FillByToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Household_LNameToolStripLabel, Me.Household_LNameToolStripTextBox, Me.FillByToolStripButton})
        Me.FillByToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillByToolStrip.Name = "FillByToolStrip"
        Me.FillByToolStrip.Size = New System.Drawing.Size(650, 25)
        Me.FillByToolStrip.TabIndex = 13
        Me.FillByToolStrip.Text = "FillByToolStrip"
        '
        'Household_LNameToolStripLabel
        '
        Me.Household_LNameToolStripLabel.Name = "Household_LNameToolStripLabel"
        Me.Household_LNameToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.Household_LNameToolStripLabel.Text = "Last Name:"
        '
        'Household_LNameToolStripTextBox
        '
        Me.Household_LNameToolStripTextBox.Name = "Household_LNameToolStripTextBox"
        Me.Household_LNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByToolStripButton
        '
        Me.FillByToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByToolStripButton.Name = "FillByToolStripButton"
        Me.FillByToolStripButton.Size = New System.Drawing.Size(46, 22)
        Me.FillByToolStripButton.Text = "Search"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(563, 78)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(132, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(404, 37)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Household"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'HOUSEHOLD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(650, 268)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.FillByToolStrip)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Household_IDLabel)
        Me.Controls.Add(Me.Household_IDTextBox)
        Me.Controls.Add(Household_LNameLabel)
        Me.Controls.Add(Me.Household_LNameTextBox)
        Me.Controls.Add(Household_EmailLabel)
        Me.Controls.Add(Me.Household_EmailTextBox)
        Me.Controls.Add(Household_PhoneLabel)
        Me.Controls.Add(Household_Primary_ContactLabel)
        Me.Controls.Add(Me.Household_Primary_ContactTextBox)
        Me.Controls.Add(Me.HOUSEHOLDBindingNavigator)
        Me.Name = "HOUSEHOLD"
        Me.Text = "HOUSEHOLD"
        CType(Me.SoltaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HOUSEHOLDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HOUSEHOLDBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HOUSEHOLDBindingNavigator.ResumeLayout(False)
        Me.HOUSEHOLDBindingNavigator.PerformLayout()
        CType(Me.GYMNASTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByToolStrip.ResumeLayout(False)
        Me.FillByToolStrip.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SoltaBexDataSet As SoltaBexDataSet
    Friend WithEvents HOUSEHOLDBindingSource As BindingSource
    Friend WithEvents HOUSEHOLDTableAdapter As SoltaBexDataSetTableAdapters.HOUSEHOLDTableAdapter
    Friend WithEvents TableAdapterManager As SoltaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents HOUSEHOLDBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents HOUSEHOLDBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Household_IDTextBox As TextBox
    Friend WithEvents Household_LNameTextBox As TextBox
    Friend WithEvents Household_EmailTextBox As TextBox
    Friend WithEvents Household_Primary_ContactTextBox As TextBox
    Friend WithEvents GYMNASTTableAdapter As SoltaBexDataSetTableAdapters.GYMNASTTableAdapter
    Friend WithEvents GYMNASTBindingSource As BindingSource
    Friend WithEvents MaskedTextBox1 As MaskedTextBox
    Friend WithEvents FillByToolStrip As ToolStrip
    Friend WithEvents Household_LNameToolStripLabel As ToolStripLabel
    Friend WithEvents Household_LNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByToolStripButton As ToolStripButton
    Friend WithEvents btnClose As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
