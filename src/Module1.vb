Module Module1

    ''' <summary>
    ''' Reads the selected tab, not sender, so any tab finishing a load updates the active one.
    ''' </summary>
    Sub Web_loading(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)

        ' A failing line, such as with no tab selected, is skipped.
        On Error Resume Next
        frmMain.TabControl1.SelectedTab.Text = CType(frmMain.TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitle
        frmMain.ComboBox1.Text = CType(frmMain.TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString()
        frmMain.ComboBox1.Items.Add(CType(frmMain.TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString())
        Dim navInstance As WebBrowser = CType(frmMain.TabControl1.SelectedTab.Controls(0), WebBrowser)
        navInstance.ScriptErrorsSuppressed = True
        Return
    End Sub

End Module
