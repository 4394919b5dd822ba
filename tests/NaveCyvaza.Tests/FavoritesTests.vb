' Favorites.
Public Class FavoritesTests

    ''' <summary>
    ''' Number of drop-down entries that come before the favorites. After Remove All the drop-down
    ''' must hold exactly this many, so every favorite index is offset by it.
    ''' </summary>
    Private Const FixedItems As Integer = 7

    ''' <summary>
    ''' Returns the favorites' captions in drop-down order by skipping the fixed entries. The tests
    ''' compare the result with the saved URLs, so each caption is expected to be the address
    ''' itself.
    ''' </summary>
    Private Shared Function Listed(ByVal f As frmMain) As String()
        Return f.tsBtnFavorites.DropDownItems.Cast(Of ToolStripItem).Skip(FixedItems).Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub AddListOpenRemoveImportAndExport()
        UI.Run(Sub()
                   Dim page = UI.PageFile("fav.html", "<html><head><title>Fav</title></head></html>")
                   Dim custom = UI.PageFile("custom.html", "<html><head><title>Custom</title></head></html>")
                   Dim f = UI.Main()
                   UI.LoadPage(f, page)
                   ' Adds the loaded page's address, so the saved list starts with page.
                   f.tsMnuAddFavorites.PerformClick()
                   ' Queues the answer to the next prompt. The first manual add is accepted with
                   ' custom as the address; the second is answered Cancel and must add nothing.
                   UI.Answer("OK", text:=custom)
                   f.tsMnuManualAdd.PerformClick()
                   UI.Answer("Cancel")
                   f.tsMnuManualAdd.PerformClick()
                   Assert.Equal({page, custom}, My.Settings.Favorites_Menu.Cast(Of String).ToArray())

                   ' a new start lists the saved favorites after the fixed items
                   My.Settings.Save()
                   f.Dispose()
                   ' Clearing the default form instance makes UI.Main build a fresh frmMain, which
                   ' has to read the favorites back from the saved settings.
                   My.MyProject.Forms.frmMain = Nothing
                   f = UI.Main()
                   Dim web = UI.Page(f)
                   Assert.Equal({page, custom}, Listed(f))

                   ' Index FixedItems + 1 is the second favorite, custom, so the page must
                   ' navigate there.
                   f.tsBtnFavorites.DropDownItems(FixedItems + 1).PerformClick()
                   UI.WaitFor(Function() web.Url.ToString = custom AndAlso web.ReadyState = WebBrowserReadyState.Complete, "the favorite")

                   My.MyProject.Forms.frmFavorites.Show()
                   Dim edit = My.MyProject.Forms.frmFavorites
                   ' Removing index 0 drops page, and both the drop-down and the settings must
                   ' shrink to custom alone.
                   edit.lstFavorites.SelectedIndex = 0
                   edit.btnRemove.PerformClick()
                   Assert.Equal({custom}, Listed(f))
                   Assert.Equal({custom}, My.Settings.Favorites_Menu.Cast(Of String).ToArray())

                   Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "navecyvaza-tests", "favorites.txt")
                   ' The blank line and the already-saved custom are expected to be skipped, so
                   ' only a and b are appended after custom.
                   IO.File.WriteAllLines(file, {"http://127.0.0.1/a", "", custom, "http://127.0.0.1/b"})
                   My.MyProject.Forms.ImpotExport.ImportFavorites(file)
                   Assert.Equal({custom, "http://127.0.0.1/a", "http://127.0.0.1/b"}, Listed(f))
                   ' Deleting the file first ensures the lines read back come only from the
                   ' export, which writes the favorites in drop-down order.
                   IO.File.Delete(file)
                   My.MyProject.Forms.ImpotExport.ExportFavorites(file)
                   Assert.Equal({custom, "http://127.0.0.1/a", "http://127.0.0.1/b"}, IO.File.ReadAllLines(file))
               End Sub)
    End Sub

    ' Removing keeps the list, the settings and the drop-down at the same place
    <Fact>
    Public Sub RemoveTakesTheSamePlaceEverywhereAndRemoveAllEmptiesTheDropDown()
        UI.Run(Sub()
                   My.Settings.Favorites_Menu.AddRange({"http://127.0.0.1/1", "http://127.0.0.1/2", "http://127.0.0.1/3"})
                   Dim f = UI.Main()
                   Dim edit = My.MyProject.Forms.frmFavorites
                   edit.Show()
                   ' moved up, then down (the hidden menu items), in all three
                   edit.lstFavorites.SelectedIndex = 2
                   edit.MoveUpToolStripMenuItem.PerformClick()
                   edit.lstFavorites.SelectedIndex = 0
                   edit.MoveDownToolStripMenuItem.PerformClick()
                   Assert.Equal({"http://127.0.0.1/3", "http://127.0.0.1/1", "http://127.0.0.1/2"}, Listed(f))
                   edit.lstFavorites.SelectedIndex = 1
                   edit.btnRemove.PerformClick()
                   Assert.Equal({"http://127.0.0.1/3", "http://127.0.0.1/2"}, Listed(f))
                   Assert.Equal({"http://127.0.0.1/3", "http://127.0.0.1/2"}, edit.lstFavorites.Items.Cast(Of String).ToArray())
                   Assert.Equal({"http://127.0.0.1/3", "http://127.0.0.1/2"}, My.Settings.Favorites_Menu.Cast(Of String).ToArray())

                   UI.Answer("Yes")
                   edit.btnRemoveAll.PerformClick()
                   Assert.Empty(Listed(f))
                   Assert.Empty(My.Settings.Favorites_Menu)
                   Assert.Equal(FixedItems, f.tsBtnFavorites.DropDownItems.Count)
               End Sub)
    End Sub

End Class
