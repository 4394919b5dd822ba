#Region "Imports"

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Runtime.InteropServices
Imports System.Security
Imports System.Media
Imports System.IO
Imports System.Net
Imports Microsoft.Win32
Imports LogicNP.ShellObjects
Imports SkinSoft
Imports DevComponents
Imports System.Security.Permissions
Imports System.Security.Principal


#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Tab Control"

    ''' <summary>
    ''' Tab widths narrow as pages are added: four or fewer get 250, then 200, 165, 140, 125, 110,
    ''' 100, 90 and 80 for counts 5 to 12. PictureBox2 is moved by a relative offset at each count,
    ''' so its position depends on every earlier add and remove.
    ''' </summary>
    Private Sub TabControl1_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles TabControl1.ControlAdded ' Default Event For TabControl1

        On Error Resume Next ' For Code Error Prevenction

        ' Uses the first control of the page just added (e.Control). If that lookup fails, On
        ' Error Resume Next skips the AddHandler as well and the sizing below still runs.
        Dim browse As WebBrowser = e.Control.Controls.Item(0) ' Load The First WebBrowser
        AddHandler browse.DocumentCompleted, AddressOf Me.Done 'Add Handler
        ' Default code For Tab Position And Size
        If TabControl1.TabCount <= 4 Then
            TabControl1.ItemSize = New Size(250, 20)
            ' With four or fewer pages every add moves PictureBox2 right by one full 250-pixel
            ' tab, so the third page leaves it 250 further right than the second did.
            PictureBox2.Location = New Point(PictureBox2.Location.X + 250, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 5 Then
            TabControl1.ItemSize = New Size(200, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X + 0, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 6 Then
            TabControl1.ItemSize = New Size(165, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X - 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 7 Then
            TabControl1.ItemSize = New Size(140, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X - 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 8 Then
            TabControl1.ItemSize = New Size(125, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X + 20, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 9 Then
            TabControl1.ItemSize = New Size(110, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X - 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 10 Then
            TabControl1.ItemSize = New Size(100, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X + 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 11 Then
            TabControl1.ItemSize = New Size(90, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X - 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 12 Then
            TabControl1.ItemSize = New Size(80, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X - 30, PictureBox2.Location.Y)
        End If
        ' When Tab Number is Very High The 
        If TabControl1.TabCount >= 13 Then 'A TabControl Button is Visible
            ToolStripButton5.Visible = True
            PictureBox2.Visible = False
        Else 'When Tab Number is Low The PictureBox Button is Visible
            ToolStripButton5.Visible = False
            PictureBox2.Visible = True
        End If

    End Sub ' So When New Tab Is Created

    ''' <summary>
    ''' Tab widths here run one row behind the added table: count 6 sets 200, the width the added
    ''' handler uses at 5, and count 5 sets 250, the width for four or fewer. The table assumes
    ''' TabCount still includes the page being removed.
    ''' </summary>
    Private Sub TabControl1_ControlRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles TabControl1.ControlRemoved 'Default Event For TabControl1 

        On Error Resume Next  ' For Code Error Prevenction

        ' Default code For Tab Position And Size
        If TabControl1.TabCount <= 4 Then
            TabControl1.ItemSize = New Size(250, 20)
            ' Each shift here undoes the shift the added handler makes at the same count (+250 and
            ' -250, -10 and +10, +20 and -20, -30 and +30). Change the two tables together or
            ' PictureBox2 drifts away from the tab edge.
            PictureBox2.Location = New Point(PictureBox2.Location.X - 250, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 5 Then
            TabControl1.ItemSize = New Size(250, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X - 0, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 6 Then
            TabControl1.ItemSize = New Size(200, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X + 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 7 Then
            TabControl1.ItemSize = New Size(165, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X + 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 8 Then
            TabControl1.ItemSize = New Size(140, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X - 20, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 9 Then
            TabControl1.ItemSize = New Size(125, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X + 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 10 Then
            TabControl1.ItemSize = New Size(110, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X - 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 11 Then
            TabControl1.ItemSize = New Size(100, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X + 10, PictureBox2.Location.Y)
        End If
        ' Default code For Tab Position And Size
        If TabControl1.TabCount = 12 Then
            TabControl1.ItemSize = New Size(90, 20)
            PictureBox2.Location = New Point(PictureBox2.Location.X + 30, PictureBox2.Location.Y)
        End If
        ' When Tab Number is Very High The 
        If TabControl1.TabCount >= 13 Then 'A TabControl Button is Visible
            ToolStripButton5.Visible = True
            PictureBox2.Visible = False
        Else 'When Tab Number is Low The PictureBox Button is Visible
            ToolStripButton5.Visible = False
            PictureBox2.Visible = True
        End If

    End Sub ' Default Event For TabControl1 for Close Selected Tab

    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem ' Default Event For TabControl1 

        ' Default code For TabControl
        Dim r As Rectangle = TabControl1.GetTabRect(e.Index)

        ' Default code for TabControl
        Dim s As String = TabControl1.TabPages(e.Index).Text


        ' If This Tab is selected
        If e.State = DrawItemState.Selected Then


            ' lgb is a linearGradientBrush , this brush is responsible for drwing The Tab's
            Dim lgb As New System.Drawing.Drawing2D.LinearGradientBrush(r, Color.White, Color.LightBlue, LinearGradientMode.Vertical)

            e.Graphics.FillRectangle(lgb, r)
            lgb.Dispose()


        Else ' If This Tab is not selected


            ' lgb is a linearGradientBrush , this brush is responsible for drwing The Tab's
            Dim lgb As New System.Drawing.Drawing2D.LinearGradientBrush(r, Color.White, Color.LightGreen, LinearGradientMode.Vertical)
            e.Graphics.FillRectangle(lgb, r)
            lgb.Dispose()

        End If


        'Draw image
        If Not e.Index >= TabControl1.TabCount - 1 Then

            If TabControl1.TabPages(e.Index).ImageKey <> "" Then

                Dim imgIcon As New Bitmap(imlTabIcon.Images(TabControl1.TabPages(e.Index).ImageKey))
                e.Graphics.DrawImage(imgIcon, New Point(r.X + 1, r.Y + 1))
                imgIcon.Dispose()

            End If
        End If

    End Sub ' Set Ui For my TabControl1

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As TabControlEventArgs) Handles TabControl1.Selected ' Default Event For TabControl1 

        On Error Resume Next ' For Code Error Prevenction

        ' Before a page has navigated, Url can be Nothing. The error is then skipped and the combo
        ' box keeps its previous text.
        ComboBox1.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString
        ' This Function is to show in ComboBox The selected webbrowser url

    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress

        On Error Resume Next ' For Code Error Prevenction

        ' Asc of Enter's KeyChar is 13, the same value as Keys.Enter, so only the Enter key
        ' navigates.
        Dim key As Short = Asc(e.KeyChar) ' Set the KeyChar as Key

        If key = Keys.Enter Then ' Get and control the key

            ' An empty address is ignored rather than navigated.
            If ComboBox1.Text <> "" Then

                DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(ComboBox1.Text) ' Basic Browser Code

                ' FindStringExact returns -1 when no item matches, so each address is added to the
                ' drop-down only once.
                If ComboBox1.FindStringExact(ComboBox1.Text) = -1 Then ' Basic ComboBox Code

                    ComboBox1.Items.Add(ComboBox1.Text) ' When Click Enter Add To ComboBox

                End If
            End If
        End If
    End Sub ' Basic Code For BrowserUI Default

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        On Error Resume Next ' For Code Error Prevenction

        ' The last page is handled apart from the others. It is also the only page DrawItem never
        ' gives an icon.
        If TabControl1.SelectedIndex = TabControl1.TabCount - 1 Then
            ' Default code for TabControl

            RemoveHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).NewWindow, AddressOf Me.webBrowse_NewWindow
            ' Removing before adding keeps these handlers from being attached more than once
            ' when the last page is selected again.
            RemoveHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigating, AddressOf Me.webBrowse_Navigating
            RemoveHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.webBrowse_DocumentCompleted
            RemoveHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).ProgressChanged, AddressOf Me.Loading
            RemoveHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.Web_loading
            RemoveHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.Done

            AddHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).NewWindow, AddressOf Me.webBrowse_NewWindow
            AddHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigating, AddressOf Me.webBrowse_Navigating
            AddHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.webBrowse_DocumentCompleted

            AddHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).ProgressChanged, AddressOf Me.Loading
            AddHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.Web_loading
            AddHandler DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.Done

            ' Default code for TabControl

        Else

            ' Pages without controls are skipped.
            If TabControl1.SelectedTab.Controls.Count > 0 Then
                ' Default code for TabControl
                cambioScheda(TabControl1.SelectedTab)
            End If

        End If

    End Sub ' Set Ui For my TabControl1

    Sub cambioScheda(ByVal tabscheda As TabPage)

        On Error Resume Next ' For Code Error Prevenction
        ' Default code for TabControl1
        Dim web As WebBrowser = DirectCast(tabscheda.Controls(0), WebBrowser)
        CurrentDocument = web.Document

    End Sub ' Set Ui For my TabControl1

#End Region

#Region "Main Menu Buttons"

    '-----Tool STRIP S-------


    ' For Save Picture from image url 
    Private Sub SaveImageAsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveImageAsToolStripMenuItem1.Click

        On Error Resume Next 'For code Error Prevenction

        Dim fol As FolderBrowserDialog
        Dim Cont As Integer
        Dim src As String
        Dim images As HtmlElementCollection
        Dim failed As Integer

        images = DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Document.GetElementsByTagName("img")
        Cont = images.Count

        Dim I As Integer = 1
        fol = New FolderBrowserDialog
        If fol.ShowDialog = DialogResult.OK Then
            For Each elemento As HtmlElement In images
                ' Err tells, below, whether this image was read whole
                Err.Clear()
                src = elemento.GetAttribute("src")

                Dim wr As WebRequest = WebRequest.Create(src)
                Dim wres As HttpWebResponse = wr.GetResponse
                Dim ficher As Stream = wres.GetResponseStream
                Dim filesize As Integer = wres.ContentLength
                ' With no length given, the image is read to its end first
                If filesize < 0 Then
                    Dim whole As New MemoryStream
                    ficher.CopyTo(whole)
                    whole.Position = 0
                    ficher = whole
                    filesize = CInt(whole.Length)
                End If
                Dim data(filesize - 1) As Byte

                For N = 0 To filesize - 1
                    data(N) = CType(ficher.ReadByte(), Byte)
                    ' A failed request or read ends the image here, before DoEvents' handlers clear Err
                    If Err.Number <> 0 Then Exit For
                    ' DoEvents after every byte keeps the form responsive during a download. It
                    ' also lets other clicks, such as tab changes, run before the loop finishes.
                    Application.DoEvents()
                Next
                ' Files are numbered in page order from 1 (img1.jpg, img2.jpg, ...) and always get
                ' .jpg, whatever the image's real format. File.Create overwrites an existing file
                ' with the same name. An image that could not be read whole is not written.
                If Err.Number <> 0 Then
                    failed += 1
                Else
                    Using fs As FileStream = File.Create(fol.SelectedPath & "/img" & I.ToString & ".jpg")
                        fs.Write(data, 0, data.Length)
                    End Using
                End If
                I += 1

                wres.Close()
            Next
            If failed > 0 Then MessageBox.Show(failed & " of " & Cont & " images could not be saved.", "Nave Cyvaza")
        End If

    End Sub

    'For Refresh Btn For Refresh Broswer Selected Tab
    Private Sub RefreshTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTabToolStripMenuItem.Click

        On Error Resume Next 'For code Error Prevenction

        ' Only the selected tab is refreshed. Errors, such as a page with no browser, are skipped.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Refresh()

    End Sub ' Refresh Broswer Selected Tab

    'For Main Settings Cyvaza Browser
    Private Sub ToolsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolsToolStripMenuItem.Click
        FormOptions.Show()
    End Sub

    'For Main Settings Cyvaza Browser
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        FormOptions.Show()
    End Sub


    'Btn For Save Search Settings
    Private Sub FaceBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaceBookToolStripMenuItem.Click


        ' Every other engine item is cleared and this one is set, so ToolStripDropDownButton2
        ' finds exactly one engine checked.
        WikipediaToolStripMenuItem1.Checked = False
        YouTubeToolStripMenuItem1.Checked = False
        YahooToolStripMenuItem1.Checked = False
        TwitterToolStripMenuItem1.Checked = False
        SoftpediaToolStripMenuItem.Checked = False
        PlayboyToolStripMenuItem1.Checked = False
        CrawlerToolStripMenuItem.Checked = False
        FaceBookToolStripMenuItem.Checked = True
        LycosToolStripMenuItem.Checked = False
        DuckDuckGoToolStripMenuItem.Checked = False
        CnetToolStripMenuItem.Checked = False
        BaiduToolStripMenuItem1.Checked = False
        BingToolStripMenuItem.Checked = False
        GoogleDefaultToolStripMenuItem.Checked = False
        AskToolStripMenuItem1.Checked = False

        ' This comes after the menu updates, so errors there are not covered. Only the navigate
        ' and settings lines are.
        On Error Resume Next 'For code Error Prevenction

        DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.facebook.com/search.php?q=" + Uri.EscapeDataString(Search.Text))
        Search.WatermarkImage = My.Resources.facebook
        Search.WatermarkText = " Search With Facebook"
        ' The query is appended to txt1 on every click, duplicates included.
        My.Settings.txt1.Add(Search.Text)

    End Sub ' for search 

    'Btn For Restart Browser
    Private Sub RestartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartToolStripMenuItem.Click
        ' Application.Restart closes this instance and starts a new one with the same command
        ' line.
        Application.Restart()
    End Sub

    'Btn For Settings cookies
    Private Sub CookiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CookiesToolStripMenuItem.Click
        On Error Resume Next ' For Code Error Prevenction (a system with no cookies folder)
        ' Process.Start on a folder path opens it in a shell window, not in a browser tab.
        Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.Cookies))
    End Sub

    'Btn For Help Cyvaza Browser
    Private Sub CyvazaHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CyvazaHelpToolStripMenuItem.Click
        SendKeys.Send("{F11}")
        ' The help file must sit in the executable's folder under this exact name.
        Help.ShowHelp(Me, Path.GetDirectoryName(Application.ExecutablePath) & "\Cyvaza Help.chm")
    End Sub

#End Region

#Region "Search Button"

    ' BTN FOR SEARCH SETTINGS SELECTION
    Private Sub ToolStripDropDownButton2_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton2.ButtonClick

        ' Each If runs on its own, so the engine items must stay mutually exclusive. With several
        ' checked, the tab is sent to each engine in this order. With none checked, nothing
        ' happens.
        If GoogleDefaultToolStripMenuItem.Checked Then
            ' On Error Resume Next takes effect when it runs and stays on for the rest of the
            ' procedure, so whichever branch runs first turns error skipping on for all later
            ' ones.
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.google.com/search?hl=en&q=" + Uri.EscapeDataString(Search.Text))
            ' google 
        End If

        If AskToolStripMenuItem1.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.ask.com/web?q=" + Uri.EscapeDataString(Search.Text))
            ' ask
        End If

        If BingToolStripMenuItem.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://search.live.com/results.aspx?q=" + Uri.EscapeDataString(Search.Text))
            ' bing
        End If

        If BaiduToolStripMenuItem1.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.baidu.com/s?wd=" + Uri.EscapeDataString(Search.Text))
            ' baidu
        End If

        If CnetToolStripMenuItem.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://download.cnet.com/1770-20_4-0.html?searchtype=downloads&query=" + Uri.EscapeDataString(Search.Text))
            ' Cnet
        End If

        If CrawlerToolStripMenuItem.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.crawler.com/search/results.aspx?w=web&pts=1&tbid=60001&q=" + Uri.EscapeDataString(Search.Text))
            ' Crawler
        End If

        If DuckDuckGoToolStripMenuItem.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://duckduckgo.com/?q=" + Uri.EscapeDataString(Search.Text))
            ' Duck Duck GO
        End If

        If FaceBookToolStripMenuItem.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.facebook.com/search.php?q=" + Uri.EscapeDataString(Search.Text))
            ' Facebook
        End If

        If LycosToolStripMenuItem.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://search.lycos.com/?src=ie&tab=web&query=" + Uri.EscapeDataString(Search.Text))
            ' Lycos
        End If

        If PlayboyToolStripMenuItem1.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.playboy.com/search?s=" + Uri.EscapeDataString(Search.Text))
            ' Playboy
        End If

        If SoftpediaToolStripMenuItem.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.softpedia.com/dyn-search.php?search_term=" + Uri.EscapeDataString(Search.Text))
            ' Soft pedia
        End If

        If TwitterToolStripMenuItem1.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://twitter.com/#search?q=" + Uri.EscapeDataString(Search.Text))
            ' twitter
        End If

        If YahooToolStripMenuItem1.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://search.yahoo.com/search?p=" + Uri.EscapeDataString(Search.Text))
            ' Yahoo
        End If

        If YouTubeToolStripMenuItem1.Checked Then
            On Error Resume Next 'For code Error Prevenction
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.youtube.com/results?search_query=" + Uri.EscapeDataString(Search.Text))
            ' YouTube
        End If

        If WikipediaToolStripMenuItem1.Checked Then
            On Error Resume Next 'For code Error Prevenction

            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.wikipedia.org/search-redirect.php?language=en&search=" + Uri.EscapeDataString(Search.Text))
            ' wikipedia
        End If

    End Sub

    ' BTN FOR SEARCH SETTINGS SELECTION
#End Region

#Region "Tab Toolstrip-Browser Refresh"

    ' For Refresh button from Browser for refresh all tabs
    Private Sub RefreshAllTabsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshAllTabsToolStripMenuItem.Click
        BrowserRefresh()
    End Sub ' Refresh Broswer

    ' For Refresh button from Browser for refresh all tabs
    Sub BrowserRefresh()

        Dim tp As TabPage
        ' Every control on every page is checked, not just Controls(0), and controls that are not
        ' browsers are skipped.
        For Each tp In TabControl1.TabPages
            Dim co As Control
            For Each co In tp.Controls
                If TypeOf co Is WebBrowser Then
                    co.Refresh()
                End If
            Next
        Next

    End Sub ' Refresh Broswer


#End Region

#Region "Other"

    ' Cyvaza DeleteHistory Function 
    Private Sub DeleteHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteHistoryToolStripMenuItem.Click

        If MessageBox.Show("Are you sure Delete Browser History ? ", "Nave Cyvaza", MessageBoxButtons.YesNo) = DialogResult.Yes Then

            ' Both the drop-down list and the stored History collection are cleared, so history
            ' added later starts from empty.
            ComboBox1.Items.Clear()
            My.Settings.History.Clear()

        End If
    End Sub
    ' Cyvaza DeleteHistory Function

    'Cyvaza Skin
    Private Sub InitializeForm() ' Function for Skin 

        _skinDir = GetSkinsFolder()

        If _skinDir <> "" AndAlso Not Directory.Exists(_skinDir) Then
        End If


    End Sub

    ' Function for Skin 
    Private Function GetSkinsFolder() As String
        Dim folder As String = ""


        Try
            ' The key is opened read-only under HKLM. If it is missing or any error occurs, the
            ' function returns an empty string.
            Using regKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\SkinSoft\VisualStyler.Net", False)
                If regKey IsNot Nothing Then
                    ' VB strings have no escape sequences, so the suffix is literally two
                    ' backslashes before and after Skins. If InstallDir is absent, the result is
                    ' the suffix alone.
                    folder = CStr(regKey.GetValue("InstallDir")) & "\\Skins\\"
                End If
            End Using
        Catch
        End Try

        Return folder
    End Function

    ' Function for Skin 
    Private Sub DisplayVisualStyle(ByVal name As String, ByVal description As String)
        Try

            ' The name is appended directly to the folder from GetSkinsFolder, which already ends
            ' in separators.
            Dim fileName As String = _skinDir & name

            ' A missing file is turned into an exception so it takes the same silent path as a
            ' failed load. The user sees no message either way.
            If Not File.Exists(fileName) Then
                Throw New FileNotFoundException()
            End If

            FormOptions.VisualStyler1.LoadVisualStyle(fileName)
        Catch ex As Exception

        End Try
    End Sub

    ' Cyvaza Importer Exporter

    Private Sub ImportExportFavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportExportFavoritesToolStripMenuItem.Click

        ImpotExport.Show()

    End Sub

    ' Cyvaza Importer Exporter

    Private Sub FindToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem1.Click

        ' Focus goes to the page first so the Ctrl+F keystroke from SendKeys reaches the browser
        ' rather than the menu.
        DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Focus()
        SendKeys.Send("^(f)")

    End Sub

    ' This btn from toolstrip are for show History file
    Private Sub HistoryViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryViewToolStripMenuItem.Click

        ' The tab is pointed at the local History folder path, not at a web page.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(Environment.GetFolderPath(Environment.SpecialFolder.History))

    End Sub

#End Region

End Class
