''' <summary>
''' Shows the stored home page when the form loads and, on Apply, saves a new value to user settings
''' and offers to restart the application.
''' </summary>
Public Class Set_HomePage

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click

        ' Entries of three characters or fewer are silently ignored: nothing is saved and the form
        ' stays open.
        If txtHomePage.Text.Length > 3 Then
            My.Settings.HomePage = txtHomePage.Text
            My.Settings.Save()

            Dim result As DialogResult = Nothing
            result = MsgBox("In order to save the new home page the browser needs to be restarted." + vbNewLine + _
            "Do you want to do it now?", MsgBoxStyle.YesNo, "Homepage")

            If result = Windows.Forms.DialogResult.Yes Then
                ' Save has already run, so the new value survives the restart.
                Application.Restart()
            Else
                MsgBox("The home page will be changed when you restart browser.", , "Homepage")
                Me.Close()
            End If
        End If

    End Sub

    Private Sub Set_HomePage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtHomePage.Text = My.Settings.HomePage

    End Sub
End Class
