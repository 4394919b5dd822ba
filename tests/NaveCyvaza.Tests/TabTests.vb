' Tabs and windows.
Public Class TabTests

    <Fact>
    Public Sub TabsAddCloseAndFollowTheTable()
        UI.Run(Sub()
                   ' The start page is a local file with a known title, written to the registry
                   ' before UI.Main so the tabs added later are expected to open it.
                   Dim home = UI.PageFile("tabhome.html", "<html><head><title>Tab Home</title></head></html>")
                   UI.SetStartPage(home)
                   Dim f = UI.Main()
                   ' widths the first commit's table gives for 2 to 13 tabs
                   Dim widths = {250, 250, 250, 200, 165, 140, 125, 110, 100, 90, 80, 80}
                   ' The loop alternates the two ways of adding a tab, PictureBox2 on even counts
                   ' and the menu item on odd ones, checking count, width and selection each time.
                   For count = 2 To 13
                       If count Mod 2 = 0 Then
                           UI.Click(f.PictureBox2)
                       Else
                           f.AddTabToolStripMenuItem.PerformClick()
                       End If
                       Assert.Equal(count, f.TabControl1.TabCount)
                       ' widths starts at two tabs, so count 2 reads widths(0) = 250 and count 13
                       ' reads widths(11) = 80.
                       Assert.Equal(widths(count - 2), f.TabControl1.ItemSize.Width)
                       Assert.Same(f.TabControl1.TabPages(count - 1), f.TabControl1.SelectedTab)
                   Next
                   f.ToolStripButton5.PerformClick()
                   Assert.Equal(14, f.TabControl1.TabCount)
                   f.CloseTabToolStripMenuItem.PerformClick()
                   Assert.Equal(13, f.TabControl1.TabCount)
                   ' After going to 14 and closing back to 13, ToolStripButton5 is the add button
                   ' shown and PictureBox2 is hidden; at four tabs the test expects the reverse.
                   Assert.True(f.ToolStripButton5.Visible)
                   Assert.False(f.PictureBox2.Visible)

                   ' each new tab loads the home page through its own browser
                   Dim last = UI.Page(f)
                   ' The new browser loads asynchronously, so its URL and then the caption taken
                   ' from the page title are polled for up to five seconds.
                   UI.WaitFor(Function() last.Url IsNot Nothing AndAlso last.Url.ToString = home, "the new tab's home page")
                   UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Tab Home", "the new tab's caption")
                   Assert.NotSame(f.TabControl1.TabPages(0).Controls(0), last)

                   ' the address box follows the selected tab
                   f.ComboBox1.Text = "elsewhere"
                   ' Tab 5 was added by the loop and loaded the home page, so selecting it must
                   ' replace the typed text with that address.
                   f.TabControl1.SelectedIndex = 5
                   Assert.Equal(home, f.ComboBox1.Text)

                   While f.TabControl1.TabCount > 4
                       f.CloseTabToolStripMenuItem.PerformClick()
                   End While
                   Assert.Equal(250, f.TabControl1.ItemSize.Width)
                   Assert.True(f.PictureBox2.Visible)
                   Assert.False(f.ToolStripButton5.Visible)

                   f.CloseAllTabsToolStripMenuItem.PerformClick()
                   Assert.Equal(1, f.TabControl1.TabCount)
                   ' With one tab left, removing a tab must leave it in place.
                   f.RemoveTabToolStripMenuItem.PerformClick()
                   Assert.Equal(1, f.TabControl1.TabCount)
               End Sub)
    End Sub

    ' A press and release at a point of the tab strip, as the user's
    Private Shared Sub ClickStrip(ByVal strip As TabControl, ByVal at As Rectangle)
        ' The point is the rectangle's centre with integer halves, e.g. X 10 and width 21 give x =
        ' 20.
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, at.X + at.Width \ 2, at.Y + at.Height \ 2, 0)
        For Each name In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            ' These handlers are protected on Control, so reflection raises them on the strip in
            ' the order a real press, release and click arrive.
            GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(strip, {e})
        Next
    End Sub

    <Fact>
    Public Sub TheCloserClosesItsTabAndBrowserAndAnEarlierTabHandsOnItsPage()
        UI.Run(Sub()
                   Dim f = UI.Main()
                   UI.LoadPage(f, UI.PageFile("first.html", "<html><head><title>First</title></head></html>"))
                   Dim first = UI.Page(f)
                   For i = 2 To 9
                       f.AddTab()
                   Next
                   Dim tabs = f.TabControl1
                   UI.WaitFor(Function() UI.Page(f).ReadyState = WebBrowserReadyState.Complete, "the last tab's page")

                   tabs.SelectedIndex = 0
                   ' CurrentDocument is a non-public frmMain property read by reflection; with tab
                   ' 0 selected it must give the first browser's document.
                   Dim current = GetType(frmMain).GetProperty("CurrentDocument", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

                   Assert.Equal(first.Document, current.GetValue(f))

                   ' the strip's scroll arrows scroll and close nothing
                   tabs.SelectedIndex = 8
                   ' LeftScrollButtonArea is a non-public TabControl property; the last tab is
                   ' selected first, then its area is clicked twice and the count must stay nine.
                   Dim arrow = CType(GetType(TabControl).GetProperty("LeftScrollButtonArea", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(tabs), Rectangle)
                   ClickStrip(tabs, arrow)
                   ClickStrip(tabs, arrow)
                   Assert.Equal(9, tabs.TabCount)

                   ' a tab in view, left of the arrows
                   Dim shown = Enumerable.Range(0, 9).First(Function(i) tabs.GetTabRect(i).X >= 0 AndAlso tabs.GetTabCloserRect(i).Right < arrow.Left)
                   Dim closed = tabs.TabPages(shown)
                   Dim browser = closed.Controls(0)
                   ' The page and browser were captured beforehand because closing takes them out
                   ' of the collection; both must be disposed.
                   ClickStrip(tabs, tabs.GetTabCloserRect(shown))
                   Assert.Equal(8, tabs.TabCount)
                   Assert.True(closed.IsDisposed AndAlso browser.IsDisposed)
               End Sub)
    End Sub

    ' How many times the form's handler of that name is attached to the browser's event
    Private Shared Function Attached(ByVal web As WebBrowser, ByVal eventName As String, ByVal handler As String) As Integer
        ' The private field named after the event holds its delegate; a null field counts zero,
        ' otherwise handlers are matched by method name, so one method added twice counts two.
        Dim list = CType(GetType(WebBrowser).GetField(eventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(web), [Delegate])
        Return If(list Is Nothing, 0, list.GetInvocationList().Count(Function(d) d.Method.Name = handler))
    End Function

    Private Shared Sub AssertAttachedOnce(ByVal web As WebBrowser)
        ' Each entry is an event and a handler name split at the space; exactly one is required,
        ' so a missing handler and a repeated one both fail, with the entry as message.
        For Each handler In {"Navigating webBrowse_Navigating", "Navigating web_Navigating", "ProgressChanged Loading", "DocumentCompleted Web_loading", "DocumentCompleted Done"}
            Assert.True(1 = Attached(web, handler.Split(" "c)(0), handler.Split(" "c)(1)), handler)
        Next
    End Sub

    <Fact>
    Public Sub EachHandlerRunsOnceAndAPageTitlesTheTabItLoadedIn()
        UI.Run(Sub()
                   UI.SetStartPage(UI.PageFile("tabhome.html", "<html><head><title>Tab Home</title></head></html>"))
                   Dim f = UI.Main()
                   Dim first = UI.Page(f)
                   AssertAttachedOnce(first)
                   Dim one = UI.PageFile("once.html", "<html><head><title>Once</title></head></html>")
                   UI.LoadPage(f, one)
                   UI.LoadPage(f, UI.PageFile("twice.html", "<html><head><title>Twice</title></head></html>"))
                   AssertAttachedOnce(first)
                   ' Loading a second page must not add the first page's address to ComboBox1
                   ' again.
                   Assert.Equal(1, f.ComboBox1.Items.Cast(Of String).Count(Function(i) i = one))

                   ' a tab added while another is selected, and the last tab selected again
                   f.AddTab()
                   Dim second = UI.Page(f)
                   ' Switching away and back is where handlers could be attached again, so both
                   ' browsers are rechecked afterwards.
                   f.TabControl1.SelectedIndex = 0
                   f.TabControl1.SelectedIndex = 1
                   AssertAttachedOnce(first)
                   AssertAttachedOnce(second)

                   ' a page that finishes behind the selected tab
                   Dim behind = UI.PageFile("behind.html", "<html><head><title>Behind</title></head></html>")
                   f.AddTab(behind)
                   Dim third = UI.Page(f)
                   ' Tab 0 is selected at once, so behind.html finishes in a tab that is not
                   ' selected; the short pump after the wait lets its completion handlers run.
                   f.TabControl1.SelectedIndex = 0
                   UI.WaitFor(Function() third.Url IsNot Nothing AndAlso third.Url.ToString = behind AndAlso third.ReadyState = WebBrowserReadyState.Complete, "the page behind")
                   UI.Pump(Function() False, 100)
                   ' Each tab carries the title of the page it loaded: the first its last page,
                   ' the second the start page, the third the page that finished behind.
                   Assert.Equal({"Twice", "Tab Home", "Behind"}, f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
                   Assert.Contains(behind, f.ComboBox1.Items.Cast(Of String))
                   ' The address box keeps the selected tab's address although the page behind
                   ' still enters the list.
                   Assert.Equal(first.Url.ToString, f.ComboBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowsTrayFullScreenAndExit()
        UI.Run(Sub()
                   Dim popup = UI.PageFile("popup.html", "<html><head><title>Popup</title></head></html>")
                   Dim f = UI.Main()
                   Dim web = UI.Page(f)

                   ' a page's new-window request, with the link in the status text as the engine sets it
                   GetType(WebBrowserBase).GetField("status", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(web, popup)
                   ' OnNewWindowInternal raises the browser's new-window event; the test expects a
                   ' second tab in the same form, not a second frmMain.
                   GetType(WebBrowser).GetMethod("OnNewWindowInternal", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(web, Nothing)
                   Assert.Equal(2, f.TabControl1.TabCount)
                   UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Popup", "the popup in a new tab")
                   Assert.Equal(1, Application.OpenForms.OfType(Of frmMain).Count())

                   f.NewWindowToolStripMenuItem.PerformClick()
                   Assert.Equal(2, Application.OpenForms.OfType(Of frmMain).Count())
                   ' closing the new window takes its tray icon away
                   Dim window = Application.OpenForms.OfType(Of frmMain).Single(Function(w) w IsNot f)
                   Dim iconGone = False
                   ' The icon's Disposed event sets the flag, and the wait pumps messages until it
                   ' does.
                   AddHandler window.NotifyIcon1.Disposed, Sub() iconGone = True
                   window.Close()
                   UI.WaitFor(Function() iconGone, "the closed window's tray icon to go")

                   f.MinimizeToTrayToolStripMenuItem.PerformClick()
                   Assert.False(f.Visible)
                   Assert.True(f.NotifyIcon1.Visible)
                   f.RestoreToolStripMenuItem.PerformClick()
                   Assert.True(f.Visible)

                   ' The two full-screen items are expected to share one state: each toggles
                   ' borderless mode and both show the same check.
                   f.FullScreenToolStripMenuItem1.PerformClick()
                   Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
                   Assert.True(f.FullScreenToolStripMenuItem.Checked)
                   f.FullScreenToolStripMenuItem.PerformClick()
                   Assert.Equal(FormBorderStyle.Sizable, f.FormBorderStyle)
                   Assert.False(f.FullScreenToolStripMenuItem1.Checked)

                   Dim question As String = ""
                   ' The popup tab leaves two tabs open, so exiting asks first; Yes must let the
                   ' form close and leave Application.OpenForms.
                   UI.Answer("Yes", asked:=Sub(q) question = q)
                   f.mnuExit.PerformClick()
                   Assert.Contains("More than one Tab is open", question)
                   Assert.False(Application.OpenForms.Cast(Of Form).Contains(f))
               End Sub)
    End Sub

End Class
