''' <summary>
''' Drives Home as a user would, editing, deleting and adding rows through its fields, grids and
''' buttons, then reads Libri or Perdorues back through TestDatabase.Rows. Each row comes back
''' joined as "a|b|c", so a whole table is checked with one Assert.Equal. The typing helpers focus a
''' control before setting its text, because leaving a field is what commits it. Several tests check
''' that a button still takes an edit that was never left.
''' </summary>
Public Class SaveTests

    ' As a user on the tab of the navigator and the bound fields: the first row's second field is
    ' edited, the second row deleted and a new row typed in, its last field not left; then the save
    ' button of that tab is clicked.
    Private Shared Sub EditDeleteAddAndSave(home As Global.Biblioteka2.Home, navigator As BindingNavigator,
                                            fields As TextBox(), newRow As String(), save As String)
        home.Show()
        home.TabControl1.SelectedTab = CType(navigator.Parent, TabPage)
        ' The edit is left by focusing the next field, so it reaches the first row before the
        ' navigator moves.
        TypeInto(fields(1), fields(1).Text & " (ndryshuar)")
        fields(2).Focus()
        ' Next then Delete removes the second row, which is ID 2 in both seeded tables.
        navigator.MoveNextItem.PerformClick()
        navigator.DeleteItem.PerformClick()
        navigator.AddNewItem.PerformClick()
        For i = 0 To fields.Length - 1
            TypeInto(fields(i), newRow(i))
        Next
        ' The save button is read by name as a non-public instance property of Home, so one theory
        ' covers both a Button and a toolstrip button; the result is an Object, so Focus and
        ' PerformClick are bound at run time.
        Dim button = GetType(Global.Biblioteka2.Home).GetProperty(save, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(home)
        If TypeOf button Is Control Then button.Focus() ' a click on a button takes the focus; one on a toolstrip does not
        button.PerformClick()
    End Sub

    Private Shared Sub TypeInto(field As TextBox, text As String)
        ' Focus returns False for a field that cannot take it, and the assertion then fails with
        ' the field's name instead of typing text that would never be committed.
        Assert.True(field.Focus(), field.Name)
        field.Text = text
    End Sub

    <Theory>
    <InlineData("SaveToolStripButton")>
    <InlineData("Button4")>
    Public Sub EachBookSaveButtonWritesEditedDeletedAndAddedBooks(save As String)
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            EditDeleteAddAndSave(home, home.BindingNavigator1,
                                 {home.IDTextBox, home.Titulli_i_libritTextBox, home.AutoriTextBox, home.CmimiTextBox, home.SasiaTextBox},
                                 {"4", "Prilli i thyer", "Ismail Kadare", "650.5", "5"}, save)
            ' Book 1 has its new title, book 2 is gone, book 3 is untouched and book 4 has the
            ' typed values.
            Assert.Equal({"1|Lulet e veres (ndryshuar)|Migjeni|450.5|3", "3|Keshtjella|Ismail Kadare|700|1",
                          "4|Prilli i thyer|Ismail Kadare|650.5|5"},
                         database.Rows("SELECT * FROM Libri ORDER BY ID"))
        End Using
    End Sub

    <Fact>
    Public Sub LibratSavesTheBooksEditedDeletedAndAddedInItsGrid()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            ' This repeats the edit, delete and add above in the grid on TabPage2:
            ' ToolStripButton6 and ToolStripButton2 are expected to remove the second book, and
            ' ToolStripButton1 to add a row, which is row 2 after the deletion. ToolStripButton3
            ' is expected to save while the last cell is still being edited.
            home.TabControl1.SelectedTab = home.TabPage2
            Dim grid = home.DataGridView1
            TypeInto(grid, 0, 1, "Lulet e veres (ndryshuar)")
            home.ToolStripButton6.PerformClick()
            home.ToolStripButton2.PerformClick()
            home.ToolStripButton1.PerformClick()
            Dim newRow = {"4", "Prilli i thyer", "Ismail Kadare", "650.5", "5"}
            For column = 0 To newRow.Length - 1
                TypeInto(grid, 2, column, newRow(column))
            Next
            home.ToolStripButton3.PerformClick()
            Assert.Equal({"1|Lulet e veres (ndryshuar)|Migjeni|450.5|3", "3|Keshtjella|Ismail Kadare|700|1",
                          "4|Prilli i thyer|Ismail Kadare|650.5|5"},
                         database.Rows("SELECT * FROM Libri ORDER BY ID"))
        End Using
    End Sub

    ' A cell typed in as a user does: it is made the current one, and the text is typed in its editor.
    Private Shared Sub TypeInto(grid As DataGridView, row As Integer, column As Integer, text As String)
        ' BeginEdit(True) selects the cell's text so the editor's text replaces it; it returns
        ' False for a cell that cannot be edited, which fails the test.
        grid.CurrentCell = grid(column, row)
        Assert.True(grid.BeginEdit(True))
        grid.EditingControl.Text = text
    End Sub

    <Theory>
    <InlineData("ToolStripButton10")>
    <InlineData("Button3")>
    Public Sub EachBorrowerSaveButtonWritesEditedDeletedAndAddedBorrowers(save As String)
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            EditDeleteAddAndSave(home, home.BindingNavigator3,
                                 {home.IDTextBox2, home.EmriTextBox, home.MbiemriTextBox, home.KlasaTextBox, home.ID_e_LibritTextBox},
                                 {"3", "Drita", "Gashi", "12C", "3"}, save)
            ' Borrower 1 has its new first name, borrower 2 is deleted and borrower 3 is added
            ' with book ID 3.
            Assert.Equal({"1|Arta (ndryshuar)|Hoxha|10A|1", "3|Drita|Gashi|12C|3"},
                         database.Rows("SELECT * FROM Perdorues ORDER BY ID"))
        End Using
    End Sub

    <Fact>
    Public Sub ABookLeftWithoutAnIdIsRefusedAndNothingIsSaved()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            TypeInto(home.Titulli_i_libritTextBox, "Lulet e veres (ndryshuar)")
            home.AutoriTextBox.Focus()
            home.BindingNavigatorAddNewItem.PerformClick()
            TypeInto(home.Titulli_i_libritTextBox, "Pa ID")
            ' Setting PrimaryKey on ID makes the column refuse nulls, so the save throws; the
            ' database must still hold the three seeded titles, without the edit to book 1 either.
            Assert.Throws(Of NoNullAllowedException)(Sub() home.SaveToolStripButton.PerformClick())
            Assert.Equal({"1|Lulet e veres", "2|Kronike ne gur", "3|Keshtjella"},
                         database.Rows("SELECT ID, ""Titulli i librit"" FROM Libri ORDER BY ID"))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyNumberFieldsAreSavedAsNullAndHomeStillCloses()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            home.TabControl1.SelectedTab = home.TabPage3
            home.ToolStripButton8.PerformClick()
            TypeInto(home.IDTextBox2, "3")
            TypeInto(home.EmriTextBox, "Drita")
            ' A real click takes the focus, so the button is focused first to leave the name
            ' field.
            home.Button3.Focus()
            home.Button3.PerformClick()
            ' Surname, class and book ID were left empty; Rows prints a null as nothing, so the
            ' three trailing fields read empty.
            Assert.Equal("3|Drita|||", database.Rows("SELECT * FROM Perdorues WHERE ID = 3").Single())
            home.TabControl1.SelectedTab = home.TabPage4
            home.Button2.PerformClick()
            Assert.False(home.Visible, "Mbyll leaves Home open")
        End Using
    End Sub

    <Fact>
    Public Sub NavigatorButtonsTakeTheFieldStillBeingTypedIn()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            ' The title box is never left, and toolstrip buttons take no focus, so the navigator's
            ' moves must commit the typed title themselves.
            TypeInto(home.Titulli_i_libritTextBox, "Lulet e veres (ndryshuar)")
            home.BindingNavigatorMoveNextItem.PerformClick()
            home.BindingNavigatorMovePreviousItem.PerformClick()
            home.SaveToolStripButton.PerformClick()
            Assert.Equal("1|Lulet e veres (ndryshuar)", database.Rows("SELECT ID, ""Titulli i librit"" FROM Libri WHERE ID = 1").Single())
        End Using
    End Sub

    <Fact>
    Public Sub RuajTeDhenatTakesTheGridCellStillBeingTypedIn()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            ' Row 1, column 2 is the author of book 2, and the cell is still in edit when the save
            ' is clicked.
            TypeInto(home.LibriDataGridView, 1, 2, "Kadare")
            home.SaveToolStripButton.PerformClick()
            Assert.Equal("2|Kadare", database.Rows("SELECT ID, Autori FROM Libri WHERE ID = 2").Single())
        End Using
    End Sub

    <Fact>
    Public Sub ANumberThatCannotBeReadIsNotTakenAndTheButtonStillActs()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            ' The text "4x5" cannot be read as a price; moving on must still work and show book 2,
            ' and book 1 keeps its stored 450.5.
            TypeInto(home.CmimiTextBox, "4x5")
            home.BindingNavigatorMoveNextItem.PerformClick()
            home.SaveToolStripButton.PerformClick()
            Assert.Equal("2 450.5", $"{home.IDTextBox.Text} {database.Rows("SELECT Cmimi FROM Libri WHERE ID = 1").Single()}")
        End Using
    End Sub

    <Fact>
    Public Sub SavedNewBooksLeaveNoBlankRowInEitherGrid()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            For Each id In {"4", "5"}
                home.BindingNavigatorAddNewItem.PerformClick()
                TypeInto(home.IDTextBox, id)
                home.SaveToolStripButton.PerformClick()
            Next
            ' DoEvents lets queued updates reach the grids before they are counted: three seeded
            ' books plus two new ones give 5 in the binding source and in both grids, with no
            ' blank row.
            Application.DoEvents()
            Assert.Equal({5, 5, 5}, {home.LibriBindingSource.Count, home.LibriDataGridView.Rows.Count, home.DataGridView1.Rows.Count})
        End Using
    End Sub
End Class
