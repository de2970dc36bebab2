''' <summary>
''' Edits and stores parental-control settings: an on/off flag, a password, and lists of blocked
''' websites and keywords. Password and on/off changes are saved at once, while list entries live
''' only in ListBox3 and ListBox1 until the form closes. On closing, the user is first offered to
''' switch blocking on; that checkbox change saves the flag and updates Form1's menu check before
''' FormClosed copies both lists into settings.
''' </summary>
Public Class Parental_Control

    Private Sub Parental_Control_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The stored collection is cleared and rebuilt from ListBox3, so removals made in this
        ' form are carried into settings as well as additions.
        My.Settings.BlockWebsites1.Clear()
        For Each website As String In ListBox3.Items
            My.Settings.BlockWebsites1.Add(website)
            My.Settings.Save()
        Next

        ' Keywords follow the same clear-and-rebuild rule, taken from ListBox1.
        My.Settings.BlockKeywords1.Clear()
        For Each keyword As String In ListBox1.Items
            My.Settings.BlockKeywords1.Add(keyword)
            My.Settings.Save()
        Next

    End Sub


    Private Sub Parental_Control_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Checking chkActive here raises chkActive_CheckedChanged, which saves BlockActive before
        ' closing goes on; answering No leaves blocking off and the form still closes.
        If chkActive.Checked = False Then

            Dim r As DialogResult

            r = MsgBox("Parental Control is Not Active" & vbCrLf & "Do you want to activate it?", MsgBoxStyle.YesNo, "Parental Control Status")

            If r = DialogResult.Yes Then

                chkActive.Checked = True

            End If

        Else

            MsgBox("Parental Control is Active", MsgBoxStyle.Information, "Parental Control Status")

        End If

    End Sub


    Private Sub Parental_Control_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        lblParentalCont.Text = "Parental Control allows you as a parent to block inappropriate content for your child."
        Label3.Text = "Block specific website." & vbCrLf & "eg. http://example.com"
        Label4.Text = "Block web content by keywords." & vbCrLf & "eg. games, chat, drugs, etc."

    End Sub


    Private Sub btnPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPassword.Click

        Dim password As String
        ' A blank or cancelled input has length 0 and is rejected like a short one, so the stored
        ' password stays; for example "abcd" (4) is refused and "abcde" (5) is kept.
        password = InputBox("Please type new password for Parental Control." & vbCrLf & "Password need to have at least 5 characters.", "Authorisation", "", 100, 100)

        If password.Length < 5 Then

            MsgBox("Password need to have at least 5 characters." & vbCrLf & vbCrLf & "Password not changed.", MsgBoxStyle.Exclamation, "Authorisation")

        Else

            txtPassword.Text = password
            My.Settings.Password = txtPassword.Text
            My.Settings.Save()

        End If

    End Sub


    Private Sub BtnAddSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddSite.Click

        ' Empty text is ignored; duplicates are not checked, so the same site can be listed twice.
        If (txtWebsiteToBlock.Text.Length = 0) Then

        Else

            ListBox3.Items.Add(txtWebsiteToBlock.Text)

        End If

    End Sub


    Private Sub btnRemoveSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveSite.Click

        Try
            ' With nothing selected SelectedIndex is -1, RemoveAt throws, and the empty Catch
            ' turns the click into no action.
            ListBox3.Items.RemoveAt(ListBox3.SelectedIndex)
        Catch ex As Exception

        End Try

    End Sub


    Private Sub chkActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkActive.CheckedChanged

        ' Keeps the saved flag and Form1's menu checkmark in step with this checkbox.
        If chkActive.Checked = True Then

            My.Settings.BlockActive = True
            My.Settings.Save()
            Form1.ParentalControlToolStripMenuItem.Checked = True

        Else

            My.Settings.BlockActive = False
            My.Settings.Save()
            Form1.ParentalControlToolStripMenuItem.Checked = False

        End If

    End Sub


    Private Sub BtnAddKeyword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddKeyword.Click

        ' Same rule as for sites: empty text ignored, duplicates allowed.
        If (txtBlockKeywords.Text.Length = 0) Then

        Else

            ListBox1.Items.Add(txtBlockKeywords.Text)

        End If

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            ' As with sites, no selection gives index -1 and the swallowed exception leaves the
            ' list unchanged.
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        Catch ex As Exception

        End Try

    End Sub


End Class
