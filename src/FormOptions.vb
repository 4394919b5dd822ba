' The Settings window: the program's settings, seen and changed in a grid, kept with Save.
Public Class FormOptions

    Private Sub FormOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = My.Settings
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        My.Settings.Save()
        Me.Close()
    End Sub

End Class
