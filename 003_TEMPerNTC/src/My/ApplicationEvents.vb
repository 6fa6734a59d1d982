Namespace My

    Partial Friend Class MyApplication

        ' The first run asks for a language before the main window is created.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If My.Settings.firstRunProgramer Then
                FormFirsSelectLanguage.ShowDialog()
            End If
        End Sub
    End Class
End Namespace
