''' <summary>
''' Answers licence questions from the status held by the Config singleton. The licence is up to
''' date only in Active or AboutToExpire, and the application is blocked only in DeactivatedByServer
''' or LicenseNotFound, so other states are neither. Expiry today uses WebComm's date, and
''' registration forwards to WebComm.SendVersion.
''' </summary>
Public Class ControlLlicencia

    Public Shared Sub RegistreAlServidorDeLlicenciesVersioActual()
        Call WebComm.SendVersion()
    End Sub

    Public Shared Function TeLlicenciaAlDia() As Boolean
        Dim oConfig As Config = Config.GetInstance
        If oConfig.StatusApp <> eStatusAppEnum.Active AndAlso oConfig.StatusApp <> eStatusAppEnum.AboutToExpire Then
            Return False
        End If
        Return True
    End Function

    Public Shared Function HaCaducatLaLlicenciaAvui() As Boolean
        Dim oConfig As Config = Config.GetInstance
        Return oConfig.License.IsExpiredToday(WebComm.GetCurrentDate)
    End Function

    Public Shared Function AplicacioBloquejada() As Boolean
        Dim oConfig As Config = Config.GetInstance
        If oConfig.StatusApp <> eStatusAppEnum.DeactivatedByServer AndAlso oConfig.StatusApp <> eStatusAppEnum.LicenseNotFound Then
            Return False
        End If
        Return True
    End Function
End Class
