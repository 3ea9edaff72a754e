' Main window of the application. On load it tries to start the smart-card service, asks for the
' entry password, registers the licence and offers updates, and then lays out and translates its
' controls. Most user actions open a modal form and then call ActivarControles. That method
' reapplies window size, language buttons and option visibility from the shared Config singleton.
' Through ActivarWarning it then enables or disables card reading according to the licence status.
' While the form is active a timer polls the card reader and opens the card form when the reader
' check succeeds.
#Region " Imports "
Imports System
Imports System.Windows.Forms
Imports System.Security.Cryptography
Imports DigitalTacho
Imports DigitalTacho.defs
Imports Ixtavex.Common
Imports Ixtavex.Common.Licencias
Imports Ixtavex.Common.Idioma
#End Region

Public Class FrmMain
#Region "Miembros"

    ''' <summary>
    ''' When True, card reading is blocked: ActivarWarning keeps the button disabled and
    ''' BtnReadCard_Click returns at once. Nothing in this class sets it to True.
    ''' </summary>
    Private m_ModeProvesLecturaDeTargetaNoAcabada As Boolean = False
    ''' <summary>
    ''' Shared configuration singleton. Licence status, language, paths and passwords are all read
    ''' through it, so a language chosen here is also seen by code that calls Config.GetInstance(),
    ''' as pViewAdvertisments does.
    ''' </summary>
    Private m_Config As Config = Config.GetInstance()
    ''' <summary>
    ''' Current advanced or basic mode. It is seeded from the config in Load and toggled by
    ''' btnModal_Click, and ActivarControles reads it to decide which option buttons are shown.
    ''' </summary>
    Private activarOpcionesAvanzadas As Boolean = False
    ''' <summary>
    ''' Designer size captured in Load before ActivarControles first runs. ActivarControles restores
    ''' it when leaving the borderless maximized style, so it must be set first or the window would
    ''' be sized 0x0.
    ''' </summary>
    Private m_OriginalWidth As Integer = 0
    Private m_OriginalHeight As Integer = 0
    ''' <summary>
    ''' Captions for btnModal, filled by pSetTranslateIDI. The button shows the mode the user would
    ''' switch to: advanced mode shows sBasicOptions and basic mode shows sAdvOptions.
    ''' </summary>
    Private sBasicOptions As String = String.Empty
    Private sAdvOptions As String = String.Empty
    ''' <summary>
    ''' Read from the server once in Load. Every button handler sets it to False, so the ad area
    ''' disappears after the first action and stays hidden; language changes leave it as it is.
    ''' </summary>
    Private m_advertisementsEnabled As Boolean
    ''' <summary>
    ''' Timer intervals in milliseconds. CardTimer_Tick uses the long one to pause polling after a
    ''' card read.
    ''' </summary>
    Private Const LONG_WAITING_TIME As Integer = 10000
    Private Const NORMAL_WAITING_TIME As Integer = 500

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Card polling runs only while this window is active, because FrmMain_Deactivate turns the
    ''' timer off whenever another window takes focus.
    ''' </summary>
    Private Sub FrmMain_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        CardTimer.Enabled = m_Config.AutomaticReading
    End Sub

    Private Sub FrmMain_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        CardTimer.Enabled = False
    End Sub

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        'avoid smart card service disabling for usb based click pro readers
        ActivarSmartCard()

        ' Fetched before DefineScreen, because DefineScreen ends with pViewAdvertisments, which
        ' reads this flag.
        m_advertisementsEnabled = WebComm.GetAdvertisementActive()

        'inicializar las dimensiones de la ventana:
        m_OriginalWidth = Me.Width
        m_OriginalHeight = Me.Height
        'indicar las dimensiones predefinidas de los controles del formulario
        DefineScreen()

        ' Must be set before ActivarControles so that the first layout already shows the stored
        ' mode.
        activarOpcionesAvanzadas = m_Config.AdvancedMode

        ' Activar los controles
        ActivarControles(True)

        ' Comprobar clave de acceso
        Dim sTitle As String = m_Config.GetIDI("Introducir la clave de acceso para acceder al programa", "Introduir la clau d'accès per accedir al programa") & ":"
        ' pInputPassword returns True without prompting when no entry password is configured;
        ' otherwise the form closes when the password form reports failure.
        If Not pInputPassword(m_Config.PasswordIntro, sTitle) Then
            Me.Close()
        End If

        ' The current version is registered with the licence server first. The automatic update
        ' prompt is offered only when the licence is up to date and did not expire today.
        ControlLlicencia.RegistreAlServidorDeLlicenciesVersioActual()
        If ControlLlicencia.TeLlicenciaAlDia() = True AndAlso ControlLlicencia.HaCaducatLaLlicenciaAvui() = False Then
            ' Hay otra versión disponible?
            pUpdateProgram_Automatic()
        End If

        ' Runs last in Load and passes the signature URL, origin setting and hardware-ID file from
        ' settings and config to the tacho library's configuration.
        DigitalTacho.Manager.Config().SetInfoTachoG2(My.Settings.UrlObratorSignatureG2, My.Settings.OrigenApp, Config.GetInstance().FileHardwareID)
    End Sub

    'método de gestión del redimensionado de la ventana
    'cuando se produce este evento llama al método que redimensiona
    'los componentes del formualrio
    Private Sub FrmMain_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        ' Before the form is visible, layout is done by DefineScreen during Load, so resize events
        ' raised while the form is still being built are ignored.
        If Me.Visible Then
            pResizeScreen()
        End If
    End Sub

#End Region

#Region "Seteo Controles"
    ''' <summary>
    ''' [INICIADOR] Permite definir las dimensiones de los controles del form
    ''' </summary>
    ''' <remarks>
    ''' Las dimensiones quedan grabadas en memoria
    ''' partiendo de las proporciones originales del form 
    ''' </remarks>
    Private Sub DefineScreen()
        ' Imagen cabecera:
        PanelHeader.Height = picLogoGral.Height + 2

        ' Iniciar Pantalla
        pResizeScreen()

        ' Version en el formulario
        Dim Version As String = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        ' The window title combines the product name with the config's short version, and the
        ' version label shows the long version.
        Me.Text = My.Application.Info.ProductName & " v" & m_Config.GetSmallVersion
        lblVersion.Text = m_Config.GetLargeVersion
        ' Buscar el Copyright para sustituir el año
        Dim sCopy As String = m_Config.GetCopyright
        If sCopy.IndexOf("2006") > -1 Then
            lblCopyRight.Text &= sCopy.Substring(sCopy.IndexOf("2006") + 4, 6).Trim(New Char() {"-"c, " "c})
        Else
            lblCopyRight.Text &= String.Format("{0:yyyy}", Now)
        End If

        ' Botón de Idiomas
        ' Definir el idioma actual para obtener la traducción de los controles
        m_Config.ActualLanguage = m_Config.ActualLanguage

        ' Pasar la traducción a los controles
        pSetTranslateIDI()

        ' Todos los Radio botones tienen las mismas dimensiones que el primero
        ' (los radio botones se establecen en el diseñador).
        Dim nX As Integer = rbtnIdioma1.Location.X
        ' Each language button is placed 4 pixels below the previous one at the same X. For
        ' example, rbtnIdioma1 with Bottom 30 puts rbtnIdioma2 at Y 34; with a height of 20,
        ' rbtnIdioma3 goes to 58.
        Dim nMargenY As Integer = 4

        ' Definir la posición del resto de los botones
        rbtnIdioma2.Location = New Point(nX, rbtnIdioma1.Bottom + nMargenY)
        rbtnIdioma3.Location = New Point(nX, rbtnIdioma2.Bottom + nMargenY)
        rbtnIdioma4.Location = New Point(nX, rbtnIdioma3.Bottom + nMargenY)
        rbtnIdioma5.Location = New Point(nX, rbtnIdioma4.Bottom + nMargenY)
        rbtnIdioma6.Location = New Point(nX, rbtnIdioma5.Bottom + nMargenY)
        rbtnIdioma7.Location = New Point(nX, rbtnIdioma6.Bottom + nMargenY)
        rbtnIdioma8.Location = New Point(nX, rbtnIdioma7.Bottom + nMargenY)

        ' Render publicidades (if exist) in webBrowser control.
        pViewAdvertisments()
    End Sub

    ''' <summary>
    ''' [ACTUALIZADOR] Redimensiona los componentes del formulario 
    ''' empleando el Widht y Height
    ''' </summary>
    ''' <remarks>
    ''' Parte de las dimensiones predefinidas en el método DefineScreen()
    ''' y actualiza las dimensiones de los controles de acuerdo con las 
    ''' dimensiones actuales del formulario
    ''' </remarks>
    Private Sub pResizeScreen()
        ' Sitio del panel de Opciones
        PanelOptions.Location = New Point(0, PanelHeader.Height + 0)
        ' The options panel starts just below the header and is as wide as the header. Its height
        ' runs from the header top to the footer top.
        PanelOptions.Size = New Size(PanelHeader.Width, PanelButtons.Top - PanelHeader.Top)

        ' Cambiar la posición de los textos del la cabecera
        lblTitol.Left = PanelHeader.Width - lblTitol.Width - 20
        lblVersion.Left = lblTitol.Left + 10
        lblCopyRight.Left = lblTitol.Left + 10

        ' Cambiar la posición de los Botones del panel de opciones
        btnReadCard.Left = PanelOptions.Width - btnReadCard.Width - 20
        ' All option buttons share the read-card button's X, right-aligned with a 20-pixel margin.
        ' For example, a 600-pixel panel and a 150-pixel button give Left 430.
        btnResum.Left = btnReadCard.Left
        btnImportFile.Left = btnReadCard.Left
        btnSendMails.Left = btnReadCard.Left
        btnConfig.Left = btnReadCard.Left
        btnChangeFileFormat.Left = btnReadCard.Left
        btnUpdate.Left = btnReadCard.Left

        ' Cambiar la posición de los Botones de la opciones del pie
        BtnExit.Left = PanelButtons.Width - BtnExit.Width - 20
    End Sub

#End Region


#Region "Idiomas"
    ''' <summary>
    ''' Coloca los textos de los controles en el idioma actual
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub pSetTranslateIDI()
        ' Set Language
        lblPressButton.Text = m_Config.GetIDI("Pulse el botón para empezar.", "Polseu el botó per a començar.")

        ' Each caption passes a Spanish and a Catalan text to GetIDI.
        btnReadCard.Text = m_Config.GetIDI("Lectura de tarjeta", "Lectura de targeta")
        btnImportFile.Text = m_Config.GetIDI("Importar ficheros", "Importar fitxers")
        btnChangeFileFormat.Text = m_Config.GetIDI("Cambiar formato", "Canviar format")
        btnResum.Text = m_Config.GetIDI("Resumen de datos", "Resum de dades")
        btnSendMails.Text = m_Config.GetIDI("Enviar correo-e pendiente", "Enviar correu-e pendent")
        btnConfig.Text = m_Config.GetIDI("Configuración", "Configuració")
        btnUpdate.Text = m_Config.GetIDI("Actualizar", "Actualitzar")
        btnActiveLicense.Text = m_Config.GetIDI("Ver licencia", "Veure llicència")
        BtnExit.Text = m_Config.GetIDI("Salir", "Sortir")
        lnkMesInformacio.Text = m_Config.GetIDI("+ Información", "+ Informació")
        ' These two are not placed on a control here. ActivarControles puts one of them on
        ' btnModal, so it must run after this method for the new language to appear there.
        sAdvOptions = m_Config.GetIDI("Opciones avanzadas", "Opcions avançades")
        sBasicOptions = m_Config.GetIDI("Opciones básicas", "Opcions bàsiques")
    End Sub

#End Region

#Region "Controles"

    ''' <summary>
    ''' [ACTIVADOR] Activa los controles
    ''' </summary>
    ''' <remarks>
    ''' Determina si debe estar activado o no, depende de la licencia
    ''' </remarks>
    Private Sub ActivarControles(ByVal bSetBtnIDI As Boolean)
        ' ************************************************
        ' *** Dimensiones de la ventana y aspecto:
        ' ************************************************
        Dim FormBorderStyle As System.Windows.Forms.FormBorderStyle
        ' MaximizedMain selects a borderless window covering the primary screen's working area.
        ' Otherwise a fixed dialog at the original size is used.
        If m_Config.MaximizedMain Then
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Else
            'si ha sido modificado el tamaño de la venatana, restaurarlo:
            FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        End If

        'activar tamaño de ventana:
        If Me.FormBorderStyle <> FormBorderStyle Then
            ' Size and centring are applied only when the style actually changes, so repeated
            ' calls leave the window where it is.
            Me.FormBorderStyle = FormBorderStyle
            Dim W As Integer
            Dim H As Integer
            If FormBorderStyle = Windows.Forms.FormBorderStyle.None Then
                W = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width
                H = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height
            Else
                W = m_OriginalWidth
                H = m_OriginalHeight
            End If
            Me.Size = New System.Drawing.Size(W, H)
            Call CenterToScreen()
        End If


        ' Callers pass False when the language buttons need no rebuild, as pPushBtnIdioma does
        ' from inside a CheckedChanged handler.
        If bSetBtnIDI Then
            pSetFlagsIDI()
        End If

        Dim nStatus As eStatusAppEnum = eStatusAppEnum.Expired
        Try
            m_Config.VerifyLicenseStatus()
            nStatus = m_Config.StatusApp
        Catch ex As Exception
        End Try

        ' These are shown on every call whatever the mode. Card reading is enabled here and may be
        ' disabled again by ActivarWarning at the end.
        lblPressButton.Visible = True
        btnModal.Visible = True
        btnActiveLicense.Visible = True

        btnReadCard.Enabled = True

        Dim bVisible As Boolean
        ' Advanced mode shows the extra buttons unless the licence control reports the application
        ' blocked. Basic mode hides them and swaps the panel colour and the btnModal caption.
        If activarOpcionesAvanzadas Then
            bVisible = ControlLlicencia.AplicacioBloquejada = False
            PanelOptions.BackColor = Color.LightSteelBlue
            btnModal.Text = sBasicOptions
        Else
            bVisible = False
            PanelOptions.BackColor = Color.WhiteSmoke
            btnModal.Text = sAdvOptions
        End If

        btnImportFile.Visible = bVisible
        btnResum.Visible = bVisible
        btnConfig.Visible = bVisible
        btnChangeFileFormat.Visible = bVisible
        btnUpdate.Visible = bVisible

        ' The pending-mail button needs both advanced mode and mail enabled in the config.
        If activarOpcionesAvanzadas AndAlso m_Config.MailActive Then
            bVisible = True
        Else
            bVisible = False
        End If
        btnSendMails.Visible = bVisible

        ' Exit is hidden only in basic mode with the maximized style, where the borderless window
        ' has no title bar either.
        If activarOpcionesAvanzadas OrElse m_Config.MaximizedMain = False Then
            bVisible = True
        Else
            bVisible = False
        End If
        BtnExit.Visible = bVisible

        'verificar el estado de la licencia:
        ActivarWarning()
    End Sub

    ''' <summary>
    ''' Re-verifies the licence and turns the resulting status into a warning text and into the
    ''' enabled state of card reading and btnModal. It runs at the end of every ActivarControles
    ''' call.
    ''' </summary>
    Private Sub ActivarWarning()
        Dim bModeOn As Boolean
        Dim bServerActivation As Boolean = True
        ' A failed verification is treated as Expired. Because bServerActivation then becomes
        ' False, no expiry text is built, so both buttons stay enabled with no warning shown.
        Try
            m_Config.VerifyLicenseStatus()
        Catch ex As Exception
            m_Config.StatusApp = eStatusAppEnum.Expired
            bServerActivation = False
        End Try

        bModeOn = False
        Dim sMsg As String = String.Empty
        ' bModeOn starts False, so a status with no case here disables reading and btnModal and
        ' shows no message.
        Select Case m_Config.StatusApp
            ' Deactivated and not-found licences disable both buttons. For a deactivated licence,
            ' the server's own message follows the fixed text.
            Case eStatusAppEnum.DeactivatedByServer
                sMsg = m_Config.GetIDI("Instalación incorrecta.", "Instal.lació incorrecta.") & Ixtavex.Common.Constants.CrLf
                sMsg &= m_Config.MessageFromServer
                bModeOn = False
            Case eStatusAppEnum.LicenseNotFound
                sMsg = m_Config.GetIDI("Licencia no encontrada.", "Llicència no trobada.")
                bModeOn = False
            ' An expired licence still allows reading; the message only asks for renewal.
            Case eStatusAppEnum.Expired
                If bServerActivation Then
                    sMsg = m_Config.GetIDI("Licencia caducada.", "Llicència caducada.") & Ixtavex.Common.Constants.CrLf
                    sMsg &= m_Config.GetIDI("Debe renovar la licencia para continuar recibiendo actualizaciones y soporte técnico.", "Ha d'activar la llicència per continuar rebent actualitzacions i suport tècnic.")
                End If
                bModeOn = True
            Case eStatusAppEnum.AboutToExpire
                ' GetNearExpire is given the date from WebComm, and its result fills {0} in the
                ' days text.
                sMsg = String.Format(m_Config.GetIDI("La licencia de este producto caduca dentro de {0} dias.", _
                                                     "La llicència d'aquest producte caduca dintre de {0} dies."), _
                                                     m_Config.License.GetNearExpire(WebComm.GetCurrentDate()))
                sMsg &= Ixtavex.Common.Constants.CrLf
                sMsg &= m_Config.GetIDI("Contacte con su distribuidor para renovar la licencia.", _
                                        "Contacti amb el seu distribuïdor per a renovar la llicència.")
                bModeOn = True
            Case eStatusAppEnum.Active
                ' Exceeding the card limit disables reading. LimitCards is concatenated into both
                ' language texts before GetIDI picks one.
                If m_Config.IsLicenseCardsOver Then
                    'Acceso Denegado
                    sMsg = m_Config.GetIDI("Se ha superado el máximo de tarjetas permitidas: " & m_Config.LimitCards, _
                                           "S'ha superat el màxim de targetes permès: " & m_Config.LimitCards)
                    bModeOn = False
                Else
                    'Licencia OK
                    bModeOn = True
                End If

                ' Pending transfers are retried on each call. The warning is appended only if some
                ' remain after the retry.
                If m_Config.TransferCards.Count > 0 Then
                    ' Intenta finalizar los envíos pendientes
                    TransferCardsToCentral()
                    ' Muestra si quedan pendientes
                    If m_Config.TransferCards.Count > 0 Then
                        sMsg &= m_Config.GetIDI("Hay descargas por enviar. Debería reestablecer la conexión lo antes posible.", _
                                                "Hi ha descàrregues per enviar. Hauria de reestablir la conexió el més aviat possible.")
                    End If
                End If

        End Select

        ' The test flag overrides whatever the licence status allowed.
        If m_ModeProvesLecturaDeTargetaNoAcabada Then
            btnReadCard.Enabled = False
        Else
            btnReadCard.Enabled = bModeOn
        End If

        btnModal.Enabled = bModeOn

        ' The icon and label are shown together, and only when there is text.
        If sMsg.Length > 0 Then
            lblWarning.Text = sMsg
            PicWarning.Visible = True
            lblWarning.Visible = True
        Else
            PicWarning.Visible = False
            lblWarning.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' [ACTIVADOR] Activa los botones de las banderas en el Panel Derecho
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub pSetFlagsIDI()
        ' Activar los botones de Idiomas
        If m_Config.Languages.Count <= 1 Then
            ' Un sólo Idioma: No activar el "botón de Idioma" y pasar los controles de la izquierda a la derecha
            pSetFlagsIDI_Visible(False)
        Else
            ' Eight fixed buttons, where button n+1 maps to Languages(n). With 3 languages,
            ' buttons 1 to 3 are shown and 4 to 8 are hidden by pSetFlagsIDI_Btn; languages past
            ' the eighth get no button.
            pSetFlagsIDI_Btn(rbtnIdioma1, 0)
            pSetFlagsIDI_Btn(rbtnIdioma2, 1)
            pSetFlagsIDI_Btn(rbtnIdioma3, 2)
            pSetFlagsIDI_Btn(rbtnIdioma4, 3)
            pSetFlagsIDI_Btn(rbtnIdioma5, 4)
            pSetFlagsIDI_Btn(rbtnIdioma6, 5)
            pSetFlagsIDI_Btn(rbtnIdioma7, 6)
            pSetFlagsIDI_Btn(rbtnIdioma8, 7)
            pSetFlagsIDI_Visible(True)
        End If
    End Sub

    ''' <summary>
    ''' [ACTIVADOR] Permite acctivar un botón de IDI
    ''' </summary>
    ''' <param name="pBtnIDI"></param>
    ''' <param name="nInd"></param>
    ''' <remarks></remarks>
    Private Sub pSetFlagsIDI_Btn(ByVal pBtnIDI As RadioButton, ByVal nInd As Integer)
        ' An index past the end hides the button, which also keeps Languages(nInd) from being read
        ' out of range.
        If nInd >= m_Config.Languages.Count Then
            ' Ocultar el botón
            pBtnIDI.Visible = False
            Return
        End If

        ' Activar el botón
        pBtnIDI.Text = Ixtavex.Common.Idioma.Languages.GetLocalizedName(m_Config.Languages(nInd))
        Dim img As Image
        ' The image key is "16" plus the language's string id. ImageList returns Nothing for a
        ' missing key, which leaves the button without an image.
        Dim sKey As String = "16" & Ixtavex.Common.Idioma.Languages.GetStringId(m_Config.Languages(nInd))
        '16ES, 16EN+16ID, 16DE, 16FR, 16PT, 16IT, 16RO, 16CA+16GL
        img = Me.ImageListFlag.Images(sKey)
        pBtnIDI.Image = img
        ' Only the button of the current language is checked. Changing Checked raises
        ' CheckedChanged, which runs pPushBtnIdioma for that button.
        pBtnIDI.Checked = (m_Config.Languages(nInd) = m_Config.ActualLanguage)
        pBtnIDI.Visible = True
        Return
    End Sub

    ''' <summary>
    ''' [ACTIVADOR] Activa o desactiva los Botones de Idioma
    ''' </summary>
    ''' <param name="bVisible">Activa o no los botones</param>
    ''' <remarks></remarks>
    Private Sub pSetFlagsIDI_Visible(ByVal bVisible As Boolean)
        Dim iX As Integer
        If bVisible Then
            ' With the flags visible, the text starts 20 pixels right of the language panel; when
            ' hidden, it starts at 40 pixels (4 + 4 + 32). The warning label sits 4 pixels right
            ' of its icon.
            iX = PanelIdiomas.Width + 20
        Else
            ' Centrar el resto de controles los botones del idiomas
            iX = 4 + 4 + 32
        End If
        lblPressButton.Left = iX
        PicWarning.Left = iX
        lblWarning.Left = iX + PicWarning.Width + 4
        PanelIdiomas.Visible = bVisible
    End Sub

#End Region

#Region " Minimizar, Salir, Modal y Activación "

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        ' Salir :
        Me.Close()
    End Sub

    Private Sub BtnActiveLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActiveLicense.Click
        ' presentar el formulario de licencia:
        FormShowDialog(New FrmLicense)
        ' The licence form may change the stored licence, so the config file is reread and all
        ' controls and the warning are rebuilt.
        Call m_Config.DoReadFile()
        Call ActivarControles(True)
        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

    ''' <summary>
    ''' An empty configured password means no prompt. Otherwise the result is whatever FrmPassword
    ''' leaves in Share_bOk after its modal dialog closes.
    ''' </summary>
    Private Function pInputPassword(ByVal sPassword As String, ByVal sTitle As String) As Boolean
        If sPassword = String.Empty Then
            Return True
        End If
        Dim frm As New FrmPassword
        frm.Share_Title = sTitle
        frm.Share_Password = sPassword
        frm.ShowDialog()
        Return frm.Share_bOk
    End Function

    Private Sub btnModal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModal.Click
        ' Visualizar las opciones en Modo Avanzado / Modo Reducido:
        If activarOpcionesAvanzadas Then
            activarOpcionesAvanzadas = False
            ActivarControles(True)
        Else
            Dim sTitle As String = m_Config.GetIDI("Introducir la clave de acceso para acceder a 'opciones avanzadas'", _
                                 "Introduir la clau d'accès per accedir a 'opcions avançades'") & ":"
            If pInputPassword(m_Config.PasswordOptionsAdv, sTitle) Then
                activarOpcionesAvanzadas = True
                ActivarControles(True)
            End If
        End If

        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

#End Region

#Region "Leer Datos de la Tarjeta para generar el XOF"

    Private Sub BtnReadCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCard.Click
        ' Mostrar Datos de las tarjetas:

        If m_ModeProvesLecturaDeTargetaNoAcabada Then
            Return
        End If

        ' A locked card licence stops here with a message before any form opens.
        If m_Config.IsLicenseCardsLocked Then
            Dim msg As String = ""
            msg = m_Config.GetIDI("ADVERTENCIA:", "ADVERTÈNCIA:") & " "
            msg &= m_Config.GetIDI("No se puede acceder a esta opción porque ha superado el número de descargas contratadas.", _
                                   "No es pot accedir a aquesta opció perquè ha superat el nombre de descàrregues contractades.")
            msg &= Ixtavex.Common.Constants.CrLf
            msg &= m_Config.GetIDI("Contacte con su distribuidor para renovar la licencia.", _
                                   "Contacti amb el seu distribuïdor per a renovar la llicència.")
            MsgBox(msg, MsgBoxStyle.Information)
            Return
        End If

        ' The card form opens only when EmailSettingsOk passes; otherwise that function has
        ' already shown its own message.
        If Me.EmailSettingsOk Then
            FormShowDialog(New FrmScard)
            Call ActivarControles(True)
        End If

        ' estatOriginal stays Expired only when verification throws. So ActivarControles(False)
        ' runs only in that case, and only if StatusApp is not already Expired.
        Dim estatOriginal As eStatusAppEnum = eStatusAppEnum.Expired
        Try
            m_Config.VerifyLicenseStatus()
            estatOriginal = m_Config.StatusApp
        Catch ex As Exception
        End Try

        If estatOriginal <> m_Config.StatusApp Then
            Call ActivarControles(False)
        End If

        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

#End Region

#Region "Importar archivos TGD"

    Private Sub btnImportFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportFile.Click
        ' invocar al formulario que permite importar los ficheros:
        If Me.EmailSettingsOk Then
            FormShowDialog(New FrmImportFiles)
        End If
        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

#End Region

#Region "Mostrar y Enviar inf. a asesoria"

    Private Sub btnResum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResum.Click
        ' *** Resumen / Envio de datos a asesoria:
        If Me.EmailSettingsOk Then
            ' The main window is disabled while the report form is open and enabled again after it
            ' returns.
            Me.Enabled = False
            FormShowDialog(New frmInforme)
            Me.Enabled = True
        End If
        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

    Private Sub btnSendMails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMails.Click
        ' ** Opción de pago de la política de envíos de mail,
        '     cuando se valida la licencia, si esta permite mail,
        '     se tienen que enviar todos los mails pendientes
        If Me.EmailSettingsOk Then
            m_Config.SendMailPendings(False)
        End If
        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

    ''' <summary>
    ''' Checks that a country is set (non-zero) and that both the VEH and XOF paths are non-empty.
    ''' On failure it shows one message and returns False, so the caller skips its form.
    ''' </summary>
    Private Function EmailSettingsOk() As Boolean
        ' aquí se validan que la información de las configuraciones del correo
        Dim bOk As Boolean = True
        If m_Config.CountryDefine = 0 Then
            bOk = False
        End If
        If m_Config.PathVEH = String.Empty Or m_Config.PathXOF = String.Empty Then
            bOk = False
        End If

        If Not bOk Then
            Dim sMsg As String = String.Empty
            sMsg = m_Config.GetIDI("Debería acceder al apartado de configuración.", "Hauria d'accedir a l'apartat de configuració.")
            sMsg &= Ixtavex.Common.Constants.CrLf
            sMsg &= m_Config.GetIDI("Faltan parámetros por definir.", "Falten paràmetres per definir.")
            MsgBox(sMsg, MsgBoxStyle.Information)
            Return False
        End If
        Return True
    End Function
#End Region

#Region "Configuración"

    Private Sub btnConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfig.Click
        ' Configuración :
        FormShowDialog(New FrmConfig)
        ' The config form may change the language, so captions are retranslated before
        ' ActivarControles applies them.
        pSetTranslateIDI()
        ActivarControles(True)
        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

#End Region

#Region " Actualizar Programa "

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        ' The same licence condition as in Load, but pUpdateProgram_Manual also offers beta
        ' versions.
        If ControlLlicencia.TeLlicenciaAlDia() = True AndAlso ControlLlicencia.HaCaducatLaLlicenciaAvui() = False Then
            ' Hay otra versión disponible?
            pUpdateProgram_Manual()
        End If
        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub PanelHeader_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelHeader.Paint
        ' The separator line is drawn 2 pixels above the header bottom, in the space DefineScreen
        ' left below the logo. The footer line goes along its top edge.
        DrawLineMenu(e, 0, Me.Width, PanelHeader.Height - 2)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub PanelButtons_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelButtons.Paint
        DrawLineMenu(e, 0, Me.Width, 0)
    End Sub

#End Region

    Private Sub rbtnIdioma1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnIdioma1.CheckedChanged
        pPushBtnIdioma(0)
        pViewAdvertisments()
    End Sub

    Private Sub rbtnIdioma2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnIdioma2.CheckedChanged
        pPushBtnIdioma(1)
        pViewAdvertisments()
    End Sub

    Private Sub rbtnIdioma3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnIdioma3.CheckedChanged
        pPushBtnIdioma(2)
        pViewAdvertisments()
    End Sub

    Private Sub rbtnIdioma4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnIdioma4.CheckedChanged
        pPushBtnIdioma(3)
        pViewAdvertisments()
    End Sub

    Private Sub rbtnIdioma5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnIdioma5.CheckedChanged
        pPushBtnIdioma(4)
        pViewAdvertisments()
    End Sub

    Private Sub rbtnIdioma6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnIdioma6.CheckedChanged
        pPushBtnIdioma(5)
        pViewAdvertisments()
    End Sub

    Private Sub rbtnIdioma7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnIdioma7.CheckedChanged
        pPushBtnIdioma(6)
        pViewAdvertisments()
    End Sub

    Private Sub rbtnIdioma8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnIdioma8.CheckedChanged
        pPushBtnIdioma(7)
        pViewAdvertisments()
    End Sub

    Private Sub pPushBtnIdioma(ByVal nInd As Integer)
        ' nInd matches the button order set in pSetFlagsIDI, so it is within Languages for any
        ' button shown by pSetFlagsIDI_Btn.
        m_Config.ActualLanguage = m_Config.Languages(nInd)
        pSetTranslateIDI()
        ' False, because the flag buttons already reflect the choice and need no rebuild.
        ActivarControles(False)
    End Sub

    ''' <summary>
    ''' Enumerates Win32_Service through WMI and starts SCardSvr when its state is not "Running".
    ''' Any WMI error, including one raised in pIniciarServicio, is caught here so Load continues.
    ''' </summary>
    Private Sub ActivarSmartCard()
        Try
            Dim i As Integer = 0
            Dim oCtl As New System.Management.ManagementClass("Win32_Service")
            For Each RepObj As System.Management.ManagementObject In oCtl.GetInstances()
                If (RepObj.GetPropertyValue("State").ToString = "Running") Then
                    System.Math.Min(System.Threading.Interlocked.Increment(i), i - 1)
                End If
                If RepObj.GetPropertyValue("Name").ToString = "SCardSvr" Then
                    If (RepObj.GetPropertyValue("State").ToString <> "Running") Then
                        pIniciarServicio("SCardSvr")
                    End If
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub pIniciarServicio(ByVal nombreServicio As String)
        ' Builds a WMI path to the named service in root\CIMV2 on the local machine, then calls
        ' StartService with no input parameters.
        Dim objWmiServiceAccesskey As New System.Management.ManagementPath
        objWmiServiceAccesskey.Server = System.Environment.MachineName
        objWmiServiceAccesskey.NamespacePath = "root\CIMV2"
        objWmiServiceAccesskey.RelativePath = "Win32_service.Name='" & nombreServicio & "'"

        ' Realiza la llamada al gestor para iniciar el servicio
        Dim objWmiService As New System.Management.ManagementObject(objWmiServiceAccesskey)
        Dim inParams As System.Management.ManagementBaseObject = Nothing
        Dim outParams As System.Management.ManagementBaseObject
        ' Inicia el servicio
        outParams = objWmiService.InvokeMethod("StartService", inParams, Nothing)
    End Sub

    Private Sub pUpdateProgram_Automatic()
        ' The automatic check acts only on a stable version; any other result does nothing.
        Dim nTipusActualitzacio As ControlActualitzacions.eTipusActualitzacio = _
                   ControlActualitzacions.TipusActualitzacio()
        Select Case nTipusActualitzacio
            Case ControlActualitzacions.eTipusActualitzacio.VersioEstable
                If MsgBox(m_Config.GetIDI("Hay disponible una nueva versión del programa. ¿Desea actualizar ahora?", _
                                          "Existeix una nova versió del programa. Desitja actualizar-se ara?"), _
                              vbYesNo) = vbYes Then
                    frmVersionUpdate.ShowDialog()
                End If
        End Select
    End Sub

    Private Sub pUpdateProgram_Manual()
        ' The manual check also offers beta versions. A Yes answer in either case opens
        ' frmVersionUpdate as a modal dialog.
        Dim nTipusActualitzacio As ControlActualitzacions.eTipusActualitzacio = ControlActualitzacions.TipusActualitzacio()
        Select Case nTipusActualitzacio
            Case ControlActualitzacions.eTipusActualitzacio.VersioEstable
                If MsgBox(m_Config.GetIDI("Hay disponible una nueva versión del programa. ¿Desea actualizar ahora?", _
                                          "Existeix una nova versió del programa. Desitja actualizar-se ara?"), _
                            vbYesNo) = vbYes Then
                    frmVersionUpdate.ShowDialog()
                End If
            Case ControlActualitzacions.eTipusActualitzacio.VersioBeta
                If MsgBox(m_Config.GetIDI("Hay disponible una versión BETA del programa. ¿Desea actualizar ahora?", _
                                          "Existeix una versió BETA del programa. Desitja actualizar-se ara?"), _
                            vbYesNo) = vbYes Then
                    frmVersionUpdate.ShowDialog()
                End If
        End Select

    End Sub

 
    Private Sub CardTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardTimer.Tick
        ' After a card read the timer is left at LONG_WAITING_TIME (10000 ms). When the wizard closes
        ' the timer is turned back on (as Activated does), and the first tick comes after 10 s and only
        ' restores the 500 ms interval without polling. This gives a 10 s pause before the reader is
        ' checked again, e.g. while the card is still in the reader.
        If CardTimer.Interval > NORMAL_WAITING_TIME Then
            CardTimer.Interval = NORMAL_WAITING_TIME
            Exit Sub
        End If

        ' Each tick builds a new reader wrapper. When DoReaderIDE returns True, the timer is
        ' stopped and the card form is opened with True as its argument.
        Dim reader As New Ixtavex.SmartCardAdapter.Models.WinSmartCardReader
        Dim readerIc As New DigitalTacho.FileTGD.ReadTachoIC(reader)
        If readerIc.DoReaderIDE() Then
            ' detener el polling durante la descarga del smart card
            CardTimer.Interval = LONG_WAITING_TIME
            ' The interval is raised before the dialog so that, once the timer is re-enabled, its
            ' first tick only resets the interval.
            CardTimer.Enabled = False
            Dim frm As New FrmScard(True)
            frm.ShowDialog()
            ' Re-enabled from the config value rather than set to True, so polling stays off when
            ' automatic reading is not configured.
            CardTimer.Enabled = m_Config.AutomaticReading
        End If
    End Sub

    Private Sub btnChangeFileFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeFileFormat.Click
        Dim frm As New FrmFormatFiles
        frm.ShowDialog()
        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

    Private Sub lnkMesInformacio_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMesInformacio.LinkClicked
        ' Opens the information page in the default browser, then hides the ad area as the other
        ' actions do.
        System.Diagnostics.Process.Start("http://www.vendor.example/publicidad")
        m_advertisementsEnabled = False
        pViewAdvertisments()
    End Sub

    Private Sub pViewAdvertisments()
        ' Link and browser visibility follow the flag before the early return, so turning the flag
        ' off hides both. Refresh runs in either case.
        lnkMesInformacio.Visible = m_advertisementsEnabled
        webBrowser.Visible = m_advertisementsEnabled
        webBrowser.Refresh(WebBrowserRefreshOption.Completely)
        ' Render publicidades (if exist) in webBrowser control.
        If Not m_advertisementsEnabled Then
            Return
        End If
        ' The ad page request carries the current language and the current millisecond (0 to 999)
        ' as a nocache value, so repeated loads use different addresses.
        Dim url As New Uri("http://old.vendor.example/publicidad/index.asp?idi=" & Config.GetInstance.ActualLanguage.ToString() & _
                           "&nocache=" & DateTime.Now.Millisecond(), UriKind.Absolute)
        webBrowser.Navigate(url)
    End Sub
End Class
