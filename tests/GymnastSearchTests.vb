''' <summary>
''' Checks the score search form. Its level, name and event lists are filled from the database, and
''' a search by level, gymnast, event and date range fills the results grid and the summary labels.
''' SeedScores gives gymnast 1 four VT scores, one of them after the searched range, plus a UB
''' score, and gives gymnast 2 one VT score. Search sets every filter and then clicks the search
''' button.
''' </summary>
Public Class GymnastSearchTests

    Private Shared Sub SeedScores()
        Db.Reset()
        Db.SeedGymnast(1, "Amy", "Jones", "L4", 4)
        Db.SeedGymnast(2, "Bea", "Smith", "L2", 2)
        Db.SeedScore(1, "VT", 9.7D, New Date(2024, 3, 1))
        Db.SeedScore(1, "VT", 9.5D, New Date(2024, 3, 10))
        Db.SeedScore(1, "VT", 9.0D, New Date(2024, 3, 31))
        Db.SeedScore(1, "VT", 9.9D, New Date(2024, 4, 1))
        Db.SeedScore(1, "UB", 9.5D, New Date(2024, 3, 5))
        Db.SeedScore(2, "VT", 9.6D, New Date(2024, 3, 2))
    End Sub

    ' The dates are later than the pickers' first upper limit.
    Private Shared Function Search(form As GymnastSearch, eventId As String) As GymnastSearch
        form.cboLevel.SelectedValue = 4
        ' The name box's values are full names, matching the Gymnast_FullName column listed in the
        ' test below.
        form.cboName.SelectedValue = "Amy Jones"
        form.cboEvent.SelectedValue = eventId
        form.dtBegDate.Value = New Date(2024, 3, 1)
        form.dtEndDate.Value = New Date(2024, 3, 31)
        form.btnSearch.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub SearchesScoresAndShowsTheirStatistics()
        SeedScores()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim form = Ui.Open(New GymnastSearch())
                       Assert.Equal({"2", "4"}, form.cboLevel.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Level_Number"))))
                       Assert.Equal({"Amy Jones", "Bea Smith"}, form.cboName.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Gymnast_FullName"))))
                       ' Each list opens on its first item: level 2, Amy Jones and VT.
                       Assert.Equal({"2", "Amy Jones", "VT"}, {CStr(form.cboLevel.SelectedValue), CStr(form.cboName.SelectedValue), CStr(form.cboEvent.SelectedValue)})

                       Search(form, "VT")
                       ' Only Amy's VT scores of 1, 10 and 31 March fall in the range. The 1 April
                       ' score and Bea's VT score are left out.
                       Assert.Equal(3, form.SearchResultsDataGridView.Rows.Count)
                       Assert.Equal({"4", "Amy Jones", "VT"}, form.SearchResultsDataGridView.Rows(0).Cells.Cast(Of DataGridViewCell)().Take(3).Select(Function(c) CStr(c.FormattedValue)))
                       Assert.Equal("3", form.lblNumScores.Text)
                       Assert.Equal("9.700", form.lblMaxScore.Text)
                       Assert.Equal("9.000", form.lblMinScore.Text)
                       ' The average is (9.7 + 9.5 + 9.0) / 3 = 9.4, shown to three decimals. Only
                       ' the 9.7 counts as a hit, so 1 of 3 gives 33.33%.
                       Assert.Equal("9.400", form.lblAvgScore.Text)
                       Assert.Equal("33.33%", form.lblHitRate.Text)

                       ' UB's target is 9.4, so its 9.5 is a hit where VT's 9.5 is not.
                       Search(form, "UB")
                       Assert.Equal("1", form.lblNumScores.Text)
                       Assert.Equal("100.00%", form.lblHitRate.Text)
                       Assert.Empty(boxes.Texts)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyResultSaysNoRecordsFoundAndAFailingQueryShowsItsMessage()
        SeedScores()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim form = Search(Ui.Open(New GymnastSearch()), "BB")
                       ' Amy has no BB scores, so the empty result raises this message and the
                       ' count label shows 0.
                       Assert.Equal({"No records found."}, boxes.Texts)
                       Assert.Equal("0", form.lblNumScores.Text)

                       boxes.Texts.Clear()
                       ' Prefixing 1 to the port, so that 14330 becomes 114330, points the adapter
                       ' where no server answers. Connect Timeout=1 keeps the failure quick.
                       form.SearchResultsTableAdapter.Connection = New SqlConnection(Db.ConnectionString.Replace("localhost,", "localhost,1") & ";Connect Timeout=1")
                       Search(form, "VT")
                       ' The failed query shows its own error text first and then the same
                       ' empty-result message.
                       Assert.Equal(2, boxes.Texts.Count)
                       Assert.Contains("SNI", boxes.Texts(0))
                       Assert.Equal("No records found.", boxes.Texts(1))
                   End Using
               End Sub)
    End Sub
End Class
