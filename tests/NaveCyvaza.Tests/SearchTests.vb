' Web search with every engine.
Public Class SearchTests

    <Fact>
    Public Sub PickedEngineSearchesAndIsKept()
        UI.Run(Sub()
                   ' Every engine request goes through the local proxy, which records it and
                   ' answers with a stub page.
                   Using proxy As New Proxy()
                       Dim f = UI.Main()
                       Dim web = UI.Page(f)
                       f.Search.Text = "nave"

                       f.BingToolStripMenuItem.PerformClick()
                       ' Each engine item both runs the search and becomes the checked engine.
                       UI.WaitFor(Function() web.Url IsNot Nothing AndAlso web.Url.ToString = "http://search.live.com/results.aspx?q=nave", "Bing's results")
                       f.WikipediaToolStripMenuItem1.PerformClick()
                       UI.WaitFor(Function() web.Url.ToString = "http://www.wikipedia.org/search-redirect.php?language=en&search=nave", "Wikipedia's results")
                       Dim checkedEngines = f.ToolStripDropDownButton2.DropDownItems.OfType(Of ToolStripMenuItem).Where(Function(i) i.Checked).ToList()
                       Assert.Equal({f.WikipediaToolStripMenuItem1}, checkedEngines)
                       Assert.Equal(" Search With Wikipedia", f.Search.WatermarkText)
                       ' The query is stored once per search, so two searches with the same text
                       ' leave it in the history twice.
                       Assert.Equal({"nave", "nave"}, My.Settings.txt1.Cast(Of String).ToArray())

                       ' the search button searches with the checked engine
                       f.Search.Text = "cyvaza"
                       ' PerformButtonClick presses the split button's main part, not its
                       ' drop-down, and searches with the checked engine, Wikipedia.
                       f.ToolStripDropDownButton2.PerformButtonClick()
                       UI.WaitFor(Function() web.Url.ToString.EndsWith("search=cyvaza") AndAlso web.ReadyState = WebBrowserReadyState.Complete, "the second search")
                       Assert.Contains("http://www.wikipedia.org/search-redirect.php?language=en&search=cyvaza", proxy.Asked)

                       ' the query's own ampersand, hash and plus reach the engine as they are
                       f.Search.Text = "r&b #1+2"
                       f.ToolStripDropDownButton2.PerformButtonClick()
                       ' The proxy records the raw request target, so the expected string has &, #
                       ' and + percent-escaped and the space as %20.
                       UI.WaitFor(Function() proxy.Asked.Contains("http://www.wikipedia.org/search-redirect.php?language=en&search=r%26b%20%231%2B2"), "the whole query")

                       ' An entry is added to the box's suggestions so that clearing can be seen
                       ' to empty them as well as the saved history.
                       f.Search.AutoCompleteCustomSource.Add("nave")
                       UI.Answer("Yes")
                       f.DeleteSearchHistoryToolStripMenuItem.PerformClick()
                       Assert.Empty(My.Settings.txt1)
                       Assert.Empty(f.Search.AutoCompleteCustomSource)
                   End Using
               End Sub)
    End Sub

End Class
