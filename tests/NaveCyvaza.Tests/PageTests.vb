' Opening an address and moving through pages.
Public Class PageTests

    ''' <summary>
    ''' Simulates typing: it puts the address in the box, focuses it and delivers Enter to the
    ''' form's key handler, so the tests open an address without real keystrokes.
    ''' </summary>
    Private Shared Sub Type(ByVal f As frmMain, ByVal address As String)
        f.ComboBox1.Text = address
        f.ComboBox1.Focus()
        SendKeysEnter(f)
    End Sub

    ' Enter as the address box hands it to the form's handler
    Private Shared Sub SendKeysEnter(ByVal f As frmMain)
        ' The handler is private, so it is reached through reflection. ChrW(13) is the
        ' carriage-return character that Enter produces.
        Dim handler = GetType(frmMain).GetMethod("ComboBox1_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        handler.Invoke(f, {f.ComboBox1, New KeyPressEventArgs(ChrW(13))})
    End Sub

    <Fact>
    Public Sub TypedAddressOpensInTheTab()
        UI.Run(Sub()
                   Dim f = UI.Main()
                   Dim file = UI.PageFile("j2.html", "<!DOCTYPE html><html><head><title>Typed Page</title></head><body>j2</body></html>")
                   ' The box is given the local path while the assertion expects the file URL, so
                   ' the program must turn the path into a URL before navigating.
                   Dim path = New Uri(file).LocalPath
                   ' while the page opens, the address box shows where it goes
                   Dim shown As String = Nothing
                   ' The handler records the box's text at the moment navigation starts.
                   AddHandler UI.Page(f).Navigating, Sub() shown = f.ComboBox1.Text
                   Type(f, path)
                   UI.WaitFor(Function() f.TabControl1.SelectedTab.Text = "Typed Page", "the tab caption")
                   Assert.Equal(file, shown)
                   ' After loading, the status bar must report done and a file page must count as
                   ' insecure. The progress bar must be back at zero and ToolStripDropDownButton3
                   ' hidden.
                   Assert.Equal("Status: Done", f.sbStatus.Text)
                   Assert.Equal("Encryption: Insecure", f.sbEncryption.Text)
                   ' The typed path, not the URL, is what the box's list gains, exactly once.
                   Assert.Equal(1, f.ComboBox1.Items.Cast(Of String).Count(Function(i) i = path))
                   Assert.Equal(0, f.ToolStripProgressBar1.Value)
                   Assert.False(f.ToolStripDropDownButton3.Visible)

                   ' the same address again does not enter twice, and an empty one changes nothing
                   Type(f, path)
                   ' With a condition that never holds, Pump simply runs the message loop for the
                   ' given milliseconds. This lets any duplicate add happen before counting.
                   UI.Pump(Function() False, 500)
                   Dim count = f.ComboBox1.Items.Count
                   Type(f, "")
                   UI.Pump(Function() False, 300)
                   Assert.Equal(count, f.ComboBox1.Items.Count)
                   Assert.Equal(1, f.ComboBox1.Items.Cast(Of String).Count(Function(i) i = path))

                   ' leaving the box keeps the typed address first in the history, once
                   f.ComboBox1.Text = path
                   ' Leave is invoked twice to show that a repeat adds no second history entry;
                   ' the path must end up at index 0.
                   GetType(frmMain).GetMethod("ComboBox1_Leave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.ComboBox1, EventArgs.Empty})
                   GetType(frmMain).GetMethod("ComboBox1_Leave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.ComboBox1, EventArgs.Empty})
                   Assert.Equal(path, My.Settings.History(0))
                   Assert.Equal(1, My.Settings.History.Cast(Of String).Count(Function(i) i = path))
               End Sub)
    End Sub

    <Fact>
    Public Sub BackForwardAndHome()
        UI.Run(Sub()
                   Dim one = UI.PageFile("one.html", "<html><head><title>One</title></head></html>")
                   Dim two = UI.PageFile("two.html", "<html><head><title>Two</title></head></html>")
                   Dim home = UI.PageFile("home.html", "<html><head><title>Home</title></head></html>")
                   ' The start page is set before the main form is built, so Home navigates to it.
                   UI.SetStartPage(home)
                   Dim f = UI.Main()
                   Dim web = UI.Page(f)
                   f.ComboBox1.Text = one
                   ' ToolStripButton3 opens the box's text in the page. Visiting one and then two
                   ' builds a history to go back and forward in.
                   f.ToolStripButton3.PerformClick()
                   UI.WaitFor(Function() web.Url IsNot Nothing AndAlso web.Url.ToString = one, "page one")
                   f.ComboBox1.Text = two
                   f.ToolStripButton3.PerformClick()
                   UI.WaitFor(Function() web.Url.ToString = two AndAlso web.ReadyState = WebBrowserReadyState.Complete, "page two")
                   f.tsBtnBack.PerformClick()
                   UI.WaitFor(Function() web.Url.ToString = one AndAlso web.ReadyState = WebBrowserReadyState.Complete, "back to one")
                   ' Going back also puts the earlier address back in the box.
                   Assert.Equal(one, f.ComboBox1.Text)
                   f.GoFowrardToolStripMenuItem.PerformClick()
                   UI.WaitFor(Function() web.Url.ToString = two AndAlso web.ReadyState = WebBrowserReadyState.Complete, "forward to two")
                   f.tsBtnHome.PerformClick()
                   UI.WaitFor(Function() web.Url.ToString = home AndAlso web.ReadyState = WebBrowserReadyState.Complete, "home")
                   f.tsBtnBack.PerformClick()
                   ' Back is started and Stop pressed at once. After pumping, the assert expects
                   ' the page to still be home.
                   f.StopToolStripMenuItem.PerformClick()
                   UI.Pump(Function() False, 300)
                   Assert.Equal(home, web.Url.ToString)

                   ' an address picked in the drop-down opens in the tab
                   f.ComboBox1.SelectedIndex = f.ComboBox1.Items.IndexOf(one)
                   UI.WaitFor(Function() web.Url.ToString = one AndAlso web.ReadyState = WebBrowserReadyState.Complete, "the picked address")
               End Sub)
    End Sub

End Class
