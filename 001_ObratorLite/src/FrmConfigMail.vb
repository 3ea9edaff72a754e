''' <summary>
''' Edits the mail server account (host, port, sender, user, password, SSL). The caller fills the Share_
''' fields, shows the dialog, and reads them back when Share_Exit is True (accepted).
''' </summary>
Partial Public Class FrmConfigMail

    Public Share_HostName As String = String.Empty
    Public Share_PortNumber As Integer = 25
    Public Share_From As String = String.Empty
    Public Share_UserName As String = String.Empty
    Public Share_Password As String = String.Empty
    Public Share_EnableSSL As Boolean = False
    Public Share_Exit As Boolean = False

    Private m_Config As Config = Config.GetInstance()

    Private Sub FrmConfigMail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset on each load, so an instance shown again and then cancelled, or closed any other
        ' way, reports False rather than an earlier acceptance.
        Share_Exit = False
        Me.Text = m_Config.GetIDI("Servidor de correo-e", "Servidor de correu-e")
        lblHostName.Text = m_Config.GetIDI("Servidor SMTP", "Servidor SMTP") & ":"
        lblPortNumber.Text = m_Config.GetIDI("Puerto", "Port") & ":"
        lblFrom.Text = m_Config.GetIDI("Remitente", "Remitent") & ":"
        lblUserName.Text = m_Config.GetIDI("Usuario", "Usuari") & ":"
        lblPassword.Text = m_Config.GetIDI("Contraseña", "Contrasenya") & ":"
        chkEnableSSL.Text = m_Config.GetIDI("Conexión segura (SSL)", "Connexió segura (SSL)")
        btnOk.Text = m_Config.GetIDI("Aceptar", "Accepta")
        btnCancel.Text = m_Config.GetIDI("&Cancelar", "&Cancel.la")

        ' The fields are copied into the controls only here, so the caller must set them before
        ' showing the dialog.
        txtHostName.Text = Share_HostName
        numPortNumber.Value = Share_PortNumber
        txtFrom.Text = Share_From
        txtUserName.Text = Share_UserName
        txtPassword.Text = Share_Password
        chkEnableSSL.Checked = Share_EnableSSL
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Host, sender and user are trimmed, but the password is kept exactly as typed, so its
        ' leading and trailing spaces stay part of it.
        Share_HostName = txtHostName.Text.Trim
        Share_PortNumber = CInt(numPortNumber.Value)
        Share_From = txtFrom.Text.Trim
        Share_UserName = txtUserName.Text.Trim
        Share_Password = txtPassword.Text
        Share_EnableSSL = chkEnableSSL.Checked
        ' Set last, after every field is copied back, so True always comes with the edited values.
        Share_Exit = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel writes nothing back: the fields keep what the caller set, and Share_Exit stays
        ' False.
        Me.Close()
    End Sub

End Class
