''' <summary>
''' Asks for a password and compares it with the one the caller sets in Share_Password. Share_bOk tells the
''' caller, after ShowDialog, whether the right one was typed. A wrong one is refused and the dialog stays open.
''' </summary>
Partial Public Class FrmPassword

    Public Share_Title As String = String.Empty
    Public Share_Password As String = String.Empty
    Public Share_bOk As Boolean = False

    Private m_Config As Config = Config.GetInstance()

    Private Sub FrmPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Share_bOk = False
        Me.Text = m_Config.GetIDI("Clave de acceso", "Clau d'accés")
        lblTitle.Text = Share_Title
        lblError.Text = String.Empty
        btnOk.Text = m_Config.GetIDI("Aceptar", "Accepta")
        btnCancel.Text = m_Config.GetIDI("&Cancelar", "&Cancel.la")
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If txtPassword.Text.Trim.ToUpper = Share_Password Then
            Share_bOk = True
            Me.Close()
        Else
            lblError.Text = m_Config.GetIDI("Clave incorrecta.", "Clau incorrecta.")
            txtPassword.Text = String.Empty
            txtPassword.Focus()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
