<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScard
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmScard))
        Me.PanelWelcome = New System.Windows.Forms.Panel
        Me.lblPressNext1 = New System.Windows.Forms.Label
        Me.lblWelcomeInstructions = New System.Windows.Forms.Label
        Me.lblWelcomeTitle = New System.Windows.Forms.Label
        Me.PicWizardBig = New System.Windows.Forms.PictureBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.PanelHeader = New System.Windows.Forms.Panel
        Me.picImage = New System.Windows.Forms.PictureBox
        Me.lblHeaderStep = New System.Windows.Forms.Label
        Me.lblHeaderTitle = New System.Windows.Forms.Label
        Me.PanelWork = New System.Windows.Forms.Panel
        Me.PanelMail = New System.Windows.Forms.Panel
        Me.rdnMail2 = New System.Windows.Forms.RadioButton
        Me.rdnMail1 = New System.Windows.Forms.RadioButton
        Me.txtMail = New System.Windows.Forms.TextBox
        Me.lblCorreu = New System.Windows.Forms.Label
        Me.lblProgressB = New System.Windows.Forms.Label
        Me.GroupBoxIde = New System.Windows.Forms.GroupBox
        Me.txtLastDownload = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.Label
        Me.txtCardNumber = New System.Windows.Forms.Label
        Me.lblLastdownload = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblCardNumber = New System.Windows.Forms.Label
        Me.picError = New System.Windows.Forms.PictureBox
        Me.lblError = New System.Windows.Forms.Label
        Me.ProgBar = New System.Windows.Forms.ProgressBar
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.CardTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PanelWelcome.SuspendLayout()
        CType(Me.PicWizardBig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHeader.SuspendLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWork.SuspendLayout()
        Me.PanelMail.SuspendLayout()
        Me.GroupBoxIde.SuspendLayout()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelWelcome
        '
        Me.PanelWelcome.BackColor = System.Drawing.Color.White
        Me.PanelWelcome.Controls.Add(Me.lblPressNext1)
        Me.PanelWelcome.Controls.Add(Me.lblWelcomeInstructions)
        Me.PanelWelcome.Controls.Add(Me.lblWelcomeTitle)
        Me.PanelWelcome.Controls.Add(Me.PicWizardBig)
        Me.PanelWelcome.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelWelcome.Location = New System.Drawing.Point(0, 0)
        Me.PanelWelcome.Name = "PanelWelcome"
        Me.PanelWelcome.Size = New System.Drawing.Size(576, 351)
        Me.PanelWelcome.TabIndex = 0
        '
        'lblPressNext1
        '
        Me.lblPressNext1.AutoSize = True
        Me.lblPressNext1.Location = New System.Drawing.Point(189, 310)
        Me.lblPressNext1.Name = "lblPressNext1"
        Me.lblPressNext1.Size = New System.Drawing.Size(79, 14)
        Me.lblPressNext1.TabIndex = 3
        Me.lblPressNext1.Text = "lblPressNext1"
        '
        'lblWelcomeInstructions
        '
        Me.lblWelcomeInstructions.Location = New System.Drawing.Point(189, 143)
        Me.lblWelcomeInstructions.Name = "lblWelcomeInstructions"
        Me.lblWelcomeInstructions.Size = New System.Drawing.Size(365, 72)
        Me.lblWelcomeInstructions.TabIndex = 2
        Me.lblWelcomeInstructions.Text = "Éste Asistente le ayudará ..."
        '
        'lblWelcomeTitle
        '
        Me.lblWelcomeTitle.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWelcomeTitle.Location = New System.Drawing.Point(188, 22)
        Me.lblWelcomeTitle.Name = "lblWelcomeTitle"
        Me.lblWelcomeTitle.Size = New System.Drawing.Size(370, 110)
        Me.lblWelcomeTitle.TabIndex = 1
        Me.lblWelcomeTitle.Text = "Éste es el Asistente para transferir archivos desde las tarjetas de conductor"
        '
        'PicWizardBig
        '
        Me.PicWizardBig.Image = My.Resources.Resources.imgWizard
        Me.PicWizardBig.Location = New System.Drawing.Point(0, 0)
        Me.PicWizardBig.Name = "PicWizardBig"
        Me.PicWizardBig.Size = New System.Drawing.Size(161, 351)
        Me.PicWizardBig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicWizardBig.TabIndex = 0
        Me.PicWizardBig.TabStop = False
        '
        'btnNext
        '
        Me.btnNext.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Location = New System.Drawing.Point(366, 357)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(92, 25)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "Siguiente >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(481, 357)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 25)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancelar"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.Enabled = False
        Me.btnPrevious.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevious.Location = New System.Drawing.Point(266, 357)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(94, 25)
        Me.btnPrevious.TabIndex = 0
        Me.btnPrevious.Text = "Anterior"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.White
        Me.PanelHeader.Controls.Add(Me.picImage)
        Me.PanelHeader.Controls.Add(Me.lblHeaderStep)
        Me.PanelHeader.Controls.Add(Me.lblHeaderTitle)
        Me.PanelHeader.Location = New System.Drawing.Point(587, 0)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(576, 58)
        Me.PanelHeader.TabIndex = 8
        '
        'picImage
        '
        Me.picImage.Image = My.Resources.Resources.imgWizardlittle
        Me.picImage.Location = New System.Drawing.Point(523, 3)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(50, 50)
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picImage.TabIndex = 4
        Me.picImage.TabStop = False
        '
        'lblHeaderStep
        '
        Me.lblHeaderStep.AutoSize = True
        Me.lblHeaderStep.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderStep.ForeColor = System.Drawing.Color.Gray
        Me.lblHeaderStep.Location = New System.Drawing.Point(16, 28)
        Me.lblHeaderStep.Name = "lblHeaderStep"
        Me.lblHeaderStep.Size = New System.Drawing.Size(88, 16)
        Me.lblHeaderStep.TabIndex = 3
        Me.lblHeaderStep.Text = "lblHeaderStep"
        '
        'lblHeaderTitle
        '
        Me.lblHeaderTitle.AutoSize = True
        Me.lblHeaderTitle.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderTitle.Location = New System.Drawing.Point(14, 9)
        Me.lblHeaderTitle.Name = "lblHeaderTitle"
        Me.lblHeaderTitle.Size = New System.Drawing.Size(169, 19)
        Me.lblHeaderTitle.TabIndex = 2
        Me.lblHeaderTitle.Text = "Titulo del Asistente"
        '
        'PanelWork
        '
        Me.PanelWork.BackColor = System.Drawing.SystemColors.Control
        Me.PanelWork.Controls.Add(Me.PanelMail)
        Me.PanelWork.Controls.Add(Me.lblProgressB)
        Me.PanelWork.Controls.Add(Me.GroupBoxIde)
        Me.PanelWork.Controls.Add(Me.picError)
        Me.PanelWork.Controls.Add(Me.lblError)
        Me.PanelWork.Controls.Add(Me.ProgBar)
        Me.PanelWork.Controls.Add(Me.lblInstructions)
        Me.PanelWork.Location = New System.Drawing.Point(587, 64)
        Me.PanelWork.Name = "PanelWork"
        Me.PanelWork.Size = New System.Drawing.Size(597, 287)
        Me.PanelWork.TabIndex = 10
        '
        'PanelMail
        '
        Me.PanelMail.Controls.Add(Me.rdnMail2)
        Me.PanelMail.Controls.Add(Me.rdnMail1)
        Me.PanelMail.Controls.Add(Me.txtMail)
        Me.PanelMail.Controls.Add(Me.lblCorreu)
        Me.PanelMail.Location = New System.Drawing.Point(18, 43)
        Me.PanelMail.Name = "PanelMail"
        Me.PanelMail.Size = New System.Drawing.Size(547, 108)
        Me.PanelMail.TabIndex = 21
        Me.PanelMail.Visible = False
        '
        'rdnMail2
        '
        Me.rdnMail2.AutoSize = True
        Me.rdnMail2.Checked = True
        Me.rdnMail2.Location = New System.Drawing.Point(18, 41)
        Me.rdnMail2.Name = "rdnMail2"
        Me.rdnMail2.Size = New System.Drawing.Size(69, 18)
        Me.rdnMail2.TabIndex = 21
        Me.rdnMail2.TabStop = True
        Me.rdnMail2.Text = "rdnMail2"
        Me.rdnMail2.UseVisualStyleBackColor = True
        '
        'rdnMail1
        '
        Me.rdnMail1.AutoSize = True
        Me.rdnMail1.Location = New System.Drawing.Point(18, 14)
        Me.rdnMail1.Name = "rdnMail1"
        Me.rdnMail1.Size = New System.Drawing.Size(69, 18)
        Me.rdnMail1.TabIndex = 20
        Me.rdnMail1.Text = "rdnMail1"
        Me.rdnMail1.UseVisualStyleBackColor = True
        '
        'txtMail
        '
        Me.txtMail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMail.Location = New System.Drawing.Point(130, 66)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(407, 22)
        Me.txtMail.TabIndex = 22
        '
        'lblCorreu
        '
        Me.lblCorreu.AutoSize = True
        Me.lblCorreu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorreu.Location = New System.Drawing.Point(37, 69)
        Me.lblCorreu.Name = "lblCorreu"
        Me.lblCorreu.Size = New System.Drawing.Size(54, 14)
        Me.lblCorreu.TabIndex = 19
        Me.lblCorreu.Text = "lblCorreu"
        '
        'lblProgressB
        '
        Me.lblProgressB.AutoSize = True
        Me.lblProgressB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgressB.Location = New System.Drawing.Point(16, 232)
        Me.lblProgressB.Name = "lblProgressB"
        Me.lblProgressB.Size = New System.Drawing.Size(78, 16)
        Me.lblProgressB.TabIndex = 19
        Me.lblProgressB.Text = "lblProgressB"
        Me.lblProgressB.Visible = False
        '
        'GroupBoxIde
        '
        Me.GroupBoxIde.Controls.Add(Me.txtLastDownload)
        Me.GroupBoxIde.Controls.Add(Me.txtName)
        Me.GroupBoxIde.Controls.Add(Me.txtCardNumber)
        Me.GroupBoxIde.Controls.Add(Me.lblLastdownload)
        Me.GroupBoxIde.Controls.Add(Me.lblName)
        Me.GroupBoxIde.Controls.Add(Me.lblCardNumber)
        Me.GroupBoxIde.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBoxIde.Location = New System.Drawing.Point(17, 112)
        Me.GroupBoxIde.Name = "GroupBoxIde"
        Me.GroupBoxIde.Size = New System.Drawing.Size(544, 109)
        Me.GroupBoxIde.TabIndex = 18
        Me.GroupBoxIde.TabStop = False
        Me.GroupBoxIde.Text = "GroupBoxIde"
        Me.GroupBoxIde.Visible = False
        '
        'txtLastDownload
        '
        Me.txtLastDownload.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLastDownload.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLastDownload.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastDownload.Location = New System.Drawing.Point(194, 76)
        Me.txtLastDownload.Name = "txtLastDownload"
        Me.txtLastDownload.Size = New System.Drawing.Size(310, 19)
        Me.txtLastDownload.TabIndex = 24
        Me.txtLastDownload.Text = "txtLastDownload"
        Me.txtLastDownload.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(194, 51)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(310, 19)
        Me.txtName.TabIndex = 23
        Me.txtName.Text = "txtName"
        Me.txtName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCardNumber
        '
        Me.txtCardNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCardNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCardNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardNumber.Location = New System.Drawing.Point(194, 26)
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.Size = New System.Drawing.Size(310, 19)
        Me.txtCardNumber.TabIndex = 22
        Me.txtCardNumber.Text = "txtCardNumber"
        Me.txtCardNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLastdownload
        '
        Me.lblLastdownload.AutoSize = True
        Me.lblLastdownload.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastdownload.Location = New System.Drawing.Point(27, 78)
        Me.lblLastdownload.Name = "lblLastdownload"
        Me.lblLastdownload.Size = New System.Drawing.Size(93, 14)
        Me.lblLastdownload.TabIndex = 21
        Me.lblLastdownload.Text = "lblLastdownload"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(27, 53)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(49, 14)
        Me.lblName.TabIndex = 20
        Me.lblName.Text = "lblName"
        '
        'lblCardNumber
        '
        Me.lblCardNumber.AutoSize = True
        Me.lblCardNumber.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCardNumber.Location = New System.Drawing.Point(27, 28)
        Me.lblCardNumber.Name = "lblCardNumber"
        Me.lblCardNumber.Size = New System.Drawing.Size(85, 14)
        Me.lblCardNumber.TabIndex = 19
        Me.lblCardNumber.Text = "lblCardNumber"
        '
        'picError
        '
        Me.picError.Image = My.Resources.Resources.imgAlarmd
        Me.picError.Location = New System.Drawing.Point(17, 43)
        Me.picError.Name = "picError"
        Me.picError.Size = New System.Drawing.Size(32, 32)
        Me.picError.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picError.TabIndex = 17
        Me.picError.TabStop = False
        Me.picError.Visible = False
        '
        'lblError
        '
        Me.lblError.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblError.ForeColor = System.Drawing.Color.Firebrick
        Me.lblError.Location = New System.Drawing.Point(55, 18)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(510, 63)
        Me.lblError.TabIndex = 16
        Me.lblError.Text = "lblError"
        Me.lblError.Visible = False
        '
        'ProgBar
        '
        Me.ProgBar.Location = New System.Drawing.Point(19, 251)
        Me.ProgBar.Name = "ProgBar"
        Me.ProgBar.Size = New System.Drawing.Size(544, 20)
        Me.ProgBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgBar.TabIndex = 14
        Me.ProgBar.Visible = False
        '
        'lblInstructions
        '
        Me.lblInstructions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions.Location = New System.Drawing.Point(15, 18)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(548, 122)
        Me.lblInstructions.TabIndex = 10
        Me.lblInstructions.Text = "lblInstructions"
        '
        'CardTimer
        '
        Me.CardTimer.Enabled = True
        Me.CardTimer.Interval = 1
        '
        'FrmScard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1175, 388)
        Me.Controls.Add(Me.PanelWork)
        Me.Controls.Add(Me.PanelHeader)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.PanelWelcome)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmScard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmScard"
        Me.PanelWelcome.ResumeLayout(False)
        Me.PanelWelcome.PerformLayout()
        CType(Me.PicWizardBig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWork.ResumeLayout(False)
        Me.PanelWork.PerformLayout()
        Me.PanelMail.ResumeLayout(False)
        Me.PanelMail.PerformLayout()
        Me.GroupBoxIde.ResumeLayout(False)
        Me.GroupBoxIde.PerformLayout()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelWelcome As System.Windows.Forms.Panel
    Friend WithEvents PicWizardBig As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblPressNext1 As System.Windows.Forms.Label
    Friend WithEvents lblWelcomeInstructions As System.Windows.Forms.Label
    Friend WithEvents lblWelcomeTitle As System.Windows.Forms.Label
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents picImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeaderStep As System.Windows.Forms.Label
    Friend WithEvents lblHeaderTitle As System.Windows.Forms.Label
    Friend WithEvents PanelWork As System.Windows.Forms.Panel
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents ProgBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents picError As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxIde As System.Windows.Forms.GroupBox
    Friend WithEvents txtLastDownload As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.Label
    Friend WithEvents txtCardNumber As System.Windows.Forms.Label
    Friend WithEvents lblLastdownload As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblCardNumber As System.Windows.Forms.Label
    Friend WithEvents lblProgressB As System.Windows.Forms.Label
    Friend WithEvents lblCorreu As System.Windows.Forms.Label
    Friend WithEvents txtMail As System.Windows.Forms.TextBox
    Friend WithEvents PanelMail As System.Windows.Forms.Panel
    Friend WithEvents rdnMail2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdnMail1 As System.Windows.Forms.RadioButton
    Friend WithEvents CardTimer As System.Windows.Forms.Timer
End Class
