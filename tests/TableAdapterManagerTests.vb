Imports SoltaBex.SoltaBexDataSetTableAdapters

''' <summary>
''' Checks that TableAdapterManager.UpdateAll writes HOUSEHOLD, GYMNAST and SCORE rows in an order
''' the foreign keys allow, and that it applies them as one unit. Manager builds a fresh manager
''' with all three adapters for each call.
''' </summary>
Public Class TableAdapterManagerTests

    Private Shared Function Manager() As TableAdapterManager
        Return New TableAdapterManager With {
            .HOUSEHOLDTableAdapter = New HOUSEHOLDTableAdapter(),
            .GYMNASTTableAdapter = New GYMNASTTableAdapter(),
            .SCORETableAdapter = New SCORETableAdapter()}
    End Function

    <Fact>
    Public Sub InsertsParentsBeforeChildrenAndDeletesChildrenFirst()
        Db.Reset()
        Dim ds As New SoltaBexDataSet()
        ' Added children first, so table order alone would insert them before their parents.
        Dim score = ds.SCORE.Rows.Add(Nothing, 1, "VT", 9.5D, "routine", "feedback", New Date(2019, 3, 1))
        Dim gymnast = ds.GYMNAST.Rows.Add(1, 1, "Amy", "Jones", New Date(2012, 3, 4))
        Dim household = ds.HOUSEHOLD.Rows.Add(1, "Jones", Nothing, Nothing, Nothing)
        ' UpdateAll returns the three rows written and accepts their changes.
        Assert.Equal(3, Manager().UpdateAll(ds))
        Assert.Equal(DataRowState.Unchanged, score.RowState)
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM SCORE WHERE Gymnast_ID = 1")))

        household.Delete()
        gymnast.Delete()
        score.Delete()
        ' The parents were deleted first here, so success shows the manager deletes children
        ' first.
        Assert.Equal(3, Manager().UpdateAll(ds))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM HOUSEHOLD")))
    End Sub

    <Fact>
    Public Sub AFailingRowRollsBackTheWholeUpdate()
        Db.Reset()
        Dim ds As New SoltaBexDataSet()
        Dim household = ds.HOUSEHOLD.Rows.Add(1, "Jones", Nothing, Nothing, Nothing)
        ' Household 99 does not exist, so this gymnast's insert fails after the household's
        ' insert.
        ds.GYMNAST.Rows.Add(1, 99, "Amy", "Jones", New Date(2012, 3, 4))
        Assert.Throws(Of SqlException)(Sub() Manager().UpdateAll(ds))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM HOUSEHOLD")))
        ' The household insert is undone in the database, and the row keeps its Added state.
        Assert.Equal(DataRowState.Added, household.RowState)
    End Sub
End Class
