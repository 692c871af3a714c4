Public Class GYMNAST_SCORE
    'Initialize isAdding boolean
    Dim IsAdding As Boolean
    'Initialize integers
    Dim i As Integer

    Private Sub GYMNASTBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles GYMNASTBindingNavigatorSaveItem.Click
        Try
            ' Validate commits the value still being typed in the focused control, and EndEdit
            ' pushes the pending edit into the row; without them, UpdateAll would miss the last
            ' change.
            Me.Validate()
            ' Mono's Validate and EndEdit leave the boxes' text and the grid's pending row out of
            ' the table; write them as .NET does.
            BoundBoxes.WriteValues(Me.GYMNASTBindingSource)
            Me.GYMNASTBindingSource.EndEdit()
            Me.SCOREDataGridView.EndEdit()
            Me.SCOREBindingSource.EndEdit()
            ' GYMNASTTableAdapter and SCORETableAdapter are set on the manager, so this writes
            ' gymnasts and their scores; the adapters left as Nothing are skipped.
            Me.TableAdapterManager.UpdateAll(Me.SoltaBexDataSet)
            ' Mono's grid shows a gymnast's first score twice once it is committed, and keeps the
            ' columns of a new gymnast's empty score list once it is saved; bind it again.
            Me.SCOREDataGridView.DataSource = Nothing
            Me.SCOREDataGridView.DataSource = Me.SCOREBindingSource

        Catch ex As Exception
            MsgBox("Validation Error. Please try again.", , "Error")
        End Try
    End Sub

    Private Sub GYMNAST_SCORE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Fill the data for the gymnasts in the table
        Me.HOUSEHOLDTableAdapter.Fill(Me.SoltaBexDataSet.HOUSEHOLD)
        ' EVENT is a Visual Basic keyword, so the typed table property is _EVENT.
        Me.EVENTTableAdapter.Fill(Me.SoltaBexDataSet._EVENT)
        Me.SCORETableAdapter.Fill(Me.SoltaBexDataSet.SCORE)
        Me.SCORETableAdapter.Fill(Me.SoltaBexDataSet.SCORE)
        Me.GYMNASTTableAdapter.Fill(Me.SoltaBexDataSet.GYMNAST)
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf AddNewItem_Added
        ' Mono sizes a tool strip's text box to its text, so an empty one has no width; give them one.
        Me.Gymnast_FNameToolStripTextBox.TextBox.MinimumSize = New Size(100, 0)
        Me.Gymnast_LNameToolStripTextBox.TextBox.MinimumSize = New Size(100, 0)
        ' Mono binds the grid's columns only when its data source is set, while the score list
        ' still has no gymnast to follow; bind them again now that it has.
        Me.SCOREDataGridView.DataSource = Nothing
        Me.SCOREDataGridView.DataSource = Me.SCOREBindingSource
        ' Mono's grid adds its new row twice when the user enters it, and the second add fails on the
        ' first row's empty Score; there Add Score adds the row the user types into.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then Me.SCOREDataGridView.AllowUserToAddRows = False

    End Sub
    'Prompt IsAdding as true
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        IsAdding = True
    End Sub

    ' Mono's AddNew leaves the position on the old row, and its boxes refresh after CurrentItemChanged;
    ' once the navigator has added the row, move to it as .NET does and fill its ID box.
    ' Mono can't push the new row's empty birth date into the date picker; keep the date the picker
    ' shows, which .NET saves with the row.
    Private Sub AddNewItem_Added(sender As Object, e As EventArgs)
        Me.GYMNASTBindingSource(Me.GYMNASTBindingSource.Count - 1)("Gymnast_DoB") = Me.Gymnast_DoBDateTimePicker.Value
        Me.GYMNASTBindingSource.MoveLast()
        GYMNASTBindingSource_CurrentItemChanged(sender, e)
        ' The new row is numbered; moving off it or editing another gymnast is no longer adding.
        IsAdding = False
    End Sub

    Private Sub GYMNASTBindingSource_CurrentItemChanged(sender As Object, e As EventArgs) Handles GYMNASTBindingSource.CurrentItemChanged
        Try
            If IsAdding = True Then
                'Set SQL to SELECT command and retrieve largest ID number in parent DB and increment
                Dim cmd As New SqlClient.SqlCommand
                cmd.CommandText = "SELECT Max(Gymnast_ID) AS MaxID FROM GYMNAST"
                cmd.CommandType = CommandType.Text
                'Use same connection string with scoreTable adapter
                cmd.Connection = Me.SCORETableAdapter.Connection
                ' The adapter's connection is closed outside its own fills, so it is opened only
                ' for this query and closed right after.
                cmd.Connection.Open()
                ' The maximum comes from the database, not from loaded rows, so it also counts
                ' gymnasts hidden by a name search. Example: if the largest Gymnast_ID is 41, the
                ' text box shows 42.
                Dim objMaxID As Object = cmd.ExecuteScalar
                If IsDBNull(objMaxID) Then objMaxID = 0
                Dim IntId = CInt(objMaxID + 1)
                cmd.Connection.Close()
                'Place text into text box based on increment while adding
                Me.Gymnast_IDTextBox.Text = IntId.ToString

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'Populate the score ID automatically while adding
    Private Sub SCOREBindingSource_CurrentItemChanged(sender As Object, e As EventArgs) Handles SCOREBindingSource.CurrentItemChanged
        Try


            Dim gr As Integer
            'Index of the last row in the score grid
            gr = Me.SCOREDataGridView.Rows.Count - 1
            'If there is a row past the first and adding
            If (gr > 0) And IsAdding = True Then
                Dim cmd As New SqlClient.SqlCommand
                'Retrieve the largest score ID and increment
                cmd.CommandText = "SELECT Max(Score_ID) AS MaxID FROM SCORE"
                cmd.CommandType = CommandType.Text
                'Use same connection string with scoreTable adapter
                cmd.Connection = Me.SCORETableAdapter.Connection
                cmd.Connection.Open()
                ' Example: if the largest Score_ID is 57, the last row gets 58.
                Dim objMaxID As Object = cmd.ExecuteScalar
                If IsDBNull(objMaxID) Then objMaxID = 0
                Dim IntId = CInt(objMaxID + 1)
                cmd.Connection.Close()
                'Place the incremented ID into the ID column of the last row
                Me.SCOREDataGridView.Rows(gr).Cells("Score_ID").Value = IntId.ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'Set score adding function and increment 
    Private Sub AddScore_Click(sender As Object, e As EventArgs) Handles AddScore.Click
        'Prompt auto populate for adding
        IsAdding = True
        Try
            ' Where the grid can't add rows (Mono, see Load), add the row here; adding commits the row
            ' before it, which Mono's grid shows twice if it was the gymnast's first, so show them again.
            If Not Me.SCOREDataGridView.AllowUserToAddRows Then Me.SCOREBindingSource.AddNew() : Me.SCOREBindingSource.ResetBindings(False)

            Dim gr As Integer
            'Index of the last row in the score grid
            gr = Me.SCOREDataGridView.Rows.Count - 1
            'If there is a row past the first and adding
            If (gr > 0) And IsAdding = True Then
                Dim cmd As New SqlClient.SqlCommand
                'Retrieve the largest score ID and increment
                cmd.CommandText = "SELECT Max(Score_ID) AS MaxID FROM SCORE"
                cmd.CommandType = CommandType.Text
                'Use same connection string with scoreTable adapter
                cmd.Connection = Me.SCORETableAdapter.Connection
                cmd.Connection.Open()
                Dim objMaxID As Object = cmd.ExecuteScalar
                If IsDBNull(objMaxID) Then objMaxID = 0
                i = CInt(objMaxID + 1)
                cmd.Connection.Close()
                'Place the incremented ID into the ID column of the last row
                Me.SCOREDataGridView.Rows(gr).Cells("Score_ID").Value = i.ToString
                i += 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The row is added; later moves and edits in the grid are not adds.
        IsAdding = False
    End Sub

    Private Sub Household_IDTextBox_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub FillByToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByToolStripButton.Click
        Try
            ' ClearBeforeFill is True, so GYMNAST holds only the matches, and the score grid
            ' follows the current gymnast through fk_GymnastID_Score.
            Me.GYMNASTTableAdapter.FillBy(Me.SoltaBexDataSet.GYMNAST, Gymnast_FNameToolStripTextBox.Text)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillBy1ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillBy1ToolStripButton.Click
        Try
            ' Same as the first-name search, matching on last name.
            Me.GYMNASTTableAdapter.FillBy1(Me.SoltaBexDataSet.GYMNAST, Gymnast_LNameToolStripTextBox.Text)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ' Mono's combo box cells show their value; show the gymnast's full name, as .NET does.
    Private Sub SCOREDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles SCOREDataGridView.CellFormatting
        If e.ColumnIndex <> Me.DataGridViewTextBoxColumn2.Index OrElse IsDBNull(e.Value) OrElse e.Value Is Nothing Then Return
        Dim gymnast = Me.SoltaBexDataSet.GYMNAST.Rows.Find(e.Value)
        If gymnast IsNot Nothing Then e.Value = gymnast("Gymnast_FullName")
    End Sub

    Private Sub SCOREBindingSource_DataError(sender As Object, e As BindingManagerDataErrorEventArgs) Handles SCOREBindingSource.DataError
        Try
            Me.Validate()

        Catch ex As Exception
            MsgBox("Validation error. Please try again.")
        End Try
    End Sub
    'Close button
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
