' My.Settings: the accessor of the settings class in MySettings.Designer.vb (the activity colours the daily detail reads).
Namespace My

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.DigitalReports.My.MySettings
            Get
                Return Global.DigitalReports.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
