' Runs a five-step wizard that reads a tachograph driver card through a smart-card reader, saves
' its data to a destination folder, and then records and forwards the result. The current step in
' m_ActualStep drives the form. GoToNextStep advances it and does the work for each step, and
' pActiveControls redraws panels, header and buttons from it, together with the shared m_Error and
' m_CapturedInfo flags. Reading runs pReaderListComm, then pReadIdentification, then
' pReadDriverCard; each can throw an Exception whose text pReaderGetInfo shows through
' pVisualError, which also sets m_Error so the send and finish steps are skipped. Events from the
' ReadTachoIC object drive the progress bar, and a one-shot timer can run the whole download
' without the Next button when a card is already in the reader.
#Region "Imports"

Imports Ixtavex.SmartCardAdapter
Imports Ixtavex.SmartCardAdapter.Models
Imports DigitalTacho
Imports Ixtavex.Common
#End Region

Public Class FrmScard

#Region "Declarations"

    ''' <summary>
    ''' Step values run from 0 to 4. They index sTitle, they are shown in the header as "step n of
    ''' 4", and btnPrevious steps back by subtracting 1 from the current value.
    ''' </summary>
    Public Enum eStep
        Welcome       ' Pantalla-Bienvenida
        DownWelcome   ' Pantalla-Descarga
        GetInfo       ' Obteniendo-Datos
        SendInformation ' Enviar información
        Finish        ' Pantalla-Finalizar
    End Enum

    ''' <summary>
    ''' Identity of the card being read. pReadIdentification fills it (or fixed sample values under
    ''' fDEBUG), and pSendInformation uses it; FileNameTransfer is set only after DoReadAll
    ''' succeeds.
    ''' </summary>
    Private Structure tInfoDataType

        Public Country2 As String
        Public CardNumber14 As String
        Public HolderName As String
        Public LastDownload As Date
        Public IsDriverCard As Boolean

        Public FileNameTransfer As String
    End Structure

    ''' <summary>
    ''' When True, pReaderGetInfo skips the reader and uses fixed sample data, and pVisualError
    ''' shows errors without setting m_Error.
    ''' </summary>
    Private fDEBUG As Boolean = False


    Private tInfoData As tInfoDataType
    ''' <summary>
    ''' Set once identification succeeds; at the GetInfo step it decides whether the identity group
    ''' box is shown.
    ''' </summary>
    Private m_CapturedInfo As Boolean = False

    Private m_Config As Config = Config.GetInstance
    Private m_ActualStep As eStep = eStep.Welcome
    Public Property ActualStep() As eStep
        Get
            Return m_ActualStep
        End Get
        Set(ByVal value As eStep)
            m_ActualStep = value
        End Set
    End Property
    ''' <summary>
    ''' Left as Nothing unless assigned before Load; pReaderInit then supplies the reader that both
    ''' pReaderListComm and m_TachoIC use.
    ''' </summary>
    Private m_ReaderCard As ISmartCardReader
    Private WithEvents m_TachoIC As DigitalTacho.FileTGD.ReadTachoIC
    ''' <summary>
    ''' True only between the two pSetOperation calls around a read; FrmScard_FormClosing cancels
    ''' every close while it is set.
    ''' </summary>
    Private m_EventExecute As Boolean = False
    ''' <summary>
    ''' Set by pVisualError and cleared at the start of GoToNextStep and by CardTimer_Tick. While
    ''' set it disables Next, shows the error label instead of the instructions, and stops
    ''' GoToNextStep before the send step.
    ''' </summary>
    Private m_Error As Boolean = False
    ''' <summary>
    ''' Expected byte total for the card. EventReaderReceiveBytes ignores incoming bytes while it is
    ''' 0, that is, until pReadDriverCard sets it just before the full read.
    ''' </summary>
    Private m_MaximBytes As Integer = 0
    Private m_SumaBytes As Integer = 0

    Private sTextStep As String = String.Empty
    ''' <summary>
    ''' Sized by the highest step value, so the array has exactly one entry per step, indexes 0 to
    ''' 4.
    ''' </summary>
    Private sTitle(eStep.Finish) As String

    Private m_automatic As Boolean = False
#End Region


#Region "Form"

    ''' <summary>
    ''' Cancelling here keeps the form open while a card is being read, whatever triggered the
    ''' close.
    ''' </summary>
    Private Sub FrmScard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If m_EventExecute Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' pActiveControls must run after pDefineScreen, because it reads sTitle and sTextStep, which
    ''' pDefineScreen fills.
    ''' </summary>
    Private Sub FrmScard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' 1. Inicializar
        Me.pReaderInit()

        ' 2. Dimensionar y definir
        Me.pDefineScreen()

        ' 3. Inicializar variables
        Me.m_EventExecute = False
        Me.m_CapturedInfo = False
        Me.m_Error = False
        ' 4. Activa controles
        Me.pActiveMailE()
        Me.pActiveControls(True)

    End Sub

    ''' <summary>
    ''' Stacks the welcome panel and the header at the origin, with the work panel under the header.
    ''' Every text is passed to GetIDI as a Spanish and a Catalan variant.
    ''' </summary>
    Private Sub pDefineScreen()
        '           Paneles
        Me.PanelWelcome.Location = New Point(0, 0)
        Me.PanelWelcome.Size = New Size(Me.PanelWelcome.Width, Me.PicWizardBig.Height)

        Me.PanelHeader.Location = New Point(0, 0)
        Me.PanelHeader.Size = New Size(Me.PanelWelcome.Width, Me.PanelHeader.Height)

        Me.PanelWork.Location = New Point(0, Me.PanelHeader.Height)
        Me.PanelWork.Size = New Size(Me.PanelHeader.Width, Me.PanelWork.Height - 2)


        '       Controles
        Me.picError.Location = Me.lblInstructions.Location
        ' The error icon takes the place of the instructions label, and the error text sits 10
        ' pixels to its right at the same size, so the two can swap in the same spot.
        Me.lblError.Location = New Point(Me.picError.Left + Me.picError.Width + 10, Me.picError.Top)
        Me.lblError.Size = Me.lblInstructions.Size

        '       Calculo
        Dim _Borders As Integer = Me.Width - Me.ClientSize.Width

        ' The frame thickness is the outer width minus the client width. For example, an outer
        ' width of 516 with a client width of 500 gives 16, so a 500-wide header makes the form
        ' 516 wide.
        Me.Size = New Size(Me.PanelHeader.Width + _Borders, Me.Height)
        Me.CenterToScreen()

        '           Idiomas
        Me.Text = m_Config.GetIDI("Asistente de captura de datos", "Assistent de captura de dades")

        Me.btnPrevious.Text = "< " & m_Config.GetIDI("Anterior", "Anterior")
        Me.btnNext.Text = m_Config.GetIDI("Siguiente", "Següent") & " >"
        Me.btnCancel.Text = m_Config.GetIDI("&Cancelar", "&Cancel.la")

        Me.lblWelcomeTitle.Text = m_Config.GetIDI( _
            "Este es el asistente para transferir datos desde las tarjetas de conductor.", _
            "Aquest és l'assistent per a transferir dades desde les targetes de conductor.")

        Me.lblWelcomeInstructions.Text = m_Config.GetIDI( _
         "Este asistente le ayudará a extraer la información almacenada en las tarjetas inteligentes.", _
         "Aquest assistent l'ajudarà a capturar l'informació enmagatzemada a les targetes inteligents.")

        Me.lblPressNext1.Text = m_Config.GetIDI( _
            "Pulse el botón [Siguiente] para continuar", _
            "Polseu el botó [Següent] per a continuar") & " ..."

        Me.lblCardNumber.Text = m_Config.GetIDI("Nº de tarjeta", "Nr. tarjeta") & ":"
        Me.lblName.Text = m_Config.GetIDI("Nombre", "Nom") & ":"
        Me.lblLastdownload.Text = m_Config.GetIDI("Última descarga", "Última descàrrega") & ":"
        Me.GroupBoxIde.Text = m_Config.GetIDI("Identificación tarjeta", "Identificació targeta") & ":"

        Me.lblProgressB.Text = m_Config.GetIDI("Leyendo datos", "Capturant informació") & " ..."
        Me.rdnMail1.Text = m_Config.GetIDI("No enviar información.", "No enviar informació.")
        Me.rdnMail2.Text = m_Config.GetIDI( _
            "Enviar la información a la siguiente dirección de correo electrónico", _
            "Enviar l'informació a la següent adreça de correu electrònic") & ":"
        Me.lblCorreu.Text = m_Config.GetIDI("Email", "Email") & ":"

        ' Format with two slots, filled in pActiveControls with the current step value and the
        ' Finish value.
        Me.sTextStep = m_Config.GetIDI("Paso {0} de {1}", "Pas {0} de {1}")
        Me.sTitle(eStep.Welcome) = String.Empty
        Me.sTitle(eStep.DownWelcome) = m_Config.GetIDI("Bienvenido al asistente de transferencia", "Benvingut a l'assistent de transferència")
        Me.sTitle(eStep.GetInfo) = m_Config.GetIDI("Transferencia de datos", "Transferència de dades")
        Me.sTitle(eStep.SendInformation) = m_Config.GetIDI("Correo-e", "Correu-e")
        Me.sTitle(eStep.Finish) = m_Config.GetIDI( _
            "Transferencia completada", _
            "Transferència realitzada")

        ' The timer runs only when automatic reading is configured; CardTimer_Tick disables it on
        ' its first tick.
        Me.CardTimer.Enabled = m_Config.AutomaticReading

        Return
    End Sub

    ''' <summary>
    ''' Redraws the screen for m_ActualStep. With bAfter False, only the panels and the header
    ''' change, so the buttons set by pSetOperation during a read are left alone.
    ''' </summary>
    Private Sub pActiveControls(ByVal bAfter As Boolean)

        Me.PanelWelcome.Visible = (Me.m_ActualStep = eStep.Welcome)
        Me.PanelHeader.Visible = (Me.m_ActualStep <> eStep.Welcome)
        Me.PanelWork.Visible = (Me.m_ActualStep <> eStep.Welcome)


        ' Actividad
        Me.PanelWelcome.Visible = (Me.m_ActualStep = eStep.Welcome)
        Me.PanelHeader.Visible = (Me.m_ActualStep <> eStep.Welcome)
        Me.PanelWork.Visible = (Me.m_ActualStep <> eStep.Welcome)

        ' Cabecera
        Me.lblHeaderTitle.Text = Me.sTitle(Me.m_ActualStep)
        ' For example, at GetInfo (value 2) this shows "Paso 2 de 4", because Finish is 4.
        Me.lblHeaderStep.Text = String.Format(Me.sTextStep, CInt(Me.m_ActualStep), CInt(eStep.Finish))


        If bAfter Then

            Dim bPreviousValue, bNextValue, bErrorValue, bInfoValue As Boolean
            Dim IsInstructions As String = String.Empty

            bPreviousValue = False ' enable
            bNextValue = False     ' enable
            bErrorValue = False    ' visible
            bInfoValue = False     ' visible

            Select Case Me.m_ActualStep

                Case eStep.Welcome          'Pantalla-Bienvenida
                    bNextValue = True                                              ' enable

                Case eStep.DownWelcome      'Pantalla-Descarga
                    bPreviousValue = True                                       ' enable
                    ' An error raised by pIsPossibleTransferToCentral just before this step keeps
                    ' Next disabled, so no card can be read until it clears.
                    bNextValue = Not Me.m_Error                                ' enable
                    bErrorValue = Me.m_Error                                    ' visible

                    IsInstructions = m_Config.GetIDI("Antes de continuar, verifique que el lector de tarjetas esté conectado al ordenador.", _
                                                     "Abans de continuar, verifiqui que el lector de targetes estigui conectat a l'ordinador.")
                    IsInstructions &= Constants.CrLf & m_Config.GetIDI( _
                                                      "Introduzca una tarjeta de conductor en el lector y pulse el botón [Siguiente] para continuar.", _
                                                      "Introdueixi una targeta de conductor al lector i polsi el botó [Següent] per a continuar.")

                Case eStep.GetInfo      'Obteniendo-Datos
                    bPreviousValue = Not Me.m_Error                            ' enable
                    bNextValue = Not Me.m_Error                                ' enable
                    bErrorValue = Me.m_Error                                    ' visible
                    ' The identity box is shown only if identification got as far as filling
                    ' tInfoData.
                    bInfoValue = Me.m_CapturedInfo                      ' visible

                Case eStep.SendInformation  'Configuración de emails

                    bNextValue = Me.m_Error
                    bErrorValue = Me.m_Error
                    bInfoValue = False
                    IsInstructions = m_Config.GetIDI("Seleccionar si desea enviar la información transferida vía correo electrónico", _
                                                        "Seleccionar si desitja enviar l'informació transferida via correu electrònic") & ":"

                Case eStep.Finish      'Pantalla-Finalizar
                    bPreviousValue = False ' enable
                    bNextValue = False     ' enable
                    bInfoValue = False     ' visible

                    ' On the last step the cancel button becomes the finish button; it still just
                    ' closes the form.
                    Me.btnCancel.Text = m_Config.GetIDI("Finalizar", "Finalitzar")

                    IsInstructions = m_Config.GetIDI( _
                        "Transferencia de datos realizada con éxito.", _
                        "Transferència de dades realitzada amb èxit.")

                    IsInstructions &= Constants.CrLf & Constants.CrLf

                    IsInstructions &= m_Config.GetIDI("1. Retire la tarjeta", "1. Retiri la targeta") & ControlChars.NewLine & _
                                      m_Config.GetIDI("2. A continuación pulse el botón [Finalizar]", "2. A continuació premi el botó [Finalitzar]")
                    Me.lblInstructions.Font = New System.Drawing.Font(Me.lblInstructions.Font.FontFamily, 10, FontStyle.Bold, GraphicsUnit.Point)
            End Select

            ' An empty text leaves the label unchanged, so steps without their own instructions
            ' keep the previous message.
            If IsInstructions.Length > 0 Then Me.pSetInstructions(IsInstructions)

            Me.GroupBoxIde.Visible = bInfoValue
            ' The mail panel is hidden on every step, whatever the radio buttons hold.
            Me.PanelMail.Visible = False ' Definir caso cuando sea necesario visualizar

            Me.btnPrevious.Enabled = bPreviousValue
            Me.btnNext.Enabled = bNextValue

            Me.lblInstructions.Visible = Not bErrorValue
            Me.lblError.Visible = bErrorValue
            Me.picError.Visible = bErrorValue
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Both branches close the form; the close is refused while a read is running.
        If Me.m_ActualStep = eStep.Welcome Then  'Pantalla-Bienvenida
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' Steps back by one value; for example, from DownWelcome (1) it returns to Welcome (0).
        Me.m_ActualStep -= 1
        Me.pActiveControls(True)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Me.GoToNextStep()


    End Sub

    ''' <summary>
    ''' Advances the wizard and does that step's work. From DownWelcome it runs read, send and
    ''' finish in one call, passing through GetInfo and SendInformation without waiting for input.
    ''' m_Error is cleared first so that only errors from this call count.
    ''' </summary>
    Public Sub GoToNextStep()
        Me.m_Error = False
        Select Case Me.m_ActualStep
            Case eStep.Welcome          'Pantalla-Bienvenida
                ' The limit check may set m_Error, which the DownWelcome screen then shows while
                ' keeping Next disabled.
                Me.pIsPossibleTransferToCentral()
                Me.m_ActualStep = eStep.DownWelcome
                Me.pActiveControls(True)
            Case eStep.DownWelcome      'Pantalla-Descarga
                ' A continuación:
                '   1- Captura de los datos 'Obteniendo-Datos'
                '   2- Si no hay errores, envio de los datos 'Enviar información'
                '       2.1- Envia corresponde
                '       2.2- Genera HTML
                '   3- Continuar: Pantalla-Finalizar

                ' 1. Obteniendo-Datos
                Me.m_ActualStep = eStep.GetInfo
                ' Passing False keeps pActiveControls off the buttons, which pSetOperation
                ' controls during the read.
                Me.pActiveControls(False)
                Me.pReaderGetInfo()
                ' After a failed read the wizard stays on GetInfo with the error shown and only
                ' Cancel enabled, as pSetOperation left it.
                If Not Me.m_Error Then '2
                    ' 2. Enviar información
                    Me.m_ActualStep = eStep.SendInformation
                    Me.pActiveControls(True)
                    Me.pSendInformation()
                    ' 3. Continuar: Pantalla-Finalizar
                    Me.m_ActualStep = eStep.Finish
                    Me.pActiveControls(True)

                End If
            ' On Finish there is no next step, so the screen is only redrawn.
            Case eStep.Finish           'Pantalla-Finalizar
                ' NO GEOTO NEXT
                Me.pActiveControls(True)

        End Select
        ' Keeps m_ActualStep within the enum's range.
        If Me.m_ActualStep > eStep.Finish Then
            Me.m_ActualStep = eStep.Finish
        End If
        Return
    End Sub

    ''' <summary>
    ''' Records the finished download and forwards it. The card goes into the accepted list with the
    ''' configured mail address, and into the transfer list when central transfer is on. The
    ''' configuration is saved next, followed by mail, FTP and the HTML summary as each is enabled.
    ''' It relies on pReadDriverCard having set FileNameTransfer.
    ''' </summary>
    Private Sub pSendInformation()

        ' Grabar el correo electrónico en la lista del dispositivo de captura
        Me.m_Config.AcceptCards.Add(Me.tInfoData.Country2, Me.tInfoData.CardNumber14, Me.m_Config.MailTO, Me.tInfoData.LastDownload)

        'GRABAR TRANSFER
        If Me.m_Config.CommunicateTransferToIxtavex Then
            ' Only the short form of the downloaded file's name is stored in the transfer list;
            ' the pending list is then passed to TransferCardsToCentral.
            Me.m_Config.TransferCards.Add(Me.tInfoData.Country2, Me.tInfoData.CardNumber14, Me.tInfoData.HolderName, Ixtavex.Common.IO.File.GetShortFileName(Me.tInfoData.FileNameTransfer))
            Utilities.TransferCardsToCentral()
        End If

        ' Saving comes after both lists are updated and before any mail or FTP work, so a failure
        ' in those steps cannot lose the new entries.
        Me.m_Config.DoSaveFile()

        ' A mail register needs mail to be enabled and a non-blank address; sending pending mail
        ' right away also needs the immediate-mail setting.
        If Me.m_Config.MailActive AndAlso Me.m_Config.MailTO.Trim.Length > 0 Then
            Utilities.CreateMailRegister(Me.m_Config.MailTO, Me.tInfoData.FileNameTransfer, Me.m_Config.ResumAfterTransferCard)
            If Me.m_Config.MailInmediate Then Me.m_Config.SendMailPendings(True)
        End If

        ' FTP
        If Me.m_Config.FTPActive AndAlso Me.m_Config.FTPHostName <> String.Empty AndAlso Me.m_Config.FTPUserName <> String.Empty Then

            ' FTP needs the FTP setting plus a host and a user name. The file is first copied to
            ' the FTP temporary folder, and then everything pending there is sent.
            Dim ftp As New FTPServer(Me.m_Config.FTPHostName, Me.m_Config.FTPUserName, Me.m_Config.FTPPassword)
            ftp.SaveFTPTemp(Me.tInfoData.FileNameTransfer)
            ftp.SendPendingFiles(Config.GetTemporalFolderFTP)
        End If


        ' The HTML summary uses the same setting that is passed to CreateMailRegister above.
        If Me.m_Config.ResumAfterTransferCard Then Utilities.DoInformeHTML(Me.tInfoData.FileNameTransfer)

        Return

    End Sub

    ''' <summary>
    ''' When central transfer is enabled, first tries to send pending transfers. If the offline
    ''' download limit is still exceeded, it shows a warning through pVisualError, which sets
    ''' m_Error and so blocks the next read.
    ''' </summary>
    Private Sub pIsPossibleTransferToCentral()
        If Not Me.m_Config.CommunicateTransferToIxtavex Then Return

        Utilities.TransferCardsToCentral()
        If Me.m_Config.IsTransferCardsSupera Then
            Dim IsLeyend As String

            IsLeyend = m_Config.GetIDI("ADVERTENCIA:", "ADVERTÈNCIA:") & " "
            IsLeyend &= m_Config.GetIDI("Se ha superado el límite máximo de descargas 'off-line'.", "S'ha superat el límit màxim de descàrregues 'off-line'")
            IsLeyend &= Constants.CrLf

            IsLeyend &= m_Config.GetIDI("No es posible descargar ninguna tarjeta más hasta establecer comunicación.", _
                   "No és possible descarregar cap targeta més fins a establir la comunicació.")
            Me.pVisualError(IsLeyend)
        End If

    End Sub

#End Region

#Region "Reader"

#Region "Init"
    Private Sub pReaderInit()
        ' A reader set before Load (a test's) is kept; the program always gets the PC/SC one.
        If Me.m_ReaderCard Is Nothing Then Me.m_ReaderCard = New WinSmartCardReader
        ' The tachograph reader wraps m_ReaderCard, so both share the same device. Its events are
        ' wired here with AddHandler rather than through Handles clauses.
        Me.m_TachoIC = New DigitalTacho.FileTGD.ReadTachoIC(Me.m_ReaderCard)

        AddHandler Me.m_TachoIC.OnStartCaptureProcess, AddressOf Me.EventReaderStartOperation
        AddHandler Me.m_TachoIC.OnReceiveBytes, AddressOf Me.EventReaderReceiveBytes
        AddHandler Me.m_TachoIC.OnDetectSmartCardG2, AddressOf Me.EventDetectSmartCardG2

        ' Clears the identity left by any earlier read; LastDownload keeps its previous or default
        ' date.
        Me.tInfoData.Country2 = String.Empty
        Me.tInfoData.CardNumber14 = String.Empty
        Me.tInfoData.HolderName = String.Empty
        Me.tInfoData.IsDriverCard = False
        Me.tInfoData.FileNameTransfer = String.Empty
        ' A second handler on the same start event, so each start notification runs both this and
        ' EventReaderStartOperation.
        AddHandler Me.m_TachoIC.OnStartCaptureProcess, AddressOf Me.OnTachoProgress


    End Sub

#Region "Events"

    ''' <summary>
    ''' Pumps the message queue so the form repaints while the read is in progress.
    ''' </summary>
    Private Sub EventReaderStartOperation(ByVal sMessage As String)
        Application.DoEvents()
        Return
    End Sub

    ''' <summary>
    ''' Adds each chunk to a running total and shows it. For example, with Maximum 1000 and chunks
    ''' of 400, 400 and 300, the bar shows 400 and then 800; the 1100 total is not applied, so the
    ''' bar stays at 800.
    ''' </summary>
    Private Sub EventReaderReceiveBytes(ByVal nBytes As Integer)
        If Me.m_MaximBytes > 0 Then

            Me.m_SumaBytes += nBytes
            ' Strictly below Maximum, because a Value above the bar's Maximum throws; a total
            ' equal to Maximum is also skipped.
            If Me.m_SumaBytes < Me.ProgBar.Maximum Then
                Me.ProgBar.Value = Me.m_SumaBytes
                Application.DoEvents()
            End If
        End If
        Return
    End Sub

    ''' <summary>
    ''' For a second-generation card, replaces the bar's Maximum with the G2 byte total, while
    ''' m_MaximBytes keeps its value and still enables counting.
    ''' </summary>
    Private Sub EventDetectSmartCardG2()
        Me.ProgBar.Maximum = Me.m_TachoIC.TotalBytesToRead(FileTGD.Dictionary.eEquipmentType.CardTacho, FileTGD.Dictionary.eGenerationTacho.G2)
        Return
    End Sub

    Private Sub OnTachoProgress(ByVal sMsg As String)

    End Sub

#End Region
#End Region

#Region "Procesos"
    ''' <summary>
    ''' Runs the whole read with the buttons locked. Any Exception from the three read steps becomes
    ''' an on-screen error and sets m_Error, which GoToNextStep checks afterwards.
    ''' </summary>
    Private Sub pReaderGetInfo()
        Dim IsMessage As String

        Me.m_CapturedInfo = False

        ' Poner mensaje:
        IsMessage = m_Config.GetIDI( _
                        "Por favor no retire la tarjeta del lector mientras se lee la información.", _
                        "Siusplau, no retiri la targeta del lector durant la lectura de dades.")
        IsMessage &= Constants.CrLf & m_Config.GetIDI( _
                        "Este proceso puede tardar algunos minutos ...", _
                        "Aquest procès pot tardar alguns minuts ...")

        Me.pSetInstructions(IsMessage)
        ' The sample path returns before pSetOperation, so the buttons and the close guard are
        ' left untouched.
        If fDEBUG Then
            Me.m_CapturedInfo = True
            Me.tInfoData.Country2 = "ES"
            Me.tInfoData.CardNumber14 = "12345678901234"
            Me.tInfoData.HolderName = "PROVA HOLDER NAME"
            Me.tInfoData.LastDownload = Now.Date.AddDays(-10)
            Me.tInfoData.IsDriverCard = True
            Me.tInfoData.FileNameTransfer = "c:\vb2005\C_1000000026092000_F _20061003_1026.TGD"

            Me.pReadDisplayIde()
            Return
        End If

        Me.pSetOperation(True)

        ' Lets the locked buttons and the new message paint before the blocking reader calls
        ' start.
        Application.DoEvents()

        Try
            ' Preparar lector
            Me.pReaderListComm()
            ' Captura los datos Ide
            Me.lblProgressB.Visible = True
            ' Marquee style because identification has no known byte count.
            Me.ProgBar.Style = ProgressBarStyle.Marquee
            Me.ProgBar.Visible = True

            Me.pReadIdentification()
            ' Display Ide            
            Me.pReadDisplayIde()

            ' Switches to a filled bar for the full read, whose byte count pReadDriverCard sets.
            Me.ProgBar.Style = ProgressBarStyle.Blocks
            ' Captura datos de la tarjeta
            Me.pReadDriverCard()

        Catch ex As Exception

            ' The exception text, already localized by the step that threw it, becomes the error
            ' label.
            Me.pVisualError(ex.Message)

        End Try

        ' Every Exception is caught above, so the buttons are unlocked after both success and
        ' failure.
        Me.pSetOperation(False)

    End Sub


    ''' <summary>
    ''' Locks all three buttons at the start of a read. At the end it keeps Previous disabled,
    ''' enables Next only without an error, re-enables Cancel, and hides the progress controls.
    ''' </summary>
    Private Sub pSetOperation(ByVal bStart As Boolean)
        Me.m_EventExecute = bStart
        If bStart Then
            Me.btnPrevious.Enabled = False
            Me.btnNext.Enabled = False
            Me.btnCancel.Enabled = False
        Else
            Me.btnPrevious.Enabled = False
            Me.btnNext.Enabled = Not Me.m_Error
            Me.btnCancel.Enabled = True
            Me.ProgBar.Visible = False
            Me.lblProgressB.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Blocks style when the full byte count is known, Marquee otherwise.
    ''' </summary>
    Private Sub pStartRead(ByVal bReadAll As Boolean)

        If bReadAll Then
            Me.ProgBar.Style = ProgressBarStyle.Blocks
        Else
            Me.ProgBar.Style = ProgressBarStyle.Marquee
        End If

    End Sub

#End Region

#Region "Interface"
    Private Sub pFinishRead()
        Me.ProgBar.Visible = False
    End Sub

    ''' <summary>
    ''' Sets only the label text; its visibility is decided by pActiveControls and pVisualError.
    ''' </summary>
    Private Sub pSetInstructions(ByVal sMessage As String)
        Me.lblInstructions.Text = sMessage
        Return
    End Sub

    ''' <summary>
    ''' Shows the error text in place of the instructions. Setting m_Error is what later disables
    ''' Next and stops GoToNextStep.
    ''' </summary>
    Private Sub pVisualError(ByVal sError As String)
        Me.lblError.Text = sError
        Me.lblError.Visible = True
        Me.lblInstructions.Visible = False
        If Not fDEBUG Then Me.m_Error = True
        Return
    End Sub

    Private Sub pReaderListComm()
        Dim bIsReader As Boolean

        ' Opens the reader just long enough to count the connected readers; if it cannot be
        ' opened, that counts as no reader.
        If Me.m_ReaderCard.Open(CardScopes.System) Then
            bIsReader = (Me.m_ReaderCard.CardReaders.Count > 0)
            Me.m_ReaderCard.Close()
        Else
            bIsReader = False
        End If

        If Not bIsReader Then
            Dim IsError As String

            IsError = m_Config.GetIDI("ERROR:", "ERROR:") & " "
            IsError &= m_Config.GetIDI( _
                        "No hay ningún lector de tarjetas conectado a este ordenador.", _
                        "No hi ha cap lector de targetes conectat a aquest ordinador.")
            IsError &= Constants.CrLf
            IsError &= m_Config.GetIDI( _
                        "Por favor pongase en contacto con el administrador del sistema.", _
                        "Siusplau, s'hauria de posar en contacte amb l'administrador del sistema.")

            IsError &= Constants.CrLf
            '   IdRef
            Try
                ' The doubled ampersand shows as a single "&" in a label that uses mnemonics. If
                ' Hex cannot convert the reader's last error value, the fallback appends that
                ' value as it is.
                IsError &= ControlChars.NewLine & "IdRef: [&&H" & Hex(Me.m_ReaderCard.LastErrorMessage) & "]"
            Catch ex As Exception
                IsError &= ControlChars.NewLine & "IdRef: [&&H" & Me.m_ReaderCard.LastErrorMessage & "]"
            End Try
            Throw New Exception(IsError)
        End If

    End Sub

    ''' <summary>
    ''' Identifies the card, or throws with the reader's code in hex and its message. On success it
    ''' copies country, card number, holder, last download and the driver-card flag into tInfoData,
    ''' then sets m_CapturedInfo.
    ''' </summary>
    Private Sub pReadIdentification()

        If Not Me.m_TachoIC.DoReaderIDE() Then
            Dim IsError As String

            IsError = m_Config.GetIDI("ERROR:", "ERROR:") & " "
            IsError &= m_Config.GetIDI( _
                        "No hay ninguna tarjeta reconocida en el lector.", _
                        "No hi ha cap targeta reconeguda al lector.")

            IsError &= Constants.CrLf
            IsError &= Constants.CrLf
            '   IdRef
            IsError &= "IdRef: [&&H" & Hex(Me.m_TachoIC.LastMessageCode) & "]"
            IsError &= Constants.CrLf
            IsError &= Me.m_TachoIC.LastMessageStr

            Throw New Exception(IsError)
        End If

        ' Acceso [Pais] [NIF]
        Me.tInfoData.Country2 = Me.m_TachoIC.CardIde.CardNumber.IssuingMemberState.Code2
        Me.tInfoData.CardNumber14 = Me.m_TachoIC.CardIde.CardNumber.Number14
        '           Titular
        Me.tInfoData.HolderName = Me.m_TachoIC.CardIde.Name
        '           lastDown
        Me.tInfoData.LastDownload = Me.m_TachoIC.CardIde.LastDownload
        '           ES CONDUCTOR                                   ' True: la tarjeta es de conductor ' False: No es de conductor
        Me.tInfoData.IsDriverCard = (Me.m_TachoIC.CardIde.EquipmentType = FileTGD.Dictionary.eEquipmentType.CardTacho)

        Me.m_CapturedInfo = True
    End Sub

    Private Sub pReadDisplayIde()
        '           Mostrar los datos de la tarjeta Ide:
        Me.txtCardNumber.Text = Me.tInfoData.CardNumber14
        Me.txtName.Text = Me.tInfoData.HolderName
        ' For example, 3 October 2006 at 10:26 shows as "03/10/06 10:26".
        Me.txtLastDownload.Text = String.Format("{0:dd/MM/yy HH:mm}", Me.tInfoData.LastDownload)
        Me.GroupBoxIde.Visible = True
        ' Paints the identity box before the long full read blocks the thread.
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Reads the whole card into the destination folder. It throws if the card is not a driver
    ''' card, if either folder check fails, or if DoReadAll returns False; on success it stores the
    ''' written file name for pSendInformation.
    ''' </summary>
    Private Sub pReadDriverCard()
        Dim dInit As Date
        Dim isLeyend As String


        ' Si La tarjeta no es de conductor: error
        If Not Me.tInfoData.IsDriverCard Then
            isLeyend = m_Config.GetIDI("ERROR:", "ERROR:") & " " & m_Config.GetIDI("La tarjeta introducida en el lector no es una tarjeta de conductor.", "La tarjeta introduida al lector no es una targeta de conductor.")
            Throw New Exception(isLeyend)
        End If

        ' Progreso
        Me.m_MaximBytes = Me.m_TachoIC.TotalBytesToRead(FileTGD.Dictionary.eEquipmentType.CardTacho)
        ' The total restarts at 0 for each card, so a second read does not inherit the previous
        ' count.
        Me.m_SumaBytes = 0

        Me.ProgBar.Minimum = 0
        Me.ProgBar.Maximum = Me.m_MaximBytes

        ' One timestamp is used both to build the destination path and for DoReadAll, so both
        ' refer to the same moment.
        dInit = Now

        ' RUTA DESTINO
        '   Crear carpeta destino 'CardPath' si no existe
        Dim sDestinationPath As String = Me.m_Config.GetDestinationPathXOF(dInit, Me.tInfoData.CardNumber14)
        Dim sProfessional As String = Me.m_Config.PathProfessional

        If Not Ixtavex.Common.IO.Directory.Exists(sDestinationPath, True) Then
            isLeyend = m_Config.GetIDI("ERROR:", "ERROR:") & " " & m_Config.GetIDI("Carpeta de destino incorrecta: '{0}'", "Carpeta de descàrrega incorrecta: '{0}'")
            Throw New Exception(String.Format(isLeyend, sDestinationPath))
        Else
            ' The professional folder is optional; it is checked only when configured, and with
            ' False as the second argument, unlike the destination folder.
            If sProfessional <> String.Empty Then
                If Not Ixtavex.Common.IO.Directory.Exists(sProfessional, False) Then
                    isLeyend = m_Config.GetIDI("ERROR:", "ERROR:") & " "
                    isLeyend &= m_Config.GetIDI("Carpeta de destino incorrecta: '{0}'", "Carpeta de descàrrega incorrecta: '{0}'")
                    Throw New Exception(String.Format(isLeyend, sProfessional))
                End If
            End If
            ' DOREADALL
            '   OmetreSegmentsICCiICdelBlocG2 - especial para G2 ...
            If Not (Me.m_TachoIC.DoReadAll(FileTGD.Dictionary.eEquipmentType.CardTacho, sDestinationPath, sProfessional, True, Me.m_Config.CountryDefine, dInit, Me.m_Config.OmetreSegmentsICCiICdelBlocG2)) Then

                isLeyend = m_Config.GetIDI("ERROR:", "ERROR:") & " "
                isLeyend &= m_Config.GetIDI("Lectura incorrecta.", "Lectura incorrecta.")
                isLeyend &= Constants.CrLf
                isLeyend &= ControlChars.NewLine & "IdRef: [&&H" & Hex(Me.m_TachoIC.LastMessageCode) & "]"
                Throw New Exception(isLeyend)
            End If
        End If

        ' Recorded only after a successful read, since every failure above throws first.
        Me.tInfoData.FileNameTransfer = Me.m_TachoIC.FileName

        '       FINISH
    End Sub

#End Region

#End Region

#Region "Paint"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub FrmScard_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        ' Hands Utilities.DrawLineMenu the paint arguments, 0, the form width and the welcome
        ' panel height.
        Utilities.DrawLineMenu(e, CInt(0), Me.Width, Me.PanelWelcome.Height)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub PanelWork_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelWork.Paint
        ' Same drawing on the work panel, with the panel width and 0 as the last argument.
        Utilities.DrawLineMenu(e, CInt(0), Me.PanelWork.Width, 0)
    End Sub
#End Region

#Region "Correo-e"
    Private Sub rdnMail2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdnMail2.CheckedChanged
        Me.pActiveMailE()
    End Sub

    ''' <summary>
    ''' The address box can be edited only while the send-mail option is selected.
    ''' </summary>
    Private Sub pActiveMailE()
        Me.txtMail.Enabled = Me.rdnMail2.Checked
    End Sub

#End Region

    ''' <summary>
    ''' Parameterless constructor: builds the designer controls and sets m_automatic to False.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        Me.InitializeComponent()
        Me.m_automatic = False
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Chains to the parameterless constructor and then records the flag in m_automatic.
    ''' </summary>
    Public Sub New(ByVal automatic As Boolean)
        ' Llamada necesaria para el diseñador.
        Me.New()
        Me.m_automatic = automatic
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Probes for a card with its own reader and ReadTachoIC, leaving the form's m_TachoIC
    ''' untouched. Disabling the timer first makes this run once, since no other shown code enables
    ''' it again. If no card is found, nothing else happens.
    ''' </summary>
    Private Sub CardTimer_Tick(sender As System.Object, e As System.EventArgs) Handles CardTimer.Tick
        ' leer si está la tarjeta
        Me.CardTimer.Enabled = False
        Dim readerCard As New WinSmartCardReader
        Dim tachoIc As New FileTGD.ReadTachoIC(readerCard)
        If tachoIc.DoReaderIDE() Then
            Me.m_Error = False
            ' Same offline-limit check as the Welcome step; an error here stops the automatic
            ' read.
            Me.pIsPossibleTransferToCentral()
            ' leer la tarjeta automáticamente
            Me.m_ActualStep = eStep.DownWelcome
            If Me.m_Error Then
                Me.pActiveControls(True)
                Return
            End If
            ' The first call runs read, send and finish from DownWelcome. The second finds Finish
            ' and only redraws the screen; if the read failed, the step is still GetInfo, which no
            ' case of GoToNextStep handles.
            Me.GoToNextStep()
            Me.GoToNextStep()
        End If
    End Sub
End Class
