' Start and close.
Public Class StartTests

    <Fact>
    Public Sub StartsWithOneTabAndTheSettingsAndAsksBeforeClosingTwoTabs()
        UI.Run(Sub()
                   ' These settings are set before UI.Main, which creates and shows the form, so
                   ' the asserts check what the form read from them as it started.
                   My.Settings.History.Add("http://127.0.0.1/last")
                   My.Settings.txt1.Add("kept query")
                   My.Settings.MainFormSize = New Size(1300, 700)
                   Dim f = UI.Main()
                   Assert.Equal(1, f.TabControl1.TabCount)
                   Assert.IsType(Of WebBrowser)(f.TabControl1.TabPages(0).Controls(0))
                   Assert.Equal("http://127.0.0.1/last", f.ComboBox1.Text)
                   Assert.Contains("http://127.0.0.1/last", f.ComboBox1.AutoCompleteCustomSource.Cast(Of String)())
                   Assert.Contains("kept query", f.Search.AutoCompleteCustomSource.Cast(Of String)())
                   Assert.Equal(New Size(1300, 700), f.Size)
                   f.AddTab()
                   Dim question As String = ""
                   ' Closing with two tabs open asks first; answering No must leave the form shown
                   ' and undisposed, and the captured question shows which one was asked.
                   UI.Answer("No", asked:=Sub(q) question = q)
                   f.Close()
                   Assert.Contains("More than one Tab is open", question)
                   Assert.True(f.Visible)
                   Assert.False(f.IsDisposed)
               End Sub)
    End Sub

End Class
