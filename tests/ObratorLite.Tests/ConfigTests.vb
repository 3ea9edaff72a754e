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

    ' A saved language whose translation file is gone is dropped at the next start; with none left, Castilian is the
    ' only and default language, as for a configuration with no languages.
    <Fact>
    Public Sub LanguagesWithoutTranslationFileFallBackToCastilian()
        Dim oConfig As Config = Config.GetInstance()
        Dim oldLangs As LanguageCollection = oConfig.Languages, oldDefault As Ixtavex.Common.Idioma.eLanguage = oConfig.DefaultLanguage
        Try
            oConfig.fSet_Language(New LanguageCollection("eu,gl"), Ixtavex.Common.Idioma.eLanguage.Basque)
            Assert.True(oConfig.DoSaveFile())
            ObratorLite.My.MySettings.Default.Save()
            ObratorLite.My.MySettings.Default.Reload()

            Dim oRead As Config = CType(Activator.CreateInstance(GetType(Config), True), Config)
            Assert.Equal(1, oRead.Languages.Count)
            Assert.Equal(Ixtavex.Common.Idioma.eLanguage.CAS, oRead.Languages(0))
            Assert.Equal(Ixtavex.Common.Idioma.eLanguage.CAS, oRead.DefaultLanguage)
        Finally
            oConfig.fSet_Language(oldLangs, oldDefault)
            oConfig.DoSaveFile()
            ObratorLite.My.MySettings.Default.Save()
        End Try
    End Sub
End Class
