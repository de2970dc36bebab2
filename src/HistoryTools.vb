''' <summary>
''' Clears the stored history immediately and keeps the DeleteHisExit setting in step with the
''' checkbox, which shows the stored value on load.
''' </summary>
Public Class HistoryTools
    Private Sub btnHistoryNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistoryNow.Click
        My.Settings.History.Clear()
        My.Settings.Save()
        ' The History list must be emptied as well, because that form writes its list back to
        ' settings when it closes and would restore the entries.
        History.ListBox1.Items.Clear()
        Me.Close()
    End Sub

    Private Sub chkDeleteHistory_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDeleteHistory.CheckedChanged
        If chkDeleteHistory.Checked = True Then
            My.Settings.DeleteHisExit = True
        Else
            My.Settings.DeleteHisExit = False
        End If
    End Sub

    Private Sub HistoryTools_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkDeleteHistory.Checked = My.Settings.DeleteHisExit
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
