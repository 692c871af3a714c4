Imports System
Imports System.Data.SqlClient

Public Class HOUSEHOLD
    Dim IsAdding As Boolean 'user flag

    Private Sub HOUSEHOLDBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles HOUSEHOLDBindingNavigatorSaveItem.Click
        Try 'using the try block to validate user input
            Me.Validate()
            ' Validate and EndEdit push the focused box's pending text into the row; without them
            ' UpdateAll misses the last edit.
            ' Mono's Validate and EndEdit leave the boxes' text out of the row; write it as .NET does.
            BoundBoxes.WriteValues(Me.HOUSEHOLDBindingSource)
            Me.HOUSEHOLDBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SoltaBexDataSet)

        Catch ex As Exception
            MsgBox("Validation Error. Please try again.", , "Error")
        End Try
    End Sub

    Private Sub HOUSEHOLD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.GYMNASTTableAdapter.Fill(Me.SoltaBexDataSet.GYMNAST)
        Me.HOUSEHOLDTableAdapter.Fill(Me.SoltaBexDataSet.HOUSEHOLD)
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf AddNewItem_Added
        ' Mono sizes a tool strip's text box to its text, so an empty one has no width; give it one.
        Me.Household_LNameToolStripTextBox.TextBox.MinimumSize = New Size(100, 0)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        IsAdding = True
    End Sub

    ''' <summary>
    ''' The next number comes from the database, not the dataset: if the highest saved Household_ID
    ''' is 41, the textbox gets 42.
    ''' </summary>
    Private Sub HOUSEHOLDBindingSource_CurrentItemChanged(sender As Object, e As EventArgs) Handles HOUSEHOLDBindingSource.CurrentItemChanged
        If (IsAdding) Then
            Try
                Dim objNewCMD As SqlCommand = New SqlCommand()
                objNewCMD.CommandText = "SELECT Max(Household_ID) AS MaxID FROM HOUSEHOLD"
                objNewCMD.CommandType = CommandType.Text
                objNewCMD.Connection = Me.HOUSEHOLDTableAdapter.Connection
                objNewCMD.Connection.Open()
                Dim objMaxID As Object = objNewCMD.ExecuteScalar()
                ' An empty table returns DBNull, counted as 0, so the first household gets number
                ' 1.
                If IsDBNull(objMaxID) Then objMaxID = 0
                Dim iPKNextID As Integer = objMaxID + 1
                objNewCMD.Connection.Close()
                Me.Household_IDTextBox.Text = iPKNextID.ToString()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ' Mono's AddNew leaves the position on the old row, and its boxes refresh after CurrentItemChanged;
    ' once the navigator has added the row, move to it as .NET does and fill its ID box.
    Private Sub AddNewItem_Added(sender As Object, e As EventArgs)
        Me.HOUSEHOLDBindingSource.MoveLast()
        HOUSEHOLDBindingSource_CurrentItemChanged(sender, e)
        ' The new row is numbered; moving off it or searching is no longer adding.
        IsAdding = False
    End Sub

    Private Sub FillByToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByToolStripButton.Click
        Try
            ' ClearBeforeFill is set, so only matching households remain loaded.
            Me.HOUSEHOLDTableAdapter.FillBy(Me.SoltaBexDataSet.HOUSEHOLD, Me.Household_LNameToolStripTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
