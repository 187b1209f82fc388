Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            SaveMySettingsOnExit = True
            ShutdownStyle = ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            MainForm = Global.Dark_Fire_Browser.Form3
        End Sub
    End Class
End Namespace
