Imports Microsoft.Win32


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private WithEvents m_settings As My.MySettings
    Private WithEvents CurrentDocument As HtmlDocument
    ''' <summary>
    ''' This and the handlers below, but for Web_loading, read from the selected tab, not from
    ''' sender. Controls(0) of that tab must be its WebBrowser, or the cast throws.
    ''' </summary>
    Private Sub web_DocumentTitleChanged(ByVal sender As Object, ByVal e As EventArgs)

        ' Change the title bar text
        Me.Text = "  " & CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitle & " - Nave Cyvaza "

    End Sub

    Private Sub web_Navigated(ByVal sender As Object, ByVal e As WebBrowserNavigatedEventArgs)

        sbDocType.Text = "Type: " & CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentType
        sbEncryption.Text = "Encryption: " & CType(TabControl1.SelectedTab.Controls(0), WebBrowser).EncryptionLevel.ToString()
        Me.ComboBox1.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Url.AbsoluteUri
    End Sub

    Private Sub web_Navigating(ByVal sender As Object, ByVal e As WebBrowserNavigatingEventArgs)

        ' Removed first, so that the browser keeps a single subscription
        RemoveHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigating, AddressOf webBrowse_Navigating
        AddHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigating, AddressOf webBrowse_Navigating

        ' The address being opened is shown, which is no pick from the drop-down to open again
        RemoveHandler ComboBox1.SelectedIndexChanged, AddressOf ComboBox1_SelectedIndexChanged
        Me.ComboBox1.Text = e.Url.AbsoluteUri
        AddHandler ComboBox1.SelectedIndexChanged, AddressOf ComboBox1_SelectedIndexChanged
    End Sub


    Private Sub web_ProgressChanged(ByVal sender As Object, ByVal e As WebBrowserProgressChangedEventArgs)

        sbProgress.Text = "Progress: " & e.CurrentProgress & " of " & e.MaximumProgress & " bytes"

        sbLoading.Text = "State: " & CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ReadyState.ToString()

    End Sub

    Private Sub web_StatusTextChanged(ByVal sender As Object, ByVal e As EventArgs)

        sbStatus.Text = "Status: " & CType(TabControl1.SelectedTab.Controls(0), WebBrowser).StatusText

        Label1.Text = "Status: " & CType(TabControl1.SelectedTab.Controls(0), WebBrowser).StatusText


    End Sub
    Public Sub Web_loading(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

        ' Any failing step, such as a Nothing Url, is skipped and the remaining steps still run.
        On Error Resume Next

        ' The tab whose browser completed the page takes its title, selected or not.
        CType(sender, WebBrowser).Parent.Text = CType(sender, WebBrowser).DocumentTitle

        ' The address box shows the selected tab's address.
        ComboBox1.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString
        ' Adds an item for every completed document, so a page visited twice appears twice.
        ComboBox1.Items.Add(CType(sender, WebBrowser).Url.ToString)

        CType(sender, WebBrowser).ScriptErrorsSuppressed = True

    End Sub

    Private Sub timeOut(ByVal milli As Integer)
        ' The deadline is milli - 1 ms from now. For example, timeOut(100) pumps messages for
        ' about 99 ms. The body runs before the test, so milli of 0 or less still makes one pass.
        Dim x As Date = Now.AddMilliseconds(milli - 1)
        Do
            Application.DoEvents()
            System.Threading.Thread.Sleep(1)
        Loop Until Now > x
    End Sub


    Private Sub frmMain_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles Me.ControlAdded

        ' Errors are skipped so that the handlers below are still attached when a settings read
        ' fails.
        On Error Resume Next

        ' Search Box and Auto Complete
        For Each s As String In My.Settings.txt1
            Search.AutoCompleteCustomSource.Add(s)
        Next

        ' With an empty History, Item(0) throws, and the address box keeps its text.
        ComboBox1.Text = My.Settings.History.Item(0)

        ' Address Box and Auto Complete
        For Each address As String In My.Settings.History
            ComboBox1.AutoCompleteCustomSource.Add(address)
        Next

        ' Basic Web Control Events, each removed before it is added, as Done is below:
        RemoveHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ProgressChanged, AddressOf Me.web_ProgressChanged
        RemoveHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).StatusTextChanged, AddressOf Me.web_StatusTextChanged
        RemoveHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigated, AddressOf Me.web_Navigated
        RemoveHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigating, AddressOf Me.web_Navigating
        RemoveHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitleChanged, AddressOf Me.web_DocumentTitleChanged
        RemoveHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.Web_loading
        AddHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ProgressChanged, AddressOf Me.web_ProgressChanged
        AddHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).StatusTextChanged, AddressOf Me.web_StatusTextChanged
        AddHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigated, AddressOf Me.web_Navigated
        AddHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigating, AddressOf Me.web_Navigating
        AddHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitleChanged, AddressOf Me.web_DocumentTitleChanged
        AddHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.Web_loading

        ' Removing Done before adding it keeps a single Done subscription on a browser, even when
        ' this handler runs again for each added control.
        RemoveHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.Done
        AddHandler CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentCompleted, AddressOf Me.Done

        Me.Size = My.Settings.MainFormSize
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        My.Settings.Save()
        My.Settings.MainFormSize = Me.Size

        If TabControl1.TabCount > 1 Then


            ' The prompt appears only with more than one tab open, and answering No keeps the form
            ' open.
            If MessageBox.Show("More than one Tab is open, that's right you want to exit?", "Nave Cyvaza", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then

                ' Cancel the closure if the user chooses 'No'

                e.Cancel = True

            ElseIf TabControl1.TabCount <= 1 Then

                Me.Close()
            End If
        End If



    End Sub


    Public Sub DefaultBrowser()

        Dim programLocation As String = String.Empty

        Dim subKey As String = Nothing
        Dim root As RegistryKey = Nothing

        root = Registry.LocalMachine.OpenSubKey("SOFTWARE\Clients\StartMenuInternet")
        subKey = CStr(root.GetValue(""))
        root.Close()

        ' Create some program handler in HKEY_Classes_Root
        Try
            ' If the key cannot be written, the error is swallowed and the method goes on.
            My.Computer.Registry.ClassesRoot.CreateSubKey(".html").SetValue("", "PROGRAM HTML file", RegistryValueKind.String)
        Catch ex As Exception

        End Try


        ' Gets the name of the program from the local machine on which it runs
        Dim regName As RegistryKey = Nothing

        ' Holds a single double-quote character, which is stripped from the command line below.
        Const quotes As String = """"

        ' An exception here propagates to the caller, but the Finally still closes the key.
        Try
            ' May throw if subKey is not found.

            regName = My.Computer.Registry.ClassesRoot.OpenSubKey("HTTP\shell\open\command", False)

            ' Read the name!
            programLocation = regName.GetValue(Nothing).ToString().ToLower().Replace(quotes, "")

            ' Some systems return full path, skip everything after .exe
            If Not programLocation.EndsWith("exe") Then
                ' Cuts the text just after the last ".exe"; for example "c:\app\b.exe -nohome"
                ' becomes "c:\app\b.exe". If ".exe" is absent, LastIndexOf gives -1 and the length
                ' becomes 3.
                programLocation = programLocation.Substring(0, programLocation.LastIndexOf(".exe") + 4)
            End If

        Finally
            ' so regName can be closed. 
            If regName IsNot Nothing Then
                regName.Close()
            End If
        End Try

    End Sub
End Class
