''' <summary>
''' Drives the gymnast-and-score form against a freshly reset database and checks both what it shows
''' and what it writes back. Rows are seeded through Db, and the form opens through Ui.Open so its
''' Load runs. Navigator, search and save buttons are then clicked as a user would click them. A
''' MessageBoxes instance catches every message box the form raises, so each test can assert that
''' none, or exactly the expected ones, appeared. TypeScore is the shared step that adds a floor
''' score to the grid for whichever gymnast is current.
''' </summary>
Public Class GymnastScoreTests

    <Fact>
    Public Sub BrowsesGymnastsWithTheirScoresAndSearchesByName()
        Db.Reset()
        Db.SeedGymnast(1, "Amy", "Jones")
        Db.SeedGymnast(2, "Bea", "Smith")
        Db.SeedScore(1, "VT", 9.5D, New Date(2024, 3, 1))
        Db.SeedScore(2, "UB", 8.75D, New Date(2024, 3, 2))
        Db.SeedScore(2, "BB", 9.1D, New Date(2024, 3, 3))
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim form = Ui.Open(New GYMNAST_SCORE())
                       Assert.True(form.Gymnast_FNameToolStripTextBox.Width >= 100, "the empty first-name box has no room to type in")
                       Assert.True(form.Gymnast_LNameToolStripTextBox.Width >= 100, "the empty last-name box has no room to type in")
                       ' Gymnast 1 is current on open, and the score grid holds only its one VT
                       ' score, not gymnast 2's two scores.
                       Assert.Equal("1", form.Gymnast_IDTextBox.Text)
                       Assert.Equal(1, form.SCOREBindingSource.Count)
                       Dim row = form.SCOREDataGridView.Rows(0)
                       ' The name column shows first and last name joined by a space, not the
                       ' gymnast ID stored in SCORE.
                       Assert.Equal("Amy Jones", row.Cells("DataGridViewTextBoxColumn2").FormattedValue)
                       Assert.Equal("VT", row.Cells("DataGridViewTextBoxColumn3").FormattedValue)

                       ' Moving to gymnast 2 has to refilter the score binding to that gymnast's
                       ' UB and BB scores.
                       form.BindingNavigatorMoveNextItem.PerformClick()
                       Assert.Equal("Bea", form.Gymnast_FNameTextBox.Text)
                       Assert.Equal(2, form.SCOREBindingSource.Count)

                       form.Gymnast_FNameToolStripTextBox.Text = "Bea"
                       ' The first-name search narrows the gymnast list to gymnast 2 alone. The
                       ' last-name search on FillBy1 then yields gymnast 1, so each search runs
                       ' over the whole table rather than over the previous result.
                       form.FillByToolStripButton.PerformClick()
                       Assert.Equal(1, form.GYMNASTBindingSource.Count)
                       Assert.Equal("2", form.Gymnast_IDTextBox.Text)
                       form.Gymnast_LNameToolStripTextBox.Text = "Jones"
                       form.FillBy1ToolStripButton.PerformClick()
                       Assert.Equal(1, form.GYMNASTBindingSource.Count)
                       Assert.Equal("1", form.Gymnast_IDTextBox.Text)
                       Assert.Empty(boxes.Texts)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub GymnastsAddedOneAfterTheOtherAreNumberedAndSavedWithTheirHouseholdsAndDates()
        Db.Reset()
        Db.Exec("INSERT INTO HOUSEHOLD (Household_ID, Household_LName) VALUES (1, 'Jones'), (2, 'Brown')")
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim form = Ui.Open(New GYMNAST_SCORE())
                       form.BindingNavigatorAddNewItem.PerformClick()
                       ' With GYMNAST empty the first new ID is 1. After gymnast 1 is saved, the
                       ' next Add New yields 2, one above the highest.
                       Assert.Equal("1", form.Gymnast_IDTextBox.Text)
                       form.Gymnast_FNameTextBox.Text = "Cal"
                       form.Gymnast_LNameTextBox.Text = "Lee"
                       ' Index 1 of the household list is stored as Household_ID 2, as the first
                       ' query after the form closes confirms; index 0 below stores 1.
                       form.ComboBox1.SelectedIndex = 1
                       form.GYMNASTBindingNavigatorSaveItem.PerformClick()
                       ' A score for the gymnast just saved goes into the rows the grid now shows.
                       TypeScore(form, 9.65D)
                       form.GYMNASTBindingNavigatorSaveItem.PerformClick()

                       ' The second Add New moves off a saved gymnast, whose date the picker shows.
                       form.BindingNavigatorAddNewItem.PerformClick()
                       Assert.Equal("2", form.Gymnast_IDTextBox.Text)
                       form.Gymnast_FNameTextBox.Text = "Dee"
                       form.Gymnast_LNameTextBox.Text = "Ray"
                       form.Gymnast_DoBDateTimePicker.Value = New Date(2021, 6, 7)
                       form.ComboBox1.SelectedIndex = 0
                       form.GYMNASTBindingNavigatorSaveItem.PerformClick()
                       form.BindingNavigatorMoveFirstItem.PerformClick()
                       ' Back on the first gymnast, the household box shows Cal's saved household
                       ' 2 again rather than Dee's later choice.
                       Assert.Equal(2, form.ComboBox1.SelectedValue)
                       Assert.Empty(boxes.Texts)
                   End Using
               End Sub)
        Assert.Equal(1, Db.Scalar("SELECT COUNT(*) FROM GYMNAST WHERE Gymnast_ID = 1 AND Gymnast_FName = 'Cal' AND Household_ID = 2"))
        Assert.Equal(New Date(2021, 6, 7), Db.Scalar("SELECT Gymnast_DoB FROM GYMNAST WHERE Gymnast_ID = 2 AND Gymnast_FName = 'Dee' AND Household_ID = 1"))
        ' The score typed between the two saves is stored against gymnast 1, the gymnast current
        ' when it was typed.
        Assert.Equal(1, Db.Scalar("SELECT Gymnast_ID FROM SCORE WHERE Score = 9.65 AND Routine_Feedback = 'clean landing'"))
    End Sub

    <Fact>
    Public Sub AScoreAddedInTheGridIsSavedAndThereWhenTheFormOpensAgain()
        Db.Reset()
        Db.SeedGymnast(1, "Amy", "Jones")
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim form = Ui.Open(New GYMNAST_SCORE())
                       TypeScore(form, 9.65D)
                       form.GYMNASTBindingNavigatorSaveItem.PerformClick()
                       Assert.Empty(boxes.Texts)
                       ' After the save the grid holds just the one saved score row.
                       Assert.Equal(1, form.SCOREDataGridView.Rows.Count)
                   End Using
               End Sub)
        Assert.Equal(1, Db.Scalar("SELECT Gymnast_ID FROM SCORE WHERE Event_ID = 'FX' AND Routine_Feedback = 'clean landing'"))
        ' A second form opened on the same database shows the score, so the score was read back
        ' from SCORE and not just kept in the first form.
        Ui.Run(Sub()
                   Dim form = Ui.Open(New GYMNAST_SCORE())
                   Assert.Equal(1, form.SCOREBindingSource.Count)
                   Assert.Equal("FX", form.SCOREDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn3").FormattedValue)
               End Sub)
    End Sub

    <Fact>
    Public Sub AScoreWithoutAScoreValueIsNotSaved()
        Db.Reset()
        Db.SeedGymnast(1, "Amy", "Jones")
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim form = Ui.Open(New GYMNAST_SCORE())
                       ' Leaving Score as DBNull is what makes this save fail validation.
                       TypeScore(form, DBNull.Value)
                       form.GYMNASTBindingNavigatorSaveItem.PerformClick()
                       ' Pumping gives the MessageBoxes timer time to catch and close the modal
                       ' box before the assertion runs.
                       Ui.Pump()
                       Assert.Equal({"Validation Error. Please try again."}, boxes.Texts)
                   End Using
               End Sub)
        ' The refused row never reaches SCORE.
        Assert.Equal(0, Db.Scalar("SELECT COUNT(*) FROM SCORE"))
    End Sub

    ''' <summary>Clicks Add Score and types a floor routine into the row it adds.</summary>
    Private Sub TypeScore(form As GYMNAST_SCORE, score As Object)
        form.AddScore.PerformClick()
        ' AddScore appends its row at the end of the grid, so the last row is the one to fill.
        Dim row = form.SCOREDataGridView.Rows(form.SCOREDataGridView.Rows.Count - 1)
        ' Column 7 holds the score date, 3 the event, 4 the score, 5 the routine description and 6
        ' the feedback.
        row.Cells("DataGridViewTextBoxColumn7").Value = New Date(2024, 4, 5)
        row.Cells("DataGridViewTextBoxColumn3").Value = "FX"
        row.Cells("DataGridViewTextBoxColumn4").Value = score
        row.Cells("DataGridViewTextBoxColumn5").Value = "new routine"
        row.Cells("DataGridViewTextBoxColumn6").Value = "clean landing"
    End Sub
End Class
