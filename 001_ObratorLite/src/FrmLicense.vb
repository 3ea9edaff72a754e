' Runs the activation dialog for a license bound to a hardware ID file. On load, the form closes
' at once unless that file validates for this computer. Otherwise it fills in the localized
' labels, copies the stored license into the four input boxes and validates it. Each edit of a box
' rebuilds the License object from the four boxes, which enables OK and shows the renewal date and
' card limit. OK stores the number and saves the config, and the web button fetches a number and
' puts it into the boxes.
Imports Ixtavex.Security

Public Class FrmLicense
    Private m_Config As Config = Config.GetInstance()
    ''' <summary>
    ''' Replaced on every validation pass and read by the OK button, so it always reflects the
    ''' current box contents.
    ''' </summary>
    Private m_License As License

    Private Sub FrmLicense_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Comprobar el fichero Hard-ID
        If Not Ixtavex.Security.HardwareID.IsValidateInThisComputer("DTL", m_Config.FileHardwareID) Then
            Me.Close()
            Exit Sub
        End If

        'Estableix les etiquetes a la pantalla
        Call pDefineScreen()

        'Número de licència
        Call pSetLicense(m_Config.FileLicense)

        'Fa les comprovacions oportunes i activa la licència
        Call pActiveLicense()
    End Sub

    Private Sub pDefineScreen()
        Me.Text = m_Config.GetIDI("Activar licencia", "Activar llicència")
        lblVersion.Text = m_Config.GetLargeVersion()
        lblCopyRight.Text = m_Config.GetCopyright()

        lblNrProduct.Text = m_Config.GetIDI("Nº de producto", "Nº de producte") & ":"
        lblNrLlicencia.Text = m_Config.GetIDI("Número de licencia", "Número de llicència") & ":"
        btnOk.Text = m_Config.GetIDI("Aceptar", "Accepta")
        btnCancel.Text = m_Config.GetIDI("&Cancelar", "&Cancel.la")
        btnCaptureAuto.Text = m_Config.GetIDI("Obtener licencia desde web", "Obtenir llicència desde web")
        lblProductID.Text = Ixtavex.Security.HardwareID.GetVisualHardwareID(m_Config.FileHardwareID)

        'Explicació del número de llicència        
        Dim MsgParams As String = m_Config.GetIDI("Para obtener el número de licencia, debe contactar con su distribuidor y comunicar el número de producto arriba indicado, o pulse el botón [Obtener licencia desde web] para obtenerlo automáticamente", _
                                                  "Per a obtenir el número de llicència, ha de contactar amb el seu distribuidor i comunicar el número de producte adalt indicat, o prémer el botó [Obtenir llicència desde web] per a obtenir-lo automàticament")
        Dim DesParam As String = m_Config.GetIDI("Es imprescindible tener conexión a Internet", "És imprescindible tenir connexió a Internet")
        lblHelpLicense.Text = MsgParams & " (" & DesParam & ")."
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If m_License.IsValidate Then
            m_Config.fSet_License(m_Config.FileHardwareID, m_License.LicenseNumber)
            If m_Config.DoSaveFile() Then
                Me.Close()
            End If
        End If

        ' Runs on every click, whether the license was invalid, the save failed or the form is
        ' closing.
        m_Config.ForceVerifyLicenseStatus()
    End Sub

    Private Sub txtLicenseG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLicense1.TextChanged, txtLicense2.TextChanged, txtLicense3.TextChanged, txtLicense4.TextChanged
        Call pActiveLicense()
    End Sub

    Private Sub pActiveLicense()
        Dim sNumberLicense As String

        ' The four boxes are uppercased and trimmed, then joined, so stray spaces or lowercase
        ' input still produce the same number.
        sNumberLicense = Me.txtLicense1.Text.ToUpper.Trim & _
                         Me.txtLicense2.Text.ToUpper.Trim & _
                         Me.txtLicense3.Text.ToUpper.Trim & _
                         Me.txtLicense4.Text.ToUpper.Trim

        m_License = New License(m_Config.FileHardwareID, sNumberLicense)

        btnOk.Enabled = m_License.IsValidate
        Me.PicLicense.Visible = m_License.IsValidate

        If m_License.IsValidate Then
            Dim oLicenseTag As New LicenseTag4(m_License.Tag)

            Dim StrLlicencia As String
            StrLlicencia = m_Config.GetIDI("Próxima renovación: {0}", "Propera renovació: {0}")
            ' The date shown is two days before the real expiry, in a fixed day/month/year format;
            ' an expiry of 15/03/2025 shows as 13/03/2025.
            lblLicenseInfo1.Text = String.Format(StrLlicencia, String.Format("{0:dd/MM/yyyy}", m_License.ExpireDate.AddDays(-2)))
            StrLlicencia = m_Config.GetIDI("Límite de tarjetas: {0}", "Límit de targetes: {0}")
            lblLicenseInfo2.Text = String.Format(StrLlicencia, oLicenseTag.LimitCards)
        End If

        lblLicenseInfo1.Visible = m_License.IsValidate
        lblLicenseInfo2.Visible = m_License.IsValidate
    End Sub

    Private Sub PanelHeader_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelHeader.Paint
        Call Utilities.DrawLineMenu(e, 0, Me.PanelHeader.Width, Me.PanelHeader.Height - 2)
    End Sub
    Private Sub PanelBottom_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelBottom.Paint
        ' Draws the line at the top edge of the bottom panel, while the header gets it two pixels
        ' above its bottom edge.
        Call Utilities.DrawLineMenu(e, 0, Me.PanelHeader.Width, 0)
    End Sub


    Private Sub btnCaptureAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCaptureAuto.Click
        Dim sNumberLicense As String = WebComm.GetLicenseNumber(m_Config.FileHardwareID)

        Select Case sNumberLicense
            ' The web call returns this literal marker when communication fails, and any other
            ' value is treated as a license number.
            Case "$COMMERR$"
                MsgBox(m_Config.GetIDI("ERROR: Falla la conexión.", "ERROR: Falla la conexió."), MsgBoxStyle.Critical)
                ' Disabling the button leaves the user unable to retry in this session.
                btnCaptureAuto.Enabled = False

            Case Else
                ' A reply that is not exactly 20 characters long leaves the boxes unchanged, with
                ' no message.
                Call pSetLicense(sNumberLicense)

        End Select
    End Sub

    Private Sub pSetLicense(ByVal sNumber As String)

        ' A 20-character number is split into four groups of five, at positions 0, 5, 10 and 15,
        ' to match the four input boxes.
        If sNumber.Length = 20 Then
            txtLicense1.Text = sNumber.Substring(0, 5)
            txtLicense2.Text = sNumber.Substring(5, 5)
            txtLicense3.Text = sNumber.Substring(10, 5)
            txtLicense4.Text = sNumber.Substring(15, 5)
        End If
    End Sub
End Class
