''' <summary>
''' Checks that the level form lists the seeded levels in a grid. It also checks that the save
''' button commits and stores an edit still open in a cell, while leaving the other row as it was.
''' </summary>
Public Class LevelTests

    <Fact>
    Public Sub ListsLevelsAndSavesAnEditedRequirement()
        Db.Reset()
        Db.Exec("INSERT INTO LEVEL (Level_ID, Level_Number, Level_Requirements) VALUES (@p0, @p1, @p2)", "L3", 3, "Cartwheel")
        Db.Exec("INSERT INTO LEVEL (Level_ID, Level_Number, Level_Requirements) VALUES (@p0, @p1, @p2)", "L4", 4, "Round-off")
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim form = Ui.Open(New LEVEL())
                       Dim grid = form.LEVELDataGridView
                       Assert.Equal(2, grid.Rows.Count)
                       ' L3 comes first, with its number formatted as text.
                       Assert.Equal("L3", grid.Rows(0).Cells(0).FormattedValue)
                       Assert.Equal("3", grid.Rows(0).Cells(1).FormattedValue)
                       grid.CurrentCell = grid.Rows(1).Cells(2)
                       grid.BeginEdit(True)
                       ' The edit is left uncommitted in the editing control, so the save itself
                       ' must end the edit for the change to reach the database.
                       grid.EditingControl.Text = "Back walkover"
                       form.LEVELBindingNavigatorSaveItem.PerformClick()
                       Assert.Empty(boxes.Texts)
                   End Using
               End Sub)
        Assert.Equal("Back walkover", Db.Scalar("SELECT Level_Requirements FROM LEVEL WHERE Level_ID = 'L4'"))
        Assert.Equal("Cartwheel", Db.Scalar("SELECT Level_Requirements FROM LEVEL WHERE Level_ID = 'L3'"))
    End Sub
End Class
