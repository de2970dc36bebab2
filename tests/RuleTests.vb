''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests
    <Fact>
    Public Sub DeleteHistoryOnExit_SavedChoiceHoldsAfterRestart()
        UI.Run(Sub()
                   UI.Start()
                   UI.Settings().DeleteHisExit = True
                   UI.Settings().Save()
               End Sub)
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Assert.NotEmpty(UI.Settings().History)
                   main.Close()
                   Assert.Empty(UI.Settings().History)
                   Assert.Empty(UI.Forms().History.ListBox1.Items)
               End Sub, fresh:=False)
    End Sub

    <Fact>
    Public Sub History_OnePageOncePerDateAcrossRestarts()
        UI.Run(Sub() UI.Start())
        UI.Run(Sub()
                   UI.Start()
                   Dim entry As String = Today & vbTab & "http://www.google.com/"
                   Assert.Equal({entry}, UI.Settings().History.Cast(Of String))
                   Assert.Equal({entry}, UI.Forms().History.ListBox1.Items.Cast(Of String))
               End Sub, fresh:=False)
    End Sub
End Class
