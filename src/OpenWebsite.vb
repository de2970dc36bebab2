''' <summary>
''' Sends the typed address to the browser that is the selected tab's first control.
''' </summary>
Public Class OpenWebsite

    Private Sub btnNavigate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavigate.Click
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(txtWebpageAddress.Text)
    End Sub
End Class
