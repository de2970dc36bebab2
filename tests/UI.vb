''' <summary>
''' Runs a test on a thread of its own, so that it gets new default forms from My.Forms, and answers
''' the dialogs that the program opens modally.
''' </summary>
Module UI
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly answered As New HashSet(Of Form)

    Function Forms() As Net_Search.My.MyProject.MyForms
        Return Net_Search.My.MyProject.Forms
    End Function

    Function Settings() As Net_Search.My.MySettings
        Return Net_Search.My.MySettings.Default
    End Function

    Sub Run(ByVal test As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    Settings().Reset()
                    If IO.Directory.Exists(Database()) Then IO.Directory.Delete(Database(), True)
                    answers.Clear()
                    Dim timer As New Timer With {.Interval = 50, .Enabled = True}
                    AddHandler timer.Tick, AddressOf Answer
                    test()
                    timer.Dispose()
                Catch ex As Exception
                    failure = ex
                End Try
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    open.Dispose()
                Next
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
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

    Sub Type(ByVal form As Form, ByVal text As String)
        All(form).OfType(Of TextBox).First().Text = text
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
        If top Is Nothing Or answers.Count = 0 Then Return
        answered.Add(top)
        answers.Dequeue()(top)
    End Sub
End Module
