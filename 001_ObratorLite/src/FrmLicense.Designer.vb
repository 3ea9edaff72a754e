<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLicense
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLicense))
        Me.PanelHeader = New System.Windows.Forms.Panel
        Me.lblLicenseInfo2 = New System.Windows.Forms.Label
        Me.PicLicense = New System.Windows.Forms.PictureBox
        Me.lblCopyRight = New System.Windows.Forms.Label
        Me.lblLicenseInfo1 = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblTitol = New System.Windows.Forms.Label
        Me.lblNrProduct = New System.Windows.Forms.Label
        Me.lblNrLlicencia = New System.Windows.Forms.Label
        Me.txtLicense1 = New System.Windows.Forms.TextBox
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnCaptureAuto = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.lblHelpLicense = New System.Windows.Forms.Label
        Me.lblProductID = New System.Windows.Forms.TextBox
        Me.txtLicense2 = New System.Windows.Forms.TextBox
        Me.txtLicense3 = New System.Windows.Forms.TextBox
        Me.txtLicense4 = New System.Windows.Forms.TextBox
        Me.PanelHeader.SuspendLayout()
        CType(Me.PicLicense, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.White
        Me.PanelHeader.Controls.Add(Me.lblLicenseInfo2)
        Me.PanelHeader.Controls.Add(Me.PicLicense)
        Me.PanelHeader.Controls.Add(Me.lblCopyRight)
        Me.PanelHeader.Controls.Add(Me.lblLicenseInfo1)
        Me.PanelHeader.Controls.Add(Me.lblVersion)
        Me.PanelHeader.Controls.Add(Me.lblTitol)
        resources.ApplyResources(Me.PanelHeader, "PanelHeader")
        Me.PanelHeader.Name = "PanelHeader"
        '
        'lblLicenseInfo2
        '
        resources.ApplyResources(Me.lblLicenseInfo2, "lblLicenseInfo2")
        Me.lblLicenseInfo2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblLicenseInfo2.Name = "lblLicenseInfo2"
        '
        'PicLicense
        '
        Me.PicLicense.Image = Global.ObratorLite.My.Resources.Resources.imgLock
        resources.ApplyResources(Me.PicLicense, "PicLicense")
        Me.PicLicense.Name = "PicLicense"
        Me.PicLicense.TabStop = False
        '
        'lblCopyRight
        '
        resources.ApplyResources(Me.lblCopyRight, "lblCopyRight")
        Me.lblCopyRight.ForeColor = System.Drawing.Color.Silver
        Me.lblCopyRight.Name = "lblCopyRight"
        '
        'lblLicenseInfo1
        '
        resources.ApplyResources(Me.lblLicenseInfo1, "lblLicenseInfo1")
        Me.lblLicenseInfo1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblLicenseInfo1.Name = "lblLicenseInfo1"
        '
        'lblVersion
        '
        resources.ApplyResources(Me.lblVersion, "lblVersion")
        Me.lblVersion.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblVersion.Name = "lblVersion"
        '
        'lblTitol
        '
        resources.ApplyResources(Me.lblTitol, "lblTitol")
        Me.lblTitol.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTitol.Name = "lblTitol"
        '
        'lblNrProduct
        '
        resources.ApplyResources(Me.lblNrProduct, "lblNrProduct")
        Me.lblNrProduct.ForeColor = System.Drawing.Color.Black
        Me.lblNrProduct.Name = "lblNrProduct"
        '
        'lblNrLlicencia
        '
        resources.ApplyResources(Me.lblNrLlicencia, "lblNrLlicencia")
        Me.lblNrLlicencia.ForeColor = System.Drawing.Color.Black
        Me.lblNrLlicencia.Name = "lblNrLlicencia"
        '
        'txtLicense1
        '
        resources.ApplyResources(Me.txtLicense1, "txtLicense1")
        Me.txtLicense1.Name = "txtLicense1"
        '
        'PanelBottom
        '
        Me.PanelBottom.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelBottom.Controls.Add(Me.btnCaptureAuto)
        Me.PanelBottom.Controls.Add(Me.btnCancel)
        Me.PanelBottom.Controls.Add(Me.btnOk)
        resources.ApplyResources(Me.PanelBottom, "PanelBottom")
        Me.PanelBottom.Name = "PanelBottom"
        '
        'btnCaptureAuto
        '
        resources.ApplyResources(Me.btnCaptureAuto, "btnCaptureAuto")
        Me.btnCaptureAuto.Name = "btnCaptureAuto"
        Me.btnCaptureAuto.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        resources.ApplyResources(Me.btnOk, "btnOk")
        Me.btnOk.Name = "btnOk"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'lblHelpLicense
        '
        resources.ApplyResources(Me.lblHelpLicense, "lblHelpLicense")
        Me.lblHelpLicense.ForeColor = System.Drawing.Color.Black
        Me.lblHelpLicense.Name = "lblHelpLicense"
        '
        'lblProductID
        '
        resources.ApplyResources(Me.lblProductID, "lblProductID")
        Me.lblProductID.Name = "lblProductID"
        Me.lblProductID.ReadOnly = True
        Me.lblProductID.TabStop = False
        '
        'txtLicense2
        '
        resources.ApplyResources(Me.txtLicense2, "txtLicense2")
        Me.txtLicense2.Name = "txtLicense2"
        '
        'txtLicense3
        '
        resources.ApplyResources(Me.txtLicense3, "txtLicense3")
        Me.txtLicense3.Name = "txtLicense3"
        '
        'txtLicense4
        '
        resources.ApplyResources(Me.txtLicense4, "txtLicense4")
        Me.txtLicense4.Name = "txtLicense4"
        '
        'FrmLicense
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.txtLicense4)
        Me.Controls.Add(Me.txtLicense3)
        Me.Controls.Add(Me.txtLicense2)
        Me.Controls.Add(Me.lblProductID)
        Me.Controls.Add(Me.lblHelpLicense)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.txtLicense1)
        Me.Controls.Add(Me.lblNrLlicencia)
        Me.Controls.Add(Me.lblNrProduct)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLicense"
        Me.ShowInTaskbar = False
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.PicLicense, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents lblCopyRight As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblTitol As System.Windows.Forms.Label
    Friend WithEvents lblNrProduct As System.Windows.Forms.Label
    Friend WithEvents lblNrLlicencia As System.Windows.Forms.Label
    Friend WithEvents txtLicense1 As System.Windows.Forms.TextBox
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents lblHelpLicense As System.Windows.Forms.Label
    Friend WithEvents lblProductID As System.Windows.Forms.TextBox
    Friend WithEvents txtLicense2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLicense3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLicense4 As System.Windows.Forms.TextBox
    Friend WithEvents PicLicense As System.Windows.Forms.PictureBox
    Friend WithEvents lblLicenseInfo1 As System.Windows.Forms.Label
    Friend WithEvents btnCaptureAuto As System.Windows.Forms.Button
    Friend WithEvents lblLicenseInfo2 As System.Windows.Forms.Label
End Class
