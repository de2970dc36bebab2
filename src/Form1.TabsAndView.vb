Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Enum Exec
        ''' <summary>
        ''' ExecWB receives this member as a plain integer, so 63 has to stay equal to the OLE
        ''' optical zoom command id or every zoom call sends a different command.
        ''' </summary>
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum
    ''' <summary>
    ''' Members take the implicit values 0 to 3 in this order, so DONTPROMPTUSER is 2; reordering or
    ''' inserting members changes what ExecWB receives.
    ''' </summary>
    Private Enum ExecOpt
        OLECMDEXECOPT_DODEFAULT
        OLECMDEXECOPT_PROMPTUSER
        OLECMDEXECOPT_DONTPROMPTUSER
        OLECMDEXECOPT_SHOWHELP
    End Enum

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        ' Every tab page is expected to hold its WebBrowser as Controls(0). A tab built any other
        ' way makes this cast throw.
        DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.amazon.com/")
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.ebay.co.uk/")
    End Sub

    Private Sub VScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar1.ValueChanged
        ' The scroll value picks the provider: 0 Google, 1 Yahoo, 2 Bing, 3 Ask. quicksearch uses
        ' the same numbers, so both must change together.
        If VScrollBar1.Value = 0 Then PictureBox14.Image = My.Resources.google_icon
        If VScrollBar1.Value = 1 Then PictureBox14.Image = My.Resources.yahoo_icon
        If VScrollBar1.Value = 2 Then PictureBox14.Image = My.Resources.Web_Bing_alt_Metro_icon
        If VScrollBar1.Value = 3 Then PictureBox14.Image = My.Resources.ask_icon
        ' Resetting Value raises ValueChanged again, which then shows the Google icon for 0.
        If VScrollBar1.Value > 3 Then VScrollBar1.Value = 0
    End Sub

    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        TextBox1.Focus()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Enter with an empty box does nothing. Clicking the search icon calls quicksearch without
        ' this length check.
        If e.KeyCode = Keys.Enter And TextBox1.Text.Length > 0 Then
            quicksearch()
        End If
    End Sub
    ''' <summary>
    ''' Each branch navigates the selected tab, whose first control must be its WebBrowser. A scroll
    ''' value outside 0 to 3 does nothing.
    ''' </summary>
    Sub quicksearch()
        'Depending on the current search provider it searches for the term you typed in the text box.
        If VScrollBar1.Value = 0 Then
            ' EscapeDataString keeps the typed term inside the q parameter. For example, "c# & vb"
            ' becomes "c%23%20%26%20vb", so '&' cannot start another parameter.
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("https://www.google.co.uk/search?q=" & Uri.EscapeDataString(TextBox1.Text) & "&ie=utf-8&oe=utf-8&aq=t&rls=org.mozilla:en-GB:official&client=firefox-a")
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Focus()
        End If
        If VScrollBar1.Value = 1 Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://uk.search.yahoo.com/search?p=" & Uri.EscapeDataString(TextBox1.Text) & "&ei=UTF-8&fr=moz35")
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Focus()
        End If
        If VScrollBar1.Value = 2 Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.bing.com/search?q=" & Uri.EscapeDataString(TextBox1.Text) & "&form=MOZSBR&pc=MOZI")
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Focus()
        End If
        If VScrollBar1.Value = 3 Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(" http://uk.ask.com/web?q=" & Uri.EscapeDataString(TextBox1.Text) & "&search=&qsrc=0&o=312&l=dir")
            DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Focus()
        End If
    End Sub
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        'Starts the search when you click on the search icon.
        quicksearch()
    End Sub

    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        'Changes the size of the tabcontrol when you resize the window.
        TabControl1.Width = Me.Width - 10
        ' For a 1024 x 768 window the tab control becomes 1014 x 618. This handler also restores
        ' the size after fullscreenend, which only moves the control.
        TabControl1.Height = Me.Height - 150

    End Sub

    Private Sub HistoryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem1.Click
        HistoryTools.ShowDialog() 'Opens History Tools.
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With a single tab there is no prompt, and closing goes ahead.
        If TabControl1.TabPages.Count > 1 Then
            'Promts you to confirm the exit of the program if you have more than one tab open.
            If MessageBox.Show("You have more tabs opened." & vbCrLf & "Do you want to close them all and exit?", "Exit", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                e.Cancel = False
            Else
                e.Cancel = True
            End If
        End If

        'When delete history is checked it deletes the values from history setting in My.Settings and its corresponding listbox in the History form.
        ' This runs after the confirmation above, so history stays when the user chooses No.
        If HistoryTools.chkDeleteHistory.Checked = True And e.Cancel = False Then
            My.Settings.History.Clear()
            My.Settings.Save()
            History.ListBox1.Items.Clear()
        End If
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Writes the title and website in favorites into individual files when the form closes. 
        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Net Search\database") Then
            ' Titles and addresses go to two parallel files, so line N of site.txt pairs with line
            ' N of addressofsite.txt. False overwrites both files on every close. Nothing is
            ' written if the folder does not already exist.
            Dim SW As System.IO.StreamWriter = New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Net Search\database\site.txt", False) 'File with the title of the sites.
            Dim SW1 As System.IO.StreamWriter = New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Net Search\database\" + "addressofsite.txt", False) 'File with the address of the sites.
            For Each row As ListViewItem In Favorites.ListView1.Items
                SW.Write(row.SubItems(0).Text + vbCrLf)
                ' Every favorite must have a second subitem. Items added in
                ' AddToFavoritesToolStripMenuItem_Click always do.
                SW1.Write(row.SubItems(1).Text + vbCrLf)
            Next
            ' Both writers must be closed to flush their buffers before the process ends.
            SW.Close()
            SW1.Close()
        End If
    End Sub

    Private Sub ChangeHomePageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeHomePageToolStripMenuItem.Click
        Set_HomePage.ShowDialog()
    End Sub

    Private Sub txtAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.Click
    End Sub

    Private Sub ParentalControlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParentalControlToolStripMenuItem.Click
        Dim pass As String
        'When clicking on Parental Control it stores the input in pass. If is equal to the password stored then it opens Parental Control.
        pass = InputBox("Please type password to access Parental Control", "Authorisation", "", 100, 100)
        ' Only an exact match with the stored password opens the dialog. Any other input closes
        ' silently.
        If pass = My.Settings.Password Then
            Parental_Control.ShowDialog()
        End If
    End Sub
    
    Private Sub TabControl1_MouseDown(ByVal sender As System.Object, ByVal e As MouseEventArgs) Handles TabControl1.MouseDown
        'It checks when you right click on a tab. it opens a Context Menu and does not let you close tab if there is only one tab opened.
        If TabControl1.TabPages.Count = 1 Then
            CloseTabToolStripMenuItem.Enabled = False
            CloseOtherTabsToolStripMenuItem.Enabled = False
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' Show returns at once. The chosen item runs later, after the loop below has set
                ' index.
                ContextMenuStrip1.Show(sender, e.Location)
            End If
        Else
            CloseTabToolStripMenuItem.Enabled = True
            CloseOtherTabsToolStripMenuItem.Enabled = True
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ContextMenuStrip1.Show(sender, e.Location)
            End If
        End If

        'Finds the index of the tabs and the dimensions of the tabs.
        For index = 0 To TabControl1.TabCount - 1
            Dim r As Rectangle = TabControl1.GetTabRect(index)
            If r.Contains(e.X, e.Y) Then
                fill = True
                Exit For
            End If
        Next
        ' A click beside the tab headers leaves index past the last tab: the menu then acts on the
        ' selected tab.
        If index = TabControl1.TabCount Then index = TabControl1.SelectedIndex

    End Sub

    Private Sub CloseTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseTabToolStripMenuItem.Click
        ' An empty branch leaves the last tab open. The context menu also disables this item when
        ' one tab remains.
        If TabControl1.TabPages.Count = 1 Then
        Else
            'Removes the tab from the tabcontrol when you click on it and selects the last tab open.
            TabControl1.TabPages.RemoveAt(index)
            TabControl1.SelectTab(TabControl1.TabPages.Count - 1)
            tabCount = tabCount - 1
        End If
    End Sub

    Private Sub AddNewTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewTabToolStripMenuItem.Click
        'Adds an extra tab.
        ToolStripButton3_Click(sender, New EventArgs())
    End Sub

    Private Sub CloseOtherTabsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseOtherTabsToolStripMenuItem.Click
        'Close all other tabs except the current website.
        ' The clicked tab's address is read first because every tab except the last is removed
        ' below. The last tab then shows that page.
        Dim address As String = DirectCast(TabControl1.TabPages(index).Controls(0), WebBrowser).Url.ToString
        Dim lastIndex As Integer = TabControl1.TabPages.Count - 1

        TabControl1.SelectTab(lastIndex)
        DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(address)

        ' With 4 tabs lastIndex is 3: the last tab navigates to the saved address, and three
        ' removals at position 0 leave only that tab.
        For i As Integer = 0 To lastIndex - 1

            'Removes the first tab from the tabcontrol.
            TabControl1.TabPages.RemoveAt(0)
            ' tabCount is kept in step with each removed page.
            tabCount = tabCount - 1
        Next
    End Sub

    Private Sub TabPropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPropertiesToolStripMenuItem.Click
        'Opens the properties of the website in the current tab.
        DirectCast(TabControl1.TabPages(index).Controls(0), WebBrowser).ShowPropertiesDialog()
    End Sub

    Private Sub AddToFavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToFavoritesToolStripMenuItem.Click
        'Gets the title and the url of the current webpage and adds it to the favorites list.
        Dim title As String = DirectCast(TabControl1.TabPages(index).Controls(0), WebBrowser).DocumentTitle
        Dim Address As String = DirectCast(TabControl1.TabPages(index).Controls(0), WebBrowser).Url.ToString
        ' Duplicates are detected by address, not title, so two pages with the same title can both
        ' be saved. As in the Favorites dialog, the search takes in sub items and whole texts only.
        Dim listViewItem As ListViewItem = Nothing
        If Favorites.ListView1.Items.Count > 0 Then listViewItem = Favorites.ListView1.FindItemWithText(Address, True, 0, False)
        If Not listViewItem Is Nothing Then
            MessageBox.Show("Website already saved in Favorites.", "Favorites", MessageBoxButtons.OK)
        Else
            Dim newItem As New ListViewItem(title)
            ' The address goes in subitem 1. The closing handler writes subitem 0 and subitem 1 to
            ' separate files, so this order must stay.
            newItem.SubItems.Add(Address)
            Favorites.ListView1.Items.Add(newItem)
        End If
    End Sub

    Private Sub RefreshTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTabToolStripMenuItem.Click
        'Refreshes the website open in the current tab.
        DirectCast(TabControl1.TabPages(index).Controls(0), WebBrowser).Refresh()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).Document.ExecCommand("Cut", False, vbNull)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        'Opens the help window.
        Help.ShowDialog()
    End Sub

    Private Sub InternetPropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetPropertiesToolStripMenuItem.Click
        'Opens the properties window of the web browser.
        Shell("rundll32.exe shell32.dll,Control_RunDLL inetcpl.cpl,,0", AppWinStyle.NormalFocus)
    End Sub

    Private Sub ZoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomToolStripMenuItem.Click
    End Sub

    Private Sub ToolStripMenuItem7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.CheckedChanged
        ' Setting the other items to False raises their CheckedChanged with Checked False, which
        ' does nothing. Only this item stays checked. Items map to levels as 8=50, 7=75, 6=100,
        ' 5=125, 4=150, 3=200, 2=400.
        If ToolStripMenuItem7.Checked = True Then
            'Unchecks all the other items in the zoom list.
            ToolStripMenuItem3.Checked = False
            ToolStripMenuItem4.Checked = False
            ToolStripMenuItem5.Checked = False
            ToolStripMenuItem6.Checked = False
            ToolStripMenuItem2.Checked = False
            ToolStripMenuItem8.Checked = False

            Dim browserInstance As Object
            Try
                ' ExecWB is late bound on the ActiveX object, so the file needs Option Strict Off.
                ' Only the selected tab is zoomed.
                browserInstance = DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).ActiveXInstance
                'Changes the zoom of the page into 75%.
                browserInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 75, System.IntPtr.Zero)
            Catch ex As Exception
            End Try
            ZoomToolStripMenuItem.Text = "Zoom (75%)"
            'Saves the setting of the zoom in My.Settings.
            My.Settings.Zoom = 75
            My.Settings.Save()
        End If
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        'Checks the item when you click on it.
        ToolStripMenuItem7.Checked = True
    End Sub

    Private Sub ToolStripMenuItem8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.CheckedChanged
        If ToolStripMenuItem8.Checked = True Then
            'Unchecks all the other items in the zoom list.
            ToolStripMenuItem3.Checked = False
            ToolStripMenuItem4.Checked = False
            ToolStripMenuItem5.Checked = False
            ToolStripMenuItem6.Checked = False
            ToolStripMenuItem7.Checked = False
            ToolStripMenuItem2.Checked = False

            Dim browserInstance As Object
            Try
                browserInstance = DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).ActiveXInstance
                'Changes the zoom of the page into 50%.
                browserInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 50, System.IntPtr.Zero)
            Catch ex As Exception
            End Try
            ZoomToolStripMenuItem.Text = "Zoom (50%)"
            'Saves the setting in My.Settings.
            My.Settings.Zoom = 50
            My.Settings.Save()
        End If

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        'Checks the item when you click on it.
        ToolStripMenuItem8.Checked = True
    End Sub

    Private Sub ToolStripMenuItem6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.CheckedChanged
        If ToolStripMenuItem6.Checked = True Then
            'Unchecks all the other items in the zoom list.
            ToolStripMenuItem3.Checked = False
            ToolStripMenuItem4.Checked = False
            ToolStripMenuItem5.Checked = False
            ToolStripMenuItem2.Checked = False
            ToolStripMenuItem7.Checked = False
            ToolStripMenuItem8.Checked = False

            Dim browserInstance As Object
            Try
                browserInstance = DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).ActiveXInstance
                'Changes the zoom of the page into 100%.
                browserInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 100, System.IntPtr.Zero)
            Catch ex As Exception
            End Try
            ZoomToolStripMenuItem.Text = "Zoom (100%)"
            'Saves the setting in My.Settings.
            My.Settings.Zoom = 100
            My.Settings.Save()
        End If

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        'Checks the item when you click on it.
        ToolStripMenuItem6.Checked = True
    End Sub

    Private Sub ToolStripMenuItem5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.CheckedChanged
        If ToolStripMenuItem5.Checked = True Then
            'Unchecks all the other items in the zoom list.
            ToolStripMenuItem3.Checked = False
            ToolStripMenuItem4.Checked = False
            ToolStripMenuItem2.Checked = False
            ToolStripMenuItem6.Checked = False
            ToolStripMenuItem7.Checked = False
            ToolStripMenuItem8.Checked = False

            Dim browserInstance As Object
            Try
                browserInstance = DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).ActiveXInstance
                'Changes the zoom of the page into 125%.
                browserInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 125, System.IntPtr.Zero)
            Catch ex As Exception
            End Try
            ZoomToolStripMenuItem.Text = "Zoom (125%)"
            'Saves the setting in My.Settings.
            My.Settings.Zoom = 125
            My.Settings.Save()
        End If

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        'Checks the item when you click on it.
        ToolStripMenuItem5.Checked = True
    End Sub

    Private Sub ToolStripMenuItem4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.CheckedChanged
        If ToolStripMenuItem4.Checked = True Then
            'Unchecks all the other items in the zoom list.
            ToolStripMenuItem2.Checked = False
            ToolStripMenuItem3.Checked = False
            ToolStripMenuItem5.Checked = False
            ToolStripMenuItem6.Checked = False
            ToolStripMenuItem7.Checked = False
            ToolStripMenuItem8.Checked = False

            Dim browserInstance As Object
            Try
                browserInstance = DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).ActiveXInstance
                'Changes the zoom of the page into 150%.
                browserInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 150, System.IntPtr.Zero)
            Catch ex As Exception
            End Try
            ZoomToolStripMenuItem.Text = "Zoom (150%)"
            'Saves the setting in My.Settings.
            My.Settings.Zoom = 150
            My.Settings.Save()
        End If

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        'Checks the item when you click on it.
        ToolStripMenuItem4.Checked = True
    End Sub

    Private Sub ToolStripMenuItem3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.CheckedChanged
        If ToolStripMenuItem3.Checked = True Then
            'Unchecks all the other items in the zoom list.
            ToolStripMenuItem2.Checked = False
            ToolStripMenuItem4.Checked = False
            ToolStripMenuItem5.Checked = False
            ToolStripMenuItem6.Checked = False
            ToolStripMenuItem7.Checked = False
            ToolStripMenuItem8.Checked = False

            Dim browserInstance As Object
            Try
                browserInstance = DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).ActiveXInstance
                'Changes the zoom of the page into 200%.
                browserInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 200, System.IntPtr.Zero)
            Catch ex As Exception
            End Try
            ZoomToolStripMenuItem.Text = "Zoom (200%)"
            'Saves the setting in My.Settings.
            My.Settings.Zoom = 200
            My.Settings.Save()
        End If

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Checks the item when you click on it.
        ToolStripMenuItem3.Checked = True
    End Sub

    Private Sub ToolStripMenuItem2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.CheckedChanged
        If ToolStripMenuItem2.Checked = True Then
            'Unchecks all the other items in the zoom list.
            ToolStripMenuItem3.Checked = False
            ToolStripMenuItem4.Checked = False
            ToolStripMenuItem5.Checked = False
            ToolStripMenuItem6.Checked = False
            ToolStripMenuItem7.Checked = False
            ToolStripMenuItem8.Checked = False

            Dim browserInstance As Object
            Try
                browserInstance = DirectCast(TabControl1.SelectedTab.Controls(0), WebBrowser).ActiveXInstance
                'Changes the zoom of the page into 400%.
                browserInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 400, System.IntPtr.Zero)
               
            Catch ex As Exception
            End Try
            ZoomToolStripMenuItem.Text = "Zoom (400%)"
            'Saves the setting in My.Settings.
            My.Settings.Zoom = 400
            My.Settings.Save()
        End If

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Checks the item when you click on it.
        ToolStripMenuItem2.Checked = True
    End Sub

    Private Sub AddNewTabToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewTabToolStripMenuItem1.Click

        'Adds an extra tab.
        ToolStripButton3_Click(sender, New EventArgs())
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fullscreenstart()
    End Sub

    Sub fullscreenstart()
        'Makes the controls in the form not visible.
        MenuStrip1.Visible = False
        ToolStrip1.Visible = False
        ToolStrip2.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox6.Visible = False
        PictureBox9.Visible = False
        PictureBox3.Visible = False
        PictureBox7.Visible = False
        PictureBox12.Visible = False
        PictureBox4.Visible = False
        PictureBox10.Visible = False
        PictureBox5.Visible = False
        PictureBox11.Visible = False
        PictureBox13.Visible = False
        PictureBox8.Visible = False
        PictureBox14.Visible = False
        VScrollBar1.Visible = False
        TextBox1.Visible = False
        PictureBox15.Visible = False
        StatusStrip1.Visible = False

        'Set the fullscreen on in the form.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ' Fullscreen drops the border and hides every toolbar, search control and status strip.
        ' The tab control is then sized to the whole window minus 10 pixels.
        TabControl1.Location = New Point(10, 10)
        TabControl1.Width = Me.Width - 10
        TabControl1.Height = Me.Height - 10
    End Sub
    ''' <summary>
    ''' This must show exactly the controls fullscreenstart hides, so a new toolbar control needs to be
    ''' added to both lists.
    ''' </summary>
    Sub fullscreenend()

        'Makes the controls in the form visible.
        MenuStrip1.Visible = True
        ToolStrip1.Visible = True
        ToolStrip2.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox6.Visible = True
        PictureBox9.Visible = True
        PictureBox3.Visible = True
        PictureBox7.Visible = True
        PictureBox12.Visible = True
        PictureBox4.Visible = True
        PictureBox10.Visible = True
        PictureBox5.Visible = True
        PictureBox11.Visible = True
        PictureBox13.Visible = True
        PictureBox8.Visible = True
        PictureBox14.Visible = True
        VScrollBar1.Visible = True
        TextBox1.Visible = True
        PictureBox15.Visible = True
        StatusStrip1.Visible = True

        'Set the fullscreen off in the form.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        ' Only the position is restored here. The size is restored by the next Resize event
        ' through Form1_Resize.
        TabControl1.Location = New Point(0, 93)
    End Sub


    Private Sub FullToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullToolStripMenuItem.Click
        'Checks if its turned on or off.
        If FullToolStripMenuItem.Checked = False Then
            FullToolStripMenuItem.Checked = True
            fullscreen = True
        Else
            FullToolStripMenuItem.Checked = False
            fullscreen = False
            'Changes to normal screen when its click on it.
            fullscreenend()
        End If
    End Sub
End Class
