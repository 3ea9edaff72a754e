' Sends the pending emails held in a MailTXTCollection over one SMTP connection, deleting each
' stored mail once it has gone out. Load sets the texts and reads the collection through
' pActiveControls. The Ok button is enabled only when there is something to send. On its first
' activation the form sends everything and closes if Share_Automatic is True, which is the default
' set in New. In manual mode, Ok sends and then rereads the collection so the count and button
' show what is left. m_MailCollection is filled by pActiveControls and read by pSendMails, so
' sending relies on Load having run first.
Option Strict On
Option Explicit On

Imports System.Windows.Forms

Imports Ixtavex.Common.Mail


Public Class FrmSendMailPdts
    Inherits System.Windows.Forms.Form

    ' --- Propiedad: Si es la opcion automatica
    Public Share_Automatic As Boolean

    Private m_Config As Config
    ''' <summary>
    ''' Makes Activated act only once, so later activations, such as focus returning after a message
    ''' box, do not send again.
    ''' </summary>
    Private m_FirstTime As Boolean
    Private m_MailCollection As MailTXTCollection


    Sub New()
        ' Callers that want the manual screen must set Share_Automatic to False after construction
        ' and before the form is shown.
        Me.Share_Automatic = True
        m_Config = Config.GetInstance
        m_FirstTime = True
        m_MailCollection = Nothing

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub


    '*************************************************
    ' --- Activated() Pantalla activada
    '
    Private Sub FrmSendMailPdts_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If m_FirstTime Then
            m_FirstTime = False

            ' Opcion automatica: Se activa todo automaticamente
            If Me.Share_Automatic Then
                ' Load has already run by now, so m_MailCollection is filled.
                Call Me.pSendMails()
                Me.Close()
            End If
        End If

    End Sub

    '*************************************************
    ' --- Load() Carga del formulario
    '
    Private Sub FrmSendMailPdts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' --- Define la pantalla 
        Call Me.pDefineScreen()

        ' --- Activar botones, etc
        Call Me.pActiveControls()

    End Sub


    '*************************************************
    ' --- pDefineScreen() Definir pantalla
    '
    Private Sub pDefineScreen()

        Me.Text = m_Config.GetIDI("Enviar correo-e pendiente", "Enviar correu-e pendent")
        lblHeader.Text = m_Config.GetIDI("Esta opción enviará los correos-e con los ficheros adjuntos correspondientes.", _
                                         "Aquesta opció enviarà els correus-e amb els fitxers adjunts corresponents.")

    End Sub

    '*************************************************
    ' --- pActiveControls() Activar los controles de pantalla
    '
    Private Sub pActiveControls()
        Dim msg As String

        ' --- Recupera los ficheros a enviar
        m_MailCollection = New MailTXTCollection
        ' The collection is rebuilt on every call, so mail removed by DoDelete during a send no
        ' longer counts after btnOk_Click rereads it.
        Call m_MailCollection.DoReadAll()

        ' --- Activa el boton
        btnOk.Enabled = (m_MailCollection.Count > 0)

        ' --- Texto por pantalla
        If m_MailCollection.Count = 0 Then
            msg = m_Config.GetIDI("ADVERTENCIA:", "ADVERTÈNCIA:") & " "
            msg &= m_Config.GetIDI("No hay ficheros por enviar", "No hi ha fitxers per enviar.")
        Else
            ' With 3 stored mails the label reads "Hay 3 fichero(s) por enviar" (or the Catalan
            ' text).
            msg = m_Config.GetIDI("Hay {0} fichero(s) por enviar", "Hi ha {0} fitxers per enviar.")
            msg = String.Format(msg, m_MailCollection.Count)
        End If
        lblCountFiles.Text = msg
        lblProgressB.Text = m_Config.GetIDI("Enviando ficheros", "Enviant fitxers") & " ..."

    End Sub


#Region " Buttons area "

    '*************************************************
    ' --- btnOk_Click() botón Ok
    '
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' --- Enviar correo-e
        Call Me.pSendMails()

        ' --- Actualiza la colección
        Call Me.pActiveControls()

    End Sub


    '*************************************************
    ' --- btnCancel_Click() Botón Cancel
    '
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

#End Region


#Region " Busines area "

    '*************************************************
    ' --- pSendMails() Enviar los mails
    '
    Private Sub pSendMails()

        ' With nothing to send there is no connection, no progress bar and no summary message.
        If m_MailCollection.Count = 0 Then Exit Sub

        Dim cont As Integer
        Dim FROM As Ixtavex.Common.Mail.Address
        Dim mail_txt As MailTXT
        Dim msg As String
        Dim oMail As Ixtavex.Common.Mail.SMTP
        Dim Message As Ixtavex.Common.Mail.Message
        Dim ActualCursor As Cursor

        ' --- Preparando para enviar los mails
        oMail = Ixtavex.Common.Mail.SMTP.GetInstance
        Message = New Ixtavex.Common.Mail.Message
        FROM = New Ixtavex.Common.Mail.Address(m_Config.MailFrom)
        ' cont counts only successful sends, and it is the number shown in the final message.
        cont = 0

        ' --- Progress bar
        lblProgressB.Visible = True
        ProgBar.Style = ProgressBarStyle.Blocks
        ProgBar.Minimum = 0
        ' The value goes from 0 to Count-1 during the loop and is then set to Maximum. For 4 mails
        ' the bar shows 0, 1, 2, 3 and finally 4.
        ProgBar.Maximum = m_MailCollection.Count
        ProgBar.Visible = True
        ' Lets the label and bar paint before Connect blocks the UI thread.
        Application.DoEvents()

        ' --- Enviando todos los ficheros
        ActualCursor = Utilities.SetCursor(Cursors.WaitCursor)
        ' All messages share this one connection. If it fails, none are sent, an error is shown,
        ' and cont stays 0 for the summary.
        If oMail.Connect(m_Config.MailHostName, _
                         m_Config.MailPortNumber, _
                         m_Config.MailUserName, _
                         m_Config.MailPassword, _
                         m_Config.MailEnableSSL) Then

            For f As Integer = 0 To m_MailCollection.Count - 1

                ' --- Progress
                ProgBar.Value = f

                ' --- Recuperando el fichero
                mail_txt = m_MailCollection.Item(f)

                ' --- Crea el Message
                Message = New Ixtavex.Common.Mail.Message
                ' The sender Address is built once and shared. Each Message is new, so recipients
                ' and attachments from the previous mail do not carry over.
                Message.From = FROM
                Message.To.SetNameAndAddresses(mail_txt.To)
                ' CC and the second attachment are added only when not empty, while Attach1 is
                ' always passed to AttachAdd.
                If mail_txt.CC.Length > 0 Then Message.CC.SetNameAndAddresses(mail_txt.CC)
                Message.Priority = Ixtavex.Common.Mail.Message.ePriorityType.Normal
                Message.Subject = mail_txt.Subject
                Message.BodyHTML = mail_txt.BodyHTML
                Message.AttachAdd(mail_txt.Attach1)
                If mail_txt.Attach2.Length > 0 Then
                    Message.AttachAdd(mail_txt.Attach2)
                End If

                ' --- Enviando el mensaje
                If oMail.Send(Message) Then
                    ' The stored mail is deleted only after Send succeeds, so a failed one stays
                    ' in place for the next run. The loop carries on after showing the error.
                    Call mail_txt.DoDelete()
                    cont += 1
                Else
                    MsgBox("ERROR: " & oMail.LastErrorString, MsgBoxStyle.Critical)
                End If

            Next

            ' --- Fin enviar mails
            ProgBar.Value = ProgBar.Maximum
            oMail.DisConnect()
            lblProgressB.Visible = False
            ProgBar.Visible = False
            Call Utilities.SetCursor(ActualCursor)

        Else
            lblProgressB.Visible = False
            ProgBar.Visible = False
            Call Utilities.SetCursor(ActualCursor)
            MsgBox("ERROR: " & oMail.LastErrorString, MsgBoxStyle.Critical)
        End If

        ' --- Mensaje OK
        If Not Me.Share_Automatic Then
            msg = m_Config.GetIDI("Se han enviado {0} correo-e.", "S'han enviat {0} correu-e.")
            MsgBox(String.Format(msg, cont), MsgBoxStyle.Information)
        End If

    End Sub

#End Region

End Class
