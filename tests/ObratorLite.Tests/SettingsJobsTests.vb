Imports System.Windows.Forms
Imports Ixtavex.Common.Idioma
Imports ObratorLite

''' <summary>Configuration, licence window, update check, basic/advanced mode, language switch, format help and exit,
''' each from its own control, with the central service stand-in (which refuses every licence) on 127.0.0.1.</summary>
Public Class SettingsJobsTests

    Private Shared ReadOnly Settings As ObratorLite.My.MySettings = ObratorLite.My.MySettings.Default

    ''' <summary>Runs start, which opens a modal form of type T, and acts on that form once it shows; the form is closed
    ''' after, and what act threw is thrown here.</summary>
    Private Shared Sub OnDialog(Of T As Form)(ByVal start As Action, ByVal act As Action(Of T))
        Dim shown As Boolean = False, failure As Exception = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault
                                       If shown OrElse f Is Nothing OrElse Not f.Visible Then Return
                                       shown = True
                                       Try
                                           act(f)
                                       Catch ex As Exception
                                           failure = ex
                                       End Try
                                       If f.Visible Then f.Close()
                                   End Sub
            timer.Start()
            start()
        End Using
        If failure IsNot Nothing Then Throw New Exception("In " & GetType(T).Name, failure)
        Assert.True(shown, GetType(T).Name & " was not shown")
    End Sub

    Private Shared Sub CallHandler(ByVal form As Form, ByVal handler As String, ByVal e As EventArgs)
        form.GetType.GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, e})
    End Sub

    ''' <summary>Shows the main window with Castilian and Catalan offered, no start password and the given
    ''' advanced-options password, and puts Config back after.</summary>
    Private Shared Sub WithMain(ByVal passwordAdv As String, ByVal test As Action(Of FrmMain))
        Dim c As Config = Config.GetInstance()
        Dim old As Object() = {c.Languages, c.DefaultLanguage, c.PasswordIntro, c.PasswordOptionsAdv, c.ActualLanguage}
        Dim cultures As Globalization.CultureInfo() = {Threading.Thread.CurrentThread.CurrentCulture, Threading.Thread.CurrentThread.CurrentUICulture}
        Dim both As New LanguageCollection()
        both.Add(eLanguage.CAS)
        both.Add(eLanguage.CAT)
        c.fSet_Language(both, eLanguage.CAS)
        c.fSet_Security(String.Empty, passwordAdv)
        c.ActualLanguage = eLanguage.CAS
        Try
            WithCentralService(NewFolder(), Sub()
                                   Using main As New FrmMain
                                       Assert.Empty(Answering(DialogResult.OK, AddressOf main.Show))
                                       test(main)
                                   End Using
                               End Sub)
        Finally
            c.fSet_Language(CType(old(0), LanguageCollection), CType(old(1), eLanguage))
            c.fSet_Security(CStr(old(2)), CStr(old(3)))
            c.ActualLanguage = CType(old(4), eLanguage)
            Threading.Thread.CurrentThread.CurrentCulture = cultures(0)
            Threading.Thread.CurrentThread.CurrentUICulture = cultures(1)
        End Try
    End Sub

    ' What is typed in the configuration window (paths as typed, capitals kept, languages, passwords, country, options, the mail account
    ' through its own dialog, FTP) is saved encrypted and read back the same by the Config of the next start.
    <Fact>
    Public Sub ConfigurationEditedInTheWindowIsReadBackTheSame()
        Dim c As Config = Config.GetInstance()
        Dim blob As Byte() = Settings.Info
        Dim pro As String = NewFolder()
        Dim created As Reflection.FieldInfo = GetType(Config).GetField("m_CreateDate", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        created.SetValue(c, #3/25/2026 10:30:00 AM#)
        Try
            ' Saved in Catalan, as the program does once the language is set; read at the next start in another culture.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ca-ES")
            Using form As New FrmConfig
                Assert.Empty(Answering(DialogResult.OK, AddressOf form.Show))
                form.txtFolder1.Text = "/tmp/Obrator/%year%/%drivercard%"
                form.txtFolder2.Text = "/tmp/obrator/veh/%vehicle%"
                form.txtFolderTmp.Text = pro
                form.CheckedListBoxIDI.SetItemChecked(0, True)
                form.CheckedListBoxIDI.SetItemChecked(1, True)
                form.cmbDefaultIdioma.SelectedIndex = 1
                form.chkPasswordIntro.Checked = False
                form.chkPasswordOptionsAdv.Checked = True
                form.txtPassword3.Text = "adv5"
                form.txtPassword4.Text = "ADV5 "
                form.cmbCountryDefine.SelectedIndex = 1
                form.cmbCountryCodeCompany.SelectedItem = form.cmbCountryCodeCompany.Items.Cast(Of String).First(Function(s) s.StartsWith("PT-"))
                form.chkAutomaticReading.Checked = False
                form.iAccelerationKHxS.Value = 9
                form.TabControlG.SelectedIndex = 3
                form.chkComActive.Checked = True
                OnDialog(Of FrmConfigMail)(AddressOf form.btnComConfig.PerformClick,
                    Sub(mail)
                        mail.txtHostName.Text = "127.0.0.1"
                        mail.numPortNumber.Value = 2525
                        mail.txtFrom.Text = "office@example.com"
                        mail.btnOk.PerformClick()
                    End Sub)
                form.rdnComInmediate.Checked = True
                form.rdnComTo1.Checked = True
                form.txtComMailTo.Text = "fleet@example.com"
                form.rdnComCC1.Checked = True
                form.chkFTPActive.Checked = True
                form.iFTPServerIP.Text = " 127.0.0.1 "
                form.iFTPUser.Text = "obrator"
                form.iFTPPassword.Text = "secret"
                Assert.Empty(Click(form.btnOk, DialogResult.OK))
                Assert.False(form.Visible)
            End Using
            Settings.Save()
            Settings.Reload()

            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
            Dim read As Config = Nothing
            Assert.Empty(Answering(DialogResult.OK, Sub() read = CType(Activator.CreateInstance(GetType(Config), True), Config)))
            Assert.Equal(#3/25/2026 10:30:00 AM#, created.GetValue(read))
            Assert.Equal("/tmp/Obrator/%year%/%drivercard%", read.PathXOF)
            Assert.Equal("/tmp/obrator/veh/%vehicle%", read.PathVEH)
            Assert.Equal(pro, read.PathProfessional)
            Assert.Equal({eLanguage.CAS, eLanguage.CAT}, {read.Languages(0), read.Languages(1)})
            Assert.Equal(eLanguage.CAT, read.DefaultLanguage)
            Assert.Equal(String.Empty, read.PasswordIntro)
            Assert.Equal("ADV5", read.PasswordOptionsAdv)
            Assert.Equal(DigitalTacho.FileTGD.IFileInfo.eFormats.French, read.CountryDefine)
            Assert.Equal("PT", read.CountryCodeCompany)
            Assert.False(read.AutomaticReading)
            Assert.Equal(9, read.AccelerationKHxS)
            Assert.Equal({"127.0.0.1", "2525", "office@example.com"}, {read.MailHostName, CStr(read.MailPortNumber), read.MailFrom})
            Assert.True(read.MailActive AndAlso read.MailInmediate)
            Assert.Equal("fleet@example.com", read.MailTO)
            Assert.Equal({"127.0.0.1", "obrator", "secret"}, {read.FTPHostName, read.FTPUserName, read.FTPPassword})
            Assert.DoesNotContain("ADV5", Text.Encoding.GetEncoding(28591).GetString(Settings.Info))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            Settings.Info = blob
            c.DoReadFile()
            Settings.Save()
        End Try
    End Sub

    ' The configuration's rules: a confirmation that differs from the password is refused and nothing is saved; Set defaults puts the
    ' template paths; the FTP log goes after the question.
    <Fact>
    Public Sub ConfigurationRefusesADifferentConfirmationSetsDefaultsAndClearsTheLog()
        Dim c As Config = Config.GetInstance()
        Dim oldAdv As String = c.PasswordOptionsAdv
        Dim log As String = Config.GetFTPLogFileName
        Dim oldLog As String = If(IO.File.Exists(log), IO.File.ReadAllText(log), Nothing)
        IO.Directory.CreateDirectory(Config.GetTemporalFolderFTP)
        IO.File.WriteAllLines(log, {"01/03/2026 10:00 C_1.TGD", "01/03/2026 10:01 C_2.TGD"})
        Try
            Using form As New FrmConfig
                Assert.Empty(Answering(DialogResult.OK, AddressOf form.Show))
                form.txtFolder1.Text = "/tmp/obrator/%year%"
                form.txtFolder2.Text = "/tmp/obrator/%vehicle%"
                form.CheckedListBoxIDI.SetItemChecked(0, True)
                form.chkPasswordOptionsAdv.Checked = True
                form.txtPassword3.Text = "abcd"
                form.txtPassword4.Text = "abce"
                Assert.Equal({"ERROR: Las contraseñas introducidas no coinciden."}, Click(form.btnOk, DialogResult.OK))
                Assert.True(form.Visible)
                Assert.Equal(oldAdv, c.PasswordOptionsAdv)
                form.TabControlG.SelectedIndex = 0
                Click(form.btnSetDefaults, DialogResult.Yes)
                Assert.Equal("c:\obrator\lite\conductores\%year%\%drivercard%", form.txtFolder1.Text)
                form.TabControlG.SelectedIndex = 4
                Assert.Equal(2, form.lvLog.Items.Count)
                Click(form.btnClearLog, DialogResult.Yes)
                Assert.False(IO.File.Exists(log))
            End Using
        Finally
            If oldLog IsNot Nothing Then IO.File.WriteAllText(log, oldLog) Else IO.File.Delete(log)
        End Try
    End Sub

    ' The licence window, opened from the main window, shows this computer's id in groups, refuses a number
    ' License does not validate, and the central service, asked for the licence, grants none; the gate stays.
    <Fact>
    Public Sub LicenceWindowRefusesAMalformedNumberAndTheServiceGrantsNone()
        Dim c As Config = Config.GetInstance()
        Dim oldLicense As String = c.FileLicense
        Dim shown As String = Nothing, okAfterTyping As Boolean = True, okAfterService As Boolean = True, typed As String = Nothing
        Dim messages As List(Of String) = Nothing
        WithMain(String.Empty,
            Sub(main)
                messages = Answering(DialogResult.OK,
                    Sub() OnDialog(Of FrmLicense)(AddressOf main.btnActiveLicense.PerformClick,
                        Sub(form)
                            shown = form.lblProductID.Text
                            form.txtLicense1.Text = "ABCDE"
                            form.txtLicense2.Text = "12345"
                            form.txtLicense3.Text = "FGHIJ"
                            form.txtLicense4.Text = "6789"
                            okAfterTyping = form.btnOk.Enabled OrElse form.PicLicense.Visible
                            form.btnCaptureAuto.PerformClick()
                            typed = form.txtLicense4.Text
                            okAfterService = form.btnOk.Enabled
                        End Sub))
                Assert.False(main.btnReadCard.Enabled)
            End Sub)
        Assert.Empty(messages)
        Assert.Equal(Ixtavex.Security.HardwareID.GetVisualHardwareID(c.FileHardwareID), shown)
        Assert.Matches("^\w{5}-\w{5}-\w{5}-\w{5}$", shown)
        Assert.False(okAfterTyping)
        Assert.Equal("6789", typed)
        Assert.False(okAfterService)
        Assert.Equal(oldLicense, c.FileLicense)
    End Sub

    ' No ClickOnce deployment and no published version to be had: no update, and the update form just closes.
    <Fact>
    Public Sub UpdateCheckFindsNoUpdateAndTheFormCloses()
        Assert.Equal(ControlActualitzacions.eTipusActualitzacio.SenseActualitzacions, ControlActualitzacions.TipusActualitzacio())
        Using form As New frmVersionUpdate
            form.Show()
            form.btnOk.PerformClick()
            Assert.False(form.Visible)
        End Using
    End Sub

    ' The advanced options ask for their password; a wrong one is refused and the window stays basic, the right
    ' one, typed as in the configuration (which stores it upper-cased), switches to advanced. (The button itself stays
    ' disabled behind the refused licence: its handler is called.)
    <Fact>
    Public Sub AdvancedModeAsksForThePasswordAndRefusesAWrongOne()
        WithMain("ADV5",
            Sub(main)
                Assert.False(main.btnModal.Enabled)
                Dim refusal As String = Nothing
                OnDialog(Of FrmPassword)(Sub() CallHandler(main, "btnModal_Click", EventArgs.Empty),
                    Sub(p)
                        p.txtPassword.Text = "WRONG"
                        p.btnOk.PerformClick()
                        refusal = p.lblError.Text
                        Assert.True(p.Visible)
                    End Sub)
                Assert.Equal("Clave incorrecta.", refusal)
                Assert.Equal("Opciones avanzadas", main.btnModal.Text)
                OnDialog(Of FrmPassword)(Sub() CallHandler(main, "btnModal_Click", EventArgs.Empty),
                    Sub(p)
                        p.txtPassword.Text = "adv5"
                        p.btnOk.PerformClick()
                    End Sub)
                Assert.Equal("Opciones básicas", main.btnModal.Text)
            End Sub)
    End Sub

    ' The start password: the main window asks for it before anything else, and closes when it is not given.
    <Fact>
    Public Sub MainWindowClosesWithoutTheStartPassword()
        Dim c As Config = Config.GetInstance()
        Dim oldIntro As String = c.PasswordIntro, oldAdv As String = c.PasswordOptionsAdv
        c.fSet_Security("INTRO1", oldAdv)
        Try
            WithCentralService(NewFolder(),
                Sub()
                    Using main As New FrmMain
                        Dim title As String = Nothing
                        OnDialog(Of FrmPassword)(AddressOf main.Show, Sub(p) title = p.lblTitle.Text)
                        Assert.Equal("Introducir la clave de acceso para acceder al programa:", title)
                        Assert.False(main.Visible)
                    End Using
                End Sub)
        Finally
            c.fSet_Security(oldIntro, oldAdv)
        End Try
    End Sub

    ' The Catalan radio button switches GetIDI and the window's texts to Catalan; Exit closes the window.
    <Fact>
    Public Sub CatalanButtonSwitchesTheLanguageAndExitCloses()
        WithMain(String.Empty,
            Sub(main)
                Assert.True(main.rbtnIdioma2.Visible)
                main.rbtnIdioma2.Checked = True
                Assert.Equal(eLanguage.CAT, Config.GetInstance().ActualLanguage)
                Assert.Equal("Accepta", Config.GetInstance().GetIDI("Aceptar", "Accepta"))
                Assert.Equal("Lectura de targeta", main.btnReadCard.Text)
                main.rbtnIdioma1.Checked = True
                Assert.Equal("Lectura de tarjeta", main.btnReadCard.Text)
                main.BtnExit.PerformClick()
                Assert.False(main.Visible)
            End Sub)
    End Sub

    ' The help link of the change-of-format window shows the description of the file names of each convention.
    <Fact>
    Public Sub FormatHelpNamesTheFileFormats()
        Dim html As String = Nothing
        Using form As New FrmFormatFiles
            form.Show()
            OnDialog(Of frmHelp)(Sub() CallHandler(form, "linkHelp_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)),
                                 Sub(help) html = help.HtmlContent)
        End Using
        For Each extension As String In {".TGD", ".C1B", ".DDD", ".V1B"}
            Assert.Contains(extension, html)
        Next
    End Sub

End Class
