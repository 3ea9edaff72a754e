Imports System.Windows.Forms
Imports ObratorLite

''' <summary>Configuration, licence window, update check, basic/advanced mode, language switch, format help and exit,
''' each from its own control.</summary>
Public Class SettingsJobsTests

    ' J11: no ClickOnce deployment and no published version to be had: no update, and the update form just closes.
    <Fact>
    Public Sub UpdateCheckFindsNoUpdateAndTheFormCloses()
        Assert.Equal(ControlActualitzacions.eTipusActualitzacio.SenseActualitzacions, ControlActualitzacions.TipusActualitzacio())
        Using form As New frmVersionUpdate
            form.Show()
            form.btnOk.PerformClick()
            Assert.False(form.Visible)
        End Using
    End Sub

End Class
