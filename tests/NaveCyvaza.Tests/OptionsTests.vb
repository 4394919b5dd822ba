Imports Microsoft.Win32

' Options and help.
Public Class OptionsTests

    <Fact>
    Public Sub SettingsDefaultBrowserHistoryAboutAndSecurity()
        UI.Run(Sub()
                   Dim f = UI.Main()

                   ' the usual cut keys, pressed in the address box or the page, are left to it: no Settings
                   For Each target As Control In New Control() {f.ComboBox1.ComboBox, UI.Page(f)}
                       Dim key = Message.Create(target.Handle, &H100, New IntPtr(Keys.X), IntPtr.Zero)
                       Assert.False(GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {key, Keys.Control Or Keys.X}))
                   Next
                   Assert.False(My.MyProject.Forms.FormOptions.Visible)

                   f.SettingsToolStripMenuItem.PerformClick()
                   Dim options = My.MyProject.Forms.FormOptions
                   Assert.True(options.Visible)
                   ' The grid edits the live settings object itself, not a copy, so a change in
                   ' the grid is a change to My.Settings.
                   Assert.Same(My.Settings, options.PropertyGrid1.SelectedObject)

                   ' The registry is primed with a start-menu client and an HTTP open command, and
                   ' .html is removed, so the default-browser command has to create the .html key
                   ' again with the expected description.
                   Using key = Registry.LocalMachine.CreateSubKey("SOFTWARE\Clients\StartMenuInternet")
                       key.SetValue("", "NAVE.EXE")
                   End Using
                   Using key = Registry.ClassesRoot.CreateSubKey("HTTP\shell\open\command")
                       key.SetValue("", """/opt/nave/nave.exe"" -url ""%1""")
                   End Using
                   Registry.ClassesRoot.DeleteSubKeyTree(".html", False)
                   f.cmdDefault.PerformClick()
                   Using key = Registry.ClassesRoot.OpenSubKey(".html")
                       Assert.Equal("PROGRAM HTML file", key.GetValue(""))
                   End Using

                   ' Both the address box and the saved history get an entry, so answering Yes can
                   ' be shown to clear both.
                   f.ComboBox1.Items.Add("http://127.0.0.1/seen")
                   My.Settings.History.Add("http://127.0.0.1/seen")
                   UI.Answer("Yes")
                   f.DeleteHistoryToolStripMenuItem.PerformClick()
                   Assert.Empty(f.ComboBox1.Items)
                   Assert.Empty(My.Settings.History)

                   Dim about As String = ""
                   ' The asked callback captures the message text so its content can be checked
                   ' after the click.
                   UI.Answer("OK", asked:=Sub(q) about = q)
                   f.mnuAbout.PerformClick()
                   Assert.Contains("Nave Cyvaza 1.0.0.0", about)

                   Dim security As String = ""
                   UI.Answer("OK", asked:=Sub(q) security = q)
                   f.SecurytiToolStripMenuItem.PerformClick()
                   Assert.Contains("Encryption: " & UI.Page(f).EncryptionLevel.ToString(), security)
               End Sub)
    End Sub

End Class
