Imports System.Net.Dns
Imports System.Net.Sockets
Public Class frmFavorites
    Dim url As String
    Dim dialog As DialogResult
    Private Sub frmFavorites_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim FavoriteCount As Integer = My.Settings.Favorites_Menu.Count
        Dim i As Integer
        'Populates the Listbox with the custom settings from the .Config file.
        For i = 0 To FavoriteCount - 1
            ' The list is filled in settings order so that a list index also addresses the same
            ' entry in the settings and in the dropdown.
            Me.lstFavorites.Items.Add(My.Settings.Favorites_Menu(i))

        Next

        Me.Text = "Favorites Total: " & FavoriteCount
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click


        Try
            'Catch the app when a user enters that site does not exist.
            url = InputBox("Enter the URL to add to your Favorites list..." & vbCrLf & vbCrLf & _
                           "Leave out the Http://", "  Add URL", ("www."))
            GetHostEntry(url)
            ' A successful lookup counts as a Yes, so the Finally block adds the URL without
            ' asking.
            dialog = DialogResult.Yes
        Catch ex As SocketException
            ' Only a SocketException from the lookup reaches this prompt.
            dialog = MessageBox.Show(ex.Message + vbCrLf + vbCrLf + "Do you want to add the url anyways?", "  Possible Problem", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Finally
            ' The add happens in Finally so that a name that resolved and a name the user chose to
            ' keep share one path; InputBox returns an empty string on Cancel.
            If url = "" Then
                'Do nothing if the user clicks cancel.
            Else
                If dialog = DialogResult.Yes Then
                    ' The list, the settings and the dropdown are each appended once, in step, so
                    ' their positions keep matching for later removals.
                    lstFavorites.Items.Add(url)
                    My.Settings.Favorites_Menu.Add(url)
                    frmMain.tsBtnFavorites.DropDownItems.Add(url)
                End If
            End If
        End Try

    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click

        'Gets index of selected item in the list box, then uses that to delete the correct
        'item from list box, the array, and the file menu
        On Error Resume Next
        Dim index As Integer = lstFavorites.SelectedIndex
        If index > -1 Then
            lstFavorites.Items.RemoveAt(index)
            ' The settings collection is removed at the same index as the list, which holds only
            ' while both were filled in the same order.
            My.Settings.Favorites_Menu.RemoveAt(index)

            ' The dropdown holds 7 items ahead of the favourites, so list index 0 is dropdown
            ' index 7 and list index 2 is dropdown index 9.
            frmMain.tsBtnFavorites.DropDownItems.RemoveAt(index + 7)
        End If
    End Sub

    Private Sub btnRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAll.Click
        If MessageBox.Show("Are you sure Remove All Favorites ?", "Nave Cyvaza", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Dim FavoriteCount As Integer = My.Settings.Favorites_Menu.Count
            Dim i As Integer
            For i = FavoriteCount - 1 To 0 Step -1
                frmMain.tsBtnFavorites.DropDownItems.RemoveAt(i + 7)
            Next
            My.Settings.Favorites_Menu.Clear()
            lstFavorites.Items.Clear()
        End If
        'using clear it remove all 

    End Sub

    Private Sub cmMnuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmMnuAdd.Click
        ' The menu item reuses the button's handler so both act the same way.
        btnAdd.PerformClick()
    End Sub

    Private Sub cmMnuRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmMnuRemove.Click
        btnRemove.PerformClick()
    End Sub
    Private Sub cmMnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmMnuRemoveAll.Click
        btnRemoveAll.PerformClick()
    End Sub

    Private Sub lstFavorites_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstFavorites.SelectedIndexChanged

    End Sub

    Private Sub cMenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cMenu.Opening

    End Sub

    Private Sub MoveUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveUpToolStripMenuItem.Click
        On Error Resume Next
        If lstFavorites.Items.Count > 0 Then
            Dim S As Integer = lstFavorites.SelectedIndex - 1
            If S >= 0 Then
                lstFavorites.Items.Insert(S, lstFavorites.SelectedItem)
                ' The moved item's old place, one further on for the insert
                lstFavorites.Items.RemoveAt(S + 2)
                lstFavorites.SelectedIndex = S
                MoveInStep(S)
            End If
        End If
        My.Settings.Save()
    End Sub

    Private Sub MoveDownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveDownToolStripMenuItem.Click
        On Error Resume Next
        If lstFavorites.Items.Count > 0 Then
            Dim S As Integer = lstFavorites.SelectedIndex + 1
            If S <= lstFavorites.Items.Count - 1 Then
                lstFavorites.Items.Insert(S + 1, lstFavorites.SelectedItem)
                lstFavorites.Items.RemoveAt(lstFavorites.SelectedIndex)
                lstFavorites.SelectedIndex = S
                MoveInStep(S - 1)
            End If
        End If
        My.Settings.Save()
    End Sub

    ' The settings and the dropdown take the list's new order at index and index + 1, so that a list
    ' index still addresses the same entry in all three
    Private Sub MoveInStep(ByVal index As Integer)
        On Error Resume Next
        For i As Integer = index To index + 1
            My.Settings.Favorites_Menu(i) = lstFavorites.Items(i)
            frmMain.tsBtnFavorites.DropDownItems(i + 7).Text = lstFavorites.Items(i)
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MoveUpToolStripMenuItem.PerformClick()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MoveDownToolStripMenuItem.PerformClick()
    End Sub
End Class
