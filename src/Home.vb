Public Class Home
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Hyr.Show()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub NavigatorButton_Click(sender As Object, e As EventArgs) Handles _
            BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click,
            BindingNavigatorMoveLastItem.Click, BindingNavigatorAddNewItem.Click, BindingNavigatorDeleteItem.Click, SaveToolStripButton.Click,
            ToolStripButton1.Click, ToolStripButton2.Click, ToolStripButton3.Click, ToolStripButton4.Click, ToolStripButton5.Click,
            ToolStripButton6.Click, ToolStripButton7.Click, ToolStripButton8.Click, ToolStripButton9.Click, ToolStripButton10.Click,
            ToolStripButton12.Click, ToolStripButton13.Click
        ' A navigator's button takes no focus, and under Mono neither its move nor a save takes the field or grid
        ' cell still being typed in, as .NET does: they are handed to their row here, before the button acts
        ' (this handler stands before the save handlers, so it is joined to the buttons first). Only the field
        ' that has the focus is taken: the others may not show what a grid has put in the row. A number that
        ' cannot be read is not taken, as on .NET.
        For Each field In {IDTextBox, Titulli_i_libritTextBox, AutoriTextBox, CmimiTextBox, SasiaTextBox,
                           IDTextBox2, EmriTextBox, MbiemriTextBox, KlasaTextBox, ID_e_LibritTextBox}
            Try
                If field.Focused Then field.DataBindings("Text").WriteValue()
            Catch unreadable As ArgumentException
            End Try
        Next
        For Each grid In {LibriDataGridView, DataGridView1, PerdoruesDataGridView}
            grid.EndEdit()
        Next
    End Sub

    Private Sub PositionItem_Accept(sender As Object, e As EventArgs) Handles _
            BindingNavigatorPositionItem.KeyDown, BindingNavigatorPositionItem.LostFocus, ToolStripTextBox1.KeyDown,
            ToolStripTextBox1.LostFocus, ToolStripTextBox2.KeyDown, ToolStripTextBox2.LostFocus
        ' Under Mono a navigator does not go to the position typed in its box, as .NET does on Enter or
        ' when the box is left; a text that is not a number leaves the position where it was.
        If TypeOf e Is KeyEventArgs AndAlso CType(e, KeyEventArgs).KeyCode <> Keys.Enter Then Return
        Dim box = CType(sender, ToolStripTextBox)
        Dim source = CType(box.Owner, BindingNavigator).BindingSource
        Dim position As Integer
        If Integer.TryParse(box.Text, position) Then source.Position = position - 1
        box.Text = (source.Position + 1).ToString()
    End Sub

    Private Sub LibriBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Me.Validate()
        Me.LibriBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Biblioteka1DataSet)

    End Sub

    Private Sub Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each Fill replaces the table's rows.
        Me.PerdoruesTableAdapter.Fill(Me.Biblioteka1DataSet.Perdorues)
        Me.LibriTableAdapter.Fill(Me.Biblioteka1DataSet.Libri)
        ' An empty number field is null, as on .NET; Mono's Binding refuses the empty text.
        For Each field In {IDTextBox, CmimiTextBox, SasiaTextBox, IDTextBox2, ID_e_LibritTextBox}
            AddHandler field.DataBindings("Text").Parse, Sub(binding, args) If "".Equals(args.Value) Then args.Value = DBNull.Value
        Next

    End Sub

    Private Sub SaveToolStripButton_Click(sender As Object, e As EventArgs) Handles SaveToolStripButton.Click
        ' EndEdit commits the row still being edited in the bound text boxes or grid; without it
        ' Update does not send that row.
        Me.LibriBindingSource.EndEdit()
        Me.LibriTableAdapter.Update(Me.Biblioteka1DataSet)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.PerdoruesBindingSource.EndEdit()
        ' Borrowers are saved through their own adapter, since the TableAdapterManager has no
        ' Perdorues adapter set.
        Me.PerdoruesTableAdapter.Update(Me.Biblioteka1DataSet)

    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        Me.PerdoruesBindingSource.EndEdit()
        Me.PerdoruesTableAdapter.Update(Me.Biblioteka1DataSet)

    End Sub

    Private Sub BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles LibriBindingSource.ListChanged, PerdoruesBindingSource.ListChanged
        ' Under Mono a navigator's add button leaves the position where it was, and the fields would
        ' show, and overwrite, the row before: the row just added is made the current one. When that row
        ' is committed, Mono raises ItemAdded again and each bound grid adds a blank row for it: the
        ' grids are made anew from the list once the event is over.
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded Then Return
        Dim source = CType(sender, BindingSource)
        If CType(source(e.NewIndex), DataRowView).IsNew Then
            source.Position = e.NewIndex
        Else
            BeginInvoke(Sub() source.ResetBindings(False))
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.LibriBindingSource.EndEdit()
        Me.LibriTableAdapter.Update(Me.Biblioteka1DataSet)
    End Sub
End Class
