<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFormatFiles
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
        Me.FolderBrowserFile = New System.Windows.Forms.FolderBrowserDialog
        Me.grpFormatFolder = New System.Windows.Forms.GroupBox
        Me.btnBrowseOutput = New System.Windows.Forms.Button
        Me.chkChangeOutFolder = New System.Windows.Forms.CheckBox
        Me.iOutPath = New System.Windows.Forms.TextBox
        Me.lblOrigin = New System.Windows.Forms.Label
        Me.btnBrowseInput = New System.Windows.Forms.Button
        Me.txtOrigin = New System.Windows.Forms.TextBox
        Me.grpFormatFiles = New System.Windows.Forms.GroupBox
        Me.chkVerTodosLosFicheros = New System.Windows.Forms.CheckBox
        Me.ckLlistaFitxers = New System.Windows.Forms.CheckedListBox
        Me.btnChangeFormat = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.cbFormats = New System.Windows.Forms.ComboBox
        Me.linkHelp = New System.Windows.Forms.LinkLabel
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl
        Me.grpFormatFolder.SuspendLayout()
        Me.grpFormatFiles.SuspendLayout()
        Me.SuspendLayout()
        '
        'FolderBrowserFile
        '
        '
        'grpFormatFolder
        '
        Me.grpFormatFolder.Controls.Add(Me.btnBrowseOutput)
        Me.grpFormatFolder.Controls.Add(Me.chkChangeOutFolder)
        Me.grpFormatFolder.Controls.Add(Me.iOutPath)
        Me.grpFormatFolder.Controls.Add(Me.lblOrigin)
        Me.grpFormatFolder.Controls.Add(Me.btnBrowseInput)
        Me.grpFormatFolder.Controls.Add(Me.txtOrigin)
        Me.grpFormatFolder.Location = New System.Drawing.Point(12, 37)
        Me.grpFormatFolder.Name = "grpFormatFolder"
        Me.grpFormatFolder.Size = New System.Drawing.Size(676, 108)
        Me.grpFormatFolder.TabIndex = 32
        Me.grpFormatFolder.TabStop = False
        Me.grpFormatFolder.Text = "[grpFormatFolder]"
        '
        'btnBrowseOutput
        '
        Me.btnBrowseOutput.Enabled = False
        Me.btnBrowseOutput.Location = New System.Drawing.Point(589, 79)
        Me.btnBrowseOutput.Name = "btnBrowseOutput"
        Me.btnBrowseOutput.Size = New System.Drawing.Size(77, 23)
        Me.btnBrowseOutput.TabIndex = 42
        Me.btnBrowseOutput.Text = "Examinar"
        Me.btnBrowseOutput.UseVisualStyleBackColor = True
        '
        'chkChangeOutFolder
        '
        Me.chkChangeOutFolder.AutoSize = True
        Me.chkChangeOutFolder.Location = New System.Drawing.Point(11, 63)
        Me.chkChangeOutFolder.Name = "chkChangeOutFolder"
        Me.chkChangeOutFolder.Size = New System.Drawing.Size(133, 17)
        Me.chkChangeOutFolder.TabIndex = 40
        Me.chkChangeOutFolder.Text = "[chkChangeOutFolder]"
        Me.chkChangeOutFolder.UseVisualStyleBackColor = True
        '
        'iOutPath
        '
        Me.iOutPath.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.iOutPath.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystemDirectories
        Me.iOutPath.Enabled = False
        Me.iOutPath.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iOutPath.Location = New System.Drawing.Point(10, 81)
        Me.iOutPath.Name = "iOutPath"
        Me.iOutPath.Size = New System.Drawing.Size(573, 21)
        Me.iOutPath.TabIndex = 41
        '
        'lblOrigin
        '
        Me.lblOrigin.AutoSize = True
        Me.lblOrigin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrigin.Location = New System.Drawing.Point(7, 20)
        Me.lblOrigin.Name = "lblOrigin"
        Me.lblOrigin.Size = New System.Drawing.Size(45, 13)
        Me.lblOrigin.TabIndex = 32
        Me.lblOrigin.Text = "lblOrigin"
        '
        'btnBrowseInput
        '
        Me.btnBrowseInput.Location = New System.Drawing.Point(589, 34)
        Me.btnBrowseInput.Name = "btnBrowseInput"
        Me.btnBrowseInput.Size = New System.Drawing.Size(77, 23)
        Me.btnBrowseInput.TabIndex = 34
        Me.btnBrowseInput.Text = "Examinar"
        Me.btnBrowseInput.UseVisualStyleBackColor = True
        '
        'txtOrigin
        '
        Me.txtOrigin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtOrigin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystemDirectories
        Me.txtOrigin.Enabled = False
        Me.txtOrigin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigin.Location = New System.Drawing.Point(10, 36)
        Me.txtOrigin.Name = "txtOrigin"
        Me.txtOrigin.Size = New System.Drawing.Size(573, 21)
        Me.txtOrigin.TabIndex = 33
        '
        'grpFormatFiles
        '
        Me.grpFormatFiles.Controls.Add(Me.chkVerTodosLosFicheros)
        Me.grpFormatFiles.Controls.Add(Me.ckLlistaFitxers)
        Me.grpFormatFiles.Location = New System.Drawing.Point(12, 148)
        Me.grpFormatFiles.Name = "grpFormatFiles"
        Me.grpFormatFiles.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.grpFormatFiles.Size = New System.Drawing.Size(676, 339)
        Me.grpFormatFiles.TabIndex = 33
        Me.grpFormatFiles.TabStop = False
        Me.grpFormatFiles.Text = "[grpFormatFiles]"
        '
        'chkVerTodosLosFicheros
        '
        Me.chkVerTodosLosFicheros.AutoSize = True
        Me.chkVerTodosLosFicheros.Location = New System.Drawing.Point(11, 315)
        Me.chkVerTodosLosFicheros.Name = "chkVerTodosLosFicheros"
        Me.chkVerTodosLosFicheros.Size = New System.Drawing.Size(153, 17)
        Me.chkVerTodosLosFicheros.TabIndex = 35
        Me.chkVerTodosLosFicheros.Text = "[chkVerTodosLosFicheros]"
        Me.chkVerTodosLosFicheros.UseVisualStyleBackColor = True
        '
        'ckLlistaFitxers
        '
        Me.ckLlistaFitxers.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckLlistaFitxers.FormattingEnabled = True
        Me.ckLlistaFitxers.Location = New System.Drawing.Point(10, 18)
        Me.ckLlistaFitxers.Margin = New System.Windows.Forms.Padding(10, 10, 10, 10)
        Me.ckLlistaFitxers.Name = "ckLlistaFitxers"
        Me.ckLlistaFitxers.Size = New System.Drawing.Size(656, 292)
        Me.ckLlistaFitxers.TabIndex = 1
        '
        'btnChangeFormat
        '
        Me.btnChangeFormat.Location = New System.Drawing.Point(547, 521)
        Me.btnChangeFormat.Name = "btnChangeFormat"
        Me.btnChangeFormat.Size = New System.Drawing.Size(144, 26)
        Me.btnChangeFormat.TabIndex = 36
        Me.btnChangeFormat.Text = "[btnChangeFormat]"
        Me.btnChangeFormat.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(12, 493)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(163, 26)
        Me.btnSelect.TabIndex = 38
        Me.btnSelect.Text = "[btnSelect]"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'cbFormats
        '
        Me.cbFormats.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormats.FormattingEnabled = True
        Me.cbFormats.Location = New System.Drawing.Point(12, 525)
        Me.cbFormats.Name = "cbFormats"
        Me.cbFormats.Size = New System.Drawing.Size(524, 21)
        Me.cbFormats.TabIndex = 37
        '
        'linkHelp
        '
        Me.linkHelp.AutoSize = True
        Me.linkHelp.Location = New System.Drawing.Point(637, 5)
        Me.linkHelp.Name = "linkHelp"
        Me.linkHelp.Size = New System.Drawing.Size(51, 13)
        Me.linkHelp.TabIndex = 39
        Me.linkHelp.TabStop = True
        Me.linkHelp.Text = "[linkHelp]"
        Me.linkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInfo
        '
        Me.lblInfo.Appearance.BackColor = System.Drawing.Color.Cornsilk
        Me.lblInfo.Appearance.Options.UseBackColor = True
        Me.lblInfo.Location = New System.Drawing.Point(18, 17)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(38, 13)
        Me.lblInfo.TabIndex = 40
        Me.lblInfo.Text = "[lblInfo]"
        '
        'FrmFormatFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 553)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.linkHelp)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.cbFormats)
        Me.Controls.Add(Me.btnChangeFormat)
        Me.Controls.Add(Me.grpFormatFiles)
        Me.Controls.Add(Me.grpFormatFolder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmFormatFiles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmImportFiles"
        Me.grpFormatFolder.ResumeLayout(False)
        Me.grpFormatFolder.PerformLayout()
        Me.grpFormatFiles.ResumeLayout(False)
        Me.grpFormatFiles.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FolderBrowserFile As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents grpFormatFolder As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseInput As System.Windows.Forms.Button
    Friend WithEvents txtOrigin As System.Windows.Forms.TextBox
    Friend WithEvents grpFormatFiles As System.Windows.Forms.GroupBox
    Friend WithEvents btnChangeFormat As System.Windows.Forms.Button
    Friend WithEvents ckLlistaFitxers As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblOrigin As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents chkVerTodosLosFicheros As System.Windows.Forms.CheckBox
    Friend WithEvents cbFormats As System.Windows.Forms.ComboBox
    Friend WithEvents linkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents chkChangeOutFolder As System.Windows.Forms.CheckBox
    Friend WithEvents iOutPath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseOutput As System.Windows.Forms.Button
    Friend WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
End Class
