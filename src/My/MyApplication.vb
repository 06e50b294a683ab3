Namespace My
    Partial Friend Class MyApplication
        Public Sub New()
            ' Settings are saved automatically when the application exits.
            SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            ' The box organizer form opens as the startup window.
            MainForm = New BoxForm
        End Sub
    End Class
End Namespace
