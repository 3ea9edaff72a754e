' Lets the user view and edit the application's settings on five tabs (paths, languages, other
' options, email and FTP) and writes them back through the shared Config object. On load,
' DefineScreen sets the captions and fills the FTP log. VisualDades then copies the stored values
' into the controls. Last, the ActiveControls methods enable or disable dependent controls from
' the loaded check boxes. On OK, and before an FTP test, VerifyAndSaveSettings runs the
' pCheckDades functions in a fixed order: each validates one area and copies the accepted values
' into the tSave structure, and pSaveDades hands tSave to the Config setters and saves the file
' only when all of them pass.
Imports Ixtavex.Common
Imports DigitalTacho

Partial Public Class FrmConfig
    ''' <summary>
    ''' Settings object taken from Config.GetInstance when the form is built; every load, validation
    ''' and save in this form reads or writes through it.
    ''' </summary>
    Private m_Config As Config = Config.GetInstance

    ''' <summary>
    ''' Index of the FTP page in TabControlG, matching TabPages(4) in DefineScreen; used to select
    ''' that tab on FTP errors and to decide when the clear-log button is shown.
    ''' </summary>
    Private Const TAB_FTP As Integer = 4

    ''' <summary>
    ''' Order matters: captions and the 1..25 acceleration range are set before VisualDades writes
    ''' values, and the enable/disable passes run last so they reflect the loaded check boxes rather
    ''' than the designer's initial states.
    ''' </summary>
    Private Sub FrmConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DefineScreen()
        VisualDades()
        ActiveControlsMail()
        ActiveControlsFTP()
        ActiveControlsPWD()
    End Sub

    ''' <summary>
    ''' Fills the captions with GetIDI, which is given a Spanish and a Catalan text for each one,
    ''' and also sets the acceleration range and loads the FTP transfer log.
    ''' </summary>
    Private Sub DefineScreen()
        Dim sMsg As String

        Me.Text = m_Config.GetIDI("Configuración", "Configuració")
        lblVersion.Text = "Lite v" & Application.ProductVersion
        lblCopyRight.Text = m_Config.GetCopyright
        btnOk.Text = m_Config.GetIDI("Aceptar", "Accepta")
        btnCancel.Text = m_Config.GetIDI("&Cancelar", "&Cancel.la")
        lblLicense.Text = m_Config.GetIDI("Número de licencia", "Número de llicència") & ":"

        TabControlG.TabPages(0).Text = m_Config.GetIDI("General", "General")
        TabControlG.TabPages(1).Text = m_Config.GetIDI("Idiomas", "Idiomes")
        TabControlG.TabPages(2).Text = m_Config.GetIDI("Otros", "Altres")
        TabControlG.TabPages(3).Text = m_Config.GetIDI("Email", "Email")
        TabControlG.TabPages(4).Text = m_Config.GetIDI("FTP", "FTP")

        GroupBoxFolder.Text = m_Config.GetIDI("Destinación ficheros", "Destinació fitxers")
        ' Template reused for both history folders; {0} receives the drivers or vehicles phrase,
        ' and the colon is appended after translation so neither language text carries it.
        sMsg = m_Config.GetIDI("Seleccionar la carpeta donde desea almacenar los archivos {0}", "Seleccionar la carpeta per enmagatzemar els arxius {0}") & ":"
        lblFolderTmp.Text = m_Config.GetIDI("Carpeta de exportación para el programa Obrator Professional", "Carpeta d'exportació pel programa Obrator Professional") & ":"
        lblFolder1.Text = String.Format(sMsg, m_Config.GetIDI("de conductores", "de conductors"))
        lblFolder2.Text = String.Format(sMsg, m_Config.GetIDI("de vehículos", "de vehicles"))
        ' Same help template for both folders; only the third token differs, %drivercard% for
        ' drivers and %vehicle% for vehicles. Paths holding these tokens are the ones
        ' pCheckDades_Paths accepts without testing that the folder exists.
        sMsg = "(*) " & m_Config.GetIDI("Puede utilizar las palabras {0}, {1}, {2} para crear carpetas dinámicas.", "Pot utilitzar les paraules {0}, {1}, {2} per crear carpetes dinàmiques.")
        lblFolderHelp1.Text = String.Format(sMsg, "%year%", "%month%", "%drivercard%")
        lblFolderHelp2.Text = String.Format(sMsg, "%year%", "%month%", "%vehicle%")
        btnBrowse1.Text = m_Config.GetIDI("Examinar", "Examinar")
        btnBrowse2.Text = btnBrowse1.Text
        btnBrowseTmp.Text = btnBrowse1.Text

        ' The range must be in place before VisualDades assigns a value; the fallback of 7 used
        ' there lies inside it, and the upper bound of 25 fits the Byte that VerifyAndSaveSettings
        ' converts to.
        iAccelerationKHxS.Minimum = 1
        iAccelerationKHxS.Maximum = 25
        lblAcceleration.Text = m_Config.GetIDI("Señalar los cambios de velocidad más grandes de", "Señalar els canvis de velocitat més grans de") & ":"
        lblKMH.Text = m_Config.GetIDI("km/h por segundo", "km/h per segon")

        btnSetDefaults.Text = m_Config.GetIDI("Establecer rutas por defecto", "Establir rutes per defecte")

        lblSelectIDI.Text = m_Config.GetIDI("Seleccionar los idiomas disponibles", "Seleccionar els idiomes disponibles") & ":"
        lblDefaultIdioma.Text = m_Config.GetIDI("Seleccionar el idioma por defecto a utilizar", "Seleccionar l'idioma per defecte a utilitzar") & ":"

        GroupBoxPassword.Text = m_Config.GetIDI("Seguridad", "Seguretat")
        chkPasswordIntro.Text = m_Config.GetIDI("Introducir la clave de acceso para iniciar el programa", "Introduir la clau d'accès per a l'iniciar el programa")
        lblPassword1.Text = m_Config.GetIDI("Contraseña", "Password") & ":"
        lblPassword2.Text = m_Config.GetIDI("Confirmar contraseña", "Confirmar password") & ":"
        chkPasswordOptionsAdv.Text = m_Config.GetIDI("Introducir la clave de acceso para acceder a 'opciones avanzadas'", "Introduir la clau d'accès per accedir a 'opcions avançades'")
        lblPassword3.Text = m_Config.GetIDI("Contraseña", "Password") & ":"
        lblPassword4.Text = m_Config.GetIDI("Confirmar contraseña", "Confirmar password") & ":"
        chkMaximizedMain.Text = m_Config.GetIDI("¿Desea maximizar la pantalla inicial? (Pantalla táctil)", "Desitja maximitzar la pantalla inicial? (Pantalla tàctil)")

        chkIslaInferior2300M2.Text = m_Config.GetIDI("El transporte se realiza habitualmente en islas inferiores a 2300 km2", "El transport es realitza habitualment en illes inferiors a 2300 km2")
        chkOmplirDiesDescansManual.Text = m_Config.GetIDI("Añadir discos con descansos diarios introducidos manualmente por el conductor", "Afegir discs amb descansos diaris introduïts manualment pel conductor")
        chkOmetreSegmentsICCiICdelBlocG2.Text = m_Config.GetIDI("Omitir segmentos ICC i IC de la lectura", "Ometre segments ICC i IC de la lectura")

        chkStartAdvancedMode.Text = m_Config.GetIDI("Iniciar la aplicación en modo avanzado", "Inicial l'aplicació en mode avançat")
        chkAutomaticReading.Text = m_Config.GetIDI("Iniciar automáticamente la lectura de la tarjeta de conductor", "Iniciar automàticament la lectura de la targeta de conductor")
        chkResumAfterTransfer.Text = m_Config.GetIDI("¿Desea realizar un resumen de datos (formato html) después de descargar la tarjeta?", "Desitja realitzar un resum de dades (format html) després de descarregar la targeta?")

        lblCountryDefine.Text = m_Config.GetIDI("Seleccionar formato ficheros", "Seleccionar format fitxers") & ":"
        lblCountryCodeCompany.Text = m_Config.GetIDI("País de la compañía", "País de la companyia") & ":"
        lblDeleteTGD.Text = m_Config.GetIDI("Para eliminar ficheros antiguos, pulse el siguiente botón", "Per eliminar fitxers antics, polsi el següent botó") & ":"

        GroupBoxMail.Text = m_Config.GetIDI("Correo electrónico", "Correu electrònic")
        chkComActive.Text = m_Config.GetIDI("Envío de ficheros por correo electrónico", "Enviament de fitxers per correu electrònic")
        lblComConfig.Text = m_Config.GetIDI("Configuración correo-e (Opciones avanzadas)", "Configuració correu-e (Opcions avançades)") & ":"
        btnComConfig.Text = "..."
        rdnComInmediate.Text = m_Config.GetIDI("Enviar los ficheros inmediatamente", "Enviar els fitxers inmediatament")
        lblComInmediate.Text = m_Config.GetIDI("Los ficheros se enviarán automáticamente después de descargar (o importar) los datos. (Esta opción sólo es aconsejable si se dispone de una conexión ADSL).", "Els fitxers se enviaran automàticament després de descarregar (o importar) les dades. (Aquesta opció només es aconsellable si es disposa d'una conexió ADSL).")
        rdnComPosterior.Text = m_Config.GetIDI("Enviar los ficheros posteriormente", "Enviar els fitxers posterior")
        lblComPosterior.Text = m_Config.GetIDI("El usuario avanzado (administrador) enviará los ficheros a una cuenta-e determinada.", "L'usuari avançat (administrador) enviarà els fitxers a un compte-e determinat.")
        lblComHeaderMailTo.Text = m_Config.GetIDI("Envío a (TO)", "Enviament a (TO)") & ":"
        lblComHeaderMailCC.Text = m_Config.GetIDI("Con copia a (CC)", "Amb còpia a (CC)") & ":"
        sMsg = m_Config.GetIDI("Sin copia", "Sense còpia")
        rdnComCC1.Text = sMsg
        sMsg = m_Config.GetIDI("Dirección fija", "Adreça fixe") & ":"
        rdnComTo1.Text = sMsg
        rdnComCC2.Text = sMsg
        sMsg = m_Config.GetIDI("Dirección-e", "Adreça-e") & ":"
        lblComCompte1.Text = sMsg
        sMsg = m_Config.GetIDI("Variable (La dirección de correo-e se introducirá manualmente en cada envío)", "Variable (L'adreça de correo-e s'haurà d'introduir manualment per a cada enviament)")
        rdnComTo2.Text = sMsg

        btnTestFTP.Text = m_Config.GetIDI("Verificar", "Verificar")
        ' Set from the check box before VisualDades has loaded FTPActive; ActiveControlsFTP, run
        ' at the end of Load, sets it again from the loaded value.
        btnTestFTP.Enabled = chkFTPActive.Checked
        GroupBoxFTPConfig.Text = m_Config.GetIDI("Configuración servidor FTP", "Configuració servidor FTP")
        ColumnLog.Text = m_Config.GetIDI("Registro de transferencias", "Registre de transferències")
        chkFTPActive.Text = m_Config.GetIDI("Envío de los ficheros a un servidor FTP externo", "Enviament dels fitxers a un servidor FTP extern")
        txtFTPServerIP.Text = m_Config.GetIDI("Dirección IP", "Adreça IP") & ":"
        txtFTPUser.Text = m_Config.GetIDI("Usuario", "Usuari") & ":"
        txtFTPPassword.Text = m_Config.GetIDI("Contraseña", "Contrasenya") & ":"
        btnClearLog.Text = m_Config.GetIDI("Borrar registro", "Esborrar registre")
        ' The log list is filled here once per load and otherwise only refreshed after the log
        ' file is cleared.
        CargarLogFTP()
    End Sub

    ''' <summary>
    ''' Rebuilds the list with one row per line returned by FTPServer.GetLogLines; an empty array
    ''' has upper bound -1, so the loop adds nothing and the list stays empty.
    ''' </summary>
    Private Sub CargarLogFTP()
        lvLog.Items.Clear()
        Dim oLogs() As String = FTPServer.GetLogLines
        For i As Integer = 0 To oLogs.GetUpperBound(0)
            lvLog.Items.Add(oLogs(i))
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' List item that keeps a language enum value while displaying its upper-cased string id, a
    ''' hyphen and its localized name. Both the checked language list and the default-language combo
    ''' hold these, and pGetLanguageFromCombo and pCheckDades_IDI cast the items back to read
    ''' Language.
    ''' </summary>
    Private Class ComboItemIDI
        Private m_Language As Idioma.eLanguage
        Friend Sub New(ByVal _Language As Idioma.eLanguage)
            m_Language = _Language
        End Sub
        Public Overrides Function ToString() As String
            Dim sTmp As String = Idioma.Languages.GetStringId(m_Language).ToUpper & "-" & Idioma.Languages.GetLocalizedName(m_Language)
            Return sTmp
        End Function
        Public ReadOnly Property Language() As Idioma.eLanguage
            Get
                Return m_Language
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Castellano and Catala are always added first, followed by the target language of each
    ''' language file on the computer. pCargaComboIDIX drops duplicates, so a file whose target is
    ''' one of the first two adds nothing. With bChecked true, each item starts checked when it is
    ''' among the configured languages.
    ''' </summary>
    Private Sub pCargaComboIDI(ByVal oCombo As CheckedListBox, ByVal bChecked As Boolean)
        oCombo.Items.Clear()
        pCargaComboIDIX(oCombo, Idioma.eLanguage.Castellano, bChecked)
        pCargaComboIDIX(oCombo, Idioma.eLanguage.Catala, bChecked)
        Dim oLanguages As Idioma.FileTranslateCollection = m_Config.LanguageFilesInComputer
        For i As Integer = 0 To oLanguages.Count - 1
            pCargaComboIDIX(oCombo, oLanguages.Item(i).LanguageTarjet, bChecked)
        Next
    End Sub
    ''' <summary>
    ''' ComboBox counterpart used for the default-language list; bChecked is passed on, but the
    ''' ComboBox overload of pCargaComboIDIX never reads it.
    ''' </summary>
    Private Sub pCargaComboIDI(ByVal oCombo As ComboBox, ByVal bChecked As Boolean)
        oCombo.Items.Clear()
        pCargaComboIDIX(oCombo, Idioma.eLanguage.Castellano, bChecked)
        pCargaComboIDIX(oCombo, Idioma.eLanguage.Catala, bChecked)
        Dim oLanguages As Idioma.FileTranslateCollection = m_Config.LanguageFilesInComputer
        For i As Integer = 0 To oLanguages.Count - 1
            pCargaComboIDIX(oCombo, oLanguages.Item(i).LanguageTarjet, bChecked)
        Next
    End Sub
    ''' <summary>
    ''' Linear scan that keeps each language to one entry, returning without adding when an item
    ''' with the same Language is already there. Every item in the list must be a ComboItemIDI, or
    ''' the DirectCast throws InvalidCastException.
    ''' </summary>
    Private Sub pCargaComboIDIX(ByVal oCombo As CheckedListBox, ByVal oLanguage As Idioma.eLanguage, ByVal bChecked As Boolean)
        Dim oItem As ComboItemIDI
        For i As Integer = 0 To oCombo.Items.Count - 1
            oItem = DirectCast(oCombo.Items(i), ComboItemIDI)
            If oItem.Language = oLanguage Then Exit Sub
        Next
        oItem = New ComboItemIDI(oLanguage)
        If bChecked Then
            oCombo.Items.Add(oItem, pIsChecked(oLanguage))
        Else
            oCombo.Items.Add(oItem)
        End If
    End Sub
    ''' <summary>
    ''' Same duplicate rule as the CheckedListBox overload, but items are added without any check
    ''' state.
    ''' </summary>
    Private Sub pCargaComboIDIX(ByVal oCombo As ComboBox, ByVal oLanguage As Idioma.eLanguage, ByVal bChecked As Boolean)
        Dim oItem As ComboItemIDI
        For i As Integer = 0 To oCombo.Items.Count - 1
            oItem = DirectCast(oCombo.Items(i), ComboItemIDI)
            If oItem.Language = oLanguage Then Exit Sub
        Next
        oItem = New ComboItemIDI(oLanguage)
        oCombo.Items.Add(oItem)
    End Sub

    ''' <summary>
    ''' Each entry is stored as the country's Code2, a hyphen and its description;
    ''' pGetCountryCodeCompanyFromCombo recovers the code as the text before the first hyphen.
    ''' </summary>
    Private Sub pCargaComboCountryCodeCompany()
        cmbCountryCodeCompany.Items.Clear()
        For Each oCountry As FileTGD.Country In FileTGD.CountryCollection.All
            pCargaComboCountryCodeCompanyDefineX(oCountry.Code2, oCountry.Description)
        Next
    End Sub
    Private Sub pCargaComboCountryCodeCompanyDefineX(ByVal _Code As String, ByVal sText As String)
        cmbCountryCodeCompany.Items.Add(_Code & "-" & sText)
    End Sub

    ''' <summary>
    ''' Three file formats are offered, each shown as the text from Utilities.GetStrCountryDefine, a
    ''' hyphen and a fixed label. pGetCountryFromCombo turns the part before the first hyphen back
    ''' into the enum with Utilities.GetCodeCountryDefine, and the selection search in VisualDades
    ''' relies on those two helpers round-tripping.
    ''' </summary>
    Private Sub pCargaComboCountryDefine()
        cmbCountryDefine.Items.Clear()
        pCargaComboCountryDefineX(FileTGD.IFileInfo.eFormats.Spanish, "España")
        pCargaComboCountryDefineX(FileTGD.IFileInfo.eFormats.French, "France")
        pCargaComboCountryDefineX(FileTGD.IFileInfo.eFormats.European, "Rest of Europe")
    End Sub
    Private Sub pCargaComboCountryDefineX(ByVal oCountry As FileTGD.IFileInfo.eFormats, ByVal sText As String)
        cmbCountryDefine.Items.Add(Utilities.GetStrCountryDefine(oCountry) & "-" & sText)
    End Sub
    ''' <summary>
    ''' True when the language is in the saved Languages list; used only to set the initial check
    ''' marks.
    ''' </summary>
    Private Function pIsChecked(ByVal oLanguage As Idioma.eLanguage) As Boolean
        For i As Integer = 0 To m_Config.Languages.Count - 1
            If m_Config.Languages(i) = oLanguage Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' nIndex must be a valid index into cmbDefaultIdioma; callers that use SelectedIndex check it
    ''' for -1 first.
    ''' </summary>
    Private Function pGetLanguageFromCombo(ByVal nIndex As Integer) As Idioma.eLanguage
        Dim m_Dades As ComboItemIDI = DirectCast(cmbDefaultIdioma.Items(nIndex), ComboItemIDI)
        Return m_Dades.Language
    End Function
    ''' <summary>
    ''' Example: an item "X-Rest of Europe" splits into "X" and "Rest of Europe", and only "X" is
    ''' converted. A code containing a hyphen would be cut at that hyphen.
    ''' </summary>
    Private Function pGetCountryFromCombo(ByVal nIndex As Integer) As FileTGD.IFileInfo.eFormats
        Dim stCountry As String = cmbCountryDefine.Items.Item(nIndex).ToString
        Dim oTmp() As String = stCountry.Split(New Char() {"-"c})
        Return Utilities.GetCodeCountryDefine(oTmp(0))
    End Function
    ''' <summary>
    ''' Returns the text before the first hyphen, the Code2 added by pCargaComboCountryCodeCompany;
    ''' hyphens inside the description do not matter because only element 0 is used.
    ''' </summary>
    Private Function pGetCountryCodeCompanyFromCombo(ByVal nIndex As Integer) As String
        Dim stCountry As String = cmbCountryCodeCompany.Items.Item(nIndex).ToString
        Dim oTmp() As String = stCountry.Split(New Char() {"-"c})
        Return oTmp(0)
    End Function

    Private Sub TabPage1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage1.Paint
        Utilities.DrawLineMenu(e, 0, TabPage1.Width, lblCopyRight.Bottom + 6)
    End Sub
    Private Sub PanelCom1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelCom1.Paint
        Utilities.DrawLineMenu(e, 0, PanelCom1.Width, 0)
    End Sub
    Private Sub PanelCom2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelCom2.Paint
        Utilities.DrawLineMenu(e, 0, PanelCom2.Width, 0)
    End Sub

    ''' <summary>
    ''' All four FTP controls follow the single FTP check box. Their text stays while they are
    ''' disabled, and pCheckDades_FTP discards it on save when FTP is off.
    ''' </summary>
    Private Sub ActiveControlsFTP()
        Dim bEnabled As Boolean = chkFTPActive.Checked

        Utilities.SetEnabled(iFTPServerIP, bEnabled)
        Utilities.SetEnabled(iFTPUser, bEnabled)
        Utilities.SetEnabled(iFTPPassword, bEnabled)
        Utilities.SetEnabled(btnTestFTP, bEnabled)
    End Sub
    ''' <summary>
    ''' Every mail option follows chkComActive, but the two address boxes need more. The TO box is
    ''' enabled only for a fixed recipient (rdnComTo1), and the CC box only for a fixed copy address
    ''' (rdnComCC2). Example: mail on with rdnComTo2 checked leaves txtComMailTo disabled, because
    ''' the variable option has the address entered at each send.
    ''' </summary>
    Private Sub ActiveControlsMail()
        Dim bEnabled As Boolean = chkComActive.Checked
        Dim bEnabledPanel As Boolean = bEnabled

        Utilities.SetEnabled(btnComConfig, bEnabled)
        Utilities.SetEnabled(rdnComInmediate, bEnabled)
        Utilities.SetEnabled(rdnComPosterior, bEnabled)
        Utilities.SetEnabled(rdnComTo1, bEnabled)
        Utilities.SetEnabled(rdnComTo2, bEnabled)
        Utilities.SetEnabled(rdnComCC1, bEnabled)
        Utilities.SetEnabled(rdnComCC2, bEnabled)

        If bEnabledPanel And rdnComTo1.Checked Then
            bEnabledPanel = True
        Else
            bEnabledPanel = False
        End If
        Utilities.SetEnabled(txtComMailTo, bEnabledPanel)

        If bEnabled And rdnComCC2.Checked Then
            bEnabledPanel = True
        Else
            bEnabledPanel = False
        End If
        Utilities.SetEnabled(txtComMailCC, bEnabledPanel)
    End Sub

    ''' <summary>
    ''' Each mail check box and radio handler re-runs ActiveControlsMail, so the enabled state
    ''' always matches the current combination of choices.
    ''' </summary>
    Private Sub chkComSendedFiles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkComActive.CheckedChanged
        ActiveControlsMail()
    End Sub
    Private Sub rdnComInmediate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdnComInmediate.CheckedChanged
        ActiveControlsMail()
    End Sub
    Private Sub rdnComPosterior_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdnComPosterior.CheckedChanged
        ActiveControlsMail()
    End Sub
    Private Sub rdnComTo1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdnComTo1.CheckedChanged
        ActiveControlsMail()
    End Sub
    Private Sub rdnComTo2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdnComTo2.CheckedChanged
        ActiveControlsMail()
    End Sub
    Private Sub rdnComCC1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdnComCC1.CheckedChanged
        ActiveControlsMail()
    End Sub
    Private Sub rdnComCC2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdnComCC2.CheckedChanged
        ActiveControlsMail()
    End Sub
    Private Sub rdnComCC3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ActiveControlsMail()
    End Sub

    ''' <summary>
    ''' Copies the stored settings into the controls. Runs on load and again after a license
    ''' renewal; on that second run it overwrites any edits not yet saved.
    ''' </summary>
    Private Sub VisualDades()
        Dim sTmp As String
        Dim nIndex As Integer

        txtFolderTmp.Text = m_Config.PathProfessional
        txtFolder1.Text = m_Config.PathXOF
        txtFolder2.Text = m_Config.PathVEH
        chkMaximizedMain.Checked = m_Config.MaximizedMain
        chkIslaInferior2300M2.Checked = m_Config.IslaInferior2300M2
        chkOmplirDiesDescansManual.Checked = m_Config.OmplirDiesDescansManual
        chkOmetreSegmentsICCiICdelBlocG2.Checked = m_Config.OmetreSegmentsICCiICdelBlocG2
        chkStartAdvancedMode.Checked = m_Config.AdvancedMode
        chkAutomaticReading.Checked = m_Config.AutomaticReading
        chkResumAfterTransfer.Checked = m_Config.ResumAfterTransferCard
        ' The combos are filled before they are searched; when no item matches the stored value,
        ' the loops leave index 0 and the first item is selected.
        pCargaComboCountryDefine()
        pCargaComboCountryCodeCompany()
        nIndex = 0
        For i As Integer = 0 To cmbCountryDefine.Items.Count - 1
            If pGetCountryFromCombo(i) = m_Config.CountryDefine Then
                nIndex = i
                Exit For
            End If
        Next
        cmbCountryDefine.SelectedIndex = nIndex

        nIndex = 0
        For i As Integer = 0 To cmbCountryCodeCompany.Items.Count - 1
            If pGetCountryCodeCompanyFromCombo(i) = m_Config.CountryCodeCompany Then
                nIndex = i
                Exit For
            End If
        Next
        cmbCountryCodeCompany.SelectedIndex = nIndex

        ' A stored 0 is shown as 7 km/h per second, which lies inside the 1..25 range set in
        ' DefineScreen.
        If m_Config.AccelerationKHxS = 0 Then
            iAccelerationKHxS.Value = 7
        Else
            iAccelerationKHxS.Value = CInt(m_Config.AccelerationKHxS)
        End If

        ' Both language lists are rebuilt from scratch; the default-language search below falls
        ' back to index 0 when the stored default is not listed.
        pCargaComboIDI(CheckedListBoxIDI, True)
        pCargaComboIDI(cmbDefaultIdioma, False)
        nIndex = 0
        For i As Integer = 0 To cmbDefaultIdioma.Items.Count - 1
            If pGetLanguageFromCombo(i) = m_Config.DefaultLanguage Then
                nIndex = i
                Exit For
            End If
        Next
        cmbDefaultIdioma.SelectedIndex = nIndex

        ' A password option counts as on whenever its stored password is non-empty, matching
        ' pCheckDades_Security, which saves an empty string when the option is off. When
        ' chkPasswordOptionsAdv changes to checked here, its handler also unchecks
        ' chkStartAdvancedMode, so a config holding both shows only the password option.
        chkPasswordIntro.Checked = m_Config.PasswordIntro <> String.Empty
        txtPassword1.Text = m_Config.PasswordIntro
        txtPassword2.Text = m_Config.PasswordIntro
        chkPasswordOptionsAdv.Checked = m_Config.PasswordOptionsAdv <> String.Empty
        txtPassword3.Text = m_Config.PasswordOptionsAdv
        txtPassword4.Text = m_Config.PasswordOptionsAdv

        lblLicenseNr.Text = m_Config.License.LicenseNumberVisual
        sTmp = String.Empty
        ' Any exception while getting the current date or checking the license is swallowed and
        ' leaves sTmp empty. The warning then stays hidden and the license number keeps its
        ' colour. An expired license takes precedence over the download-limit message.
        Try
            If m_Config.License.IsExpiredToday(WebComm.GetCurrentDate) Then
                sTmp = m_Config.GetIDI("Licencia caducada", "Llicència caducada")
            Else
                If m_Config.IsLicenseCardsOver Then
                    sTmp = m_Config.GetIDI("Se ha superado el máximo de descargas permitidas.", "S'ha superat el màxim de descàrregues permès.")
                End If
            End If
        Catch ex As Exception

        End Try
        lblWarningLimitCard.Text = m_Config.GetIDI("ADVERTENCIA:", "ADVERTÈNCIA:") & " " & sTmp
        lblWarningLimitCard.Visible = sTmp.Length > 0
        If sTmp.Length > 0 Then lblLicenseNr.ForeColor = System.Drawing.Color.Firebrick

        chkComActive.Checked = m_Config.MailActive
        ' Exactly one of the two send-mode radios is checked, driven by the single MailInmediate
        ' flag.
        rdnComInmediate.Checked = m_Config.MailInmediate
        rdnComPosterior.Checked = Not m_Config.MailInmediate
        If m_Config.MailTypeTO = eMailAccountType.Fixe Then
            rdnComTo1.Checked = True
        Else
            rdnComTo2.Checked = True
        End If
        txtComMailTo.Text = m_Config.MailTO
        ' Only Nothing and Fixe are mapped. Any other stored value leaves both CC radios as they
        ' were, and if neither is checked, pCheckDades_Mail rejects the save while mail is active.
        Select Case m_Config.MailTypeCC
            Case eMailAccountType.Nothing
                rdnComCC1.Checked = True
            Case eMailAccountType.Fixe
                rdnComCC2.Checked = True
        End Select
        txtComMailCC.Text = m_Config.MailCC

        chkFTPActive.Checked = m_Config.FTPActive
        iFTPServerIP.Text = m_Config.FTPHostName
        iFTPUser.Text = m_Config.FTPUserName
        iFTPPassword.Text = m_Config.FTPPassword
    End Sub

    ''' <summary>
    ''' The checks run in this order and stop at the first failure, so later tSave fields keep
    ''' whatever an earlier attempt left there. pSaveDades is reached only when all five pass. The
    ''' control's 1..25 range keeps the value within a Byte.
    ''' </summary>
    Private Function VerifyAndSaveSettings() As Boolean
        If pCheckDades_Paths() = False Then Return False
        If pCheckDades_IDI() = False Then Return False
        If pCheckDades_Security() = False Then Return False
        If pCheckDades_Mail() = False Then Return False
        If pCheckDades_FTP() = False Then Return False
        tSave.AccelerationKHxS = CType(iAccelerationKHxS.Value, Byte)
        Return pSaveDades()
    End Function
    ''' <summary>
    ''' Pushes tSave into Config one area at a time. PathLastImport is passed back unchanged because
    ''' this form does not edit it. If DoSaveFile fails, the function returns False before the
    ''' language check and the form stays open.
    ''' </summary>
    Private Function pSaveDades() As Boolean
        m_Config.fSet_Paths(tSave.PathXOF, tSave.PathVEH, tSave.PathTemporal, m_Config.PathLastImport)
        m_Config.fSet_Language(tSave.Langs, tSave.DefaultLanguage)
        m_Config.fSet_Security(tSave.PasswordIntro, tSave.PasswordOptionAdv)
        m_Config.fSet_Mail(tSave.MailActive, tSave.MailInmediate, tSave.MailTypeTO, tSave.MailTO, tSave.MailTypeCC, tSave.MailCC)
        m_Config.fSet_FTP(tSave.FTPActive, tSave.FTPHostName, tSave.FTPUsername, tSave.FTPPassword)
        m_Config.fSet_Others(tSave.MaximizedMain, tSave.ResumAfterTransfer, tSave.LogoPathFileName, tSave.CountryDefine, _
                             tSave.StartAdvancedMode, tSave.AutomaticReading, tSave.AccelerationKHxS, tSave.IslaInferior2300M2, tSave.OmplirDiesDescansManual, tSave.OmetreSegmentsICCiICdelBlocG2, tSave.CountryCodeCompany)
        If Not m_Config.DoSaveFile() Then Return False
        'language
        Dim bOk As Boolean = False
        ' After saving, the language in use must still be one of the enabled languages; if it is
        ' not, it switches to the default. Example: running in Catala when m_Config.Languages
        ' holds only Castellano sets ActualLanguage to the default, Castellano.
        For i As Integer = 0 To m_Config.Languages.Count - 1
            If m_Config.Languages(i) = m_Config.ActualLanguage Then
                bOk = True
                Exit For
            End If
        Next
        If Not bOk Then m_Config.ActualLanguage = m_Config.DefaultLanguage
        Return True
    End Function

    ''' <summary>
    ''' Scratch copy of the values being saved. The pCheckDades functions fill it in stages and
    ''' pSaveDades reads it. It persists between attempts, so a field reflects the form only once
    ''' the check that sets it has passed during the current call.
    ''' </summary>
    Private tSave As tSaveType
    Private Structure tSaveType
        Public PathXOF As String
        Public PathVEH As String
        Public MaximizedMain As Boolean
        Public IslaInferior2300M2 As Boolean
        Public OmplirDiesDescansManual As Boolean
        Public OmetreSegmentsICCiICdelBlocG2 As Boolean
        Public StartAdvancedMode As Boolean
        Public AutomaticReading As Boolean
        Public ResumAfterTransfer As Boolean
        ''' <summary>
        ''' Always written as an empty string by pCheckDades_Security.
        ''' </summary>
        Public LogoPathFileName As String
        Public CountryDefine As FileTGD.IFileInfo.eFormats
        Public CountryCodeCompany As String
        Public Langs As LanguageCollection
        Public DefaultLanguage As Idioma.eLanguage
        Public PasswordIntro As String
        Public AccelerationKHxS As Byte
        Public PasswordOptionAdv As String
        Public MailActive As Boolean
        Public MailInmediate As Boolean
        Public MailTypeTO As eMailAccountType
        Public MailTO As String
        Public MailTypeCC As eMailAccountType
        Public MailCC As String
        Public FTPActive As Boolean
        Public FTPHostName As String
        Public FTPUsername As String
        Public FTPPassword As String
        ''' <summary>
        ''' Optional export folder; it may be empty.
        ''' </summary>
        Public PathTemporal As String
    End Structure
    ''' <summary>
    ''' Both history paths are required. A path without '%' must already exist, while one containing
    ''' a placeholder is accepted without that test. Example:
    ''' "c:\obrator\lite\conductores\%year%\%drivercard%" skips the existence check.
    ''' </summary>
    Private Function pCheckDades_Paths() As Boolean
        Dim oTmp As String

        tSave.PathXOF = txtFolder1.Text.Trim
        If tSave.PathXOF.Length = 0 Then
            TabControlG.SelectTab(0)
            pVisualError(m_Config.GetIDI("Debería seleccionar una carpeta existente.", "Hauria de seleccionar una carpeta existent."))
            txtFolder1.Focus()
            Return False
        End If
        If tSave.PathXOF.IndexOf("%"c) = -1 Then
            If Not Ixtavex.Common.IO.Directory.Exists(tSave.PathXOF, False) Then
                TabControlG.SelectTab(0)
                pVisualError(m_Config.GetIDI("No existe esta carpeta.", "No existeix aquesta carpeta."))
                txtFolder1.Focus()
                Return False
            End If
        End If

        tSave.PathVEH = txtFolder2.Text.Trim
        If tSave.PathVEH.Length = 0 Then
            TabControlG.SelectTab(0)
            pVisualError(m_Config.GetIDI("Debería seleccionar una carpeta existente.", "Hauria de seleccionar una carpeta existent."))
            txtFolder2.Focus()
            Return False
        End If
        If tSave.PathVEH.IndexOf("%"c) = -1 Then
            If Not Ixtavex.Common.IO.Directory.Exists(tSave.PathVEH, False) Then
                TabControlG.SelectTab(0)
                pVisualError(m_Config.GetIDI("No existe esta carpeta.", "No existeix aquesta carpeta."))
                txtFolder2.Focus()
                Return False
            End If
        End If

        ' The temporary folder is optional but must exist when given; unlike the history paths, a
        ' '%' here does not skip the test.
        oTmp = txtFolderTmp.Text.Trim
        If oTmp.Length > 0 Then
            If Not Ixtavex.Common.IO.Directory.Exists(oTmp, False) Then
                TabControlG.SelectTab(0)
                pVisualError(m_Config.GetIDI("No existe esta carpeta.", "No existeix aquesta carpeta."))
                txtFolderTmp.Focus()
                Return False
            End If
        End If
        tSave.PathTemporal = oTmp
        ' An empty temporary folder never matches, because both history paths were already required
        ' to be non-empty.
        If tSave.PathTemporal = tSave.PathXOF Or tSave.PathTemporal = tSave.PathVEH Then
            TabControlG.SelectTab(0)
            pVisualError(m_Config.GetIDI("La carpeta temporal no puede ser la misma que histórico.", "La carpeta temporal no pot ser la mateixa que l'històric."))
            txtFolderTmp.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' At least one language must be checked. With exactly one, that language becomes the default
    ''' whatever the combo shows. With more, a combo selection is required (an empty selection fails
    ''' without a message) and it must be one of the checked languages.
    ''' </summary>
    Private Function pCheckDades_IDI() As Boolean
        If CheckedListBoxIDI.CheckedItems.Count = 0 Then
            TabControlG.SelectTab(1)
            pVisualError(m_Config.GetIDI("Debería seleccionar como mínimo un idioma.", "Hauria de seleccionar com a mínim un idioma."))
            CheckedListBoxIDI.Focus()
            Return False
        Else

            tSave.Langs = New LanguageCollection()
            For i As Integer = 0 To CheckedListBoxIDI.CheckedItems.Count - 1
                Dim oItem As ComboItemIDI = DirectCast(CheckedListBoxIDI.CheckedItems(i), ComboItemIDI)
                tSave.Langs.Add(oItem.Language)
            Next
        End If
        If tSave.Langs.Count = 1 Then
            tSave.DefaultLanguage = tSave.Langs(0)
        Else
            If cmbDefaultIdioma.SelectedIndex = -1 Then
                TabControlG.SelectTab(1)
                cmbDefaultIdioma.Focus()
                Return False
            End If
            tSave.DefaultLanguage = pGetLanguageFromCombo(cmbDefaultIdioma.SelectedIndex)
            If Not tSave.Langs.Exist(tSave.DefaultLanguage) Then
                TabControlG.SelectTab(1)
                pVisualError(m_Config.GetIDI("Debería seleccionar un idioma disponible.", "Hauria de seleccionar un idioma disponible."))
                cmbDefaultIdioma.Focus()
                Return False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Both passwords follow the same rules. Each is trimmed and upper-cased, so " abcd" is stored
    ''' as "ABCD". Each needs at least 4 characters. Encrypting with Base64_Encrypt and decrypting
    ''' with Base64_Decrypt must give the same text back. The confirmation box, normalised the same
    ''' way, must match. An unchecked option saves an empty string.
    ''' </summary>
    Private Function pCheckDades_Security() As Boolean
        Dim sTmp As String = m_Config.GetIDI("Debería introducir una contraseña con un mínimo de {0} carácteres.", "Hauria d'introduir una clau d'accès amb un mínim de {0} caràcters.")
        Dim sIncorrect As String = m_Config.GetIDI("Contraseña incorrecta.", "Clau d'accès incorrecta.")
        If chkPasswordIntro.Checked Then
            tSave.PasswordIntro = txtPassword1.Text.Trim.ToUpper
            If tSave.PasswordIntro.Length < 4 Then
                TabControlG.SelectTab(2)
                pVisualError(String.Format(sTmp, 4))
                txtPassword1.Focus()
                Return False
            Else
                Dim sCod As String = Ixtavex.Security.Encryption.Base64_Encrypt("PROVA", tSave.PasswordIntro)
                Dim sDeCod As String = Ixtavex.Security.Encryption.Base64_Decrypt("PROVA", sCod)

                If tSave.PasswordIntro <> sDeCod Then
                    TabControlG.SelectTab(2)
                    pVisualError(sIncorrect)
                    txtPassword1.Focus()
                    Return False
                End If
            End If
            ' The confirmation is compared after the same trim and upper-casing, so a difference
            ' in letter case alone does not fail.
            If tSave.PasswordIntro <> txtPassword2.Text.Trim.ToUpper Then
                TabControlG.SelectTab(2)
                pVisualError(m_Config.GetIDI("Las contraseñas introducidas no coinciden.", "Les claus d'accès introduides no són iguales."))
                txtPassword2.Focus()
                Return False
            End If
        Else
            tSave.PasswordIntro = String.Empty
        End If
        If chkPasswordOptionsAdv.Checked Then
            tSave.PasswordOptionAdv = txtPassword3.Text.Trim.ToUpper
            If tSave.PasswordOptionAdv.Length < 4 Then
                TabControlG.SelectTab(2)
                pVisualError(String.Format(sTmp, 4))
                txtPassword3.Focus()
                Return False
            Else
                Dim sCod As String = Ixtavex.Security.Encryption.Base64_Encrypt("PROVA", tSave.PasswordOptionAdv)
                Dim sDeCod As String = Ixtavex.Security.Encryption.Base64_Decrypt("PROVA", sCod)
                If tSave.PasswordOptionAdv <> sDeCod Then
                    TabControlG.SelectTab(2)
                    pVisualError(sIncorrect)
                    txtPassword3.Focus()
                    Return False
                End If
            End If
            If tSave.PasswordOptionAdv <> txtPassword4.Text.Trim.ToUpper Then
                TabControlG.SelectTab(2)
                pVisualError(m_Config.GetIDI("Las contraseñas introducidas no coinciden.", "Les claus d'accès introduides no són iguales."))
                txtPassword4.Focus()
                Return False
            End If
        Else
            tSave.PasswordOptionAdv = String.Empty
        End If
        ' These option fields and the two country choices also live on tab 2, so a missing country
        ' selection sends the user to that tab, with focus on the combo and no message.
        tSave.MaximizedMain = chkMaximizedMain.Checked
        tSave.IslaInferior2300M2 = chkIslaInferior2300M2.Checked
        tSave.OmplirDiesDescansManual = chkOmplirDiesDescansManual.Checked
        tSave.OmetreSegmentsICCiICdelBlocG2 = chkOmetreSegmentsICCiICdelBlocG2.Checked
        tSave.StartAdvancedMode = chkStartAdvancedMode.Checked
        tSave.AutomaticReading = chkAutomaticReading.Checked
        tSave.ResumAfterTransfer = chkResumAfterTransfer.Checked
        tSave.LogoPathFileName = String.Empty
        If cmbCountryDefine.SelectedIndex = -1 Then
            TabControlG.SelectTab(2)
            cmbCountryDefine.Focus()
            Return False
        Else
            tSave.CountryDefine = pGetCountryFromCombo(cmbCountryDefine.SelectedIndex)
        End If
        If cmbCountryCodeCompany.SelectedIndex = -1 Then
            TabControlG.SelectTab(2)
            cmbCountryCodeCompany.Focus()
            Return False
        Else
            tSave.CountryCodeCompany = pGetCountryCodeCompanyFromCombo(cmbCountryCodeCompany.SelectedIndex)
        End If
        Return True
    End Function
    ''' <summary>
    ''' With FTP off, all server values are cleared rather than kept. With FTP on, host and user are
    ''' trimmed inside the text boxes themselves, so the user sees what is stored, and neither may
    ''' be empty. The password is stored as typed, untrimmed and possibly empty.
    ''' </summary>
    Private Function pCheckDades_FTP() As Boolean
        If Not chkFTPActive.Checked Then
            tSave.FTPActive = False
            tSave.FTPHostName = String.Empty
            tSave.FTPUsername = String.Empty
            tSave.FTPPassword = String.Empty
        Else
            iFTPServerIP.Text = iFTPServerIP.Text.Trim
            If iFTPServerIP.Text = String.Empty Then
                TabControlG.SelectTab(TAB_FTP)
                pVisualError(m_Config.GetIDI("La dirección IP del servidor FTP no puede estar vacío.", "L'adreça IP del servidor FTP no pot estar buida."))
                iFTPServerIP.Focus()
                Return False
            End If
            iFTPUser.Text = iFTPUser.Text.Trim
            If iFTPUser.Text = String.Empty Then
                TabControlG.SelectTab(TAB_FTP)
                pVisualError(m_Config.GetIDI("Es necesario introducir un nombre de usuario ftp.", "És necessari introduïr un nom d'usuari ftp."))
                iFTPUser.Focus()
                Return False
            End If
            tSave.FTPActive = True
            tSave.FTPHostName = iFTPServerIP.Text
            tSave.FTPUsername = iFTPUser.Text
            tSave.FTPPassword = iFTPPassword.Text
        End If
        Return True
    End Function
    ''' <summary>
    ''' Inactive mail is stored as a fixed TO and no CC, with empty addresses. Active mail needs a
    ''' host name already saved in Config through btnComConfig; the controls on this form do not
    ''' supply it. The two Exit Function paths return the Boolean default, False, just like the
    ''' explicit Return False lines.
    ''' </summary>
    Private Function pCheckDades_Mail() As Boolean
        If Not chkComActive.Checked Then
            tSave.MailActive = False
            tSave.MailInmediate = False
            tSave.MailTypeTO = eMailAccountType.Fixe
            tSave.MailTO = String.Empty
            tSave.MailTypeCC = eMailAccountType.Nothing
            tSave.MailCC = String.Empty
        Else
            If m_Config.MailHostName = String.Empty Then
                TabControlG.SelectTab(3)
                pVisualError(m_Config.GetIDI("Debería introducir los valores de configuración del correo-e.", "Hauria d'introduir els valors de configuració del correu-e."))
                btnComConfig.Focus()
                Exit Function
            End If
            tSave.MailActive = True
            If rdnComInmediate.Checked Then
                tSave.MailInmediate = True
            ElseIf rdnComPosterior.Checked Then
                tSave.MailInmediate = False
            Else
                TabControlG.SelectTab(3)
                rdnComInmediate.Focus()
                Exit Function
            End If
            If rdnComTo1.Checked Then
                tSave.MailTypeTO = eMailAccountType.Fixe
            ElseIf rdnComTo2.Checked Then
                tSave.MailTypeTO = eMailAccountType.Variable
            Else
                TabControlG.SelectTab(3)
                rdnComTo1.Focus()
                Return False
            End If
            ' The TO text is kept even for a variable recipient, but only a fixed recipient is
            ' checked with AddressCollection.IsValidate. A failing address focuses the box without
            ' showing a message.
            tSave.MailTO = txtComMailTo.Text.Trim
            If tSave.MailTypeTO = eMailAccountType.Fixe Then
                If Not Ixtavex.Common.Mail.AddressCollection.IsValidate(tSave.MailTO) Then
                    TabControlG.SelectTab(3)
                    txtComMailTo.Focus()
                    Return False
                End If
            End If
            If rdnComCC1.Checked Then
                tSave.MailTypeCC = eMailAccountType.Nothing
            ElseIf rdnComCC2.Checked Then
                tSave.MailTypeCC = eMailAccountType.Fixe
            Else
                TabControlG.SelectTab(3)
                rdnComCC2.Focus()
                Return False
            End If
            tSave.MailCC = txtComMailCC.Text.Trim
            If tSave.MailTypeCC = eMailAccountType.Fixe Then
                If Not Ixtavex.Common.Mail.AddressCollection.IsValidate(tSave.MailCC) Then
                    TabControlG.SelectTab(3)
                    txtComMailCC.Focus()
                    Return False
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Prefixes the text with a translated "ERROR:" label and shows it in a modal information box.
    ''' </summary>
    Private Sub pVisualError(ByVal sMessage As String)
        sMessage = m_Config.GetIDI("ERROR:", "ERROR:") & " " & sMessage
        MsgBox(sMessage, MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' The form closes only when every check passes and the file save succeeds; otherwise it stays
    ''' open on the tab that failed.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If VerifyAndSaveSettings() Then Close()
    End Sub
    Private Sub btnBrowseTmp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseTmp.Click
        txtFolderTmp.Text = pSelectBrowse(lblFolderTmp.Text, txtFolderTmp.Text)
    End Sub
    Private Sub btnBrowse1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse1.Click
        txtFolder1.Text = pSelectBrowse(lblFolder1.Text, txtFolder1.Text)
    End Sub
    Private Sub btnBrowse2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse2.Click
        txtFolder2.Text = pSelectBrowse(lblFolder2.Text, txtFolder2.Text)
    End Sub
    ''' <summary>
    ''' Opens the folder dialog titled with the folder's label and starting at the current folder.
    ''' </summary>
    Private Function pSelectBrowse(ByVal title As String, ByVal originalFolder As String) As String
        FolderBrowserFile.Description = title
        FolderBrowserFile.SelectedPath = originalFolder
        Dim sTmp As String = originalFolder
        If FolderBrowserFile.ShowDialog() = DialogResult.OK Then
            ' Cancelling the dialog returns the original folder unchanged.
            If FolderBrowserFile.SelectedPath IsNot String.Empty Then
                sTmp = FolderBrowserFile.SelectedPath
            End If
        End If
        Return sTmp
    End Function
    ''' <summary>
    ''' The license dialog may change the stored file, so the settings are reread and the controls
    ''' refilled; edits made here and not yet saved are replaced by the file's values.
    ''' </summary>
    Private Sub btnRenewLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRenewLicense.Click
        Utilities.FormShowDialog(New FrmLicense)
        m_Config.DoReadFile()
        VisualDades()
    End Sub
    Private Sub chkPasswordIntro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPasswordIntro.CheckedChanged
        ActiveControlsPWD()
    End Sub
    ''' <summary>
    ''' Starting in advanced mode and protecting the advanced options with a password exclude each
    ''' other: checking either box unchecks the other, and unchecking either leaves the other alone.
    ''' </summary>
    Private Sub chkPasswordOptionsAdv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPasswordOptionsAdv.CheckedChanged
        If chkPasswordOptionsAdv.Checked Then
            chkStartAdvancedMode.Checked = False
        End If
        ActiveControlsPWD()
    End Sub
    ''' <summary>
    ''' Each pair of password boxes follows its own check box; text left in disabled boxes is
    ''' replaced by an empty string on save.
    ''' </summary>
    Private Sub ActiveControlsPWD()
        Dim bEnabled As Boolean
        bEnabled = chkPasswordIntro.Checked
        Utilities.SetEnabled(txtPassword1, bEnabled)
        Utilities.SetEnabled(txtPassword2, bEnabled)
        bEnabled = chkPasswordOptionsAdv.Checked
        Utilities.SetEnabled(txtPassword3, bEnabled)
        Utilities.SetEnabled(txtPassword4, bEnabled)
    End Sub

    ''' <summary>
    ''' Mail server settings are edited in a separate dialog. When it reports Share_Exit, they are
    ''' written to Config and saved to the file at once, whether this form is later closed with OK
    ''' or Cancel. The dialog is disposed explicitly because a form shown with ShowDialog is not
    ''' disposed when it closes.
    ''' </summary>
    Private Sub btnComConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComConfig.Click
        Dim oForm As New FrmConfigMail()
        oForm.Share_HostName = m_Config.MailHostName
        oForm.Share_PortNumber = m_Config.MailPortNumber
        oForm.Share_From = m_Config.MailFrom
        oForm.Share_UserName = m_Config.MailUserName
        oForm.Share_Password = m_Config.MailPassword
        oForm.Share_EnableSSL = m_Config.MailEnableSSL
        oForm.ShowDialog()

        If oForm.Share_Exit Then
            m_Config.fSet_MailCfg(oForm.Share_HostName, oForm.Share_PortNumber, oForm.Share_From, oForm.Share_UserName, oForm.Share_Password, oForm.Share_EnableSSL)
            If Not m_Config.DoSaveFile() Then
                pVisualError(m_Config.GetIDI("No se ha podido guardar la configuración.", "No s'ha pogut desar la configuració."))
            End If
        End If
        oForm.Dispose()
    End Sub

    Private Sub btnDeleteTGD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteTGD.Click
        Utilities.FormShowDialog(New FrmDeleteTGD)
    End Sub

    Private Sub chkFTPActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFTPActive.CheckedChanged
        ActiveControlsFTP()
    End Sub

    ''' <summary>
    ''' The test reads the FTP values back from Config, so the whole form is validated and saved
    ''' first, and any failed check cancels the test. A connection check that returns False shows
    ''' nothing; an exception shows its message.
    ''' </summary>
    Private Sub btnTestFTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestFTP.Click
        If Not VerifyAndSaveSettings() Then Exit Sub
        Dim oFTP As New FTPServer(m_Config.FTPHostName, m_Config.FTPUserName, m_Config.FTPPassword)
        Try
            If oFTP.IsFTPConnectionOk() Then
                MessageBox.Show(m_Config.GetIDI("Connexión con el servidor FTP verificada.", "Connnexió amb el servidor FTP verificada."), "FTP", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(m_Config.GetIDI("No se ha podido establecer una connexión con el servidor FTP.", "No s'ha pogut establir una connnexió amb el servidor FTP.") & vbNewLine & ex.Message, "FTP", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The clear-log button is visible only on the FTP tab and only while the log list holds more
    ''' than one row.
    ''' </summary>
    Private Sub TabControlG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlG.SelectedIndexChanged
        btnClearLog.Visible = ((TabControlG.SelectedIndex = TAB_FTP) AndAlso (lvLog.Items.Count > 1))
    End Sub

    ''' <summary>
    ''' Deletes the log file and reloads the list. Any exception is ignored; if Delete throws, the
    ''' reload is skipped and the list keeps its previous rows.
    ''' </summary>
    Private Sub btnClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLog.Click
        If MessageBox.Show(m_Config.GetIDI("Desea borrar el registro de transferencias FTP?", "Desitja esborrar el fitxer de registre de transferències FTP?"), "FTP", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Try
                System.IO.File.Delete(Config.GetFTPLogFileName)
                CargarLogFTP()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes the default paths into the boxes only; nothing is saved until OK. The two history
    ''' defaults contain placeholders and so skip the existence test, but c:\obrator\temp must exist
    ''' when saving.
    ''' </summary>
    Private Sub btnSetDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetDefaults.Click
        If MessageBox.Show(m_Config.GetIDI("¿Desea restablecer las rutas por defecto de las carpetas de custodia y exportación?", "Desitja restablir les rutes per defecte de les carpetes de custodia i exportació?"), _
                       "Pregunta", _
                       MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            txtFolder1.Text = "c:\obrator\lite\conductores\%year%\%drivercard%"
            txtFolder2.Text = "c:\obrator\lite\vehiculos\%year%\%vehicle%"
            txtFolderTmp.Text = "c:\obrator\temp"
        End If
    End Sub

    Private Sub chkStartAdvancedMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStartAdvancedMode.CheckedChanged
        If chkStartAdvancedMode.Checked = True Then
            chkPasswordOptionsAdv.Checked = False
        End If
    End Sub
End Class
