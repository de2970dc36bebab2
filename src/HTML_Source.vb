''' <summary>
''' Shows the HTML of the page in the main form's selected tab.
''' </summary>
Public Class HTML_Source
    Private Sub HTML_Source_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtSource.Text = CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentText
    End Sub
End Class
