Imports System.Threading

' Runs every test on one window thread with its own message loop, as WinForms under Mono wants,
' and pumps it while a test waits for pages or answers the program's questions.
Public Module UI

    Private host As Form

    Private Sub StartWindowThread()
        Dim ready As New ManualResetEvent(False)
        Dim made As Form = Nothing
        Dim t As New Thread(Sub()
                                made = New Form()
                                Dim h = made.Handle
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        host = made
    End Sub

    ''' <summary>Runs a test's body on the window thread with fresh settings and a fresh main window.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        If host Is Nothing Then StartWindowThread()
        host.Invoke(Sub()
                        Try
                            FreshSettings()
                            body()
                        Catch ex As Exception
                            failure = ex
                        Finally
                            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                If f IsNot host Then f.Dispose()
                            Next
                            My.MyProject.Forms.frmMain = Nothing
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' The settings as on a fresh home: no saved file, so every value is its default
    Private Sub FreshSettings()
        Dim data As String = Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)).FullName
        For Each company As String In Directory.GetDirectories(data)
            For Each folder As String In Directory.GetDirectories(company, "NaveCyvaza.Tests*")
                Directory.Delete(folder, True)
            Next
        Next
        My.Settings.Reload()
    End Sub

    ''' <summary>The main window as the program starts it, shown.</summary>
    Public Function Main() As frmMain
        Dim f As frmMain = My.MyProject.Forms.frmMain
        f.Show()
        Pump(Function() False, 200)
        Return f
    End Function

    ''' <summary>Pumps messages until the condition holds, or fails after the time given.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal what As String = "condition")
        If Not Pump(condition, 5000) Then Throw New TimeoutException("Timed out waiting for " & what)
    End Sub

    Public Function Pump(ByVal condition As Func(Of Boolean), ByVal milliseconds As Integer) As Boolean
        Dim deadline As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(5)
        Loop While Now < deadline
        Return condition()
    End Function

    ''' <summary>Answers the next question the program asks (MessageBox or InputBox) with the button
    ''' named, typing the text given first; returns the question's text through the callback.</summary>
    Public Sub Answer(ByVal button As String, Optional ByVal text As String = Nothing, Optional ByVal asked As Action(Of String) = Nothing)
        OnNextQuestion(Function(f)
                           Dim b As Button = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(c) c.Text.Replace("&", "") = button)
                           If b Is Nothing Then Return Nothing
                           Return Sub()
                                      If asked IsNot Nothing Then asked(String.Join(" ", AllControls(f).Select(Function(c) c.Text)) & " " & f.Text & " " & MessageText(f))
                                      If text IsNot Nothing Then AllControls(f).First(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle <> ComboBoxStyle.DropDownList)).Text = text
                                      b.PerformClick()
                                  End Sub
                       End Function)
    End Sub

    ''' <summary>Chooses the folder given in the next folder dialog, then runs what comes next.</summary>
    Public Sub ChooseFolder(ByVal folder As String, ByVal [next] As Action)
        OnNextQuestion(Function(f)
                           Dim tree = AllControls(f).OfType(Of TreeView).FirstOrDefault()
                           If tree Is Nothing Then Return Nothing
                           Return Sub()
                                      ' Mono's dialog keeps each node's folder in a field
                                      tree.Nodes(0).GetType().GetField("realPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(tree.Nodes(0), folder)
                                      tree.SelectedNode = tree.Nodes(0)
                                      AllControls(f).OfType(Of Button).Single(Function(b) b.Text = "OK").PerformClick()
                                      [next]()
                                  End Sub
                       End Function)
    End Sub

    ' Waits for the first modal window for which answer gives what to do, then does it once
    Private Sub OnNextQuestion(ByVal answer As Func(Of Form, Action))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       Dim reply As Action = If(f.Modal, answer(f), Nothing)
                                       If reply IsNot Nothing Then
                                           timer.Stop()
                                           reply()
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ' Mono's MessageBox draws its text, which it keeps in a field.
    Private Function MessageText(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, "", CStr(field.GetValue(f)))
    End Function

    ''' <summary>A click on a control, as the user's.</summary>
    Public Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>The browser of the selected tab.</summary>
    Public Function Page(ByVal f As frmMain) As WebBrowser
        Return DirectCast(f.TabControl1.SelectedTab.Controls(0), WebBrowser)
    End Function

    ''' <summary>Opens the address in the selected tab and waits until the page is there.</summary>
    Public Sub LoadPage(ByVal f As frmMain, ByVal address As String)
        Dim web = Page(f)
        web.Navigate(address)
        WaitFor(Function() web.Url IsNot Nothing AndAlso web.Url.ToString = address AndAlso web.ReadyState = WebBrowserReadyState.Complete, address)
        Pump(Function() False, 100)
    End Sub

    ''' <summary>The user's start page, where Internet Explorer keeps it in Mono's registry.</summary>
    Public Sub SetStartPage(ByVal address As String)
        Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\Main")
            key.SetValue("Start Page", address)
        End Using
    End Sub

    ''' <summary>Writes a page file and returns its address.</summary>
    Public Function PageFile(ByVal name As String, ByVal html As String) As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "navecyvaza-tests")
        Directory.CreateDirectory(dir)
        Dim file As String = Path.Combine(dir, name)
        IO.File.WriteAllText(file, html)
        Return New Uri(file).AbsoluteUri
    End Function

End Module
