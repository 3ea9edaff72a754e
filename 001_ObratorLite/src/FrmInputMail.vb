' Dialog that asks for a mail recipient: the caller sets Shared_MailTo before showing it, then
' reads Shared_Ok and the trimmed, validated Shared_MailTo after it closes.
Imports Ixtavex.Common

Partial Public Class FrmInputMail

	Public Shared_MailTo As String = String.Empty
	Public Shared_Ok As Boolean = False

	Private m_Config As Config = Config.GetInstance()

	Private Sub FrmInputMail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Reset on every load, so Cancel or closing the window leaves it False.
		Shared_Ok = False

		pDefineScreen()

		Me.txtMailTo.Text = Shared_MailTo

		' CC is prefilled from the configuration only when its account type is Fixe.
		If (Me.m_Config.MailTypeCC = eMailAccountType.Fixe) Then
			Me.txtMailCC.Text = Me.m_Config.MailCC
		Else
			Me.txtMailCC.Text = String.Empty
		End If

	End Sub

	Private Sub pDefineScreen()
		Me.Text = Me.m_Config.GetIDI("Envío de correo-e", "Enviament de correu-e")

		Me.lblMailTo.Text = Me.m_Config.GetIDI("TO", "TO") & ":"
		Me.lblMailCC.Text = Me.m_Config.GetIDI("CC", "CC") & ":"

		Me.btnOk.Text = Me.m_Config.GetIDI("Aceptar", "Accepta")
		Me.btnCancel.Text = Me.m_Config.GetIDI("&Cancelar", "&Cancel.la")

	End Sub

	Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
		Me.Close()
	End Sub

	Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
		If (Me.pCheckDades() = True) Then
			Shared_Ok = True
			Me.Close()
		End If
	End Sub

	Private Function pCheckDades() As Boolean
		Dim lMail As String = Me.txtMailTo.Text.Trim

		' A blank address fails without a beep, so OK simply keeps the dialog open.
		If (lMail.Length = 0) Then
			Return False
		End If

		If (Not Mail.AddressCollection.IsValidate(lMail)) Then
			Beep()
			Me.txtMailTo.Focus()
			Return False
		End If

		' Only a valid address overwrites Shared_MailTo, so Cancel keeps the value the caller
		' passed in.
		Shared_MailTo = lMail

		Return True
	End Function

End Class
