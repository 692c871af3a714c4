Public Class LEVEL

    Private Sub LEVELBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LEVELBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's pending cell edit to the row; otherwise UpdateAll
        ' misses it.
        Me.Validate()
        ' Mono's Validate leaves the cell being edited out of the row; end its edit as .NET does.
        Me.LEVELDataGridView.EndEdit()
        Me.LEVELBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SoltaBexDataSet)

    End Sub

    Private Sub LEVEL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LEVELTableAdapter.Fill(Me.SoltaBexDataSet.LEVEL)

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
