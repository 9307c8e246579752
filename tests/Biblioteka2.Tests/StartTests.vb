''' <summary>
''' Starts from the program's default Hyr and Home instances, where Hyr's Button1 shows Home with
''' ShowDialog. Since that call blocks, the helper watches Home's VisibleChanged and notes both
''' forms' states. It then queues the click on Ndihma with BeginInvoke, so the click runs inside the
''' dialog's loop and lets ShowDialog return.
''' </summary>
Public Class StartTests

    ' Hyr's button opens Home, as the program's own default instances join them; while Home is open,
    ' the states of both forms are noted and the given button of tab Ndihma is clicked.
    Private Shared Function OpenHomeFromHyr(button As Func(Of Global.Biblioteka2.Home, Button)) As String
        Dim forms = Global.Biblioteka2.My.MyProject.Forms
        Dim seen = ""
        Dim home = forms.Home
        Dim onShown As EventHandler =
            Sub()
                ' VisibleChanged also fires when Home hides, so only a shown Home is recorded.
                If Not home.Visible Then Return
                seen = $"home {home.Visible}, hyr {forms.Hyr.Visible}, books {home.LibriDataGridView.Rows.Count}"
                home.BeginInvoke(Sub()
                                     home.TabControl1.SelectedTab = home.TabPage4
                                     button(home).PerformClick()
                                 End Sub)
            End Sub
        AddHandler home.VisibleChanged, onShown
        Try
            forms.Hyr.Button1.PerformClick()
        Finally
            ' The handler is removed so that a later call neither records nor clicks twice.
            RemoveHandler home.VisibleChanged, onShown
        End Try
        Return seen
    End Function

    <Fact>
    Public Sub HyrOpensHomeAndMbyllEndsTheProgram()
        Using New TestDatabase()
            Dim hyr = Global.Biblioteka2.My.MyProject.Forms.Hyr
            hyr.Show()
            Assert.Equal("home True, hyr False, books 3", OpenHomeFromHyr(Function(home) home.Button2))
            ' After Mbyll, Hyr is still hidden, so its click handler closes it.
            Assert.True(hyr.IsDisposed, "Mbyll leaves Hyr open, and the program with it")
        End Using
    End Sub

    <Fact>
    Public Sub DilShowsHyrAgainAndItsButtonOpensHomeAgain()
        Using New TestDatabase()
            Dim hyr = Global.Biblioteka2.My.MyProject.Forms.Hyr
            hyr.Show()
            Assert.Equal("home True, hyr False, books 3", OpenHomeFromHyr(Function(home) home.Button1))
            ' Dil shows Hyr again, so its button can open Home a second time.
            Assert.True(hyr.Visible)
            Assert.Equal("home True, hyr False, books 3", OpenHomeFromHyr(Function(home) home.Button2))
            Assert.True(hyr.IsDisposed)
        End Using
    End Sub
End Class
