''' <summary>
''' Shows the browsing history as a list box whose selected entry can be opened in the main form's
''' current tab or removed. Both actions go through navigate and delete, which are reached by
''' double-click, the Delete key or the right-click menu. When the window closes, the list replaces
''' the History collection in the application settings.
''' </summary>
Public Class History
    Private Sub History_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Clearing first makes the saved collection match the list exactly, including deletions.
        ' With an empty list the loop never runs, so Save is not called here.
        My.Settings.History.Clear()

        Dim strHistoryLine As String

        For Each strHistoryLine In ListBox1.Items
            My.Settings.History.Add(strHistoryLine)
            My.Settings.Save()
        Next


    End Sub

    Private Sub History_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ListBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox1.KeyDown
        If e.KeyCode = Keys.Delete Then
            delete()
        End If
    End Sub

    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        navigate()
    End Sub

    Public Sub navigate()
        Dim intItemCount As Integer
        intItemCount = ListBox1.Items.Count
        If intItemCount > 0 And ListBox1.SelectedIndex > -1 Then
            Dim strFullTimeUrl As String = ListBox1.SelectedItem.ToString
            ' The first 10 characters of each entry are dropped before navigating. An entry
            ' shorter than 10 characters makes Substring throw.
            Dim strUrl As String = strFullTimeUrl.Substring(10)
            ' The first control of the main form's selected tab must be a WebBrowser, or the cast
            ' throws.
            CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(strUrl)
        End If
    End Sub

    Public Sub delete()
        Dim intItemCount As Integer
        intItemCount = ListBox1.Items.Count
        If intItemCount > 0 And ListBox1.SelectedIndex > -1 Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        End If
        ' After a removal the selection moves to the last item. For example, deleting one of five
        ' items leaves four and selects index 3; an empty list gets -1, which clears the
        ' selection.
        intItemCount = ListBox1.Items.Count
        ListBox1.SelectedIndex = intItemCount - 1
    End Sub

    Private Sub NavigateSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigateSelectedToolStripMenuItem.Click
        navigate()
    End Sub

    Private Sub DeleteSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedToolStripMenuItem.Click
        delete()
    End Sub

    Private Sub ListBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDown
        ' The menu opens at the click point only when an item is already selected, so its commands
        ' have a target.
        If e.Button = Windows.Forms.MouseButtons.Right And ListBox1.SelectedItems.Count > 0 Then
            ContextMenuStrip1.Show(CType(sender, Control), e.Location)
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub
End Class
