''' <summary>
''' Exercises the household form. The tests cover browsing households with their gymnasts listed
''' beneath, numbering and saving new households, searching by last name, and refusing rows whose
''' required name is empty. The second test also opens the gymnast form to show that the same rule
''' and message apply there. Each test starts from Db.Reset, so IDs and counts depend only on the
''' rows seeded here.
''' </summary>
Public Class HouseholdTests

    <Fact>
    Public Sub LoadsMovesAddsSavesAndSearchesHouseholds()
        Db.Reset()
        Db.SeedGymnast(7, "Amy", "Jones")
        Db.Exec("INSERT INTO HOUSEHOLD (Household_ID, Household_LName) VALUES (9, 'Brown')")
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim form = Ui.Open(New HOUSEHOLD())
                       Assert.True(form.Household_LNameToolStripTextBox.Width >= 100, "the empty search box has no room to type in")
                       ' SeedGymnast puts gymnast 7 in household 7, which is current on open with
                       ' that one gymnast below it.
                       Assert.Equal("7", form.Household_IDTextBox.Text)
                       Assert.Equal(1, form.GYMNASTBindingSource.Count)
                       form.BindingNavigatorMoveNextItem.PerformClick()
                       Assert.Equal("Brown", form.Household_LNameTextBox.Text)
                       Assert.Equal(0, form.GYMNASTBindingSource.Count)

                       form.BindingNavigatorAddNewItem.PerformClick()
                       ' A new ID is one above the highest saved ID, here 9 + 1.
                       Assert.Equal("10", form.Household_IDTextBox.Text)
                       form.Household_LNameTextBox.Text = "Smith"
                       form.Household_EmailTextBox.Text = "smith@example.com"
                       form.HOUSEHOLDBindingNavigatorSaveItem.PerformClick()
                       ' The save writes through at once, so the database holds the row while the
                       ' form is still open.
                       Assert.Equal("smith@example.com", Db.Scalar("SELECT Household_Email FROM HOUSEHOLD WHERE Household_ID = 10 AND Household_LName = 'Smith'"))

                       ' A search after Add New finds saved households, with no ID query on the search's connection.
                       form.BindingNavigatorAddNewItem.PerformClick()
                       form.Household_LNameToolStripTextBox.Text = "Smith"
                       form.FillByToolStripButton.PerformClick()
                       Assert.Equal(1, form.HOUSEHOLDBindingSource.Count)
                       Assert.Equal("10", form.Household_IDTextBox.Text)
                       Assert.Empty(boxes.Texts)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyRequiredNameIsRefusedUntilItIsTypedAndAnEmptyOptionalBoxIsSavedAsNull()
        Db.Reset()
        Ui.Run(Sub()
                   Using boxes As New MessageBoxes()
                       Dim form = Ui.Open(New HOUSEHOLD())
                       ' Saving with no rows at all raises no message.
                       form.HOUSEHOLDBindingNavigatorSaveItem.PerformClick()
                       form.BindingNavigatorAddNewItem.PerformClick()
                       form.HOUSEHOLDBindingNavigatorSaveItem.PerformClick()
                       Ui.Pump()
                       ' Only the save with a blank name after Add New raised a message.
                       Assert.Equal({"Validation Error. Please try again."}, boxes.Texts)
                       Assert.Equal(0, Db.Scalar("SELECT COUNT(*) FROM HOUSEHOLD"))
                       form.Household_LNameTextBox.Text = "Smith"
                       ' Once the name is typed, the same pending row saves. Its untouched boxes
                       ' are stored as NULL, as the final checks show.
                       form.HOUSEHOLDBindingNavigatorSaveItem.PerformClick()

                       Dim gymnasts = Ui.Open(New GYMNAST_SCORE())
                       gymnasts.BindingNavigatorAddNewItem.PerformClick()
                       gymnasts.Gymnast_LNameTextBox.Text = "Lee"
                       gymnasts.GYMNASTBindingNavigatorSaveItem.PerformClick()
                       Ui.Pump()
                       ' A gymnast without a first name raises the second message and saves
                       ' nothing.
                       Assert.Equal(2, boxes.Texts.Count)
                       Assert.Equal(0, Db.Scalar("SELECT COUNT(*) FROM GYMNAST"))
                       gymnasts.Gymnast_FNameTextBox.Text = "Cal"
                       gymnasts.GYMNASTBindingNavigatorSaveItem.PerformClick()
                       Ui.Pump()
                       ' The count stays at 2, so the save with both names raised no new message.
                       Assert.Equal(2, boxes.Texts.Count)
                   End Using
               End Sub)
        Assert.Equal(1, Db.Scalar("SELECT COUNT(*) FROM HOUSEHOLD WHERE Household_LName = 'Smith' AND Household_Email IS NULL AND Household_Primary_Contact IS NULL"))
        Assert.Equal(1, Db.Scalar("SELECT COUNT(*) FROM GYMNAST WHERE Gymnast_FName = 'Cal' AND Gymnast_LName = 'Lee'"))
    End Sub

    <Fact>
    Public Sub TheFirstHouseholdGetsNumberOne()
        Db.Reset()
        Ui.Run(Sub()
                   Dim form = Ui.Open(New HOUSEHOLD())
                   form.BindingNavigatorAddNewItem.PerformClick()
                   ' With no households at all, the first ID is 1.
                   Assert.Equal("1", form.Household_IDTextBox.Text)
               End Sub)
    End Sub
End Class
