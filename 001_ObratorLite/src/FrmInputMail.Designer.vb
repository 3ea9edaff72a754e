<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmInputMail
	Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)

		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)

	End Sub

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.lblMailTo = New System.Windows.Forms.Label
		Me.btnCancel = New System.Windows.Forms.Button
		Me.btnOk = New System.Windows.Forms.Button
		Me.PicIcon = New System.Windows.Forms.PictureBox
		Me.txtMailTo = New System.Windows.Forms.TextBox
		Me.txtMailCC = New System.Windows.Forms.TextBox
		Me.lblMailCC = New System.Windows.Forms.Label
		CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'lblMailTo
		'
		Me.lblMailTo.AutoSize = True
		Me.lblMailTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMailTo.Location = New System.Drawing.Point(62, 16)
		Me.lblMailTo.Name = "lblMailTo"
		Me.lblMailTo.Size = New System.Drawing.Size(47, 13)
		Me.lblMailTo.TabIndex = 41
		Me.lblMailTo.Text = "lblMailTo"
		'
		'btnCancel
		'
		Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnCancel.Location = New System.Drawing.Point(440, 68)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Padding = New System.Windows.Forms.Padding(3)
		Me.btnCancel.Size = New System.Drawing.Size(82, 28)
		Me.btnCancel.TabIndex = 3
		Me.btnCancel.Text = "&Cancelar"
		Me.btnCancel.UseVisualStyleBackColor = True
		'
		'btnOk
		'
		Me.btnOk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnOk.Location = New System.Drawing.Point(355, 68)
		Me.btnOk.Name = "btnOk"
		Me.btnOk.Padding = New System.Windows.Forms.Padding(3)
		Me.btnOk.Size = New System.Drawing.Size(82, 28)
		Me.btnOk.TabIndex = 2
		Me.btnOk.Text = "Aceptar"
		Me.btnOk.UseVisualStyleBackColor = True
		'
		'PicIcon
		'
		Me.PicIcon.Image = My.Resources.Resources.imgMail
		Me.PicIcon.Location = New System.Drawing.Point(10, 12)
		Me.PicIcon.Name = "PicIcon"
		Me.PicIcon.Size = New System.Drawing.Size(32, 32)
		Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PicIcon.TabIndex = 39
		Me.PicIcon.TabStop = False
		'
		'txtMailTo
		'
		Me.txtMailTo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMailTo.Location = New System.Drawing.Point(115, 12)
		Me.txtMailTo.Name = "txtMailTo"
		Me.txtMailTo.Size = New System.Drawing.Size(407, 22)
		Me.txtMailTo.TabIndex = 0
		'
		'txtMailCC
		'
		Me.txtMailCC.Enabled = False
		Me.txtMailCC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMailCC.Location = New System.Drawing.Point(115, 40)
		Me.txtMailCC.Name = "txtMailCC"
		Me.txtMailCC.Size = New System.Drawing.Size(407, 22)
		Me.txtMailCC.TabIndex = 1
		'
		'lblMailCC
		'
		Me.lblMailCC.AutoSize = True
		Me.lblMailCC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMailCC.Location = New System.Drawing.Point(62, 43)
		Me.lblMailCC.Name = "lblMailCC"
		Me.lblMailCC.Size = New System.Drawing.Size(49, 13)
		Me.lblMailCC.TabIndex = 43
		Me.lblMailCC.Text = "lblMailCC"
		'
		'FrmInputMail
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(529, 107)
		Me.Controls.Add(Me.txtMailCC)
		Me.Controls.Add(Me.lblMailCC)
		Me.Controls.Add(Me.txtMailTo)
		Me.Controls.Add(Me.lblMailTo)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.btnOk)
		Me.Controls.Add(Me.PicIcon)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "FrmInputMail"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "FrmInputMail"
		CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

	Friend WithEvents lblMailTo As System.Windows.Forms.Label
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents btnOk As System.Windows.Forms.Button
	Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
	Friend WithEvents txtMailTo As System.Windows.Forms.TextBox
	Friend WithEvents txtMailCC As System.Windows.Forms.TextBox
	Friend WithEvents lblMailCC As System.Windows.Forms.Label

End Class
