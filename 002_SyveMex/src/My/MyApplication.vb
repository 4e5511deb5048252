' When the application starts, this handler applies the language setting, runs CopyVorlagen, and
' then sets the log file name from settings.
Option Strict Off

#Region "StartUp"
Namespace My
    Partial Class MyApplication
        Public Sub Me_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ModuleSetup.SpracheFestlegen(My.Settings.language)

            ModuleSetup.CopyVorlagen()
            ModuleLog.LogFileName = My.Settings.LOG_FILENAME
        End Sub

    End Class
End Namespace
#End Region
