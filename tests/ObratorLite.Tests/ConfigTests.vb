Imports ObratorLite

Public Class ConfigTests
    ' The start job keeps every setting in one encrypted blob, My.Settings.Info: DoSaveFile writes it, the
    ' application saves My.Settings on exit, and the Config built at the next start reads the paths and
    ' passwords back from it.
    <Fact>
    Public Sub SettingsSurviveASaveAndAReload()
        Dim oConfig As Config = Config.GetInstance()
        Dim oldXof As String = oConfig.PathXOF, oldVeh As String = oConfig.PathVEH
        Dim oldPro As String = oConfig.PathProfessional, oldImport As String = oConfig.PathLastImport
        Dim oldIntro As String = oConfig.PasswordIntro, oldAdv As String = oConfig.PasswordOptionsAdv
        Try
            oConfig.fSet_Paths("/tmp/obrator/%year%/%drivercard%", "/tmp/obrator/veh", "/tmp/obrator/pro", "/tmp/obrator/in")
            oConfig.fSet_Security("intro-1", "adv-2")
            Assert.True(oConfig.DoSaveFile())
            ObratorLite.My.MySettings.Default.Save()
            ObratorLite.My.MySettings.Default.Reload()

            Dim oRead As Config = CType(Activator.CreateInstance(GetType(Config), True), Config)
            Assert.Equal("/tmp/obrator/%year%/%drivercard%", oRead.PathXOF)
            Assert.Equal("/tmp/obrator/veh", oRead.PathVEH)
            Assert.Equal("/tmp/obrator/pro", oRead.PathProfessional)
            Assert.Equal("intro-1", oRead.PasswordIntro)
            Assert.Equal("adv-2", oRead.PasswordOptionsAdv)
            Assert.Equal(oConfig.FileHardwareID, oRead.FileHardwareID)
        Finally
            oConfig.fSet_Paths(oldXof, oldVeh, oldPro, oldImport)
            oConfig.fSet_Security(oldIntro, oldAdv)
            oConfig.DoSaveFile()
            ObratorLite.My.MySettings.Default.Save()
        End Try
    End Sub
End Class
