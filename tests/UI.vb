''' <summary>
''' Runs a test on a thread of its own, so that it gets new default forms from My.Forms, and answers
''' the dialogs that the program opens modally.
''' </summary>
Module UI
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly answered As New HashSet(Of Form)
    ''' <summary>The captions of the modal windows answered in this test, in order.</summary>
    Friend ReadOnly Shown As New List(Of String)
    Private failure As Exception
    Private waiting As Date

    Function Forms() As Net_Search.My.MyProject.MyForms
        Return Net_Search.My.MyProject.Forms
    End Function

    Function Settings() As Net_Search.My.MySettings
        Return Net_Search.My.MySettings.Default
    End Function

    ''' <summary>
    ''' Runs a test as a new start of the program: with fresh set, saved settings and favourites are
    ''' cleared first; without it, the test starts from what the last one saved.
    ''' </summary>
    Sub Run(ByVal test As Action, Optional ByVal fresh As Boolean = True)
        failure = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Dim timer As New Timer With {.Interval = 50}
                Try
                    If fresh Then
                        Settings().Reset()
                        If IO.Directory.Exists(Database()) Then IO.Directory.Delete(Database(), True)
                    Else
                        Settings().Reload()
                    End If
                    answers.Clear()
                    Shown.Clear()
                    AddHandler timer.Tick, AddressOf Answer
                    timer.Start()
                    test()
                Catch ex As Exception
                    failure = If(failure, ex)
                End Try
                timer.Dispose()
                For Each open As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).ToList()
                    open.Dispose()
                Next
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(60000) Then
            ' A test stuck in Windows Forms leaves the others nothing to run on: stop the run.
            Console.Error.WriteLine("A test did not end; windows answered: " & String.Join(", ", Shown))
            Environment.Exit(1)
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Shows the main form from My.Forms and lets its Load run.</summary>
    Function Start() As Form1
        Forms().Form1.Show()
        Pump()
        Return Forms().Form1
    End Function

    Function Browser() As Net_Search.WebBrowser
        Return CType(Forms().Form1.TabControl1.SelectedTab.Controls(0), Net_Search.WebBrowser)
    End Function

    ''' <summary>Writes a page into a new temporary file and gives its address.</summary>
    Function Page(ByVal title As String, Optional ByVal body As String = "") As String
        Dim file As String = IO.Path.GetTempFileName() & ".html"
        IO.File.WriteAllText(file, "<html><head><title>" & title & "</title></head><body>" & body & "</body></html>")
        Return New Uri(file).AbsoluteUri
    End Function

    Sub Navigate(ByVal address As String)
        Forms().Form1.txtAddress.Text = address
        Raise(Forms().Form1.txtAddress, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Pump()
    End Sub

    Function Database() As String
        Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Net Search", "database")
    End Function

    ''' <summary>Handles messages for a while, so that timers tick.</summary>
    Sub Pump(Optional ByVal milliseconds As Integer = 250)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>The next modal window that opens gets this answer.</summary>
    Sub WhenShown(ByVal answer As Action(Of Form))
        answers.Enqueue(answer)
    End Sub

    Sub Press(ByVal form As Form, ByVal caption As String)
        Dim button = All(form).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = caption)
        button.PerformClick()
    End Sub

    ''' <summary>Types the text into the window's first text box and presses the button.</summary>
    Sub Reply(ByVal form As Form, ByVal text As String, ByVal caption As String)
        All(form).OfType(Of TextBox).First().Text = text
        Press(form, caption)
    End Sub

    Function All(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

    ''' <summary>Calls a control's protected On... method, as a real event would.</summary>
    Sub Raise(ByVal target As Object, ByVal name As String, ByVal args As EventArgs)
        target.GetType().GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        answered.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
        Dim top = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible And f.Modal And Not answered.Contains(f))
        If top Is Nothing Then Return
        If answers.Count = 0 Then
            ' A window that the test did not expect fails it, and is closed so that the test ends.
            If waiting = Nothing Then waiting = Now
            If Now < waiting.AddSeconds(5) Then Return
            failure = If(failure, New Exception("Unexpected window: " & top.Text))
            top.Close()
        End If
        waiting = Nothing
        If answers.Count = 0 Then Return
        answered.Add(top)
        Shown.Add(top.Text)
        ' Run outside the timer's Tick, so that a window the answer opens can be answered too.
        Dim act = answers.Dequeue()
        top.BeginInvoke(New Action(Sub()
                                       Try
                                           act(top)
                                       Catch ex As Exception
                                           failure = If(failure, ex)
                                       End Try
                                   End Sub))
    End Sub
End Module
