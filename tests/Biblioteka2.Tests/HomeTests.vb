''' <summary>
''' Checks what Home shows when it opens over a fresh TestDatabase of three books and two borrowers.
''' Each test builds its own database before the form, so Load reads the seeded rows, and the Using
''' block disposes both. The browsing tests fold many controls into one state string and compare it
''' after each click.
''' </summary>
Public Class HomeTests

    <Fact>
    Public Sub LoadFillsEveryGridFromTheDatabaseOnce()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            ' Each grid must hold exactly the seeded rows, 3 books in both book grids and 2
            ' borrowers, with no extra row.
            Assert.Equal(3, home.LibriDataGridView.Rows.Count)
            Assert.Equal(3, home.DataGridView1.Rows.Count)
            Assert.Equal(2, home.PerdoruesDataGridView.Rows.Count)
            Assert.Equal("Kronike ne gur", home.LibriDataGridView.Rows(1).Cells(1).Value)
            Assert.Equal("11B", home.PerdoruesDataGridView.Rows(1).Cells(3).Value)

            ' ClearBeforeFill is True by default, so this second Fill empties Libri before reading
            ' and the count stays at 3.
            home.LibriTableAdapter.Fill(home.Biblioteka1DataSet.Libri)
            Assert.Equal(3, home.Biblioteka1DataSet.Libri.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub BrowsingBooksMovesFieldsGridsAndBothNavigators()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            ' On the first book the state reads ID 1, its title, position 1 of 3 in both
            ' navigators and row 0 in both grids, since the grids count from 0 and the navigators
            ' from 1.
            Dim state = Function() $"{home.IDTextBox.Text} {home.Titulli_i_libritTextBox.Text} " &
                                    $"{home.BindingNavigatorPositionItem.Text} {home.BindingNavigatorCountItem.Text} " &
                                    $"{home.ToolStripTextBox1.Text} {home.ToolStripLabel1.Text} " &
                                    $"{home.LibriDataGridView.CurrentRow.Index} {home.DataGridView1.CurrentRow.Index}"
            Assert.Equal("1 Lulet e veres 1 nga 3 1 nga 3 0 0", state())
            home.BindingNavigatorMoveLastItem.PerformClick()
            Assert.Equal("3 Keshtjella 3 nga 3 3 nga 3 2 2", state())
            home.BindingNavigatorMovePreviousItem.PerformClick()
            Assert.Equal("2 Kronike ne gur 2 nga 3 2 nga 3 1 1", state())
            ' First then Next must land on the same second book that Last then Previous reached.
            home.BindingNavigatorMoveFirstItem.PerformClick()
            home.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal("2 Kronike ne gur 2 nga 3 2 nga 3 1 1", state())
            ' A position typed in the box is taken on Enter, or when the box is left if it is a number.
            TypeInto(home.BindingNavigatorPositionItem, "3")
            ' OnKeyDown is protected, so it is invoked by reflection on the box's inner TextBox to
            ' press Enter without a keyboard.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(home.BindingNavigatorPositionItem.TextBox, {New KeyEventArgs(Keys.Enter)})
            Assert.Equal("3 Keshtjella 3 nga 3 3 nga 3 2 2", state())
            ' Text that is not a number, left by moving the focus away, must leave the position at
            ' 3.
            TypeInto(home.BindingNavigatorPositionItem, "x")
            home.IDTextBox.Focus()
            Assert.Equal("3 Keshtjella 3 nga 3 3 nga 3 2 2", state())

            ' On TabPage2, ToolStripButton7 is expected to keep the last book and ToolStripButton4
            ' to return to the first, with the fields and both grids following.
            home.TabControl1.SelectedTab = home.TabPage2
            home.ToolStripButton7.PerformClick()
            Assert.Equal("3 Keshtjella 3 nga 3 3 nga 3 2 2", state())
            home.ToolStripButton4.PerformClick()
            Assert.Equal("1 Lulet e veres 1 nga 3 1 nga 3 0 0", state())
        End Using
    End Sub

    Private Shared Sub TypeInto(box As ToolStripTextBox, text As String)
        box.Focus()
        box.Text = text
    End Sub

    <Fact>
    Public Sub BrowsingBorrowersMovesFieldsAndNavigator()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            home.TabControl1.SelectedTab = home.TabPage3
            ' The state is the ID, first name, book ID, position box, count label and grid row
            ' index; ToolStripButton13 and ToolStripButton12 are expected to move one row forward
            ' and back.
            Dim state = Function() $"{home.IDTextBox2.Text} {home.EmriTextBox.Text} {home.ID_e_LibritTextBox.Text} " &
                                    $"{home.ToolStripTextBox2.Text} {home.ToolStripLabel2.Text} {home.PerdoruesDataGridView.CurrentRow.Index}"
            Assert.Equal("1 Arta 1 1 nga 2 0", state())
            home.ToolStripButton13.PerformClick()
            Assert.Equal("2 Besnik 2 2 nga 2 1", state())
            home.ToolStripButton12.PerformClick()
            Assert.Equal("1 Arta 1 1 nga 2 0", state())
        End Using
    End Sub

    <Fact>
    Public Sub NdihmaShowsBothHelpTextsWithinTheirBoxes()
        Using database As New TestDatabase(), home As New Global.Biblioteka2.Home()
            home.Show()
            home.TabControl1.SelectedTab = home.TabPage4
            Assert.Contains("Ruaj te dhenat", home.Label2.Text)
            ' Each help label must hold a long text and end inside its parent's client area, and
            ' the failure message gives both sizes.
            For Each label In {home.Label1, home.Label2}
                Assert.True(label.Text.Length > 100, label.Name)
                Assert.True(label.Right <= label.Parent.ClientSize.Width AndAlso label.Bottom <= label.Parent.ClientSize.Height,
                            $"{label.Name} ({label.Bounds}) overflows its box ({label.Parent.ClientSize})")
            Next
        End Using
    End Sub
End Class
