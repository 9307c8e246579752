Public Class Hyr
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Home is shown as a dialog while Hyr hides. When Home closes, its "Dil" has shown Hyr again;
        ' after "Mbyll" Hyr is still hidden and closes too, which ends the program.
        Me.Hide()
        Home.ShowDialog()
        If Not Me.Visible Then Me.Close()

    End Sub
End Class
