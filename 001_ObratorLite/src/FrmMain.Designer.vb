<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.PanelOptions = New System.Windows.Forms.Panel
        Me.webBrowser = New System.Windows.Forms.WebBrowser
        Me.btnChangeFileFormat = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnSendMails = New System.Windows.Forms.Button
        Me.btnConfig = New System.Windows.Forms.Button
        Me.PanelIdiomas = New System.Windows.Forms.Panel
        Me.rbtnIdioma8 = New System.Windows.Forms.RadioButton
        Me.rbtnIdioma7 = New System.Windows.Forms.RadioButton
        Me.rbtnIdioma6 = New System.Windows.Forms.RadioButton
        Me.rbtnIdioma5 = New System.Windows.Forms.RadioButton
        Me.rbtnIdioma4 = New System.Windows.Forms.RadioButton
        Me.rbtnIdioma3 = New System.Windows.Forms.RadioButton
        Me.rbtnIdioma2 = New System.Windows.Forms.RadioButton
        Me.rbtnIdioma1 = New System.Windows.Forms.RadioButton
        Me.btnImportFile = New System.Windows.Forms.Button
        Me.btnResum = New System.Windows.Forms.Button
        Me.PicWarning = New System.Windows.Forms.PictureBox
        Me.lblWarning = New System.Windows.Forms.Label
        Me.btnReadCard = New System.Windows.Forms.Button
        Me.lblPressButton = New System.Windows.Forms.Label
        Me.PanelHeader = New System.Windows.Forms.Panel
        Me.lblCopyRight = New System.Windows.Forms.Label
        Me.picLogoGral = New System.Windows.Forms.PictureBox
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblTitol = New System.Windows.Forms.Label
        Me.PanelButtons = New System.Windows.Forms.Panel
        Me.btnActiveLicense = New System.Windows.Forms.Button
        Me.btnModal = New System.Windows.Forms.Button
        Me.BtnExit = New System.Windows.Forms.Button
        Me.ImageListFlag = New System.Windows.Forms.ImageList(Me.components)
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.CardTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lnkMesInformacio = New System.Windows.Forms.LinkLabel
        Me.PanelOptions.SuspendLayout()
        Me.PanelIdiomas.SuspendLayout()
        CType(Me.PicWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHeader.SuspendLayout()
        CType(Me.picLogoGral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelOptions
        '
        Me.PanelOptions.AccessibleDescription = Nothing
        Me.PanelOptions.AccessibleName = Nothing
        resources.ApplyResources(Me.PanelOptions, "PanelOptions")
        Me.PanelOptions.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelOptions.BackgroundImage = Nothing
        Me.PanelOptions.Controls.Add(Me.webBrowser)
        Me.PanelOptions.Controls.Add(Me.btnChangeFileFormat)
        Me.PanelOptions.Controls.Add(Me.btnUpdate)
        Me.PanelOptions.Controls.Add(Me.btnSendMails)
        Me.PanelOptions.Controls.Add(Me.btnConfig)
        Me.PanelOptions.Controls.Add(Me.PanelIdiomas)
        Me.PanelOptions.Controls.Add(Me.btnImportFile)
        Me.PanelOptions.Controls.Add(Me.btnResum)
        Me.PanelOptions.Controls.Add(Me.PicWarning)
        Me.PanelOptions.Controls.Add(Me.lblWarning)
        Me.PanelOptions.Controls.Add(Me.btnReadCard)
        Me.PanelOptions.Controls.Add(Me.lblPressButton)
        Me.PanelOptions.Font = Nothing
        Me.PanelOptions.Name = "PanelOptions"
        '
        'webBrowser
        '
        Me.webBrowser.AccessibleDescription = Nothing
        Me.webBrowser.AccessibleName = Nothing
        Me.webBrowser.AllowWebBrowserDrop = False
        resources.ApplyResources(Me.webBrowser, "webBrowser")
        Me.webBrowser.IsWebBrowserContextMenuEnabled = False
        Me.webBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webBrowser.Name = "webBrowser"
        Me.webBrowser.ScriptErrorsSuppressed = True
        Me.webBrowser.ScrollBarsEnabled = False
        Me.webBrowser.Url = New System.Uri("", System.UriKind.Relative)
        Me.webBrowser.WebBrowserShortcutsEnabled = False
        '
        'btnChangeFileFormat
        '
        Me.btnChangeFileFormat.AccessibleDescription = Nothing
        Me.btnChangeFileFormat.AccessibleName = Nothing
        resources.ApplyResources(Me.btnChangeFileFormat, "btnChangeFileFormat")
        Me.btnChangeFileFormat.BackgroundImage = Nothing
        Me.btnChangeFileFormat.Image = My.Resources.Resources.imgReadTGD
        Me.btnChangeFileFormat.Name = "btnChangeFileFormat"
        Me.btnChangeFileFormat.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.AccessibleDescription = Nothing
        Me.btnUpdate.AccessibleName = Nothing
        resources.ApplyResources(Me.btnUpdate, "btnUpdate")
        Me.btnUpdate.BackgroundImage = Nothing
        Me.btnUpdate.Image = My.Resources.Resources.imgExit
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnSendMails
        '
        Me.btnSendMails.AccessibleDescription = Nothing
        Me.btnSendMails.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSendMails, "btnSendMails")
        Me.btnSendMails.BackgroundImage = Nothing
        Me.btnSendMails.Image = My.Resources.Resources.imgOpcGeneral
        Me.btnSendMails.Name = "btnSendMails"
        Me.btnSendMails.UseVisualStyleBackColor = True
        '
        'btnConfig
        '
        Me.btnConfig.AccessibleDescription = Nothing
        Me.btnConfig.AccessibleName = Nothing
        resources.ApplyResources(Me.btnConfig, "btnConfig")
        Me.btnConfig.BackgroundImage = Nothing
        Me.btnConfig.Image = My.Resources.Resources.imgOpcGeneral
        Me.btnConfig.Name = "btnConfig"
        Me.btnConfig.UseVisualStyleBackColor = True
        '
        'PanelIdiomas
        '
        Me.PanelIdiomas.AccessibleDescription = Nothing
        Me.PanelIdiomas.AccessibleName = Nothing
        resources.ApplyResources(Me.PanelIdiomas, "PanelIdiomas")
        Me.PanelIdiomas.BackColor = System.Drawing.Color.Gray
        Me.PanelIdiomas.BackgroundImage = Nothing
        Me.PanelIdiomas.Controls.Add(Me.rbtnIdioma8)
        Me.PanelIdiomas.Controls.Add(Me.rbtnIdioma7)
        Me.PanelIdiomas.Controls.Add(Me.rbtnIdioma6)
        Me.PanelIdiomas.Controls.Add(Me.rbtnIdioma5)
        Me.PanelIdiomas.Controls.Add(Me.rbtnIdioma4)
        Me.PanelIdiomas.Controls.Add(Me.rbtnIdioma3)
        Me.PanelIdiomas.Controls.Add(Me.rbtnIdioma2)
        Me.PanelIdiomas.Controls.Add(Me.rbtnIdioma1)
        Me.PanelIdiomas.Font = Nothing
        Me.PanelIdiomas.Name = "PanelIdiomas"
        '
        'rbtnIdioma8
        '
        Me.rbtnIdioma8.AccessibleDescription = Nothing
        Me.rbtnIdioma8.AccessibleName = Nothing
        resources.ApplyResources(Me.rbtnIdioma8, "rbtnIdioma8")
        Me.rbtnIdioma8.BackgroundImage = Nothing
        Me.rbtnIdioma8.Image = My.Resources.Resources.imgOpcGeneral
        Me.rbtnIdioma8.Name = "rbtnIdioma8"
        Me.rbtnIdioma8.TabStop = True
        Me.rbtnIdioma8.UseVisualStyleBackColor = True
        '
        'rbtnIdioma7
        '
        Me.rbtnIdioma7.AccessibleDescription = Nothing
        Me.rbtnIdioma7.AccessibleName = Nothing
        resources.ApplyResources(Me.rbtnIdioma7, "rbtnIdioma7")
        Me.rbtnIdioma7.BackgroundImage = Nothing
        Me.rbtnIdioma7.Image = My.Resources.Resources.imgOpcGeneral
        Me.rbtnIdioma7.Name = "rbtnIdioma7"
        Me.rbtnIdioma7.TabStop = True
        Me.rbtnIdioma7.UseVisualStyleBackColor = True
        '
        'rbtnIdioma6
        '
        Me.rbtnIdioma6.AccessibleDescription = Nothing
        Me.rbtnIdioma6.AccessibleName = Nothing
        resources.ApplyResources(Me.rbtnIdioma6, "rbtnIdioma6")
        Me.rbtnIdioma6.BackgroundImage = Nothing
        Me.rbtnIdioma6.Image = My.Resources.Resources.imgOpcGeneral
        Me.rbtnIdioma6.Name = "rbtnIdioma6"
        Me.rbtnIdioma6.TabStop = True
        Me.rbtnIdioma6.UseVisualStyleBackColor = True
        '
        'rbtnIdioma5
        '
        Me.rbtnIdioma5.AccessibleDescription = Nothing
        Me.rbtnIdioma5.AccessibleName = Nothing
        resources.ApplyResources(Me.rbtnIdioma5, "rbtnIdioma5")
        Me.rbtnIdioma5.BackgroundImage = Nothing
        Me.rbtnIdioma5.Image = My.Resources.Resources.imgOpcGeneral
        Me.rbtnIdioma5.Name = "rbtnIdioma5"
        Me.rbtnIdioma5.TabStop = True
        Me.rbtnIdioma5.UseVisualStyleBackColor = True
        '
        'rbtnIdioma4
        '
        Me.rbtnIdioma4.AccessibleDescription = Nothing
        Me.rbtnIdioma4.AccessibleName = Nothing
        resources.ApplyResources(Me.rbtnIdioma4, "rbtnIdioma4")
        Me.rbtnIdioma4.BackgroundImage = Nothing
        Me.rbtnIdioma4.Image = My.Resources.Resources.imgOpcGeneral
        Me.rbtnIdioma4.Name = "rbtnIdioma4"
        Me.rbtnIdioma4.TabStop = True
        Me.rbtnIdioma4.UseVisualStyleBackColor = True
        '
        'rbtnIdioma3
        '
        Me.rbtnIdioma3.AccessibleDescription = Nothing
        Me.rbtnIdioma3.AccessibleName = Nothing
        resources.ApplyResources(Me.rbtnIdioma3, "rbtnIdioma3")
        Me.rbtnIdioma3.BackgroundImage = Nothing
        Me.rbtnIdioma3.Image = My.Resources.Resources.imgOpcGeneral
        Me.rbtnIdioma3.Name = "rbtnIdioma3"
        Me.rbtnIdioma3.TabStop = True
        Me.rbtnIdioma3.UseVisualStyleBackColor = True
        '
        'rbtnIdioma2
        '
        Me.rbtnIdioma2.AccessibleDescription = Nothing
        Me.rbtnIdioma2.AccessibleName = Nothing
        resources.ApplyResources(Me.rbtnIdioma2, "rbtnIdioma2")
        Me.rbtnIdioma2.BackgroundImage = Nothing
        Me.rbtnIdioma2.Image = My.Resources.Resources.imgOpcGeneral
        Me.rbtnIdioma2.Name = "rbtnIdioma2"
        Me.rbtnIdioma2.TabStop = True
        Me.rbtnIdioma2.UseVisualStyleBackColor = True
        '
        'rbtnIdioma1
        '
        Me.rbtnIdioma1.AccessibleDescription = Nothing
        Me.rbtnIdioma1.AccessibleName = Nothing
        resources.ApplyResources(Me.rbtnIdioma1, "rbtnIdioma1")
        Me.rbtnIdioma1.BackgroundImage = Nothing
        Me.rbtnIdioma1.Image = My.Resources.Resources.imgOpcGeneral
        Me.rbtnIdioma1.Name = "rbtnIdioma1"
        Me.rbtnIdioma1.UseVisualStyleBackColor = True
        '
        'btnImportFile
        '
        Me.btnImportFile.AccessibleDescription = Nothing
        Me.btnImportFile.AccessibleName = Nothing
        resources.ApplyResources(Me.btnImportFile, "btnImportFile")
        Me.btnImportFile.BackgroundImage = Nothing
        Me.btnImportFile.Image = My.Resources.Resources.imgReadTGD
        Me.btnImportFile.Name = "btnImportFile"
        Me.btnImportFile.UseVisualStyleBackColor = True
        '
        'btnResum
        '
        Me.btnResum.AccessibleDescription = Nothing
        Me.btnResum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnResum, "btnResum")
        Me.btnResum.BackgroundImage = Nothing
        Me.btnResum.Image = My.Resources.Resources.imgOpcGeneral
        Me.btnResum.Name = "btnResum"
        Me.btnResum.UseVisualStyleBackColor = True
        '
        'PicWarning
        '
        Me.PicWarning.AccessibleDescription = Nothing
        Me.PicWarning.AccessibleName = Nothing
        resources.ApplyResources(Me.PicWarning, "PicWarning")
        Me.PicWarning.BackgroundImage = Nothing
        Me.PicWarning.Font = Nothing
        Me.PicWarning.Image = My.Resources.Resources.imgAlarmd
        Me.PicWarning.ImageLocation = Nothing
        Me.PicWarning.Name = "PicWarning"
        Me.PicWarning.TabStop = False
        '
        'lblWarning
        '
        Me.lblWarning.AccessibleDescription = Nothing
        Me.lblWarning.AccessibleName = Nothing
        resources.ApplyResources(Me.lblWarning, "lblWarning")
        Me.lblWarning.ForeColor = System.Drawing.Color.Firebrick
        Me.lblWarning.Name = "lblWarning"
        '
        'btnReadCard
        '
        Me.btnReadCard.AccessibleDescription = Nothing
        Me.btnReadCard.AccessibleName = Nothing
        resources.ApplyResources(Me.btnReadCard, "btnReadCard")
        Me.btnReadCard.BackgroundImage = Nothing
        Me.btnReadCard.Image = My.Resources.Resources.imgReadCard
        Me.btnReadCard.Name = "btnReadCard"
        Me.btnReadCard.UseVisualStyleBackColor = True
        '
        'lblPressButton
        '
        Me.lblPressButton.AccessibleDescription = Nothing
        Me.lblPressButton.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPressButton, "lblPressButton")
        Me.lblPressButton.ForeColor = System.Drawing.Color.Black
        Me.lblPressButton.Name = "lblPressButton"
        '
        'PanelHeader
        '
        Me.PanelHeader.AccessibleDescription = Nothing
        Me.PanelHeader.AccessibleName = Nothing
        resources.ApplyResources(Me.PanelHeader, "PanelHeader")
        Me.PanelHeader.BackColor = System.Drawing.Color.White
        Me.PanelHeader.BackgroundImage = Nothing
        Me.PanelHeader.Controls.Add(Me.lblCopyRight)
        Me.PanelHeader.Controls.Add(Me.picLogoGral)
        Me.PanelHeader.Controls.Add(Me.lblVersion)
        Me.PanelHeader.Controls.Add(Me.lblTitol)
        Me.PanelHeader.Font = Nothing
        Me.PanelHeader.Name = "PanelHeader"
        '
        'lblCopyRight
        '
        Me.lblCopyRight.AccessibleDescription = Nothing
        Me.lblCopyRight.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCopyRight, "lblCopyRight")
        Me.lblCopyRight.ForeColor = System.Drawing.Color.Silver
        Me.lblCopyRight.Name = "lblCopyRight"
        '
        'picLogoGral
        '
        Me.picLogoGral.AccessibleDescription = Nothing
        Me.picLogoGral.AccessibleName = Nothing
        resources.ApplyResources(Me.picLogoGral, "picLogoGral")
        Me.picLogoGral.BackgroundImage = Nothing
        Me.picLogoGral.Font = Nothing
        Me.picLogoGral.ImageLocation = Nothing
        Me.picLogoGral.Name = "picLogoGral"
        Me.picLogoGral.TabStop = False
        '
        'lblVersion
        '
        Me.lblVersion.AccessibleDescription = Nothing
        Me.lblVersion.AccessibleName = Nothing
        resources.ApplyResources(Me.lblVersion, "lblVersion")
        Me.lblVersion.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblVersion.Name = "lblVersion"
        '
        'lblTitol
        '
        Me.lblTitol.AccessibleDescription = Nothing
        Me.lblTitol.AccessibleName = Nothing
        resources.ApplyResources(Me.lblTitol, "lblTitol")
        Me.lblTitol.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTitol.Name = "lblTitol"
        '
        'PanelButtons
        '
        Me.PanelButtons.AccessibleDescription = Nothing
        Me.PanelButtons.AccessibleName = Nothing
        resources.ApplyResources(Me.PanelButtons, "PanelButtons")
        Me.PanelButtons.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelButtons.BackgroundImage = Nothing
        Me.PanelButtons.Controls.Add(Me.btnActiveLicense)
        Me.PanelButtons.Controls.Add(Me.btnModal)
        Me.PanelButtons.Controls.Add(Me.BtnExit)
        Me.PanelButtons.Font = Nothing
        Me.PanelButtons.Name = "PanelButtons"
        '
        'btnActiveLicense
        '
        Me.btnActiveLicense.AccessibleDescription = Nothing
        Me.btnActiveLicense.AccessibleName = Nothing
        resources.ApplyResources(Me.btnActiveLicense, "btnActiveLicense")
        Me.btnActiveLicense.BackgroundImage = Nothing
        Me.btnActiveLicense.Image = My.Resources.Resources.imgOpcGeneral
        Me.btnActiveLicense.Name = "btnActiveLicense"
        Me.btnActiveLicense.UseVisualStyleBackColor = True
        '
        'btnModal
        '
        Me.btnModal.AccessibleDescription = Nothing
        Me.btnModal.AccessibleName = Nothing
        resources.ApplyResources(Me.btnModal, "btnModal")
        Me.btnModal.BackgroundImage = Nothing
        Me.btnModal.Image = My.Resources.Resources.imgOpcGeneral
        Me.btnModal.Name = "btnModal"
        Me.btnModal.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.AccessibleDescription = Nothing
        Me.BtnExit.AccessibleName = Nothing
        resources.ApplyResources(Me.BtnExit, "BtnExit")
        Me.BtnExit.BackgroundImage = Nothing
        Me.BtnExit.Image = My.Resources.Resources.imgExit
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'ImageListFlag
        '
        Me.ImageListFlag.ImageStream = CType(resources.GetObject("ImageListFlag.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFlag.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListFlag.Images.SetKeyName(0, "16ES")
        Me.ImageListFlag.Images.SetKeyName(1, "16EN")
        Me.ImageListFlag.Images.SetKeyName(2, "16DE")
        Me.ImageListFlag.Images.SetKeyName(3, "16FR")
        Me.ImageListFlag.Images.SetKeyName(4, "16PT")
        Me.ImageListFlag.Images.SetKeyName(5, "16IT")
        Me.ImageListFlag.Images.SetKeyName(6, "16RO")
        Me.ImageListFlag.Images.SetKeyName(7, "16CA")
        Me.ImageListFlag.Images.SetKeyName(8, "16EU")
        Me.ImageListFlag.Images.SetKeyName(9, "16GL")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "The Asphalt World"
        '
        'CardTimer
        '
        Me.CardTimer.Enabled = True
        Me.CardTimer.Interval = 500
        '
        'lnkMesInformacio
        '
        Me.lnkMesInformacio.AccessibleDescription = Nothing
        Me.lnkMesInformacio.AccessibleName = Nothing
        resources.ApplyResources(Me.lnkMesInformacio, "lnkMesInformacio")
        Me.lnkMesInformacio.BackColor = System.Drawing.Color.LemonChiffon
        Me.lnkMesInformacio.ForeColor = System.Drawing.Color.Gray
        Me.lnkMesInformacio.Name = "lnkMesInformacio"
        Me.lnkMesInformacio.TabStop = True
        '
        'FrmMain
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.lnkMesInformacio)
        Me.Controls.Add(Me.PanelHeader)
        Me.Controls.Add(Me.PanelButtons)
        Me.Controls.Add(Me.PanelOptions)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.PanelOptions.ResumeLayout(False)
        Me.PanelOptions.PerformLayout()
        Me.PanelIdiomas.ResumeLayout(False)
        CType(Me.PicWarning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.picLogoGral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelOptions As System.Windows.Forms.Panel
    Friend WithEvents btnReadCard As System.Windows.Forms.Button
    Friend WithEvents lblPressButton As System.Windows.Forms.Label
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblTitol As System.Windows.Forms.Label
    Friend WithEvents picLogoGral As System.Windows.Forms.PictureBox
    Friend WithEvents lblCopyRight As System.Windows.Forms.Label
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents PicWarning As System.Windows.Forms.PictureBox
    Friend WithEvents PanelButtons As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents btnModal As System.Windows.Forms.Button
    Friend WithEvents btnActiveLicense As System.Windows.Forms.Button
    Friend WithEvents btnResum As System.Windows.Forms.Button
    Friend WithEvents btnImportFile As System.Windows.Forms.Button
    Friend WithEvents btnConfig As System.Windows.Forms.Button
    Friend WithEvents PanelIdiomas As System.Windows.Forms.Panel
    Friend WithEvents ImageListFlag As System.Windows.Forms.ImageList
    Friend WithEvents rbtnIdioma1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnIdioma6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnIdioma5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnIdioma4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnIdioma3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnIdioma2 As System.Windows.Forms.RadioButton
    Friend WithEvents btnSendMails As System.Windows.Forms.Button
    Friend WithEvents rbtnIdioma7 As System.Windows.Forms.RadioButton
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents rbtnIdioma8 As System.Windows.Forms.RadioButton
    Friend WithEvents CardTimer As System.Windows.Forms.Timer
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnChangeFileFormat As System.Windows.Forms.Button
    Friend WithEvents webBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents lnkMesInformacio As System.Windows.Forms.LinkLabel

End Class
