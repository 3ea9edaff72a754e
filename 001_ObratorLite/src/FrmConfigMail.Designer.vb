<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConfigMail
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblHostName = New System.Windows.Forms.Label
        Me.txtHostName = New System.Windows.Forms.TextBox
        Me.lblPortNumber = New System.Windows.Forms.Label
        Me.numPortNumber = New System.Windows.Forms.NumericUpDown
        Me.lblFrom = New System.Windows.Forms.Label
        Me.txtFrom = New System.Windows.Forms.TextBox
        Me.lblUserName = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.chkEnableSSL = New System.Windows.Forms.CheckBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.numPortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'one row per field: label at x 12, box at x 130
        '
        Me.lblHostName.Location = New System.Drawing.Point(12, 15)
        Me.lblHostName.Size = New System.Drawing.Size(114, 16)
        Me.txtHostName.Location = New System.Drawing.Point(130, 12)
        Me.txtHostName.Size = New System.Drawing.Size(238, 20)
        Me.txtHostName.TabIndex = 0
        Me.lblPortNumber.Location = New System.Drawing.Point(12, 43)
        Me.lblPortNumber.Size = New System.Drawing.Size(114, 16)
        Me.numPortNumber.Location = New System.Drawing.Point(130, 40)
        Me.numPortNumber.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numPortNumber.Size = New System.Drawing.Size(80, 20)
        Me.numPortNumber.TabIndex = 1
        Me.lblFrom.Location = New System.Drawing.Point(12, 71)
        Me.lblFrom.Size = New System.Drawing.Size(114, 16)
        Me.txtFrom.Location = New System.Drawing.Point(130, 68)
        Me.txtFrom.Size = New System.Drawing.Size(238, 20)
        Me.txtFrom.TabIndex = 2
        Me.lblUserName.Location = New System.Drawing.Point(12, 99)
        Me.lblUserName.Size = New System.Drawing.Size(114, 16)
        Me.txtUserName.Location = New System.Drawing.Point(130, 96)
        Me.txtUserName.Size = New System.Drawing.Size(238, 20)
        Me.txtUserName.TabIndex = 3
        Me.lblPassword.Location = New System.Drawing.Point(12, 127)
        Me.lblPassword.Size = New System.Drawing.Size(114, 16)
        Me.txtPassword.Location = New System.Drawing.Point(130, 124)
        Me.txtPassword.PasswordChar = "*"c
        Me.txtPassword.Size = New System.Drawing.Size(238, 20)
        Me.txtPassword.TabIndex = 4
        Me.chkEnableSSL.Location = New System.Drawing.Point(130, 150)
        Me.chkEnableSSL.Size = New System.Drawing.Size(238, 20)
        Me.chkEnableSSL.TabIndex = 5
        Me.btnOk.Location = New System.Drawing.Point(200, 180)
        Me.btnOk.Size = New System.Drawing.Size(82, 28)
        Me.btnOk.TabIndex = 6
        Me.btnCancel.Location = New System.Drawing.Point(286, 180)
        Me.btnCancel.Size = New System.Drawing.Size(82, 28)
        Me.btnCancel.TabIndex = 7
        '
        'FrmConfigMail
        '
        Me.AcceptButton = Me.btnOk
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(380, 218)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblHostName, Me.txtHostName, Me.lblPortNumber, Me.numPortNumber, _
            Me.lblFrom, Me.txtFrom, Me.lblUserName, Me.txtUserName, Me.lblPassword, Me.txtPassword, Me.chkEnableSSL, Me.btnOk, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmConfigMail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.numPortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblHostName As System.Windows.Forms.Label
    Friend WithEvents txtHostName As System.Windows.Forms.TextBox
    Friend WithEvents lblPortNumber As System.Windows.Forms.Label
    Friend WithEvents numPortNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents chkEnableSSL As System.Windows.Forms.CheckBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
