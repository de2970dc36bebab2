' Drives the main browser window: every tab this code creates holds one WebBrowser as its first
' control, and nearly every handler reaches the current page through
' TabControl1.SelectedTab.Controls.Item(0). Form1_Load builds the first tab and restores history,
' favorites, blocked lists, home page, password and zoom from My.Settings and two text files.
' ToolStripButton3 adds further tabs by the same steps. Timer1_Tick then polls the selected
' browser to keep the tab caption, address bar, back/forward buttons, status text and full-screen
' chrome in step, while the other handlers steer that browser or open the program's dialogs.
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Net.Mail
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load order matters: the first tab must hold its browser before anything navigates, because
    ''' every later step and handler finds the browser at Controls.Item(0) of the selected tab.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Web_Control As New WebBrowser


        ' Selecting tab 0 first makes SelectedTab the page that receives the new browser.
        TabControl1.SelectTab(0)
        Web_Control.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(Web_Control)
        ' Both events are wired here and again for each new tab, so every browser reports to the
        ' same two handlers.
        AddHandler Web_Control.Navigated, AddressOf Web_navigated
        AddHandler Web_Control.DocumentCompleted, AddressOf Web_loading
        ' Saved history is listed before the first page opens, so that page is not recorded twice.
        Try
            Dim searchitem As String
            For Each searchitem In My.Settings.History
                History.ListBox1.Items.Add(searchitem)

            Next
        Catch ex As Exception
        End Try
        ' The page loaded here is replaced by the navigation further down, which picks the saved
        ' home page when one is set.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(homepage)
        ' CreateDirectory does nothing when the folder already exists, so this is safe to run on
        ' every start and guarantees the favorites folder is present.
        My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Net Search\database")
        ToolStripComboBox1.Items.Add("Google")
        ToolStripComboBox1.Items.Add("Google Translate")
        ToolStripComboBox1.Items.Add("Facebook")
        ToolStripComboBox1.Items.Add("Wikipedia")
        ToolStripComboBox1.Items.Add("Ebay")
        ToolStripComboBox1.Items.Add("MySpace")
        ToolStripComboBox1.Items.Add("YouTube")


        ' Owner drawing hands all tab painting to TabControl1_DrawItem.
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        'advancedsettings
        Me.WindowState = FormWindowState.Maximized
        ' These sizes are taken after maximizing, so the tab area follows the maximized form,
        ' leaving 10 pixels of width and 150 of height for the frame and toolbars.
        TabControl1.Width = Me.Width - 10
        TabControl1.Height = Me.Height - 150
        Set_HomePage.txtHomePage.Text = My.Settings.HomePage
        ' A saved home page is used only when it is longer than 3 characters; for example "abc"
        ' falls back to the default.
        If Set_HomePage.txtHomePage.Text.Length > 3 Then CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Set_HomePage.txtHomePage.Text) Else CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(homepage)


        ' The Home button uses the saved home page under the same length check, else the default.
        If Set_HomePage.txtHomePage.Text.Length > 3 Then
            homepage = Set_HomePage.txtHomePage.Text
        Else : homepage = "www.google.com"
        End If
        ' Favorites live in two parallel text files: line N of site.txt is a name and line N of
        ' addressofsite.txt is its address.
        Dim pathString As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Net Search\database\site.txt"
        Dim addressPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Net Search\database\addressofsite.txt"
        ' Both files must exist, otherwise no favorites are loaded.
        If System.IO.File.Exists(pathString) = True And System.IO.File.Exists(addressPath) = True Then

            Dim linesname() As String = System.IO.File.ReadAllLines(pathString)
            Dim linesaddress() As String = System.IO.File.ReadAllLines(addressPath)
            Dim favaddress As String = Nothing
            Dim readStream1 As New StreamReader(addressPath)

            ' The While loop reads both streams in step, so each name is paired with the address
            ' on the same line number; reading stops when site.txt runs out of lines.
            Using readStream As New StreamReader(pathString)
                Dim favname As String = readStream.ReadLine()
                favaddress = readStream1.ReadLine()
                For Each line In linesaddress
                    favaddress = line
                    ' On the first pass of the For Each this loop consumes all names, so favname
                    ' is Nothing on any later pass and the loop body is skipped.
                    While (favname IsNot Nothing)

                        Dim itm As New ListViewItem(favname)
                        itm.SubItems.Add(favaddress)
                        Favorites.ListView1.Items.Add(itm)
                        favname = readStream.ReadLine()
                        favaddress = readStream1.ReadLine()
                    End While
                Next
                readStream.Close()
                readStream1.Close()
            End Using


        End If
        ' This is the built-in default password, stored only when no password has been saved yet.
        password = "net search"
        Parental_Control.txtPassword.Text = My.Settings.Password
        ' A saved password is kept and written back; an empty one is replaced by the default, so
        ' the setting is never left empty after load.
        If Parental_Control.txtPassword.Text.Length > 0 Then
            My.Settings.Password = Parental_Control.txtPassword.Text
            My.Settings.Save()
        Else
            My.Settings.Password = password
            My.Settings.Save()
        End If

        Parental_Control.chkActive.Checked = My.Settings.BlockActive
        HistoryTools.chkDeleteHistory.Checked = My.Settings.DeleteHisExit


        ' The Try absorbs any exception while reading the setting, for example a For Each over a
        ' collection that is Nothing, and leaves the list as it is.
        Try
            Dim item As String
            For Each item In My.Settings.BlockWebsites1

                ' Contains skips an entry already in the list, so a repeated site in the setting
                ' appears only once.
                If Parental_Control.ListBox3.Items.Contains(item) Then
                Else
                    Parental_Control.ListBox3.Items.Add(item)
                End If


            Next
        Catch ex As Exception

        End Try

        'Load Keywords
        Try
            Dim item As String
            For Each item In My.Settings.BlockKeywords1

                ' Keywords are de-duplicated the same way as blocked sites.
                If Parental_Control.ListBox1.Items.Contains(item) Then
                Else
                    Parental_Control.ListBox1.Items.Add(item)
                End If

            Next
        Catch ex As Exception

        End Try


        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ScriptErrorsSuppressed = True
        ' A zoom of 0 means no value was ever stored, so 100 is written as the default.
        If My.Settings.Zoom = 0 Then
            My.Settings.Zoom = 100
            My.Settings.Save()
        End If

    End Sub


    ''' <summary>
    ''' A new tab copies Form1_Load's steps: one docked WebBrowser as the page's first control plus
    ''' the same two event handlers.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim Web_Control As New WebBrowser
        ' The new tab's caption starts as the title of the page currently shown; Timer1_Tick
        ' replaces it with the new page's own title.
        TabControl1.TabPages.Add(CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).DocumentTitle)

        ' tabCount is used as the index of the newly added tab, so it must always equal the index
        ' of the last tab page; with only the first tab (index 0), it becomes 1 here and selects
        ' the tab just added.
        tabCount = tabCount + 1
        TabControl1.SelectTab(tabCount)
        Web_Control.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(Web_Control)
        AddHandler Web_Control.Navigated, AddressOf Web_navigated
        AddHandler Web_Control.DocumentCompleted, AddressOf Web_loading
        If Set_HomePage.txtHomePage.Text.Length > 3 Then
            homepage = Set_HomePage.txtHomePage.Text
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(homepage)
        Else
            homepage = "www.google.com"
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(homepage)
        End If

        ' The button stays disabled until Timer1_Tick sees a selected tab whose caption is neither
        ' empty nor "New Tab Page".
        ToolStripButton3.Enabled = False
    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).CanGoBack Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoBack()
        End If
    End Sub


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).CanGoForward Then
            CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoForward()
        End If
    End Sub

    Private Sub txtAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress.KeyDown
        ' Enter with an empty box does nothing; navigating clears backspaceinuse so the timer
        ' resumes copying the current URL into the box.
        If e.KeyCode = Keys.Enter And txtAddress.Text.Length > 0 Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(txtAddress.Text)
            backspaceinuse = False
        End If
        ' While backspaceinuse is True, Timer1_Tick stops overwriting the address box, so the
        ' user's edit is not replaced mid-typing.
        If e.KeyCode = Keys.Back Then
            backspaceinuse = True
            If txtAddress.Text.Length > 0 Then
                txtAddress.Text.Remove(txtAddress.Text.Length - 1, 1)
            End If
        End If

    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click


    End Sub

    ''' <summary>
    ''' Each match navigates and then sets the text to "Selected Websites"; that change raises
    ''' TextChanged again, but the new text matches no site, so the handler stops after one extra
    ''' call.
    ''' </summary>
    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged
        If ToolStripComboBox1.Text = "Google" Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("www.google.com")
            ToolStripComboBox1.Text = "Selected Websites"
        End If
        If ToolStripComboBox1.Text = "Google Translate" Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://translate.google.com/")
            ToolStripComboBox1.Text = "Selected Websites"
        End If
        If ToolStripComboBox1.Text = "Facebook" Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.facebook.com/")
            ToolStripComboBox1.Text = "Selected Websites"
        End If
        If ToolStripComboBox1.Text = "Wikipedia" Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.wikipedia.org/")
            ToolStripComboBox1.Text = "Selected Websites"
        End If
        If ToolStripComboBox1.Text = "Ebay" Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.ebay.co.uk/")
            ToolStripComboBox1.Text = "Selected Websites"
        End If
        If ToolStripComboBox1.Text = "YouTube" Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.youtube.com/")
            ToolStripComboBox1.Text = "Selected Websites"
        End If
        If ToolStripComboBox1.Text = "MySpace" Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://uk.myspace.com/")
            ToolStripComboBox1.Text = "Selected Websites"
        End If
    End Sub


    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' A separate Form1 instance runs its own Form1_Load and has its own tabs and fields.
        Dim newnetsearch As New Form1
        newnetsearch.Show()
    End Sub

    Private Sub OpenWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenWebsiteToolStripMenuItem.Click

        OpenWebsite.ShowDialog()


    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowSaveAsDialog()
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowPrintPreviewDialog()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowPrintDialog()
    End Sub

    Private Sub WebpageInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebpageInfoToolStripMenuItem.Click
        CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowPropertiesDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ' Copy, paste and select-all are sent as editing commands to the loaded document rather
        ' than handled by the form.
        CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Document.ExecCommand("copy", False, vbNull)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Document.ExecCommand("paste", False, vbNull)
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Document.ExecCommand("SelectAll", False, vbNull)
    End Sub

    Private Sub FindTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindTextToolStripMenuItem.Click
        ' The browser gets focus first so that the Ctrl+F sent next goes to the page.
        CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Focus()

        SendKeys.Send("^f")

    End Sub

    Private Sub PageSourceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSourceToolStripMenuItem.Click
        HTML_Source.ShowDialog()
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        If CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).CanGoBack Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoBack()
        End If
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        If CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).CanGoForward Then
            CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoForward()
        End If
    End Sub

    Private Sub HomePageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomePageToolStripMenuItem.Click
        ' Goes to the same home page as the Home button.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(homepage)

    End Sub

    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Stop()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Refresh()

    End Sub

    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem.Click
        History.ShowDialog()
    End Sub

    Private Sub AddThisWebpageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddThisWebpageToolStripMenuItem.Click
        Favorites.ShowDialog()
    End Sub

    ''' <summary>
    ''' Drawing one tab: the selected tab gets a yellow-green fill and a blue outline; the others
    ''' get white-smoke with black text.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim g As Graphics = e.Graphics
        Dim t As TabPage = Me.TabControl1.TabPages.Item(e.Index)
        Dim drawBrush As Brush
        Dim sf As New StringFormat
        ' The text rectangle sits 2 pixels lower than the tab bounds and is 2 pixels shorter, so
        ' the centred caption is drawn slightly below the tab's top edge.
        Dim r As New RectangleF(e.Bounds.X, e.Bounds.Y + 2, e.Bounds.Width, e.Bounds.Height - 2)
        sf.Alignment = StringAlignment.Center
        Dim strTitle As String = t.Text
        If TabControl1.SelectedIndex = e.Index Then
            drawBrush = New SolidBrush(Color.YellowGreen)
            g.FillRectangle(drawBrush, e.Bounds)
            drawBrush.Dispose()
            Dim pen As New System.Drawing.Pen(Color.Blue, 1)
            ' The outline is 24 pixels high and as wide as the whole form, measured from the tab's
            ' left edge.
            g.DrawRectangle(pen, e.Bounds.Location.X, e.Bounds.Location.Y, Me.Width, 24)
            pen.Dispose()
            drawBrush = New SolidBrush(t.ForeColor)
            g.DrawString(strTitle, TabControl1.Font, drawBrush, r, sf)
        Else
            drawBrush = New SolidBrush(Color.WhiteSmoke)
            g.FillRectangle(drawBrush, e.Bounds)
            drawBrush.Dispose()
            drawBrush = New SolidBrush(Color.Black)
            g.DrawString(strTitle, Me.TabControl1.Font, drawBrush, r, sf)
        End If
        ' Whichever brush the chosen branch created last is disposed here; earlier brushes are
        ' disposed inside the branch.
        drawBrush.Dispose()
        sf.Dispose()
    End Sub


    ''' <summary>
    ''' Runs on each timer tick and reads the selected tab's browser, so all the state below follows
    ''' whichever tab is selected.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The new-tab button comes back only once the selected tab has a real caption, which ends
        ' the lock set in ToolStripButton3_Click.
        If Me.TabControl1.SelectedTab.Text = "New Tab Page" Or Me.TabControl1.SelectedTab.Text = "" Then
        Else : ToolStripButton3.Enabled = True
        End If

        If Me.TabControl1.SelectedTab.Text = CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).DocumentTitle Then
        Else
            ' The caption is reset only when it differs from the page title, then cut to 20
            ' characters one at a time; a 25-character title loses its last 5 characters.
            Me.TabControl1.SelectedTab.Text = CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).DocumentTitle

            While Me.TabControl1.SelectedTab.Text.Length > 20
                Me.TabControl1.SelectedTab.Text = Me.TabControl1.SelectedTab.Text.Substring(0, Me.TabControl1.SelectedTab.Text.Length - 1)
            End While
        End If

        ' Any exception while reading the URL leaves the address box unchanged for this tick.
        Try
            If backspaceinuse = False Then
                txtAddress.Text = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Url.ToString()
            End If
        Catch ex As Exception

        End Try

        ' Back and forward controls, toolbar and menu alike, are enabled or disabled from the
        ' selected browser's history on every tick.
        If CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).CanGoBack Then
            Me.ToolStripButton1.Enabled = True
            Me.BackToolStripMenuItem.Enabled = True

        Else
            Me.ToolStripButton1.Enabled = False
            Me.BackToolStripMenuItem.Enabled = False
        End If

        If CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).CanGoForward Then
            Me.ToolStripButton2.Enabled = True
            Me.ForwardToolStripMenuItem.Enabled = True

        Else
            Me.ToolStripButton2.Enabled = False
            Me.ForwardToolStripMenuItem.Enabled = False
        End If

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ScriptErrorsSuppressed = True
        ToolStripStatusLabel2.Text = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).StatusText
        ' Cursor.Position is in screen coordinates, so moving the pointer to within 5 pixels of
        ' the screen top restores the menus, toolbars, picture boxes and status strip while full
        ' screen is on.
        If fullscreen = True And Cursor.Position.Y < 5 Then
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
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            TabControl1.Location = New System.Drawing.Point(0, 93)
        End If

        ' Moving the pointer below 150 pixels while in full screen calls fullscreenstart again,
        ' which the check above follows on the next tick when the pointer returns to the top.
        If fullscreen = True And Cursor.Position.Y > 150 Then
            fullscreenstart()
        End If
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' Uses the home page field, so it follows the value last chosen at load or when a tab was
        ' added.
        CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(homepage)
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' Reloads only the selected tab's page, the same as the Refresh menu item.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Refresh()
    End Sub

    ''' <summary>
    ''' The picture boxes are shortcuts: each one sends the selected tab's browser to a fixed site.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("https://twitter.com/")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Facebook, MySpace and YouTube use the same addresses as the entries in the site combo
        ' box.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.facebook.com/")
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://uk.myspace.com/")
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.bebo.com/")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.youtube.com/")
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.google.com/")
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        ' Bing, Ask and Yahoo are offered only as picture boxes; the combo box lists Google as its
        ' only search engine.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.bing.com/")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://uk.ask.com")
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.yahoo.com")
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.msn.com/")
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        ' Wikipedia uses the same address as its combo box entry.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.wikipedia.org/")
    End Sub
End Class
