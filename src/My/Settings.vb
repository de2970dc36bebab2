Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono saves a collection setting that still holds its default value as empty, whatever was
        ' added to it; assigning each list once it is loaded makes Save write its items.
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            History = History
            BlockWebsites1 = BlockWebsites1
            BlockKeywords1 = BlockKeywords1
        End Sub
    End Class
End Namespace
