' Links, page commands, editing and viewing.
Public Class PageCommandTests

    <Fact>
    Public Sub LinkItemsOpenTheLinkUnderThePointer()
        UI.Run(Sub()
                   Dim page = UI.PageFile("links.html", "<html><head><title>Links</title></head><body><a href=""target.html"">t</a></body></html>")
                   Dim target = UI.PageFile("target.html", "<html><head><title>Target</title></head></html>")
                   Dim f = UI.Main()
                   UI.LoadPage(f, page)
                   ' Href is a private field of frmMain that holds the link under the pointer. The
                   ' test writes it through reflection instead of moving the mouse over the page.
                   Dim href = GetType(frmMain).GetField("Href", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

                   ' with no link under the pointer the menu offers no link items
                   f.ContextMenuStrip1.Show(f, 10, 10)
                   Assert.False(f.OpenLinkToolStripMenuItem.Visible)
                   f.ContextMenuStrip1.Close()

                   ' as the page's mouse events set it
                   href.SetValue(f, target)
                   f.ContextMenuStrip1.Show(f, 10, 10)
                   Assert.True(f.OpenLinkToolStripMenuItem.Visible AndAlso f.OpeninnewTabtoolStripMenuItem.Visible AndAlso f.OpenLinkInNewTab2ToolStripMenuItem.Visible AndAlso f.OpeninNewWIndowToolStripMenuItem.Visible)
                   f.ContextMenuStrip1.Close()

                   ' The first item replaces the current tab's page, so the selected tab's caption
                   ' becomes the target's title.
                   f.OpenLinkToolStripMenuItem.PerformClick()
                   UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Target", "the link in the tab")
                   f.OpeninnewTabtoolStripMenuItem.PerformClick()
                   f.OpenLinkInNewTab2ToolStripMenuItem.PerformClick()
                   ' The two new-tab items were clicked after the first item, hence three tabs.
                   ' Each tab's first control is cast to WebBrowser, and all three must reach the
                   ' target.
                   Assert.Equal(3, f.TabControl1.TabCount)
                   UI.WaitFor(Function() f.TabControl1.TabPages.Cast(Of TabPage).All(Function(t) Convert.ToString(CType(t.Controls(0), WebBrowser).Url) = target), "the link in new tabs")
                   f.OpeninNewWIndowToolStripMenuItem.PerformClick()
                   ' Single fails unless exactly one other main form is open, which shows that the
                   ' new-window item created one.
                   Dim window = Application.OpenForms.OfType(Of frmMain).Single(Function(w) w IsNot f)
                   UI.WaitFor(Function() window.TabControl1.SelectedTab.Text = "Target", "the link in a new window")
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAllImageWritesTheImagesReadWholeAndTellsOfTheOthers()
        UI.Run(Sub()
                   ' The proxy answers both http images with a page titled by their address, so no
                   ' outside network is needed. missing.png is a relative file that does not
                   ' exist.
                   Using proxy As New Proxy()
                       Dim page = UI.PageFile("images.html", "<html><head><title>Images</title></head><body><img src=""http://nave.test/one.png""><img src=""missing.png""><img src=""http://nave.test/three.png""></body></html>")
                       Dim folder = Path.Combine(Path.GetTempPath(), "navecyvaza-tests", "images")
                       ' The folder is emptied first, so the listing afterwards reflects only this
                       ' run.
                       If Directory.Exists(folder) Then Directory.Delete(folder, True)
                       Directory.CreateDirectory(folder)
                       Dim f = UI.Main()
                       UI.LoadPage(f, page)
                       Dim told As String = ""
                       ' ChooseFolder makes the folder picker return folder, and its follow-up
                       ' queues OK for the notice while capturing the notice's text.
                       UI.ChooseFolder(folder, Sub() UI.Answer("OK", asked:=Sub(q) told = q))
                       f.SaveImageAsToolStripMenuItem1.PerformClick()
                       UI.WaitFor(Function() told <> "", "the notice")
                       ' One of the three images fails, the missing relative one. Files are named
                       ' by their position on the page, so the result is img1 and img3 with no
                       ' img2.
                       Assert.Contains("1 of 3 images could not be saved", told)
                       Assert.Equal({"img1.jpg", "img3.jpg"}, Directory.GetFiles(folder).Select(Function(file) Path.GetFileName(file)).OrderBy(Function(n) n).ToArray())
                       ' img3.jpg holds the proxy's reply unchanged, HTML rather than image data,
                       ' which shows the whole response body is written whatever its type.
                       Assert.Equal("<html><head><title>http://nave.test/three.png</title></head></html>", File.ReadAllText(Path.Combine(folder, "img3.jpg")))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenSaveAsAndSourceCode()
        UI.Run(Sub()
                   Dim html = "<html><head><title>Saved</title></head><body>saved page</body></html>"
                   Dim page = UI.PageFile("save.html", html)
                   Dim copy = IO.Path.Combine(IO.Path.GetTempPath(), "navecyvaza-tests", "copy.html")
                   ' File.Delete does nothing when the file is absent, so the later read can only
                   ' succeed if Save As wrote the file.
                   IO.File.Delete(copy)
                   Dim f = UI.Main()
                   ' The Open prompt is answered with a local path, not the file URL that PageFile
                   ' returns.
                   UI.Answer("Open", text:=New Uri(page).LocalPath)
                   f.mnuOpen.PerformClick()
                   UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Saved", "the opened file")

                   UI.Answer("Save", text:=copy)
                   f.mnuSaveAs.PerformClick()
                   Assert.Equal(html, IO.File.ReadAllText(copy))

                   f.SourceCodeToolStripMenuItem.PerformClick()
                   ' The source window is found by its caption prefix. Its only text box must show
                   ' the file's HTML unchanged and be read-only.
                   Dim source = Application.OpenForms.Cast(Of Form).Single(Function(w) w.Text.StartsWith("Source Code"))
                   Dim box = source.Controls.OfType(Of TextBox).Single()
                   Assert.Equal(html, box.Text)
                   Assert.True(box.ReadOnly)

                   ' Mono has no print dialogs: the program goes on
                   f.mnuPrint.PerformClick()
                   f.ProprietiesToolStripMenuItem.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub TextSizeZoomAndPasteOptions()
        UI.Run(Sub()
                   Dim page = UI.PageFile("view.html", "<html><head><title>View</title></head><body>text</body></html>")
                   Dim f = UI.Main()
                   UI.LoadPage(f, page)
                   Dim body = UI.Page(f).Document.Body

                   ' Each size item sets the body's inline style, replacing the previous value
                   ' rather than adding to it, and only the last size chosen stays checked.
                   f.tsMnuLargestText.PerformClick()
                   Assert.Equal("font-size: xx-large", body.Style)
                   f.tsMnuSmallText.PerformClick()
                   Assert.Equal("font-size: small", body.Style)
                   Dim sizes = {f.tsMnuLargestText, f.tsMnuLargeText, f.tsMnuMediumText, f.tsMnuSmallText}
                   Assert.Equal({f.tsMnuSmallText}, sizes.Where(Function(i) i.Checked).ToArray())

                   ' Going by the asserts, these three items set zoom to 150%, 10% and 100%. Each
                   ' replaces the whole body style, including the earlier font size.
                   f.ToolStripMenuItem7.PerformClick()
                   Assert.Equal("zoom: 150%", body.Style)
                   f.ToolStripMenuItem11.PerformClick()
                   Assert.Equal("zoom: 10%", body.Style)
                   f.ToolStripMenuItem10.PerformClick()
                   Assert.Equal("zoom: 100%", body.Style)

                   ' The two paste options act as a pair: checking one unchecks the other.
                   f.tsMnuPasteCustom.PerformClick()
                   Assert.True(f.tsMnuPasteCustom.Checked)
                   Assert.False(f.tsMnuPasteClipboard.Checked)
                   f.tsMnuPasteClipboard.PerformClick()
                   Assert.True(f.tsMnuPasteClipboard.Checked)
                   Assert.False(f.tsMnuPasteCustom.Checked)

                   ' Mono has no editing commands: the program goes on
                   f.tsMnuBold.PerformClick()
                   f.tsCopy.PerformClick()
               End Sub)
    End Sub

End Class
