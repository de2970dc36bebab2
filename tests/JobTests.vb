''' <summary>One test for each job in JOBS.md, through the program's own forms, menus and handlers.</summary>
Public Class JobTests
    <Fact>
    Public Sub Start_OpensOneTabWithBrowserAndQuickLinks()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Assert.Equal(1, main.TabControl1.TabCount)
                   ' The first control of the selected tab must be the program's own WebBrowser
                   ' class, whose Navigate, Open and back and forward stacks the later tests drive
                   ' through the menus.
                   Assert.IsType(Of Net_Search.WebBrowser)(main.TabControl1.SelectedTab.Controls(0))
                   Assert.Equal(7, main.ToolStripComboBox1.Items.Count)
                   Assert.Equal("http://www.google.com/", UI.Browser().Url.ToString())
                   Assert.Equal("net search", UI.Settings().Password)
                   Assert.Equal(100, UI.Settings().Zoom)
                   ' The tab area is expected to be exactly ten pixels narrower than the window.
                   Assert.Equal(main.Width - 10, main.TabControl1.Width)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddressBar_EnterOpensAddressAndTimerShowsIt()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim first = UI.Page("First Page")
                   UI.Navigate(first)
                   ' AbsoluteUri is compared because UI.Page hands back a file: address string,
                   ' and the Url that Navigate builds from it must match it in its escaped form.
                   Assert.Equal(first, UI.Browser().Url.AbsoluteUri)
                   main.txtAddress.Text = "typing"
                   ' The text typed into the address bar is expected to be replaced by the
                   ' browser's current address once events are pumped.
                   UI.Pump()
                   Assert.Equal(first, main.txtAddress.Text)
                   ' The tab caption comes from the page title, which Open takes from the <title>
                   ' element, HTML-decoded and trimmed.
                   Assert.Equal("First Page", main.TabControl1.SelectedTab.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackAndForward_ButtonsAndMenuFollowTheLists()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim first = UI.Page("First"), second = UI.Page("Second")
                   UI.Navigate(first)
                   UI.Navigate(second)
                   ' Back is enabled after two navigations because Navigate pushed each earlier
                   ' Url onto the back stack; Forward is off because every Navigate clears the
                   ' forward stack.
                   Assert.True(main.ToolStripButton1.Enabled)
                   Assert.False(main.ForwardToolStripMenuItem.Enabled)
                   ' GoBack pushes the current Url onto the forward stack before popping the back
                   ' stack, and that is what enables ToolStripButton2 next.
                   main.ToolStripButton1.PerformClick()
                   UI.Pump()
                   Assert.Equal(first, UI.Browser().Url.AbsoluteUri)
                   Assert.True(main.ToolStripButton2.Enabled)
                   ' Menu items and toolbar buttons take turns so that both routes are shown to
                   ' move along the same two stacks: second, first, second.
                   main.ForwardToolStripMenuItem.PerformClick()
                   Assert.Equal(second, UI.Browser().Url.AbsoluteUri)
                   main.BackToolStripMenuItem.PerformClick()
                   Assert.Equal(first, UI.Browser().Url.AbsoluteUri)
                   main.ToolStripButton2.PerformClick()
                   Assert.Equal(second, UI.Browser().Url.AbsoluteUri)
               End Sub)
    End Sub

    <Fact>
    Public Sub HomeStopRefresh_ToolbarAndMenu()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim page = UI.Page("Old")
                   UI.Navigate(page)
                   ' The file behind the page is rewritten on disk; Open builds a new WebRequest
                   ' on each load and reads the file again, so a changed title shows a real
                   ' reload.
                   IO.File.WriteAllText(New Uri(page).LocalPath, "<title>New</title>")
                   ' ToolStripButton9 is expected to reload the page and pick up the new title.
                   main.ToolStripButton9.PerformClick()
                   Assert.Equal("New", UI.Browser().DocumentTitle)
                   IO.File.WriteAllText(New Uri(page).LocalPath, "<title>Newer</title>")
                   main.RefreshToolStripMenuItem.PerformClick()
                   Assert.Equal("Newer", UI.Browser().DocumentTitle)
                   ' Pages load before Navigate returns, so Stop has nothing to cancel; the click
                   ' only has to go through without error.
                   main.StopToolStripMenuItem.PerformClick()
                   ' Both toolbar button 8 and the Home Page menu item are expected to open the
                   ' default home address.
                   main.ToolStripButton8.PerformClick()
                   Assert.Equal("http://www.google.com/", UI.Browser().Url.ToString())
                   main.HomePageToolStripMenuItem.PerformClick()
                   Assert.Equal("http://www.google.com/", UI.Browser().Url.ToString())
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectedWebsites_ChoosingOpensSiteAndResetsText()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   ' Setting SelectedItem alone is expected to navigate, after which the combo box
                   ' text goes back to its "Selected Websites" caption.
                   main.ToolStripComboBox1.SelectedItem = "Wikipedia"
                   Assert.Equal("http://www.wikipedia.org/", UI.Browser().Url.ToString())
                   Assert.Equal("Selected Websites", main.ToolStripComboBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickLinks_EachPictureOpensItsSite()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   ' Thirteen pictures, each mapped to its site, in the form Uri.ToString gives
                   ' them.
                   Dim links As New Dictionary(Of PictureBox, String) From {
                       {main.PictureBox1, "https://twitter.com/"}, {main.PictureBox2, "http://www.facebook.com/"},
                       {main.PictureBox3, "http://www.youtube.com/"}, {main.PictureBox4, "http://uk.ask.com/"},
                       {main.PictureBox5, "http://www.msn.com/"}, {main.PictureBox6, "http://uk.myspace.com/"},
                       {main.PictureBox7, "http://www.google.com/"}, {main.PictureBox8, "http://www.ebay.co.uk/"},
                       {main.PictureBox9, "http://www.bebo.com/"}, {main.PictureBox10, "http://www.yahoo.com/"},
                       {main.PictureBox11, "http://www.wikipedia.org/"}, {main.PictureBox12, "http://www.bing.com/"},
                       {main.PictureBox13, "http://www.amazon.com/"}}
                   ' Open sets Url before it tries to load, so each check holds even when a site
                   ' cannot be reached; a failed load, with its 5000 ms request timeout, only
                   ' leaves empty text and the address as title.
                   For Each link In links
                       UI.Raise(link.Key, "OnClick", EventArgs.Empty)
                       Assert.Equal(link.Value, UI.Browser().Url.ToString())
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickSearch_ProviderFromScrollBarAndEscapedTerm()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   ' The term mixes characters that must be escaped: "#" becomes %23, each space
                   ' %20 and "&" %26, giving c%23%20%26%20vb in every provider's query.
                   main.TextBox1.Text = "c# & vb"
                   ' Enter in the search box searches with the provider at scroll value 0,
                   ' Google's UK site.
                   UI.Raise(main.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.StartsWith("https://www.google.co.uk/search?q=c%23%20%26%20vb&ie=", UI.Browser().Url.AbsoluteUri)
                   ' Scroll values 1, 2 and 3 pick Yahoo, Bing and Ask, and the picture button
                   ' searches with whichever is chosen.
                   main.VScrollBar1.Value = 1
                   UI.Raise(main.PictureBox15, "OnClick", EventArgs.Empty)
                   Assert.StartsWith("http://uk.search.yahoo.com/search?p=c%23%20%26%20vb&ei=", UI.Browser().Url.AbsoluteUri)
                   main.VScrollBar1.Value = 2
                   UI.Raise(main.PictureBox15, "OnClick", EventArgs.Empty)
                   Assert.StartsWith("http://www.bing.com/search?q=c%23%20%26%20vb&form=", UI.Browser().Url.AbsoluteUri)
                   main.VScrollBar1.Value = 3
                   UI.Raise(main.PictureBox15, "OnClick", EventArgs.Empty)
                   Assert.StartsWith("http://uk.ask.com/web?q=c%23%20%26%20vb&search=", UI.Browser().Url.AbsoluteUri)
                   ' Setting the bar to 4 is expected to wrap it back to 0, the first provider.
                   main.VScrollBar1.Value = 4
                   Assert.Equal(0, main.VScrollBar1.Value)
                   Dim before = UI.Browser().Url
                   main.TextBox1.Text = ""
                   ' With an empty term Enter must not navigate: Assert.Same checks that the very
                   ' same Url object is still there, not merely an equal address.
                   UI.Raise(main.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.Same(before, UI.Browser().Url)
               End Sub)
    End Sub

    <Fact>
    Public Sub Tabs_NewTabCaptionsAndTabMenu()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   ' The first tab header is expected to be painted YellowGreen; the pixel three
                   ' in from its lower-left corner is sampled from a bitmap of the whole tab
                   ' control.
                   Dim header = main.TabControl1.GetTabRect(0)
                   Dim shot As New Drawing.Bitmap(main.TabControl1.Width, main.TabControl1.Height)
                   main.TabControl1.DrawToBitmap(shot, New Drawing.Rectangle(Drawing.Point.Empty, shot.Size))
                   Assert.Equal(Drawing.Color.YellowGreen.ToArgb(), shot.GetPixel(header.X + 3, header.Bottom - 3).ToArgb())
                   ' ToolStripButton3 adds a tab and selects it, so the selected index moves from
                   ' 0 to 1.
                   main.ToolStripButton3.PerformClick()
                   Assert.Equal(1, main.TabControl1.SelectedIndex)
                   Dim page = UI.Page("A title that is longer than twenty characters")
                   UI.Navigate(page)
                   ' Captions keep the first twenty characters of the title: "A title that is
                   ' long" is exactly twenty characters cut from the longer title.
                   Assert.Equal("A title that is long", main.TabControl1.SelectedTab.Text)
                   main.AddNewTabToolStripMenuItem1.PerformClick()
                   main.AddNewTabToolStripMenuItem.PerformClick()
                   ' Each of the two Add New Tab menu items adds a tab and selects it: 2 tabs
                   ' become 4, with the last, index 3, selected.
                   Assert.Equal(4, main.TabControl1.TabCount)
                   Assert.Equal(3, main.TabControl1.SelectedIndex)
                   ' A right click on the second tab's header opens the menu for that tab.
                   header = main.TabControl1.GetTabRect(1)
                   ' Tab 3 stays selected, so the Refresh Tab check further down shows that the
                   ' menu acts on the clicked tab rather than the selected one.
                   UI.Raise(main.TabControl1, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, header.X + 2, header.Y + 2, 0))
                   Assert.True(main.ContextMenuStrip1.Visible)
                   main.ContextMenuStrip1.Close()
                   main.AddToFavoritesToolStripMenuItem.PerformClick()
                   UI.WhenShown(Sub(f) UI.Press(f, "OK"))
                   main.AddToFavoritesToolStripMenuItem.PerformClick()
                   ' Only one favorite row is expected, holding the page's address in its second
                   ' column.
                   Assert.Equal(page, UI.Forms().Favorites.ListView1.Items.Cast(Of ListViewItem).Single().SubItems(1).Text)
                   UI.WhenShown(Sub(f) UI.Press(f, "OK"))
                   main.TabPropertiesToolStripMenuItem.PerformClick()
                   ' Across the clicks above, only the Favorites and Properties windows are
                   ' expected to have been shown.
                   Assert.Equal({"Favorites", "Properties"}, UI.Shown)
                   IO.File.WriteAllText(New Uri(page).LocalPath, "<title>Refreshed</title>")
                   main.RefreshTabToolStripMenuItem.PerformClick()
                   ' The new title is read from tab 1's browser, the tab that was right-clicked.
                   Assert.Equal("Refreshed", CType(main.TabControl1.TabPages(1).Controls(0), Net_Search.WebBrowser).DocumentTitle)
                   main.CloseTabToolStripMenuItem.PerformClick()
                   Assert.Equal(3, main.TabControl1.TabCount)
                   ' A right click beside the headers opens the menu for the selected tab.
                   Dim beside As New MouseEventArgs(MouseButtons.Right, 1, main.TabControl1.Width - 5, header.Y + 2, 0)
                   UI.Raise(main.TabControl1, "OnMouseDown", beside)
                   main.ContextMenuStrip1.Close()
                   ' Closing the selected tab leaves 2; Close Other Tabs then keeps only the
                   ' selected one.
                   main.CloseTabToolStripMenuItem.PerformClick()
                   Assert.Equal(2, main.TabControl1.TabCount)
                   UI.Raise(main.TabControl1, "OnMouseDown", beside)
                   main.ContextMenuStrip1.Close()
                   main.CloseOtherTabsToolStripMenuItem.PerformClick()
                   Assert.Equal(1, main.TabControl1.TabCount)
                   ' Closing the only tab left is expected to keep one tab open.
                   main.CloseTabToolStripMenuItem.PerformClick()
                   Assert.Equal(1, main.TabControl1.TabCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewWindow_OpensSecondMainWindow()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   main.NewToolStripMenuItem.PerformClick()
                   UI.Pump()
                   ' The new window must be a second visible Form1 among Application.OpenForms.
                   Assert.Equal(2, Application.OpenForms.OfType(Of Form1).Count(Function(f) f.Visible))
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenWebsite_DialogOpensTypedAddress()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim page = UI.Page("Opened")
                   ' The Open Website window is answered with the page's address and its Navigate
                   ' button, then closed.
                   UI.WhenShown(Sub(f)
                                    UI.Reply(f, page, "Navigate")
                                    f.Close()
                                End Sub)
                   main.OpenWebsiteToolStripMenuItem.PerformClick()
                   Assert.Equal(page, UI.Browser().Url.AbsoluteUri)
               End Sub)
    End Sub

    <Fact>
    Public Sub FileDialogs_ShowTheCurrentPage()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   UI.Navigate(UI.Page("Printed"))
                   ' Print Preview, Print and Webpage Info each show a message box titled with the
                   ' name WebBrowser.ShowPageDialog is given, holding the page title and address.
                   For Each item In {main.PrintPreviewToolStripMenuItem, main.PrintToolStripMenuItem, main.WebpageInfoToolStripMenuItem}
                       UI.WhenShown(Sub(f) UI.Press(f, "OK"))
                       item.PerformClick()
                   Next
                   Assert.Equal({"Print Preview", "Print", "Properties"}, UI.Shown)
                   ' GetTempFileName creates an empty file; appending ".htm" names a different
                   ' path that does not exist yet.
                   Dim target = IO.Path.GetTempFileName() & ".htm"
                   UI.WhenShown(Sub(f)
                                    ' The first editable combo box in the save window is used as
                                    ' its file-name field.
                                    UI.All(f).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = target
                                    UI.Press(f, "Save")
                                End Sub)
                   main.SaveAsToolStripMenuItem.PerformClick()
                   ' ShowSaveAsDialog writes DocumentText as it is, so the saved file must match
                   ' it exactly.
                   Assert.Equal(UI.Browser().DocumentText, IO.File.ReadAllText(target))
               End Sub)
    End Sub

    <Fact>
    Public Sub Edit_CommandsGoToThePage()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   UI.Navigate(UI.Page("Edit", "hello world"))
                   ' The browser holds a single TextBox, the read-only page view, so edit commands
                   ' can be checked through its selection.
                   Dim text = UI.All(UI.Browser()).OfType(Of TextBox).Single()
                   ' Edit menu commands reach WebBrowser.ExecCommand through Document, and
                   ' "selectall" selects the whole page text.
                   main.SelectAllToolStripMenuItem.PerformClick()
                   Assert.Equal(UI.Browser().DocumentText, text.SelectedText)
                   main.CopyToolStripMenuItem.PerformClick()
                   Assert.Equal(UI.Browser().DocumentText, Clipboard.GetText())
                   ' The clipboard is overwritten first, so only the Cut can put the page text
                   ' back on it.
                   Clipboard.SetText("other")
                   main.CutToolStripMenuItem.PerformClick()
                   Assert.Equal(UI.Browser().DocumentText, Clipboard.GetText())
                   ' Emptying the box lets the Paste check show that the clipboard text went into
                   ' the page view.
                   text.Text = ""
                   main.PasteToolStripMenuItem.PerformClick()
                   Assert.Equal(UI.Browser().DocumentText, text.Text)
                   ' "WORLD" is typed in upper case; the find in WebBrowser compares with
                   ' OrdinalIgnoreCase, so it still selects "world".
                   UI.WhenShown(Sub(f) UI.Reply(f, "WORLD", "OK"))
                   main.FindTextToolStripMenuItem.PerformClick()
                   UI.Pump(1000)
                   ' "Find" is the title of the InputBox that asks for the word.
                   Assert.Equal({"Find"}, UI.Shown)
                   Assert.Equal("world", text.SelectedText)
                   Dim source = ""
                   UI.WhenShown(Sub(f)
                                    ' The source window's text box must carry the page's
                                    ' DocumentText exactly.
                                    source = UI.Forms().HTML_Source.txtSource.Text
                                    f.Close()
                                End Sub)
                   main.PageSourceToolStripMenuItem.PerformClick()
                   Assert.Equal(UI.Browser().DocumentText, source)
               End Sub)
    End Sub

    <Fact>
    Public Sub History_RecordsPagesAndDialogOpensAndDeletes()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim page = UI.Page("Visited")
                   UI.Navigate(page)
                   ' The same page is visited twice on the same day, yet only one entry is
                   ' expected.
                   UI.Navigate(page)
                   ' A history entry is today's date and the address, separated by a tab.
                   Dim entry As String = Today & vbTab & page
                   Assert.Equal(1, UI.Forms().History.ListBox1.Items.Cast(Of String).Count(Function(i) i = entry))
                   ' History is kept both in the History form's list and in My.Settings.History,
                   ' one of the lists the SettingsLoaded handler reassigns so Mono's Save writes
                   ' its items.
                   Assert.Contains(entry, UI.Settings().History.Cast(Of String))
                   UI.Navigate(UI.Page("Other"))
                   UI.WhenShown(Sub(f)
                                    Dim list = UI.Forms().History.ListBox1
                                    list.SelectedItem = entry
                                    ' A double-click is expected to open the selected entry, and
                                    ' Delete to remove it from both the list and the settings.
                                    UI.Raise(list, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                                    UI.Raise(list, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                                    f.Close()
                                End Sub)
                   main.HistoryToolStripMenuItem.PerformClick()
                   ' Because another page was opened first, the Url check shows the double-click
                   ' really opened the entry.
                   Assert.Equal(page, UI.Browser().Url.AbsoluteUri)
                   Assert.DoesNotContain(entry, UI.Settings().History.Cast(Of String))
                   ' After the delete, the list and the saved settings must hold the same entries
                   ' in the same order.
                   Assert.Equal(UI.Forms().History.ListBox1.Items.Cast(Of String), UI.Settings().History.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Public Sub HistoryTools_DeleteNowAndDeleteOnExit()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   UI.WhenShown(Sub(f)
                                    ' Ticking this box is expected to set DeleteHisExit, and
                                    ' "Delete  Now", written with the button's two spaces, to
                                    ' clear the history at once.
                                    UI.Forms().HistoryTools.chkDeleteHistory.Checked = True
                                    UI.Press(f, "Delete  Now")
                                End Sub)
                   main.HistoryToolStripMenuItem1.PerformClick()
                   Assert.Empty(UI.Settings().History)
                   Assert.Empty(UI.Forms().History.ListBox1.Items)
                   Assert.True(UI.Settings().DeleteHisExit)
                   ' New visits are still recorded while deletion on exit is on; the history is
                   ' emptied only when the window closes.
                   UI.Navigate(UI.Page("Later"))
                   Assert.NotEmpty(UI.Settings().History)
                   main.Close()
                   Assert.Empty(UI.Settings().History)
               End Sub)
    End Sub

    <Fact>
    Public Sub Favorites_AddRemoveOpenAndKeepAfterRestart()
        ' The pages are made outside both runs so the second run can compare against the address
        ' saved by the first.
        Dim first = UI.Page("First"), second = UI.Page("Second")
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim favorites = UI.Forms().Favorites
                   UI.Navigate(first)
                   UI.WhenShown(Sub(f)
                                    ' One row is left only if adding a page already listed is
                                    ' ignored: add (1), add again (1), remove (0), add (1).
                                    favorites.btnAddFavorites.PerformClick()
                                    favorites.btnAddFavorites.PerformClick()
                                    favorites.ListView1.Items(0).Selected = True
                                    favorites.btnRemoveSelected.PerformClick()
                                    favorites.btnAddFavorites.PerformClick()
                                    f.Close()
                                End Sub)
                   UI.WhenShown(Sub(f) UI.Press(f, "OK"))
                   main.AddThisWebpageToolStripMenuItem.PerformClick()
                   ' Each of the two menu clicks is expected to show the Favorites window.
                   Assert.Equal({"Favorites", "Favorites"}, UI.Shown)
                   Assert.Equal(1, favorites.ListView1.Items.Count)
                   UI.Navigate(second)
                   Dim opened = ""
                   UI.WhenShown(Sub(f)
                                    ' With First already listed, Second is added as row 1; row 0
                                    ' is opened by double-click, row 1 from the menu, then both
                                    ' rows are deleted, by key and by menu, and the current page,
                                    ' Second, is added back.
                                    favorites.btnAddFavorites.PerformClick()
                                    favorites.ListView1.Items(0).Selected = True
                                    UI.Raise(favorites.ListView1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                                    opened = UI.Browser().Url.AbsoluteUri
                                    favorites.ListView1.Items(0).Selected = False
                                    favorites.ListView1.Items(1).Selected = True
                                    favorites.NavigateSelectedToolStripMenuItem.PerformClick()
                                    favorites.ListView1.Items(1).Selected = False
                                    favorites.ListView1.Items(0).Selected = True
                                    UI.Raise(favorites.ListView1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                                    favorites.ListView1.Items(0).Selected = True
                                    favorites.DeleteToolStripMenuItem.PerformClick()
                                    favorites.btnAddFavorites.PerformClick()
                                    f.Close()
                                End Sub)
                   main.AddThisWebpageToolStripMenuItem.PerformClick()
                   Assert.Equal(first, opened)
                   Assert.Equal(second, UI.Browser().Url.AbsoluteUri)
                   ' Single both checks that exactly one row remains and returns it.
                   Assert.Equal("Second", favorites.ListView1.Items.Cast(Of ListViewItem).Single().Text)
                   main.Close()
               End Sub)
        ' The second run starts the program again and must find the favorite kept when the first
        ' run closed.
        UI.Run(Sub()
                   UI.Start()
                   Dim saved = UI.Forms().Favorites.ListView1.Items.Cast(Of ListViewItem).Single()
                   ' A saved row keeps the title as its text and the address as its second
                   ' sub-item.
                   Assert.Equal({"Second", second}, saved.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(i) i.Text))
               End Sub, fresh:=False)
    End Sub

    <Fact>
    Public Sub ParentalControl_PasswordListsAndBlocking()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim control = UI.Forms().Parental_Control
                   ' A wrong password is answered first; that click is expected to show only the
                   ' authorisation prompt.
                   UI.WhenShown(Sub(f) UI.Reply(f, "wrong", "OK"))
                   main.ParentalControlToolStripMenuItem.PerformClick()
                   UI.WhenShown(Sub(f) UI.Reply(f, "net search", "OK"))
                   UI.WhenShown(Sub(f)
                                    control.txtWebsiteToBlock.Text = "blocked.example"
                                    control.BtnAddSite.PerformClick()
                                    ' This add runs while the keyword box is still empty; the
                                    ' saved list holds only "games", so an empty keyword must add
                                    ' nothing.
                                    control.BtnAddKeyword.PerformClick()
                                    control.txtBlockKeywords.Text = "games"
                                    control.BtnAddKeyword.PerformClick()
                                    f.Close()
                                End Sub)
                   ' "Yes" answers the status prompt, and blocking is then expected on, as
                   ' BlockActive and the menu tick show.
                   UI.WhenShown(Sub(f) UI.Press(f, "Yes"))
                   main.ParentalControlToolStripMenuItem.PerformClick()
                   Assert.Equal({"Authorisation", "Authorisation", "Parental_Control", "Parental Control Status"}, UI.Shown)
                   Assert.True(UI.Settings().BlockActive)
                   Assert.True(main.ParentalControlToolStripMenuItem.Checked)
                   Assert.Equal({"blocked.example"}, UI.Settings().BlockWebsites1.Cast(Of String))
                   Assert.Equal({"games"}, UI.Settings().BlockKeywords1.Cast(Of String))
                   UI.WhenShown(Sub(f) UI.Press(f, "OK"))
                   ' The address contains the blocked keyword "games", so the load is expected to
                   ' end at the Microsoft page with a "Blocked Site" message.
                   UI.Navigate("http://example.com/games")
                   Assert.Equal("http://www.microsoft.com/en-us/default.aspx", UI.Browser().Url.ToString())
                   Assert.Equal("Blocked Site", UI.Shown.Last())
               End Sub)
        ' The second run must show the saved lists again; BlockWebsites1 and BlockKeywords1 are
        ' among the lists the SettingsLoaded handler reassigns so Save writes their items.
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim control = UI.Forms().Parental_Control
                   Assert.Equal({"blocked.example"}, control.ListBox3.Items.Cast(Of String))
                   Assert.Equal({"games"}, control.ListBox1.Items.Cast(Of String))
                   Assert.True(control.chkActive.Checked And main.ParentalControlToolStripMenuItem.Checked)
               End Sub, fresh:=False)
    End Sub

    <Fact>
    Public Sub ChangeHomePage_ApplySavesAndNextStartOpensIt()
        Dim home = UI.Page("Home")
        UI.Run(Sub()
                   Dim main = UI.Start()
                   ' Three replies are queued in the order the windows appear: the new address
                   ' with Apply, then No, then OK.
                   UI.WhenShown(Sub(f) UI.Reply(f, home, "Apply"))
                   UI.WhenShown(Sub(f) UI.Press(f, "No"))
                   UI.WhenShown(Sub(f) UI.Press(f, "OK"))
                   main.ChangeHomePageToolStripMenuItem.PerformClick()
                   Assert.Equal(home, UI.Settings().HomePage)
               End Sub)
        UI.Run(Sub()
                   UI.Start()
                   ' A new start opens the saved home page, and so does a new tab from
                   ' ToolStripButton3.
                   Assert.Equal(home, UI.Browser().Url.AbsoluteUri)
                   UI.Forms().Form1.ToolStripButton3.PerformClick()
                   Assert.Equal(home, UI.Browser().Url.AbsoluteUri)
               End Sub, fresh:=False)
    End Sub

    <Fact>
    Public Sub Zoom_ItemCheckedPageZoomedAndLevelSaved()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim text = UI.All(UI.Browser()).OfType(Of TextBox).Single()
                   ' Each zoom level in the menu is clicked in turn; its text, such as "150%",
                   ' gives the level once the percent sign is trimmed.
                   For Each item In main.ZoomToolStripMenuItem.DropDownItems.OfType(Of ToolStripMenuItem)
                       item.PerformClick()
                       Dim level = CInt(item.Text.TrimEnd("%"c))
                       Assert.Equal({item}, main.ZoomToolStripMenuItem.DropDownItems.OfType(Of ToolStripMenuItem).Where(Function(i) i.Checked))
                       Assert.Equal("Zoom (" & item.Text & ")", main.ZoomToolStripMenuItem.Text)
                       Assert.Equal(level, UI.Settings().Zoom)
                       ' ExecWB with command 63 scales from the browser's own font, so an
                       ' 8.25-point font at 150% becomes 12.375 points; sizes are compared to one
                       ' decimal place.
                       Assert.Equal(UI.Browser().Font.Size * level / 100, text.Font.Size, 1)
                   Next
                   ' The tick on ToolStripMenuItem7 is removed by hand, and a later navigation is
                   ' expected to put it back.
                   main.ToolStripMenuItem7.PerformClick()
                   main.ToolStripMenuItem7.Checked = False
                   UI.Navigate(UI.Page("Zoomed"))
                   Assert.True(main.ToolStripMenuItem7.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub FullScreen_HidesBarsTopEdgeShowsThemUncheckRestores()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   main.FullToolStripMenuItem.PerformClick()
                   ' With the cursor far from the top edge, every bar stays hidden in full screen.
                   Cursor.Position = New Drawing.Point(600, 600)
                   UI.Pump()
                   Assert.False(main.MenuStrip1.Visible Or main.ToolStrip1.Visible Or main.PictureBox1.Visible Or main.TextBox1.Visible Or main.StatusStrip1.Visible)
                   ' Moving the cursor to the top row, y 0, is expected to bring back the menu and
                   ' the second tool strip.
                   Cursor.Position = New Drawing.Point(600, 0)
                   UI.Pump()
                   Assert.True(main.MenuStrip1.Visible And main.ToolStrip2.Visible)
                   ' Clicking again leaves full screen; the bars stay visible wherever the cursor
                   ' is, and the tabs return to (0, 93).
                   main.FullToolStripMenuItem.PerformClick()
                   Cursor.Position = New Drawing.Point(600, 600)
                   UI.Pump()
                   Assert.True(main.MenuStrip1.Visible And main.PictureBox15.Visible And main.StatusStrip1.Visible)
                   Assert.Equal(New Drawing.Point(0, 93), main.TabControl1.Location)
               End Sub)
    End Sub

    <Fact>
    Public Sub About_ShowsHelpTexts()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   Dim texts As String() = Nothing
                   UI.WhenShown(Sub(f)
                                    texts = {UI.Forms().Help.txtAbout.Text, UI.Forms().Help.txtOptions.Text}
                                    f.Close()
                                End Sub)
                   main.AboutToolStripMenuItem.PerformClick()
                   Assert.StartsWith("Browser:  Net Search.exe", texts(0))
                   Assert.StartsWith("Multi Search:", texts(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub InternetProperties_RunsTheControlPanel()
        ' GetTempFileName makes an empty file, so ".d" is appended to get a free name for the
        ' directory.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.GetTempFileName() & ".d").FullName
        Dim record = IO.Path.Combine(folder, "args")
        ' A shell script named rundll32.exe writes its arguments on one line; echo "$*" joins them
        ' with spaces.
        IO.File.WriteAllText(IO.Path.Combine(folder, "rundll32.exe"), "#!/bin/sh" & vbLf & "echo ""$*"" > '" & record & "'" & vbLf)
        ' The script must be executable to be run from PATH.
        Diagnostics.Process.Start("chmod", "+x " & IO.Path.Combine(folder, "rundll32.exe")).WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' PATH entries are joined with ":", and this folder goes first so its script is found
        ' before any other rundll32.exe.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            UI.Run(Sub()
                       UI.Start().InternetPropertiesToolStripMenuItem.PerformClick()
                       ' The command runs in its own process, so the record file is polled for up
                       ' to 50 times.
                       For i = 1 To 50
                           If IO.File.Exists(record) Then Exit For
                           UI.Pump(100)
                       Next
                   End Sub)
        Finally
            ' PATH is put back in Finally, so a failed run does not leave the script in front of
            ' later tests.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
        ' Trim drops the newline that echo adds.
        Assert.Equal("shell32.dll,Control_RunDLL inetcpl.cpl,,0", IO.File.ReadAllText(record).Trim())
    End Sub

    <Fact>
    Public Sub Exit_AsksWithSeveralTabsAndWritesFavorites()
        UI.Run(Sub()
                   Dim main = UI.Start()
                   ' A second tab makes Exit ask before closing.
                   main.ToolStripButton3.PerformClick()
                   UI.WhenShown(Sub(f) UI.Press(f, "No"))
                   ' Answering "No" must leave the window open.
                   main.ExitToolStripMenuItem.PerformClick()
                   Assert.True(main.Visible)
                   UI.WhenShown(Sub(f) UI.Press(f, "Yes"))
                   main.ExitToolStripMenuItem.PerformClick()
                   Assert.Equal({"Exit", "Exit"}, UI.Shown)
                   Assert.True(main.IsDisposed)
                   ' Closing with "Yes" is expected to write site.txt into the program's data
                   ' folder.
                   Assert.True(IO.File.Exists(IO.Path.Combine(UI.Database(), "site.txt")))
               End Sub)
    End Sub
End Class
