''' <summary>
''' Logs each navigated address once per day into the History list and saved settings, checks it
''' against the Parental_Control site and keyword lists when that is active, and ticks the Form1
''' zoom menu item matching the stored zoom; the module-level fields keep only the latest
''' navigation's values.
''' </summary>
Module Module1

    Dim url As String
    Dim dateandurl As String
    Dim day As DateTime = New DateTime()

    Public Sub Web_loading(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)
    End Sub

    ''' <summary>
    ''' Works on the browser that navigated (sender), whichever tab holds it; e is not read.
    ''' </summary>
    Public Sub Web_navigated(ByVal sender As Object, ByVal e As WebBrowserNavigatedEventArgs)
        CType(sender, WebBrowser).ScriptErrorsSuppressed = True
        day = DateTime.Today

        url = CType(sender, WebBrowser).Url.ToString
        ' The entry is date, tab, URL; because day comes from DateTime.Today, revisiting the same
        ' URL on the same day gives an identical string, which the Contains check skips.
        dateandurl = day & ControlChars.Tab & url
        If History.ListBox1.Items.Contains(dateandurl) Then

        Else
            History.ListBox1.Items.Add(dateandurl)
            ' New entries go to the settings collection and are saved immediately, so history
            ' persists without a separate save step.
            My.Settings.History.Add(dateandurl)
            My.Settings.Save()
        End If
        ''''''''''''''''''''''Parent''''''''''''''''''''''''
        If Parental_Control.chkActive.Checked Then
            For Each siteitem As String In Parental_Control.ListBox3.Items
                ' This is a substring test, so an entry matches any URL containing it anywhere,
                ' including query text.
                If url.Contains(siteitem) And Not siteitem Is "" Then
                    CType(sender, WebBrowser).Navigate("http://www.microsoft.com/en-us/default.aspx")
                    MsgBox("Website Blocked!" & vbCrLf & siteitem, MsgBoxStyle.Exclamation, "Blocked Site")
                End If
            Next
            ' Keywords are tested against the full URL independently of the site list.
            For Each keyworditem As String In Parental_Control.ListBox1.Items
                If url.Contains(keyworditem) And Not keyworditem Is "" Then
                    CType(sender, WebBrowser).Navigate("http://www.microsoft.com/en-us/default.aspx")
                    MsgBox("Website Blocked!" & vbCrLf & "Reason: " & "word from blacklist = " & keyworditem, MsgBoxStyle.Exclamation, "Blocked Site")
                End If
            Next

        End If


        ''''''''''''''''Zooming''''''''''''''''''''
        If My.Settings.Zoom = 75 Then
            Form1.ToolStripMenuItem7.Checked = True
        ElseIf My.Settings.Zoom = 50 Then
            Form1.ToolStripMenuItem8.Checked = True
        ElseIf My.Settings.Zoom = 100 Then
            Form1.ToolStripMenuItem6.Checked = True
        ElseIf My.Settings.Zoom = 125 Then
            Form1.ToolStripMenuItem5.Checked = True
        ElseIf My.Settings.Zoom = 150 Then
            Form1.ToolStripMenuItem4.Checked = True
        ElseIf My.Settings.Zoom = 200 Then
            Form1.ToolStripMenuItem3.Checked = True
        ElseIf My.Settings.Zoom = 400 Then
            Form1.ToolStripMenuItem2.Checked = True

        End If

    End Sub


End Module
