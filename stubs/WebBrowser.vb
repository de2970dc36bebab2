' Stand-in for Internet Explorer's WebBrowser control, which does not exist off Windows. It is not a
' browser engine: it loads a page's text (file:, http: and https: addresses), shows it as plain text,
' keeps the back and forward lists and raises Navigated and DocumentCompleted, so that the program's
' own code runs. NetSearch.vbproj compiles it only when not building on Windows.
Public Class WebBrowser
    Inherits Control

    Public Event Navigated As WebBrowserNavigatedEventHandler
    Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler

    Public Property Url As Uri
    Public Property DocumentTitle As String = ""
    Public Property DocumentText As String = ""
    Public Property StatusText As String = ""
    Public Property ScriptErrorsSuppressed As Boolean

    Private WithEvents page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
    Private ReadOnly backList As New Stack(Of Uri)
    Private ReadOnly forwardList As New Stack(Of Uri)

    Public Sub New()
        Controls.Add(page)
    End Sub

    ' An address with no scheme, such as "www.google.com", is opened as http://, and an empty one as
    ' about:blank.
    Public Sub Navigate(ByVal address As String)
        address = address.Trim()
        Dim target As Uri = Nothing
        If address = "" Then address = "about:blank"
        If Not Uri.TryCreate(address, UriKind.Absolute, target) Then target = New Uri("http://" & address)
        If Url IsNot Nothing Then backList.Push(Url)
        forwardList.Clear()
        Open(target)
    End Sub

    Public ReadOnly Property CanGoBack As Boolean
        Get
            Return backList.Count > 0
        End Get
    End Property

    Public ReadOnly Property CanGoForward As Boolean
        Get
            Return forwardList.Count > 0
        End Get
    End Property

    Public Sub GoBack()
        forwardList.Push(Url)
        Open(backList.Pop())
    End Sub

    Public Sub GoForward()
        backList.Push(Url)
        Open(forwardList.Pop())
    End Sub

    ' Shadows, not Overrides: Mono's Windows Forms calls Control.Refresh itself to repaint, and that
    ' must not load the page again.
    Public Shadows Sub Refresh()
        If Url IsNot Nothing Then Open(Url)
    End Sub

    ' Pages load before Navigate returns, so there is never a load in progress to stop.
    Public Sub [Stop]()
    End Sub

    ' A page that cannot be loaded shows no text; its title is then its address.
    Private Sub Open(ByVal target As Uri)
        Url = target
        Try
            Dim request As Net.WebRequest = Net.WebRequest.Create(target)
            request.Timeout = 5000
            Using reader As New IO.StreamReader(request.GetResponse().GetResponseStream())
                DocumentText = reader.ReadToEnd()
            End Using
        Catch ex As Exception
            DocumentText = ""
        End Try
        Dim title = System.Text.RegularExpressions.Regex.Match(DocumentText, "<title[^>]*>(.*?)</title>", System.Text.RegularExpressions.RegexOptions.IgnoreCase Or System.Text.RegularExpressions.RegexOptions.Singleline)
        DocumentTitle = If(title.Success, Net.WebUtility.HtmlDecode(title.Groups(1).Value).Trim(), target.ToString())
        page.Text = DocumentText
        StatusText = "Done"
        RaiseEvent Navigated(Me, New WebBrowserNavigatedEventArgs(target))
        RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(target))
    End Sub

    ' The page's own edit commands act on the shown text.
    Public ReadOnly Property Document As WebBrowser
        Get
            Return Me
        End Get
    End Property

    Public Sub ExecCommand(ByVal command As String, ByVal showUI As Boolean, ByVal value As Object)
        Select Case command.ToLowerInvariant()
            Case "copy" : page.Copy()
            Case "cut" : page.Cut()
            Case "paste" : page.Paste()
            Case "selectall" : page.SelectAll()
        End Select
    End Sub

    ' The Zoom menu sends optical zoom (63) through the ActiveX object with the level in percent.
    Public ReadOnly Property ActiveXInstance As Object
        Get
            Return Me
        End Get
    End Property

    Public Sub ExecWB(ByVal command As Integer, ByVal options As Integer, ByVal level As Object, ByVal output As IntPtr)
        If command = 63 Then page.Font = New Font(Font.FontFamily, Font.Size * CInt(level) / 100)
    End Sub

    Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
        MyBase.OnGotFocus(e)
        page.Focus()
    End Sub

    ' Ctrl+F asks for a word and selects its first match in the page.
    Private Sub page_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles page.KeyDown
        If e.KeyData <> (Keys.Control Or Keys.F) Then Return
        Dim word As String = InputBox("Find what:", "Find")
        Dim found As Integer = page.Text.IndexOf(word, StringComparison.OrdinalIgnoreCase)
        If word <> "" And found >= 0 Then page.Select(found, word.Length)
        page.Focus()
    End Sub

    Public Sub ShowSaveAsDialog()
        Using dialog As New SaveFileDialog With {.Filter = "Web page (*.htm)|*.htm|All files (*.*)|*.*"}
            If dialog.ShowDialog() = DialogResult.OK Then IO.File.WriteAllText(dialog.FileName, DocumentText)
        End Using
    End Sub

    Public Sub ShowPrintDialog()
        ShowPageDialog("Print")
    End Sub

    Public Sub ShowPrintPreviewDialog()
        ShowPageDialog("Print Preview")
    End Sub

    Public Sub ShowPropertiesDialog()
        ShowPageDialog("Properties")
    End Sub

    Private Sub ShowPageDialog(ByVal name As String)
        MessageBox.Show(DocumentTitle & vbCrLf & Convert.ToString(Url), name)
    End Sub
End Class
