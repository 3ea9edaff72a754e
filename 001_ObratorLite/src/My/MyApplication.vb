' Handles application framework events. At startup it loads two assemblies by name and copies the
' saved language setting into the Config singleton. An unhandled exception is logged as critical
' and then shown to the user.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Assembly.Load throws if the named assembly cannot be resolved, which stops startup
            ' before the language is set.
            Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.Load("DigitalTacho")
            asm = System.Reflection.Assembly.Load("Ixtavex.Common")
            ObratorLite.Config.GetInstance().ActualLanguage = My.Settings.ActualLanguage
        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' The error is logged before the blocking message box, so the log entry exists even if
            ' the user never closes it.
            My.Application.Log.WriteException(e.Exception, TraceEventType.Critical, "Unhandled Exception.")
            MessageBox.Show("Se ha producido el siguiente error: " & e.Exception.Message)
        End Sub

    End Class

End Namespace
