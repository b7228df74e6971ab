''' <summary>
''' Runs the whole application. On its first idle moment the main form is open, and a handler
''' removes itself so it runs only once. It then flips the Log setting through that form's grid and
''' closes the form, which ends Run. Reloading the settings from storage afterwards checks that the
''' flipped value was persisted at shutdown, not just held in memory.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ASettingChangedInTheMainFormIsSavedOnExit()
        Dim app = My.MyProject.Application
        Dim before = My.Settings.Log
        Dim onIdle As EventHandler = Sub()
                                         RemoveHandler Application.Idle, onIdle
                                         Dim form = CType(app.OpenForms(0), MainForm)
                                         form.SettingsGrid.SelectedObject.Log = Not before
                                         form.Close()
                                     End Sub
        AddHandler Application.Idle, onIdle
        app.Run(New String() {})
        My.Settings.Reload()
        Assert.Equal(Not before, My.Settings.Log)
    End Sub

End Class
