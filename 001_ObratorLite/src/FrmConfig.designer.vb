<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfig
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("xxx")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("xxx")
        Me.GroupBoxPassword = New System.Windows.Forms.GroupBox
        Me.txtPassword4 = New System.Windows.Forms.TextBox
        Me.txtPassword3 = New System.Windows.Forms.TextBox
        Me.lblPassword4 = New System.Windows.Forms.Label
        Me.lblPassword3 = New System.Windows.Forms.Label
        Me.chkPasswordOptionsAdv = New System.Windows.Forms.CheckBox
        Me.txtPassword2 = New System.Windows.Forms.TextBox
        Me.txtPassword1 = New System.Windows.Forms.TextBox
        Me.lblPassword2 = New System.Windows.Forms.Label
        Me.lblPassword1 = New System.Windows.Forms.Label
        Me.chkPasswordIntro = New System.Windows.Forms.CheckBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.CheckedListBoxIDI = New System.Windows.Forms.CheckedListBox
        Me.lblSelectIDI = New System.Windows.Forms.Label
        Me.TabControlG = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnSetDefaults = New System.Windows.Forms.Button
        Me.lblWarningLimitCard = New System.Windows.Forms.Label
        Me.btnRenewLicense = New System.Windows.Forms.Button
        Me.GroupBoxFolder = New System.Windows.Forms.GroupBox
        Me.lblFolderHelp2 = New System.Windows.Forms.Label
        Me.btnBrowseTmp = New System.Windows.Forms.Button
        Me.txtFolderTmp = New System.Windows.Forms.TextBox
        Me.lblFolderHelp1 = New System.Windows.Forms.Label
        Me.lblFolderTmp = New System.Windows.Forms.Label
        Me.btnBrowse2 = New System.Windows.Forms.Button
        Me.txtFolder2 = New System.Windows.Forms.TextBox
        Me.lblFolder2 = New System.Windows.Forms.Label
        Me.lblFolder1 = New System.Windows.Forms.Label
        Me.btnBrowse1 = New System.Windows.Forms.Button
        Me.txtFolder1 = New System.Windows.Forms.TextBox
        Me.lblLicenseNr = New System.Windows.Forms.Label
        Me.lblCopyRight = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblTitol = New System.Windows.Forms.Label
        Me.lblLicense = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.cmbDefaultIdioma = New System.Windows.Forms.ComboBox
        Me.lblDefaultIdioma = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.cmbCountryCodeCompany = New System.Windows.Forms.ComboBox
        Me.lblCountryCodeCompany = New System.Windows.Forms.Label
        Me.chkOmetreSegmentsICCiICdelBlocG2 = New System.Windows.Forms.CheckBox
        Me.chkOmplirDiesDescansManual = New System.Windows.Forms.CheckBox
        Me.chkIslaInferior2300M2 = New System.Windows.Forms.CheckBox
        Me.lblKMH = New System.Windows.Forms.Label
        Me.lblAcceleration = New System.Windows.Forms.Label
        Me.iAccelerationKHxS = New System.Windows.Forms.NumericUpDown
        Me.chkAutomaticReading = New System.Windows.Forms.CheckBox
        Me.chkStartAdvancedMode = New System.Windows.Forms.CheckBox
        Me.chkMaximizedMain = New System.Windows.Forms.CheckBox
        Me.btnDeleteTGD = New System.Windows.Forms.Button
        Me.lblDeleteTGD = New System.Windows.Forms.Label
        Me.cmbCountryDefine = New System.Windows.Forms.ComboBox
        Me.lblCountryDefine = New System.Windows.Forms.Label
        Me.chkResumAfterTransfer = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBoxMail = New System.Windows.Forms.GroupBox
        Me.lblComConfig = New System.Windows.Forms.Label
        Me.btnComConfig = New System.Windows.Forms.Button
        Me.PanelCom2 = New System.Windows.Forms.Panel
        Me.lblComHeaderMailCC = New System.Windows.Forms.Label
        Me.rdnComCC1 = New System.Windows.Forms.RadioButton
        Me.txtComMailCC = New System.Windows.Forms.TextBox
        Me.rdnComCC2 = New System.Windows.Forms.RadioButton
        Me.PanelCom1 = New System.Windows.Forms.Panel
        Me.lblComCompte1 = New System.Windows.Forms.Label
        Me.lblComHeaderMailTo = New System.Windows.Forms.Label
        Me.rdnComTo1 = New System.Windows.Forms.RadioButton
        Me.txtComMailTo = New System.Windows.Forms.TextBox
        Me.rdnComTo2 = New System.Windows.Forms.RadioButton
        Me.lblComPosterior = New System.Windows.Forms.Label
        Me.lblComInmediate = New System.Windows.Forms.Label
        Me.rdnComInmediate = New System.Windows.Forms.RadioButton
        Me.chkComActive = New System.Windows.Forms.CheckBox
        Me.rdnComPosterior = New System.Windows.Forms.RadioButton
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.lvLog = New System.Windows.Forms.ListView
        Me.ColumnLog = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnTestFTP = New System.Windows.Forms.Button
        Me.chkFTPActive = New System.Windows.Forms.CheckBox
        Me.iFTPPassword = New System.Windows.Forms.TextBox
        Me.iFTPServerIP = New System.Windows.Forms.TextBox
        Me.iFTPUser = New System.Windows.Forms.TextBox
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.GroupBoxFTPConfig = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.txtFTPServerIP = New DevExpress.XtraLayout.LayoutControlItem
        Me.txtFTPUser = New DevExpress.XtraLayout.LayoutControlItem
        Me.txtFTPPassword = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.FolderBrowserFile = New System.Windows.Forms.FolderBrowserDialog
        Me.btnClearLog = New System.Windows.Forms.Button
        Me.GroupBoxPassword.SuspendLayout()
        Me.TabControlG.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBoxFolder.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.iAccelerationKHxS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBoxMail.SuspendLayout()
        Me.PanelCom2.SuspendLayout()
        Me.PanelCom1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBoxFTPConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTPServerIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTPUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTPPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxPassword
        '
        Me.GroupBoxPassword.Controls.Add(Me.txtPassword4)
        Me.GroupBoxPassword.Controls.Add(Me.txtPassword3)
        Me.GroupBoxPassword.Controls.Add(Me.lblPassword4)
        Me.GroupBoxPassword.Controls.Add(Me.lblPassword3)
        Me.GroupBoxPassword.Controls.Add(Me.chkPasswordOptionsAdv)
        Me.GroupBoxPassword.Controls.Add(Me.txtPassword2)
        Me.GroupBoxPassword.Controls.Add(Me.txtPassword1)
        Me.GroupBoxPassword.Controls.Add(Me.lblPassword2)
        Me.GroupBoxPassword.Controls.Add(Me.lblPassword1)
        Me.GroupBoxPassword.Controls.Add(Me.chkPasswordIntro)
        Me.GroupBoxPassword.Location = New System.Drawing.Point(11, 10)
        Me.GroupBoxPassword.Name = "GroupBoxPassword"
        Me.GroupBoxPassword.Size = New System.Drawing.Size(474, 200)
        Me.GroupBoxPassword.TabIndex = 0
        Me.GroupBoxPassword.TabStop = False
        Me.GroupBoxPassword.Text = "GroupBox1"
        '
        'txtPassword4
        '
        Me.txtPassword4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword4.Location = New System.Drawing.Point(188, 171)
        Me.txtPassword4.MaxLength = 128
        Me.txtPassword4.Name = "txtPassword4"
        Me.txtPassword4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword4.Size = New System.Drawing.Size(257, 21)
        Me.txtPassword4.TabIndex = 15
        '
        'txtPassword3
        '
        Me.txtPassword3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword3.Location = New System.Drawing.Point(188, 143)
        Me.txtPassword3.MaxLength = 128
        Me.txtPassword3.Name = "txtPassword3"
        Me.txtPassword3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword3.Size = New System.Drawing.Size(257, 21)
        Me.txtPassword3.TabIndex = 14
        '
        'lblPassword4
        '
        Me.lblPassword4.AutoSize = True
        Me.lblPassword4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword4.Location = New System.Drawing.Point(42, 171)
        Me.lblPassword4.Name = "lblPassword4"
        Me.lblPassword4.Size = New System.Drawing.Size(69, 13)
        Me.lblPassword4.TabIndex = 32
        Me.lblPassword4.Text = "lblPassword4"
        '
        'lblPassword3
        '
        Me.lblPassword3.AutoSize = True
        Me.lblPassword3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword3.Location = New System.Drawing.Point(42, 146)
        Me.lblPassword3.Name = "lblPassword3"
        Me.lblPassword3.Size = New System.Drawing.Size(69, 13)
        Me.lblPassword3.TabIndex = 31
        Me.lblPassword3.Text = "lblPassword3"
        '
        'chkPasswordOptionsAdv
        '
        Me.chkPasswordOptionsAdv.AutoSize = True
        Me.chkPasswordOptionsAdv.Location = New System.Drawing.Point(13, 117)
        Me.chkPasswordOptionsAdv.Name = "chkPasswordOptionsAdv"
        Me.chkPasswordOptionsAdv.Size = New System.Drawing.Size(144, 17)
        Me.chkPasswordOptionsAdv.TabIndex = 13
        Me.chkPasswordOptionsAdv.Text = "chkPasswordOptionsAdv"
        Me.chkPasswordOptionsAdv.UseVisualStyleBackColor = True
        '
        'txtPassword2
        '
        Me.txtPassword2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword2.Location = New System.Drawing.Point(188, 80)
        Me.txtPassword2.MaxLength = 128
        Me.txtPassword2.Name = "txtPassword2"
        Me.txtPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword2.Size = New System.Drawing.Size(257, 21)
        Me.txtPassword2.TabIndex = 12
        '
        'txtPassword1
        '
        Me.txtPassword1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword1.Location = New System.Drawing.Point(188, 52)
        Me.txtPassword1.MaxLength = 128
        Me.txtPassword1.Name = "txtPassword1"
        Me.txtPassword1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword1.Size = New System.Drawing.Size(257, 21)
        Me.txtPassword1.TabIndex = 11
        '
        'lblPassword2
        '
        Me.lblPassword2.AutoSize = True
        Me.lblPassword2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword2.Location = New System.Drawing.Point(42, 80)
        Me.lblPassword2.Name = "lblPassword2"
        Me.lblPassword2.Size = New System.Drawing.Size(69, 13)
        Me.lblPassword2.TabIndex = 27
        Me.lblPassword2.Text = "lblPassword2"
        '
        'lblPassword1
        '
        Me.lblPassword1.AutoSize = True
        Me.lblPassword1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword1.Location = New System.Drawing.Point(42, 55)
        Me.lblPassword1.Name = "lblPassword1"
        Me.lblPassword1.Size = New System.Drawing.Size(69, 13)
        Me.lblPassword1.TabIndex = 26
        Me.lblPassword1.Text = "lblPassword1"
        '
        'chkPasswordIntro
        '
        Me.chkPasswordIntro.AutoSize = True
        Me.chkPasswordIntro.Location = New System.Drawing.Point(13, 21)
        Me.chkPasswordIntro.Name = "chkPasswordIntro"
        Me.chkPasswordIntro.Size = New System.Drawing.Size(112, 17)
        Me.chkPasswordIntro.TabIndex = 10
        Me.chkPasswordIntro.Text = "chkPasswordIntro"
        Me.chkPasswordIntro.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(414, 523)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(3)
        Me.btnCancel.Size = New System.Drawing.Size(94, 28)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "&Cancelar"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOk.Location = New System.Drawing.Point(317, 523)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Padding = New System.Windows.Forms.Padding(3)
        Me.btnOk.Size = New System.Drawing.Size(92, 28)
        Me.btnOk.TabIndex = 1
        Me.btnOk.TabStop = False
        Me.btnOk.Text = "Aceptar"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'CheckedListBoxIDI
        '
        Me.CheckedListBoxIDI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedListBoxIDI.FormattingEnabled = True
        Me.CheckedListBoxIDI.Location = New System.Drawing.Point(13, 35)
        Me.CheckedListBoxIDI.Name = "CheckedListBoxIDI"
        Me.CheckedListBoxIDI.Size = New System.Drawing.Size(472, 276)
        Me.CheckedListBoxIDI.TabIndex = 10
        '
        'lblSelectIDI
        '
        Me.lblSelectIDI.AutoSize = True
        Me.lblSelectIDI.Location = New System.Drawing.Point(13, 16)
        Me.lblSelectIDI.Name = "lblSelectIDI"
        Me.lblSelectIDI.Size = New System.Drawing.Size(61, 13)
        Me.lblSelectIDI.TabIndex = 21
        Me.lblSelectIDI.Text = "lblSelectIDI"
        '
        'TabControlG
        '
        Me.TabControlG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlG.Controls.Add(Me.TabPage1)
        Me.TabControlG.Controls.Add(Me.TabPage2)
        Me.TabControlG.Controls.Add(Me.TabPage3)
        Me.TabControlG.Controls.Add(Me.TabPage4)
        Me.TabControlG.Controls.Add(Me.TabPage5)
        Me.TabControlG.Location = New System.Drawing.Point(4, 3)
        Me.TabControlG.Name = "TabControlG"
        Me.TabControlG.SelectedIndex = 0
        Me.TabControlG.Size = New System.Drawing.Size(505, 514)
        Me.TabControlG.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnSetDefaults)
        Me.TabPage1.Controls.Add(Me.lblWarningLimitCard)
        Me.TabPage1.Controls.Add(Me.btnRenewLicense)
        Me.TabPage1.Controls.Add(Me.GroupBoxFolder)
        Me.TabPage1.Controls.Add(Me.lblLicenseNr)
        Me.TabPage1.Controls.Add(Me.lblCopyRight)
        Me.TabPage1.Controls.Add(Me.lblVersion)
        Me.TabPage1.Controls.Add(Me.lblTitol)
        Me.TabPage1.Controls.Add(Me.lblLicense)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(497, 488)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnSetDefaults
        '
        Me.btnSetDefaults.Location = New System.Drawing.Point(6, 402)
        Me.btnSetDefaults.Name = "btnSetDefaults"
        Me.btnSetDefaults.Size = New System.Drawing.Size(194, 27)
        Me.btnSetDefaults.TabIndex = 32
        Me.btnSetDefaults.TabStop = False
        Me.btnSetDefaults.Text = "Examinar"
        Me.btnSetDefaults.UseVisualStyleBackColor = True
        '
        'lblWarningLimitCard
        '
        Me.lblWarningLimitCard.AutoSize = True
        Me.lblWarningLimitCard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarningLimitCard.ForeColor = System.Drawing.Color.Firebrick
        Me.lblWarningLimitCard.Location = New System.Drawing.Point(16, 110)
        Me.lblWarningLimitCard.Name = "lblWarningLimitCard"
        Me.lblWarningLimitCard.Size = New System.Drawing.Size(121, 13)
        Me.lblWarningLimitCard.TabIndex = 31
        Me.lblWarningLimitCard.Text = "lblWarningLimitCard"
        Me.lblWarningLimitCard.Visible = False
        '
        'btnRenewLicense
        '
        Me.btnRenewLicense.Location = New System.Drawing.Point(446, 39)
        Me.btnRenewLicense.Name = "btnRenewLicense"
        Me.btnRenewLicense.Size = New System.Drawing.Size(41, 23)
        Me.btnRenewLicense.TabIndex = 16
        Me.btnRenewLicense.TabStop = False
        Me.btnRenewLicense.Text = "..."
        Me.btnRenewLicense.UseVisualStyleBackColor = True
        '
        'GroupBoxFolder
        '
        Me.GroupBoxFolder.Controls.Add(Me.lblFolderHelp2)
        Me.GroupBoxFolder.Controls.Add(Me.btnBrowseTmp)
        Me.GroupBoxFolder.Controls.Add(Me.txtFolderTmp)
        Me.GroupBoxFolder.Controls.Add(Me.lblFolderHelp1)
        Me.GroupBoxFolder.Controls.Add(Me.lblFolderTmp)
        Me.GroupBoxFolder.Controls.Add(Me.btnBrowse2)
        Me.GroupBoxFolder.Controls.Add(Me.txtFolder2)
        Me.GroupBoxFolder.Controls.Add(Me.lblFolder2)
        Me.GroupBoxFolder.Controls.Add(Me.lblFolder1)
        Me.GroupBoxFolder.Controls.Add(Me.btnBrowse1)
        Me.GroupBoxFolder.Controls.Add(Me.txtFolder1)
        Me.GroupBoxFolder.Location = New System.Drawing.Point(6, 133)
        Me.GroupBoxFolder.Name = "GroupBoxFolder"
        Me.GroupBoxFolder.Size = New System.Drawing.Size(483, 263)
        Me.GroupBoxFolder.TabIndex = 30
        Me.GroupBoxFolder.TabStop = False
        Me.GroupBoxFolder.Text = "GroupBoxFolder"
        '
        'lblFolderHelp2
        '
        Me.lblFolderHelp2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolderHelp2.ForeColor = System.Drawing.Color.DimGray
        Me.lblFolderHelp2.Location = New System.Drawing.Point(18, 152)
        Me.lblFolderHelp2.Name = "lblFolderHelp2"
        Me.lblFolderHelp2.Size = New System.Drawing.Size(377, 32)
        Me.lblFolderHelp2.TabIndex = 35
        Me.lblFolderHelp2.Text = "lblFolderHelp2"
        '
        'btnBrowseTmp
        '
        Me.btnBrowseTmp.Location = New System.Drawing.Point(415, 216)
        Me.btnBrowseTmp.Name = "btnBrowseTmp"
        Me.btnBrowseTmp.Size = New System.Drawing.Size(62, 23)
        Me.btnBrowseTmp.TabIndex = 15
        Me.btnBrowseTmp.TabStop = False
        Me.btnBrowseTmp.Text = "Examinar"
        Me.btnBrowseTmp.UseVisualStyleBackColor = True
        '
        'txtFolderTmp
        '
        Me.txtFolderTmp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFolderTmp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystemDirectories
        Me.txtFolderTmp.BackColor = System.Drawing.Color.Ivory
        Me.txtFolderTmp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolderTmp.Location = New System.Drawing.Point(21, 218)
        Me.txtFolderTmp.Name = "txtFolderTmp"
        Me.txtFolderTmp.Size = New System.Drawing.Size(384, 21)
        Me.txtFolderTmp.TabIndex = 14
        '
        'lblFolderHelp1
        '
        Me.lblFolderHelp1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolderHelp1.ForeColor = System.Drawing.Color.DimGray
        Me.lblFolderHelp1.Location = New System.Drawing.Point(15, 69)
        Me.lblFolderHelp1.Name = "lblFolderHelp1"
        Me.lblFolderHelp1.Size = New System.Drawing.Size(377, 32)
        Me.lblFolderHelp1.TabIndex = 34
        Me.lblFolderHelp1.Text = "lblFolderHelp1"
        '
        'lblFolderTmp
        '
        Me.lblFolderTmp.AutoSize = True
        Me.lblFolderTmp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolderTmp.ForeColor = System.Drawing.Color.DimGray
        Me.lblFolderTmp.Location = New System.Drawing.Point(18, 202)
        Me.lblFolderTmp.Name = "lblFolderTmp"
        Me.lblFolderTmp.Size = New System.Drawing.Size(67, 13)
        Me.lblFolderTmp.TabIndex = 10
        Me.lblFolderTmp.Text = "lblFolderTmp"
        '
        'btnBrowse2
        '
        Me.btnBrowse2.Location = New System.Drawing.Point(415, 126)
        Me.btnBrowse2.Name = "btnBrowse2"
        Me.btnBrowse2.Size = New System.Drawing.Size(62, 23)
        Me.btnBrowse2.TabIndex = 13
        Me.btnBrowse2.TabStop = False
        Me.btnBrowse2.Text = "Examinar"
        Me.btnBrowse2.UseVisualStyleBackColor = True
        '
        'txtFolder2
        '
        Me.txtFolder2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFolder2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystemDirectories
        Me.txtFolder2.BackColor = System.Drawing.Color.Ivory
        Me.txtFolder2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolder2.Location = New System.Drawing.Point(18, 128)
        Me.txtFolder2.Name = "txtFolder2"
        Me.txtFolder2.Size = New System.Drawing.Size(384, 21)
        Me.txtFolder2.TabIndex = 12
        '
        'lblFolder2
        '
        Me.lblFolder2.AutoSize = True
        Me.lblFolder2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolder2.ForeColor = System.Drawing.Color.DimGray
        Me.lblFolder2.Location = New System.Drawing.Point(15, 112)
        Me.lblFolder2.Name = "lblFolder2"
        Me.lblFolder2.Size = New System.Drawing.Size(53, 13)
        Me.lblFolder2.TabIndex = 29
        Me.lblFolder2.Text = "lblFolder2"
        '
        'lblFolder1
        '
        Me.lblFolder1.AutoSize = True
        Me.lblFolder1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolder1.ForeColor = System.Drawing.Color.DimGray
        Me.lblFolder1.Location = New System.Drawing.Point(15, 29)
        Me.lblFolder1.Name = "lblFolder1"
        Me.lblFolder1.Size = New System.Drawing.Size(53, 13)
        Me.lblFolder1.TabIndex = 26
        Me.lblFolder1.Text = "lblFolder1"
        '
        'btnBrowse1
        '
        Me.btnBrowse1.Location = New System.Drawing.Point(415, 43)
        Me.btnBrowse1.Name = "btnBrowse1"
        Me.btnBrowse1.Size = New System.Drawing.Size(62, 23)
        Me.btnBrowse1.TabIndex = 11
        Me.btnBrowse1.TabStop = False
        Me.btnBrowse1.Text = "Examinar"
        Me.btnBrowse1.UseVisualStyleBackColor = True
        '
        'txtFolder1
        '
        Me.txtFolder1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFolder1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystemDirectories
        Me.txtFolder1.BackColor = System.Drawing.Color.Ivory
        Me.txtFolder1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolder1.Location = New System.Drawing.Point(18, 45)
        Me.txtFolder1.Name = "txtFolder1"
        Me.txtFolder1.Size = New System.Drawing.Size(384, 21)
        Me.txtFolder1.TabIndex = 10
        '
        'lblLicenseNr
        '
        Me.lblLicenseNr.AutoSize = True
        Me.lblLicenseNr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicenseNr.Location = New System.Drawing.Point(260, 49)
        Me.lblLicenseNr.Name = "lblLicenseNr"
        Me.lblLicenseNr.Size = New System.Drawing.Size(74, 13)
        Me.lblLicenseNr.TabIndex = 23
        Me.lblLicenseNr.Text = "lblLicenseNr"
        '
        'lblCopyRight
        '
        Me.lblCopyRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCopyRight.AutoSize = True
        Me.lblCopyRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyRight.ForeColor = System.Drawing.Color.Silver
        Me.lblCopyRight.Location = New System.Drawing.Point(16, 88)
        Me.lblCopyRight.Name = "lblCopyRight"
        Me.lblCopyRight.Size = New System.Drawing.Size(137, 14)
        Me.lblCopyRight.TabIndex = 22
        Me.lblCopyRight.Text = "Sollenex ® 2006"
        Me.lblCopyRight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblVersion.Location = New System.Drawing.Point(13, 56)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(136, 19)
        Me.lblVersion.TabIndex = 21
        Me.lblVersion.Text = "Lite Version 1.0"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitol
        '
        Me.lblTitol.AutoSize = True
        Me.lblTitol.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitol.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTitol.Location = New System.Drawing.Point(6, 17)
        Me.lblTitol.Name = "lblTitol"
        Me.lblTitol.Size = New System.Drawing.Size(194, 39)
        Me.lblTitol.TabIndex = 20
        Me.lblTitol.Text = "Obrator"
        '
        'lblLicense
        '
        Me.lblLicense.AutoSize = True
        Me.lblLicense.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicense.Location = New System.Drawing.Point(260, 34)
        Me.lblLicense.Name = "lblLicense"
        Me.lblLicense.Size = New System.Drawing.Size(52, 13)
        Me.lblLicense.TabIndex = 11
        Me.lblLicense.Text = "lblLicense"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cmbDefaultIdioma)
        Me.TabPage2.Controls.Add(Me.lblDefaultIdioma)
        Me.TabPage2.Controls.Add(Me.CheckedListBoxIDI)
        Me.TabPage2.Controls.Add(Me.lblSelectIDI)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(497, 488)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmbDefaultIdioma
        '
        Me.cmbDefaultIdioma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefaultIdioma.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDefaultIdioma.FormattingEnabled = True
        Me.cmbDefaultIdioma.Location = New System.Drawing.Point(282, 368)
        Me.cmbDefaultIdioma.Name = "cmbDefaultIdioma"
        Me.cmbDefaultIdioma.Size = New System.Drawing.Size(203, 21)
        Me.cmbDefaultIdioma.TabIndex = 11
        '
        'lblDefaultIdioma
        '
        Me.lblDefaultIdioma.AutoSize = True
        Me.lblDefaultIdioma.Location = New System.Drawing.Point(13, 371)
        Me.lblDefaultIdioma.Name = "lblDefaultIdioma"
        Me.lblDefaultIdioma.Size = New System.Drawing.Size(84, 13)
        Me.lblDefaultIdioma.TabIndex = 22
        Me.lblDefaultIdioma.Text = "lblDefaultIdioma"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cmbCountryCodeCompany)
        Me.TabPage3.Controls.Add(Me.lblCountryCodeCompany)
        Me.TabPage3.Controls.Add(Me.chkOmetreSegmentsICCiICdelBlocG2)
        Me.TabPage3.Controls.Add(Me.chkOmplirDiesDescansManual)
        Me.TabPage3.Controls.Add(Me.chkIslaInferior2300M2)
        Me.TabPage3.Controls.Add(Me.lblKMH)
        Me.TabPage3.Controls.Add(Me.lblAcceleration)
        Me.TabPage3.Controls.Add(Me.iAccelerationKHxS)
        Me.TabPage3.Controls.Add(Me.chkAutomaticReading)
        Me.TabPage3.Controls.Add(Me.chkStartAdvancedMode)
        Me.TabPage3.Controls.Add(Me.chkMaximizedMain)
        Me.TabPage3.Controls.Add(Me.btnDeleteTGD)
        Me.TabPage3.Controls.Add(Me.lblDeleteTGD)
        Me.TabPage3.Controls.Add(Me.cmbCountryDefine)
        Me.TabPage3.Controls.Add(Me.lblCountryDefine)
        Me.TabPage3.Controls.Add(Me.GroupBoxPassword)
        Me.TabPage3.Controls.Add(Me.chkResumAfterTransfer)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(497, 488)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cmbCountryCodeCompany
        '
        Me.cmbCountryCodeCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCountryCodeCompany.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCountryCodeCompany.FormattingEnabled = True
        Me.cmbCountryCodeCompany.Location = New System.Drawing.Point(272, 461)
        Me.cmbCountryCodeCompany.MaxLength = 2
        Me.cmbCountryCodeCompany.Name = "cmbCountryCodeCompany"
        Me.cmbCountryCodeCompany.Size = New System.Drawing.Size(203, 21)
        Me.cmbCountryCodeCompany.TabIndex = 47
        '
        'lblCountryCodeCompany
        '
        Me.lblCountryCodeCompany.AutoSize = True
        Me.lblCountryCodeCompany.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountryCodeCompany.Location = New System.Drawing.Point(21, 464)
        Me.lblCountryCodeCompany.Name = "lblCountryCodeCompany"
        Me.lblCountryCodeCompany.Size = New System.Drawing.Size(126, 13)
        Me.lblCountryCodeCompany.TabIndex = 46
        Me.lblCountryCodeCompany.Text = "lblCountryCodeCompany"
        '
        'chkOmetreSegmentsICCiICdelBlocG2
        '
        Me.chkOmetreSegmentsICCiICdelBlocG2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOmetreSegmentsICCiICdelBlocG2.Location = New System.Drawing.Point(21, 439)
        Me.chkOmetreSegmentsICCiICdelBlocG2.Name = "chkOmetreSegmentsICCiICdelBlocG2"
        Me.chkOmetreSegmentsICCiICdelBlocG2.Size = New System.Drawing.Size(454, 17)
        Me.chkOmetreSegmentsICCiICdelBlocG2.TabIndex = 45
        Me.chkOmetreSegmentsICCiICdelBlocG2.Text = "chkOmetreSegmentsICCiICdelBlocG2"
        Me.chkOmetreSegmentsICCiICdelBlocG2.UseVisualStyleBackColor = True
        '
        'chkOmplirDiesDescansManual
        '
        Me.chkOmplirDiesDescansManual.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOmplirDiesDescansManual.Location = New System.Drawing.Point(21, 416)
        Me.chkOmplirDiesDescansManual.Name = "chkOmplirDiesDescansManual"
        Me.chkOmplirDiesDescansManual.Size = New System.Drawing.Size(454, 17)
        Me.chkOmplirDiesDescansManual.TabIndex = 44
        Me.chkOmplirDiesDescansManual.Text = "chkOmplirDiesDescansManual"
        Me.chkOmplirDiesDescansManual.UseVisualStyleBackColor = True
        '
        'chkIslaInferior2300M2
        '
        Me.chkIslaInferior2300M2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIslaInferior2300M2.Location = New System.Drawing.Point(21, 393)
        Me.chkIslaInferior2300M2.Name = "chkIslaInferior2300M2"
        Me.chkIslaInferior2300M2.Size = New System.Drawing.Size(454, 17)
        Me.chkIslaInferior2300M2.TabIndex = 43
        Me.chkIslaInferior2300M2.Text = "chkIslaInferior2300M2"
        Me.chkIslaInferior2300M2.UseVisualStyleBackColor = True
        '
        'lblKMH
        '
        Me.lblKMH.AutoSize = True
        Me.lblKMH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKMH.Location = New System.Drawing.Point(356, 371)
        Me.lblKMH.Name = "lblKMH"
        Me.lblKMH.Size = New System.Drawing.Size(31, 13)
        Me.lblKMH.TabIndex = 42
        Me.lblKMH.Text = "Km/h"
        Me.lblKMH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAcceleration
        '
        Me.lblAcceleration.AutoSize = True
        Me.lblAcceleration.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcceleration.Location = New System.Drawing.Point(21, 368)
        Me.lblAcceleration.Name = "lblAcceleration"
        Me.lblAcceleration.Size = New System.Drawing.Size(76, 13)
        Me.lblAcceleration.TabIndex = 40
        Me.lblAcceleration.Text = "lblAcceleration"
        '
        'iAccelerationKHxS
        '
        Me.iAccelerationKHxS.Location = New System.Drawing.Point(274, 366)
        Me.iAccelerationKHxS.Name = "iAccelerationKHxS"
        Me.iAccelerationKHxS.Size = New System.Drawing.Size(77, 21)
        Me.iAccelerationKHxS.TabIndex = 39
        Me.iAccelerationKHxS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkAutomaticReading
        '
        Me.chkAutomaticReading.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAutomaticReading.Location = New System.Drawing.Point(21, 283)
        Me.chkAutomaticReading.Name = "chkAutomaticReading"
        Me.chkAutomaticReading.Size = New System.Drawing.Size(454, 17)
        Me.chkAutomaticReading.TabIndex = 38
        Me.chkAutomaticReading.Text = "chkReadAutomatic"
        Me.chkAutomaticReading.UseVisualStyleBackColor = True
        '
        'chkStartAdvancedMode
        '
        Me.chkStartAdvancedMode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkStartAdvancedMode.Location = New System.Drawing.Point(21, 258)
        Me.chkStartAdvancedMode.Name = "chkStartAdvancedMode"
        Me.chkStartAdvancedMode.Size = New System.Drawing.Size(454, 17)
        Me.chkStartAdvancedMode.TabIndex = 37
        Me.chkStartAdvancedMode.Text = "chkStartAdvancedMode"
        Me.chkStartAdvancedMode.UseVisualStyleBackColor = True
        '
        'chkMaximizedMain
        '
        Me.chkMaximizedMain.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMaximizedMain.Location = New System.Drawing.Point(21, 212)
        Me.chkMaximizedMain.Name = "chkMaximizedMain"
        Me.chkMaximizedMain.Size = New System.Drawing.Size(454, 17)
        Me.chkMaximizedMain.TabIndex = 16
        Me.chkMaximizedMain.Text = "chkMaximizedMain"
        Me.chkMaximizedMain.UseVisualStyleBackColor = True
        '
        'btnDeleteTGD
        '
        Me.btnDeleteTGD.Location = New System.Drawing.Point(434, 334)
        Me.btnDeleteTGD.Name = "btnDeleteTGD"
        Me.btnDeleteTGD.Size = New System.Drawing.Size(41, 23)
        Me.btnDeleteTGD.TabIndex = 19
        Me.btnDeleteTGD.Text = "..."
        Me.btnDeleteTGD.UseVisualStyleBackColor = True
        '
        'lblDeleteTGD
        '
        Me.lblDeleteTGD.AutoSize = True
        Me.lblDeleteTGD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteTGD.Location = New System.Drawing.Point(21, 339)
        Me.lblDeleteTGD.Name = "lblDeleteTGD"
        Me.lblDeleteTGD.Size = New System.Drawing.Size(68, 13)
        Me.lblDeleteTGD.TabIndex = 36
        Me.lblDeleteTGD.Text = "lblDeleteTGD"
        '
        'cmbCountryDefine
        '
        Me.cmbCountryDefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCountryDefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCountryDefine.FormattingEnabled = True
        Me.cmbCountryDefine.Location = New System.Drawing.Point(272, 307)
        Me.cmbCountryDefine.MaxLength = 2
        Me.cmbCountryDefine.Name = "cmbCountryDefine"
        Me.cmbCountryDefine.Size = New System.Drawing.Size(203, 21)
        Me.cmbCountryDefine.TabIndex = 18
        '
        'lblCountryDefine
        '
        Me.lblCountryDefine.AutoSize = True
        Me.lblCountryDefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountryDefine.Location = New System.Drawing.Point(21, 310)
        Me.lblCountryDefine.Name = "lblCountryDefine"
        Me.lblCountryDefine.Size = New System.Drawing.Size(87, 13)
        Me.lblCountryDefine.TabIndex = 35
        Me.lblCountryDefine.Text = "lblCountryDefine"
        '
        'chkResumAfterTransfer
        '
        Me.chkResumAfterTransfer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkResumAfterTransfer.Location = New System.Drawing.Point(21, 235)
        Me.chkResumAfterTransfer.Name = "chkResumAfterTransfer"
        Me.chkResumAfterTransfer.Size = New System.Drawing.Size(454, 17)
        Me.chkResumAfterTransfer.TabIndex = 17
        Me.chkResumAfterTransfer.Text = "chkResumAfterTransfer"
        Me.chkResumAfterTransfer.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBoxMail)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(497, 488)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBoxMail
        '
        Me.GroupBoxMail.Controls.Add(Me.lblComConfig)
        Me.GroupBoxMail.Controls.Add(Me.btnComConfig)
        Me.GroupBoxMail.Controls.Add(Me.PanelCom2)
        Me.GroupBoxMail.Controls.Add(Me.PanelCom1)
        Me.GroupBoxMail.Controls.Add(Me.lblComPosterior)
        Me.GroupBoxMail.Controls.Add(Me.lblComInmediate)
        Me.GroupBoxMail.Controls.Add(Me.rdnComInmediate)
        Me.GroupBoxMail.Controls.Add(Me.chkComActive)
        Me.GroupBoxMail.Controls.Add(Me.rdnComPosterior)
        Me.GroupBoxMail.Location = New System.Drawing.Point(11, 10)
        Me.GroupBoxMail.Name = "GroupBoxMail"
        Me.GroupBoxMail.Size = New System.Drawing.Size(474, 361)
        Me.GroupBoxMail.TabIndex = 1
        Me.GroupBoxMail.TabStop = False
        Me.GroupBoxMail.Text = "Correo electrónico"
        '
        'lblComConfig
        '
        Me.lblComConfig.AutoSize = True
        Me.lblComConfig.Location = New System.Drawing.Point(26, 50)
        Me.lblComConfig.Name = "lblComConfig"
        Me.lblComConfig.Size = New System.Drawing.Size(69, 13)
        Me.lblComConfig.TabIndex = 30
        Me.lblComConfig.Text = "lblComConfig"
        '
        'btnComConfig
        '
        Me.btnComConfig.Location = New System.Drawing.Point(408, 50)
        Me.btnComConfig.Name = "btnComConfig"
        Me.btnComConfig.Size = New System.Drawing.Size(50, 23)
        Me.btnComConfig.TabIndex = 7
        Me.btnComConfig.Text = "..."
        Me.btnComConfig.UseVisualStyleBackColor = True
        '
        'PanelCom2
        '
        Me.PanelCom2.Controls.Add(Me.lblComHeaderMailCC)
        Me.PanelCom2.Controls.Add(Me.rdnComCC1)
        Me.PanelCom2.Controls.Add(Me.txtComMailCC)
        Me.PanelCom2.Controls.Add(Me.rdnComCC2)
        Me.PanelCom2.Location = New System.Drawing.Point(13, 274)
        Me.PanelCom2.Name = "PanelCom2"
        Me.PanelCom2.Size = New System.Drawing.Size(451, 74)
        Me.PanelCom2.TabIndex = 10
        '
        'lblComHeaderMailCC
        '
        Me.lblComHeaderMailCC.AutoSize = True
        Me.lblComHeaderMailCC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComHeaderMailCC.Location = New System.Drawing.Point(3, 5)
        Me.lblComHeaderMailCC.Name = "lblComHeaderMailCC"
        Me.lblComHeaderMailCC.Size = New System.Drawing.Size(123, 13)
        Me.lblComHeaderMailCC.TabIndex = 13
        Me.lblComHeaderMailCC.Text = "lblComHeaderMailCC"
        '
        'rdnComCC1
        '
        Me.rdnComCC1.AutoSize = True
        Me.rdnComCC1.Location = New System.Drawing.Point(16, 21)
        Me.rdnComCC1.Name = "rdnComCC1"
        Me.rdnComCC1.Size = New System.Drawing.Size(82, 17)
        Me.rdnComCC1.TabIndex = 17
        Me.rdnComCC1.TabStop = True
        Me.rdnComCC1.Text = "rdnComCC1"
        Me.rdnComCC1.UseVisualStyleBackColor = True
        '
        'txtComMailCC
        '
        Me.txtComMailCC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComMailCC.Location = New System.Drawing.Point(119, 44)
        Me.txtComMailCC.MaxLength = 128
        Me.txtComMailCC.Name = "txtComMailCC"
        Me.txtComMailCC.Size = New System.Drawing.Size(323, 21)
        Me.txtComMailCC.TabIndex = 19
        '
        'rdnComCC2
        '
        Me.rdnComCC2.AutoSize = True
        Me.rdnComCC2.Location = New System.Drawing.Point(16, 44)
        Me.rdnComCC2.Name = "rdnComCC2"
        Me.rdnComCC2.Size = New System.Drawing.Size(82, 17)
        Me.rdnComCC2.TabIndex = 18
        Me.rdnComCC2.TabStop = True
        Me.rdnComCC2.Text = "rdnComCC2"
        Me.rdnComCC2.UseVisualStyleBackColor = True
        '
        'PanelCom1
        '
        Me.PanelCom1.Controls.Add(Me.lblComCompte1)
        Me.PanelCom1.Controls.Add(Me.lblComHeaderMailTo)
        Me.PanelCom1.Controls.Add(Me.rdnComTo1)
        Me.PanelCom1.Controls.Add(Me.txtComMailTo)
        Me.PanelCom1.Controls.Add(Me.rdnComTo2)
        Me.PanelCom1.Location = New System.Drawing.Point(13, 179)
        Me.PanelCom1.Name = "PanelCom1"
        Me.PanelCom1.Size = New System.Drawing.Size(451, 89)
        Me.PanelCom1.TabIndex = 9
        '
        'lblComCompte1
        '
        Me.lblComCompte1.AutoSize = True
        Me.lblComCompte1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComCompte1.Location = New System.Drawing.Point(40, 46)
        Me.lblComCompte1.Name = "lblComCompte1"
        Me.lblComCompte1.Size = New System.Drawing.Size(81, 13)
        Me.lblComCompte1.TabIndex = 10
        Me.lblComCompte1.Text = "lblComCompte1"
        '
        'lblComHeaderMailTo
        '
        Me.lblComHeaderMailTo.AutoSize = True
        Me.lblComHeaderMailTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComHeaderMailTo.Location = New System.Drawing.Point(3, 10)
        Me.lblComHeaderMailTo.Name = "lblComHeaderMailTo"
        Me.lblComHeaderMailTo.Size = New System.Drawing.Size(123, 13)
        Me.lblComHeaderMailTo.TabIndex = 9
        Me.lblComHeaderMailTo.Text = "lblComHeaderMailTo"
        '
        'rdnComTo1
        '
        Me.rdnComTo1.AutoSize = True
        Me.rdnComTo1.Location = New System.Drawing.Point(16, 26)
        Me.rdnComTo1.Name = "rdnComTo1"
        Me.rdnComTo1.Size = New System.Drawing.Size(80, 17)
        Me.rdnComTo1.TabIndex = 14
        Me.rdnComTo1.TabStop = True
        Me.rdnComTo1.Text = "rdnComTo1"
        Me.rdnComTo1.UseVisualStyleBackColor = True
        '
        'txtComMailTo
        '
        Me.txtComMailTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComMailTo.Location = New System.Drawing.Point(122, 43)
        Me.txtComMailTo.MaxLength = 128
        Me.txtComMailTo.Name = "txtComMailTo"
        Me.txtComMailTo.Size = New System.Drawing.Size(323, 21)
        Me.txtComMailTo.TabIndex = 15
        '
        'rdnComTo2
        '
        Me.rdnComTo2.AutoSize = True
        Me.rdnComTo2.Location = New System.Drawing.Point(16, 63)
        Me.rdnComTo2.Name = "rdnComTo2"
        Me.rdnComTo2.Size = New System.Drawing.Size(80, 17)
        Me.rdnComTo2.TabIndex = 16
        Me.rdnComTo2.TabStop = True
        Me.rdnComTo2.Text = "rdnComTo2"
        Me.rdnComTo2.UseVisualStyleBackColor = True
        Me.rdnComTo2.Visible = False
        '
        'lblComPosterior
        '
        Me.lblComPosterior.Location = New System.Drawing.Point(46, 148)
        Me.lblComPosterior.Name = "lblComPosterior"
        Me.lblComPosterior.Size = New System.Drawing.Size(409, 29)
        Me.lblComPosterior.TabIndex = 5
        Me.lblComPosterior.Text = "lblComPosterior"
        '
        'lblComInmediate
        '
        Me.lblComInmediate.Location = New System.Drawing.Point(45, 91)
        Me.lblComInmediate.Name = "lblComInmediate"
        Me.lblComInmediate.Size = New System.Drawing.Size(415, 33)
        Me.lblComInmediate.TabIndex = 4
        Me.lblComInmediate.Text = "lblComInmediate"
        '
        'rdnComInmediate
        '
        Me.rdnComInmediate.AutoSize = True
        Me.rdnComInmediate.Checked = True
        Me.rdnComInmediate.Location = New System.Drawing.Point(29, 73)
        Me.rdnComInmediate.Name = "rdnComInmediate"
        Me.rdnComInmediate.Size = New System.Drawing.Size(110, 17)
        Me.rdnComInmediate.TabIndex = 12
        Me.rdnComInmediate.TabStop = True
        Me.rdnComInmediate.Text = "rdnComInmediate"
        Me.rdnComInmediate.UseVisualStyleBackColor = True
        '
        'chkComActive
        '
        Me.chkComActive.AutoSize = True
        Me.chkComActive.Location = New System.Drawing.Point(13, 30)
        Me.chkComActive.Name = "chkComActive"
        Me.chkComActive.Size = New System.Drawing.Size(93, 17)
        Me.chkComActive.TabIndex = 10
        Me.chkComActive.Text = "chkComActive"
        Me.chkComActive.UseVisualStyleBackColor = True
        '
        'rdnComPosterior
        '
        Me.rdnComPosterior.AutoSize = True
        Me.rdnComPosterior.Location = New System.Drawing.Point(29, 129)
        Me.rdnComPosterior.Name = "rdnComPosterior"
        Me.rdnComPosterior.Size = New System.Drawing.Size(105, 17)
        Me.rdnComPosterior.TabIndex = 13
        Me.rdnComPosterior.Text = "rdnComPosterior"
        Me.rdnComPosterior.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.LayoutControl1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(497, 488)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.lvLog)
        Me.LayoutControl1.Controls.Add(Me.btnTestFTP)
        Me.LayoutControl1.Controls.Add(Me.chkFTPActive)
        Me.LayoutControl1.Controls.Add(Me.iFTPPassword)
        Me.LayoutControl1.Controls.Add(Me.iFTPServerIP)
        Me.LayoutControl1.Controls.Add(Me.iFTPUser)
        Me.LayoutControl1.Location = New System.Drawing.Point(6, 6)
        Me.LayoutControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LayoutControl1.LookAndFeel.UseWindowsXPTheme = True
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(486, 429)
        Me.LayoutControl1.TabIndex = 7
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'lvLog
        '
        Me.lvLog.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnLog})
        Me.lvLog.FullRowSelect = True
        Me.lvLog.GridLines = True
        Me.lvLog.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvLog.HideSelection = False
        ListViewItem1.StateImageIndex = 0
        Me.lvLog.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2})
        Me.lvLog.LabelWrap = False
        Me.lvLog.Location = New System.Drawing.Point(7, 154)
        Me.lvLog.MultiSelect = False
        Me.lvLog.Name = "lvLog"
        Me.lvLog.ShowGroups = False
        Me.lvLog.Size = New System.Drawing.Size(472, 267)
        Me.lvLog.TabIndex = 27
        Me.lvLog.UseCompatibleStateImageBehavior = False
        Me.lvLog.View = System.Windows.Forms.View.Details
        '
        'ColumnLog
        '
        Me.ColumnLog.Width = 1200
        '
        'btnTestFTP
        '
        Me.btnTestFTP.Location = New System.Drawing.Point(364, 115)
        Me.btnTestFTP.Name = "btnTestFTP"
        Me.btnTestFTP.Size = New System.Drawing.Size(111, 24)
        Me.btnTestFTP.TabIndex = 23
        Me.btnTestFTP.TabStop = False
        Me.btnTestFTP.Text = "Button1"
        Me.btnTestFTP.UseVisualStyleBackColor = True
        '
        'chkFTPActive
        '
        Me.chkFTPActive.Location = New System.Drawing.Point(11, 29)
        Me.chkFTPActive.Name = "chkFTPActive"
        Me.chkFTPActive.Size = New System.Drawing.Size(464, 20)
        Me.chkFTPActive.TabIndex = 10
        Me.chkFTPActive.Text = "CheckBox1"
        Me.chkFTPActive.UseVisualStyleBackColor = True
        '
        'iFTPPassword
        '
        Me.iFTPPassword.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iFTPPassword.Location = New System.Drawing.Point(109, 119)
        Me.iFTPPassword.MaxLength = 128
        Me.iFTPPassword.Name = "iFTPPassword"
        Me.iFTPPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.iFTPPassword.Size = New System.Drawing.Size(204, 20)
        Me.iFTPPassword.TabIndex = 22
        '
        'iFTPServerIP
        '
        Me.iFTPServerIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iFTPServerIP.Location = New System.Drawing.Point(109, 59)
        Me.iFTPServerIP.MaxLength = 128
        Me.iFTPServerIP.Name = "iFTPServerIP"
        Me.iFTPServerIP.Size = New System.Drawing.Size(204, 20)
        Me.iFTPServerIP.TabIndex = 20
        '
        'iFTPUser
        '
        Me.iFTPUser.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iFTPUser.Location = New System.Drawing.Point(109, 89)
        Me.iFTPUser.MaxLength = 128
        Me.iFTPUser.Name = "iFTPUser"
        Me.iFTPUser.Size = New System.Drawing.Size(204, 20)
        Me.iFTPUser.TabIndex = 21
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.GroupBoxFTPConfig, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(486, 429)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'GroupBoxFTPConfig
        '
        Me.GroupBoxFTPConfig.CustomizationFormText = "LayoutControlGroup2"
        Me.GroupBoxFTPConfig.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.txtFTPServerIP, Me.txtFTPUser, Me.txtFTPPassword, Me.EmptySpaceItem3, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlItem3})
        Me.GroupBoxFTPConfig.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxFTPConfig.Name = "GroupBoxFTPConfig"
        Me.GroupBoxFTPConfig.OptionsItemText.TextToControlDistance = 5
        Me.GroupBoxFTPConfig.Size = New System.Drawing.Size(482, 147)
        Me.GroupBoxFTPConfig.Text = "GroupBoxFTPConfig"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.chkFTPActive
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(474, 30)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'txtFTPServerIP
        '
        Me.txtFTPServerIP.Control = Me.iFTPServerIP
        Me.txtFTPServerIP.CustomizationFormText = "txtFTPServerIP"
        Me.txtFTPServerIP.Location = New System.Drawing.Point(15, 30)
        Me.txtFTPServerIP.Name = "txtFTPServerIP"
        Me.txtFTPServerIP.Size = New System.Drawing.Size(297, 30)
        Me.txtFTPServerIP.Text = "txtFTPServerIP"
        Me.txtFTPServerIP.TextSize = New System.Drawing.Size(78, 13)
        Me.txtFTPServerIP.TextToControlDistance = 5
        '
        'txtFTPUser
        '
        Me.txtFTPUser.Control = Me.iFTPUser
        Me.txtFTPUser.CustomizationFormText = "txtFTPUser"
        Me.txtFTPUser.Location = New System.Drawing.Point(15, 60)
        Me.txtFTPUser.Name = "txtFTPUser"
        Me.txtFTPUser.Size = New System.Drawing.Size(297, 30)
        Me.txtFTPUser.Text = "txtFTPUser"
        Me.txtFTPUser.TextSize = New System.Drawing.Size(78, 13)
        Me.txtFTPUser.TextToControlDistance = 5
        '
        'txtFTPPassword
        '
        Me.txtFTPPassword.Control = Me.iFTPPassword
        Me.txtFTPPassword.CustomizationFormText = "txtFTPPassword"
        Me.txtFTPPassword.Location = New System.Drawing.Point(15, 90)
        Me.txtFTPPassword.Name = "txtFTPPassword"
        Me.txtFTPPassword.Size = New System.Drawing.Size(297, 30)
        Me.txtFTPPassword.Text = "txtFTPPassword"
        Me.txtFTPPassword.TextSize = New System.Drawing.Size(78, 13)
        Me.txtFTPPassword.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(312, 30)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(162, 56)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 30)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(15, 90)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(312, 86)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(41, 34)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnTestFTP
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(353, 86)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(121, 34)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.lvLog
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 147)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(482, 277)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'btnClearLog
        '
        Me.btnClearLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClearLog.Location = New System.Drawing.Point(4, 523)
        Me.btnClearLog.Name = "btnClearLog"
        Me.btnClearLog.Size = New System.Drawing.Size(108, 28)
        Me.btnClearLog.TabIndex = 7
        Me.btnClearLog.TabStop = False
        Me.btnClearLog.Text = "Button1"
        Me.btnClearLog.UseVisualStyleBackColor = True
        Me.btnClearLog.Visible = False
        '
        'FrmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 558)
        Me.Controls.Add(Me.btnClearLog)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TabControlG)
        Me.Controls.Add(Me.btnOk)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmConfig"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmOptionsAdv"
        Me.GroupBoxPassword.ResumeLayout(False)
        Me.GroupBoxPassword.PerformLayout()
        Me.TabControlG.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBoxFolder.ResumeLayout(False)
        Me.GroupBoxFolder.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.iAccelerationKHxS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBoxMail.ResumeLayout(False)
        Me.GroupBoxMail.PerformLayout()
        Me.PanelCom2.ResumeLayout(False)
        Me.PanelCom2.PerformLayout()
        Me.PanelCom1.ResumeLayout(False)
        Me.PanelCom1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBoxFTPConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTPServerIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTPUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTPPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxPassword As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents CheckedListBoxIDI As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblSelectIDI As System.Windows.Forms.Label
    Friend WithEvents TabControlG As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxMail As System.Windows.Forms.GroupBox
    Friend WithEvents rdnComPosterior As System.Windows.Forms.RadioButton
    Friend WithEvents chkComActive As System.Windows.Forms.CheckBox
    Friend WithEvents rdnComInmediate As System.Windows.Forms.RadioButton
    Friend WithEvents lblComInmediate As System.Windows.Forms.Label
    Friend WithEvents lblComPosterior As System.Windows.Forms.Label
    Friend WithEvents rdnComTo1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtComMailTo As System.Windows.Forms.TextBox
    Friend WithEvents rdnComTo2 As System.Windows.Forms.RadioButton
    Friend WithEvents PanelCom1 As System.Windows.Forms.Panel
    Friend WithEvents PanelCom2 As System.Windows.Forms.Panel
    Friend WithEvents rdnComCC1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtComMailCC As System.Windows.Forms.TextBox
    Friend WithEvents rdnComCC2 As System.Windows.Forms.RadioButton
    Friend WithEvents lblComHeaderMailCC As System.Windows.Forms.Label
    Friend WithEvents lblComHeaderMailTo As System.Windows.Forms.Label
    Friend WithEvents lblComCompte1 As System.Windows.Forms.Label
    Friend WithEvents lblLicense As System.Windows.Forms.Label
    Friend WithEvents lblCopyRight As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblTitol As System.Windows.Forms.Label
    Friend WithEvents lblLicenseNr As System.Windows.Forms.Label
    Friend WithEvents lblDefaultIdioma As System.Windows.Forms.Label
    Friend WithEvents cmbDefaultIdioma As System.Windows.Forms.ComboBox
    Friend WithEvents btnBrowse1 As System.Windows.Forms.Button
    Friend WithEvents txtFolder1 As System.Windows.Forms.TextBox
    Friend WithEvents lblFolder1 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserFile As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBoxFolder As System.Windows.Forms.GroupBox
    Friend WithEvents txtFolderTmp As System.Windows.Forms.TextBox
    Friend WithEvents btnRenewLicense As System.Windows.Forms.Button
    Friend WithEvents btnBrowse2 As System.Windows.Forms.Button
    Friend WithEvents txtFolder2 As System.Windows.Forms.TextBox
    Friend WithEvents lblFolder2 As System.Windows.Forms.Label
    Friend WithEvents lblFolderTmp As System.Windows.Forms.Label
    Friend WithEvents btnBrowseTmp As System.Windows.Forms.Button
    Friend WithEvents txtPassword2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword2 As System.Windows.Forms.Label
    Friend WithEvents lblPassword1 As System.Windows.Forms.Label
    Friend WithEvents chkPasswordIntro As System.Windows.Forms.CheckBox
    Friend WithEvents txtPassword4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword3 As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword4 As System.Windows.Forms.Label
    Friend WithEvents lblPassword3 As System.Windows.Forms.Label
    Friend WithEvents chkPasswordOptionsAdv As System.Windows.Forms.CheckBox
    Friend WithEvents lblComConfig As System.Windows.Forms.Label
    Friend WithEvents btnComConfig As System.Windows.Forms.Button
    Friend WithEvents lblFolderHelp1 As System.Windows.Forms.Label
    Friend WithEvents chkResumAfterTransfer As System.Windows.Forms.CheckBox
    Friend WithEvents lblCountryDefine As System.Windows.Forms.Label
    Friend WithEvents cmbCountryDefine As System.Windows.Forms.ComboBox
    Friend WithEvents lblWarningLimitCard As System.Windows.Forms.Label
    Friend WithEvents lblDeleteTGD As System.Windows.Forms.Label
    Friend WithEvents btnDeleteTGD As System.Windows.Forms.Button
    Friend WithEvents chkMaximizedMain As System.Windows.Forms.CheckBox
    Friend WithEvents lblFolderHelp2 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents chkFTPActive As System.Windows.Forms.CheckBox
    Friend WithEvents iFTPPassword As System.Windows.Forms.TextBox
    Friend WithEvents iFTPServerIP As System.Windows.Forms.TextBox
    Friend WithEvents iFTPUser As System.Windows.Forms.TextBox
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GroupBoxFTPConfig As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtFTPServerIP As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtFTPUser As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtFTPPassword As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnTestFTP As System.Windows.Forms.Button
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lvLog As System.Windows.Forms.ListView
    Friend WithEvents ColumnLog As System.Windows.Forms.ColumnHeader
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClearLog As System.Windows.Forms.Button
    Friend WithEvents btnSetDefaults As System.Windows.Forms.Button
    Friend WithEvents chkStartAdvancedMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutomaticReading As System.Windows.Forms.CheckBox
    Friend WithEvents lblAcceleration As System.Windows.Forms.Label
    Friend WithEvents iAccelerationKHxS As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblKMH As System.Windows.Forms.Label
    Friend WithEvents chkIslaInferior2300M2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOmplirDiesDescansManual As System.Windows.Forms.CheckBox
    Friend WithEvents chkOmetreSegmentsICCiICdelBlocG2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblCountryCodeCompany As System.Windows.Forms.Label
    Friend WithEvents cmbCountryCodeCompany As System.Windows.Forms.ComboBox
End Class
