Module Module1

    ''' <summary>
    ''' Titles the tab of the browser that finished the load (sender), selected or not; the address
    ''' box shows the selected tab's address.
    ''' </summary>
    Sub Web_loading(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)

        ' A failing line, such as with no tab selected, is skipped.
        On Error Resume Next
        CType(sender, WebBrowser).Parent.Text = CType(sender, WebBrowser).DocumentTitle
        frmMain.ComboBox1.Text = CType(frmMain.TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString()
        frmMain.ComboBox1.Items.Add(CType(sender, WebBrowser).Url.ToString())
        CType(sender, WebBrowser).ScriptErrorsSuppressed = True
    End Sub

End Module
