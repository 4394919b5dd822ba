' What the user adds is kept from one run to the next.
Public Class SettingsTests

    <Fact>
    Public Sub FavoriteAndQueryAreKeptOverSaveAndReload()
        UI.Run(Sub()
                   Using proxy As New Proxy()
                       Dim f = UI.Main()
                       ' The answer is queued before the click, since the click waits in a modal
                       ' input box until the queued timer types the address and presses OK.
                       UI.Answer("OK", text:="http://127.0.0.1/kept")
                       f.tsMnuManualAdd.PerformClick()
                       f.Search.Text = "kept"
                       f.BingToolStripMenuItem.PerformClick()
                       ' Reload drops in-memory values and rereads what Save wrote, so the asserts
                       ' see only what was kept.
                       My.Settings.Save()
                       My.Settings.Reload()
                       Assert.Equal({"http://127.0.0.1/kept"}, My.Settings.Favorites_Menu.Cast(Of String).ToArray())
                       Assert.Equal({"kept"}, My.Settings.txt1.Cast(Of String).ToArray())
                   End Using
               End Sub)
    End Sub

End Class
