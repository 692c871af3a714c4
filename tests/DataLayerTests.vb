Imports SoltaBex.SoltaBexDataSetTableAdapters

Public Class DataLayerTests

    <Fact>
    Public Sub CoachesAreInsertedWithTheirNewIdUpdatedAndDeleted()
        Db.Reset()
        Dim ds As New SoltaBexDataSet()
        Dim adapter As New COACHTableAdapter()
        ' Coach_ID is passed as Nothing. After Update, the row holds the key the database
        ' generated, and the next lines check it against the stored row.
        Dim coach = ds.COACH.Rows.Add(Nothing, "Ann", "Lee", New Date(1980, 2, 3), "5551234567", "ann@example.com")
        Assert.Equal(1, adapter.Update(ds.COACH))
        Dim id = CInt(coach("Coach_ID"))
        Assert.Equal(id, CInt(Db.Scalar("SELECT Coach_ID FROM COACH WHERE Coach_LName = 'Lee'")))

        coach("Coach_Email") = "lee@example.com"
        Assert.Equal(1, adapter.Update(ds.COACH))
        Assert.Equal(1, adapter.Update("Ann", "Lee", New Date(1980, 2, 3), "5559999999", "lee@example.com", id, "Ann", "Lee", New Date(1980, 2, 3), "5551234567", "lee@example.com"))
        Dim loaded = adapter.GetData()
        Assert.Equal("5559999999", CStr(loaded.Rows(0)("Coach_Phone")).Trim())
        Assert.Equal(New Date(1980, 2, 3), loaded.Rows(0)("Coach_DoB"))

        ' Optimistic concurrency: a delete with stale originals removes nothing.
        Assert.Equal(0, adapter.Delete(id, "Ann", "Lee", New Date(1980, 2, 3), "5551234567", "lee@example.com"))
        Assert.Equal(1, adapter.Delete(id, "Ann", "Lee", New Date(1980, 2, 3), "5559999999", "lee@example.com"))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM COACH")))
    End Sub

    <Fact>
    Public Sub LevelCoachesAreInsertedUpdatedAndDeletedWithNullableLevels()
        Db.Reset()
        ' The level row is written first so that the L4 given to LEVEL_COACH below refers to an
        ' existing level.
        Db.Exec("INSERT INTO LEVEL (Level_ID, Level_Number) VALUES ('L4', 4)")
        Dim coaches As New COACHTableAdapter()
        coaches.Insert("Ann", "Lee", New Date(1980, 2, 3), "5551234567", "ann@example.com")
        Dim coachId = CInt(Db.Scalar("SELECT Coach_ID FROM COACH"))
        Dim adapter As New LEVEL_COACHTableAdapter()
        Dim start As New Date(2019, 9, 1)
        ' Nothing goes in the place after the start date, so this insert passes with that value
        ' empty.
        Assert.Equal(1, adapter.Insert(coachId, "L4", start, Nothing, "Spotting"))
        Assert.Equal(1, adapter.Update(4, "Head coach", coachId, "L4", start, Nothing, "Spotting"))
        Dim ds As New SoltaBexDataSet()
        adapter.Fill(ds.LEVEL_COACH)
        Assert.Equal(4, ds.LEVEL_COACH.Rows(0)("Level_Assigned"))
        Assert.Equal(start, ds.LEVEL_COACH.Rows(0)("Start_Date"))
        Assert.Equal(1, adapter.Delete(coachId, "L4", start, 4, "Head coach"))
        Assert.Equal(0, adapter.GetData().Rows.Count)
    End Sub

    <Fact>
    Public Sub PreviousExperienceAndScoresRoundTrip()
        Db.Reset()
        Db.SeedGymnast(1, "Amy", "Jones")
        Dim experience As New PREV_EXPERIENCETableAdapter()
        Assert.Equal(1, experience.Insert(1, "Tumble Town", "Austin", "TX", New Date(2015, 1, 5), New Date(2018, 6, 1), 3))
        Dim row = experience.GetData().Rows(0)
        Dim id = CInt(row("PrevExp_ID"))
        ' The first new value is Nothing. The Delete on the next line passes Nothing in the same
        ' place, so it matches the updated row.
        Assert.Equal(1, experience.Update(Nothing, "Tumble Town", "Dallas", "TX", New Date(2015, 1, 5), New Date(2018, 6, 1), 3, id, 1, "Tumble Town", "Austin", "TX", New Date(2015, 1, 5), New Date(2018, 6, 1), 3))
        Assert.Equal(1, experience.Delete(id, Nothing, "Tumble Town", "Dallas", "TX", New Date(2015, 1, 5), New Date(2018, 6, 1), 3))

        Dim scores As New SCORETableAdapter()
        Assert.Equal(1, scores.Insert(1, "FX", 9.125D, "routine", "feedback", New Date(2019, 3, 1)))
        Dim ds As New SoltaBexDataSet()
        scores.Fill(ds.SCORE)
        ' 9.125 has to come back exactly as a Decimal, not as a rounded or floating-point value.
        Assert.Equal(9.125D, ds.SCORE.Rows(0)("Score"))
        Assert.Equal("FX", ds.SCORE.Rows(0)("Event_ID"))
        ds.SCORE.Rows(0)("Score") = 9.25D
        Assert.Equal(1, scores.Update(ds.SCORE))
        Assert.Equal(9.25D, CDec(Db.Scalar("SELECT Score FROM SCORE")))
    End Sub

    <Fact>
    Public Sub AFailingStatementRaisesSqlExceptionWithTheDatabaseMessage()
        Db.Reset()
        ' No gymnast 99 is added in this test, so the insert breaks SCORE's foreign key. SqlClient
        ' then raises SqlException, and its message carries the database's text, which the next
        ' line checks.
        Dim ex = Assert.Throws(Of SqlException)(Sub() Call New SCORETableAdapter().Insert(99, "VT", 9.5D, "routine", "feedback", New Date(2019, 3, 1)))
        Assert.Contains("FOREIGN KEY constraint failed", ex.Message)
    End Sub
End Class
