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
    Public Sub History_KeptAndOnePageOncePerDateAcrossRestarts()
        Dim page = UI.Page("Kept")
        ' A fresh run resets the settings and deletes the Net Search database folder under My
        ' Documents, so the history starts empty.
        UI.Run(Sub()
                   UI.Start()
                   UI.Navigate(page)
               End Sub)
        UI.Run(Sub()
                   UI.Start()
                   ' Exactly two entries are expected, the start page and the page, each prefixed
                   ' by today's date and a tab; a second visit on the same date from the restart
                   ' must not add another line.
                   Dim entries = {Today & vbTab & "http://www.google.com/", Today & vbTab & page}
                   Assert.Equal(entries, UI.Settings().History.Cast(Of String))
                   Assert.Equal(entries, UI.Forms().History.ListBox1.Items.Cast(Of String))
               End Sub, fresh:=False)
    End Sub

    <Fact>
    Public Sub AddressBar_BackspaceKeepsTheEditUntilEnter()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim page = UI.Page("Typed")
                   main.txtAddress.Text = page
                   ' Raise calls the protected OnKeyDown through reflection, as a real key press
                   ' would, and Pump then handles messages for 250 ms so that timers can tick.
                   UI.Raise(main.txtAddress, "OnKeyDown", New KeyEventArgs(Keys.Back))
                   UI.Pump()
                   Assert.Equal(page, main.txtAddress.Text)
                   UI.Raise(main.txtAddress, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   ' The box is emptied after Enter; the next assertion expects it to show the
                   ' page again once messages are handled.
                   main.txtAddress.Text = ""
                   UI.Pump()
                   Assert.Equal(page, main.txtAddress.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ParentalBlock_MatchesSitesAndKeywordsAsWrittenWhileActive()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim control = UI.Forms().Parental_Control
                   ' Entries are added while chkActive is unchecked, so the first navigation is
                   ' expected to go through.
                   control.ListBox3.Items.Add("blocked.example")
                   control.ListBox1.Items.Add("games")
                   UI.Navigate("http://blocked.example/")
                   Assert.Equal("http://blocked.example/", UI.Browser().Url.ToString())
                   control.chkActive.Checked = True
                   ' The keyword is stored as "games" and the address has "Games"; the test
                   ' expects no match, so matching is case-sensitive.
                   UI.Navigate("http://example.com/Games")
                   Assert.Equal("http://example.com/Games", UI.Browser().Url.ToString())
                   ' The answer is queued before navigating, because the Blocked Site window opens
                   ' modally during Navigate and only Run's timer can press its OK.
                   UI.WhenShown(Sub(f) UI.Press(f, "OK"))
                   UI.Navigate("http://blocked.example/")
                   Assert.Equal("http://www.microsoft.com/en-us/default.aspx", UI.Browser().Url.ToString())
                   Assert.Equal({"Blocked Site"}, UI.Shown)
                   ' A page opened in a tab that is not selected is recorded and blocked in that tab.
                   Dim first = UI.Browser()
                   ' The button is expected to open and select a new tab at the start page, which
                   ' leaves the first browser unselected.
                   main.ToolStripButton3.PerformClick()
                   UI.WhenShown(Sub(f) UI.Press(f, "OK"))
                   first.Navigate("http://blocked.example/other")
                   Assert.Equal("http://www.microsoft.com/en-us/default.aspx", first.Url.ToString())
                   Assert.Equal("http://www.google.com/", UI.Browser().Url.ToString())
                   Assert.Contains(Today & vbTab & "http://blocked.example/other", UI.Settings().History.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Public Sub ParentalControl_RemovesEntriesAndNeedsFiveCharacterPassword()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim control = UI.Forms().Parental_Control
                   ' Answers go to modal windows in queue order, one each. After a fresh reset,
                   ' "net search" opens Parental_Control.
                   UI.WhenShown(Sub(f) UI.Reply(f, "net search", "OK"))
                   ' The answer runs through BeginInvoke outside the timer's Tick, so the windows
                   ' that these clicks open modally still get the next answers. Clicking Remove
                   ' with nothing selected comes first, as an empty-selection case.
                   UI.WhenShown(Sub(f)
                                    control.btnRemoveSite.PerformClick()
                                    control.txtWebsiteToBlock.Text = "blocked.example"
                                    control.BtnAddSite.PerformClick()
                                    control.ListBox3.SelectedIndex = 0
                                    control.btnRemoveSite.PerformClick()
                                    control.txtBlockKeywords.Text = "games"
                                    control.BtnAddKeyword.PerformClick()
                                    control.ListBox1.SelectedIndex = 0
                                    control.Button1.PerformClick()
                                    ' The two password clicks lead to the next three Authorisation
                                    ' windows. "abcd" has four characters and is refused, then
                                    ' "abcde" is saved.
                                    control.btnPassword.PerformClick()
                                    control.btnPassword.PerformClick()
                                    f.Close()
                                End Sub)
                   UI.WhenShown(Sub(f) UI.Reply(f, "abcd", "OK"))
                   UI.WhenShown(Sub(f) UI.Press(f, "OK"))
                   UI.WhenShown(Sub(f) UI.Reply(f, "abcde", "OK"))
                   ' Closing the form brings up Parental Control Status. Answering No keeps
                   ' BlockActive false.
                   UI.WhenShown(Sub(f) UI.Press(f, "No"))
                   main.ParentalControlToolStripMenuItem.PerformClick()
                   Assert.Equal({"Authorisation", "Parental_Control", "Authorisation", "Authorisation", "Authorisation", "Parental Control Status"}, UI.Shown)
                   Assert.Equal("abcde", UI.Settings().Password)
                   Assert.Empty(UI.Settings().BlockWebsites1)
                   Assert.Empty(UI.Settings().BlockKeywords1)
                   Assert.False(UI.Settings().BlockActive)
               End Sub)
    End Sub

    <Fact>
    Public Sub HomePage_ThreeCharactersOrFewerAreIgnored()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   ' Visibility is read inside the answer, while the dialog is still modal, to
                   ' show that Apply did not close it for a three-character entry.
                   Dim stillOpen As Boolean
                   UI.WhenShown(Sub(f)
                                    UI.Reply(f, "abc", "Apply")
                                    stillOpen = f.Visible
                                    f.Close()
                                End Sub)
                   main.ChangeHomePageToolStripMenuItem.PerformClick()
                   Assert.True(stillOpen)
                   Assert.Equal("", UI.Settings().HomePage)
                   ' "abc" is saved directly, bypassing the dialog, to check that a stored short
                   ' home page is also ignored at start and by the home button.
                   UI.Settings().HomePage = "abc"
                   UI.Settings().Save()
               End Sub)
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Assert.Equal("http://www.google.com/", UI.Browser().Url.ToString())
                   ' The home button is expected to stay on the start page, since "abc" is
                   ' ignored.
                   main.ToolStripButton8.PerformClick()
                   Assert.Equal("http://www.google.com/", UI.Browser().Url.ToString())
               End Sub, fresh:=False)
    End Sub

    <Fact>
    Public Sub Favorites_DuplicateMeansTheSameWholeAddress()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   UI.Navigate(UI.Page("Long") & "?more")
                   main.AddToFavoritesToolStripMenuItem.PerformClick()
                   ' Removing the query gives an address that shares the path but differs as a
                   ' whole. Two items and no modal window mean that it was not treated as a
                   ' duplicate.
                   UI.Navigate(New Uri(UI.Browser().Url.AbsoluteUri.Replace("?more", "")).AbsoluteUri)
                   main.AddToFavoritesToolStripMenuItem.PerformClick()
                   Assert.Equal(2, UI.Forms().Favorites.ListView1.Items.Count)
                   Assert.Empty(UI.Shown)
               End Sub)
    End Sub
End Class
