''' <summary>
''' Keeps a list of favorite web pages in ListView1, each item holding a page title with its address
''' as the second sub-item. Adding reads the title and URL from the WebBrowser that is the first
''' control of Form1's selected tab, and skips an address already listed. Navigating sends stored
''' addresses back to that same browser. Delete key, remove button and context menu each remove only
''' the first selected item.
''' </summary>
Public Class Favorites
    'Variables to store currently active tab address and title
    Dim documenttitle As String
    Dim documentaddress As String


    Private Sub btnAddFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFavorites.Click
        ' Requires the selected tab's first control to be a WebBrowser, or the CType cast throws.
        documenttitle = CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitle
        documentaddress = CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString

        Dim found As ListViewItem = Nothing
        ' Mono's FindItemWithText throws on an empty list where .NET finds nothing.
        If ListView1.Items.Count > 0 Then found = ListView1.FindItemWithText(documentaddress, True, 0, False)
        If Not found Is Nothing Then
            MessageBox.Show("Website already saved in Favorites.", "Favorites", MessageBoxButtons.OK)
        Else
            ' The title becomes the item text, and the address goes into SubItems(1), which both
            ' navigation handlers read.
            Dim newItem As New ListViewItem(documenttitle)
            newItem.SubItems.Add(documentaddress)
            ListView1.Items.Add(newItem)
        End If
        
    End Sub

    'Allow to delete selected site from Favorites list with Delete key
    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyDown

        If e.KeyCode = Keys.Delete Then
           
            delete()
        End If

    End Sub

    'Navigate to selected site on mouse double click
    Private Sub ListView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick

        ' Every selected item is sent to the same browser in turn.
        For Each lvi As ListViewItem In ListView1.SelectedItems
            CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(lvi.SubItems(1).Text)
        Next

    End Sub

    Private Sub btnRemoveSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveSelected.Click
        delete()
    End Sub

    Sub delete()
        ' With no selection there is nothing to remove, so the list stays unchanged.
        If ListView1.SelectedItems.Count <= 0 Then
            Exit Sub
        End If

        ListView1.SelectedItems(0).Remove()
    End Sub

    Private Sub ListView1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDown

        If e.Button = MouseButtons.Right And ListView1.SelectedItems.Count > 0 Then
            ' e.Location is relative to ListView1, so the menu opens at the click point.
            ContextMenuStrip1.Show(sender, e.Location)

        End If

    End Sub

    Private Sub NavigateSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigateSelectedToolStripMenuItem.Click

        For Each lvi As ListViewItem In ListView1.SelectedItems
            CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(lvi.SubItems(1).Text)

        Next

    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click

        ' Applies the same rule as delete(): only the first selected item is removed.
        If ListView1.SelectedItems.Count <= 0 Then
            Exit Sub
        End If

        ListView1.SelectedItems(0).Remove()

    End Sub
   
End Class
