Public Class JobTests
    <Fact>
    Public Sub Start_OpensOneTabWithBrowserAndQuickLinks()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Assert.Equal(1, main.TabControl1.TabCount)
                   Assert.IsType(Of Net_Search.WebBrowser)(main.TabControl1.SelectedTab.Controls(0))
                   Assert.Equal(7, main.ToolStripComboBox1.Items.Count)
                   Assert.Equal("http://www.google.com/", UI.Browser().Url.ToString())
                   Assert.Equal("net search", UI.Settings().Password)
                   Assert.Equal(100, UI.Settings().Zoom)
               End Sub)
    End Sub
End Class
