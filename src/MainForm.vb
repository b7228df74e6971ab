''' <summary>
''' When the form loads, it binds the settings grid to the application settings object, so edits
''' made in the grid change those settings directly.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SettingsGrid.SelectedObject = My.Settings
    End Sub

End Class
