<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartMenu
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnHousehold = New System.Windows.Forms.Button()
        Me.btnGymnastScore = New System.Windows.Forms.Button()
        Me.btnLevel = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnHousehold
        '
        Me.btnHousehold.Location = New System.Drawing.Point(30, 20)
        Me.btnHousehold.Name = "btnHousehold"
        Me.btnHousehold.Size = New System.Drawing.Size(180, 30)
        Me.btnHousehold.TabIndex = 0
        Me.btnHousehold.Text = "Households"
        Me.btnHousehold.UseVisualStyleBackColor = True
        '
        'btnGymnastScore
        '
        Me.btnGymnastScore.Location = New System.Drawing.Point(30, 60)
        Me.btnGymnastScore.Name = "btnGymnastScore"
        Me.btnGymnastScore.Size = New System.Drawing.Size(180, 30)
        Me.btnGymnastScore.TabIndex = 1
        Me.btnGymnastScore.Text = "Gymnasts and Scores"
        Me.btnGymnastScore.UseVisualStyleBackColor = True
        '
        'btnLevel
        '
        Me.btnLevel.Location = New System.Drawing.Point(30, 100)
        Me.btnLevel.Name = "btnLevel"
        Me.btnLevel.Size = New System.Drawing.Size(180, 30)
        Me.btnLevel.TabIndex = 2
        Me.btnLevel.Text = "Levels"
        Me.btnLevel.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(30, 140)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(180, 30)
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "Score Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'StartMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 190)
        Me.Controls.Add(Me.btnHousehold)
        Me.Controls.Add(Me.btnGymnastScore)
        Me.Controls.Add(Me.btnLevel)
        Me.Controls.Add(Me.btnSearch)
        Me.Name = "StartMenu"
        Me.Text = "SoltaBex"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnHousehold As System.Windows.Forms.Button
    Friend WithEvents btnGymnastScore As System.Windows.Forms.Button
    Friend WithEvents btnLevel As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
End Class
