Imports System.IO

' Imports addresses from a text file (one a line) into the favorites, and exports them the same way.
Public Class ImpotExport

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then ImportFavorites(OpenFileDialog1.FileName)
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then ExportFavorites(SaveFileDialog1.FileName)
    End Sub

    ' Blank lines and favorites already stored are skipped; each new one is added as Add to
    ' Favorites adds it
    Sub ImportFavorites(ByVal fileName As String)
        For Each line As String In File.ReadAllLines(fileName)
            Dim url As String = line.Trim()
            If Not My.Settings.Favorites_Menu.Contains(url) Then frmMain.AddFavorite(url)
        Next
    End Sub

    Sub ExportFavorites(ByVal fileName As String)
        Dim urls(My.Settings.Favorites_Menu.Count - 1) As String
        My.Settings.Favorites_Menu.CopyTo(urls, 0)
        File.WriteAllLines(fileName, urls)
    End Sub

End Class
