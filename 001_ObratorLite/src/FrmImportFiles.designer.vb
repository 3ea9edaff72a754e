<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportFiles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmImportFiles))
        Me.FolderBrowserFile = New System.Windows.Forms.FolderBrowserDialog
        Me.grpImportFolder = New System.Windows.Forms.GroupBox
        Me.lblOrigin = New System.Windows.Forms.Label
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.txtOrigin = New System.Windows.Forms.TextBox
        Me.grpImportFiles = New System.Windows.Forms.GroupBox
        Me.ckLlistaFitxers = New System.Windows.Forms.CheckedListBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnImport = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.linkHelp = New System.Windows.Forms.LinkLabel
        Me.grpImportFolder.SuspendLayout()
        Me.grpImportFiles.SuspendLayout()
        Me.SuspendLayout()
        '
        'FolderBrowserFile
        '
        resources.ApplyResources(Me.FolderBrowserFile, "FolderBrowserFile")
        '
        'grpImportFolder
        '
        Me.grpImportFolder.AccessibleDescription = Nothing
        Me.grpImportFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.grpImportFolder, "grpImportFolder")
        Me.grpImportFolder.BackgroundImage = Nothing
        Me.grpImportFolder.Controls.Add(Me.lblOrigin)
        Me.grpImportFolder.Controls.Add(Me.btnBrowse)
        Me.grpImportFolder.Controls.Add(Me.txtOrigin)
        Me.grpImportFolder.Font = Nothing
        Me.grpImportFolder.Name = "grpImportFolder"
        Me.grpImportFolder.TabStop = False
        '
        'lblOrigin
        '
        Me.lblOrigin.AccessibleDescription = Nothing
        Me.lblOrigin.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOrigin, "lblOrigin")
        Me.lblOrigin.Name = "lblOrigin"
        '
        'btnBrowse
        '
        Me.btnBrowse.AccessibleDescription = Nothing
        Me.btnBrowse.AccessibleName = Nothing
        resources.ApplyResources(Me.btnBrowse, "btnBrowse")
        Me.btnBrowse.BackgroundImage = Nothing
        Me.btnBrowse.Font = Nothing
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'txtOrigin
        '
        Me.txtOrigin.AccessibleDescription = Nothing
        Me.txtOrigin.AccessibleName = Nothing
        resources.ApplyResources(Me.txtOrigin, "txtOrigin")
        Me.txtOrigin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtOrigin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystemDirectories
        Me.txtOrigin.BackgroundImage = Nothing
        Me.txtOrigin.Name = "txtOrigin"
        '
        'grpImportFiles
        '
        Me.grpImportFiles.AccessibleDescription = Nothing
        Me.grpImportFiles.AccessibleName = Nothing
        resources.ApplyResources(Me.grpImportFiles, "grpImportFiles")
        Me.grpImportFiles.BackgroundImage = Nothing
        Me.grpImportFiles.Controls.Add(Me.ckLlistaFitxers)
        Me.grpImportFiles.Font = Nothing
        Me.grpImportFiles.Name = "grpImportFiles"
        Me.grpImportFiles.TabStop = False
        '
        'ckLlistaFitxers
        '
        Me.ckLlistaFitxers.AccessibleDescription = Nothing
        Me.ckLlistaFitxers.AccessibleName = Nothing
        resources.ApplyResources(Me.ckLlistaFitxers, "ckLlistaFitxers")
        Me.ckLlistaFitxers.BackgroundImage = Nothing
        Me.ckLlistaFitxers.FormattingEnabled = True
        Me.ckLlistaFitxers.Name = "ckLlistaFitxers"
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = Nothing
        Me.btnCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.BackgroundImage = Nothing
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = Nothing
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.AccessibleDescription = Nothing
        Me.btnImport.AccessibleName = Nothing
        resources.ApplyResources(Me.btnImport, "btnImport")
        Me.btnImport.BackgroundImage = Nothing
        Me.btnImport.Font = Nothing
        Me.btnImport.Name = "btnImport"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.AccessibleDescription = Nothing
        Me.btnSelect.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSelect, "btnSelect")
        Me.btnSelect.BackgroundImage = Nothing
        Me.btnSelect.Font = Nothing
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'linkHelp
        '
        Me.linkHelp.AccessibleDescription = Nothing
        Me.linkHelp.AccessibleName = Nothing
        resources.ApplyResources(Me.linkHelp, "linkHelp")
        Me.linkHelp.Font = Nothing
        Me.linkHelp.Name = "linkHelp"
        Me.linkHelp.TabStop = True
        '
        'FrmImportFiles
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.linkHelp)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.grpImportFiles)
        Me.Controls.Add(Me.grpImportFolder)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmImportFiles"
        Me.grpImportFolder.ResumeLayout(False)
        Me.grpImportFolder.PerformLayout()
        Me.grpImportFiles.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FolderBrowserFile As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents grpImportFolder As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents txtOrigin As System.Windows.Forms.TextBox
    Friend WithEvents grpImportFiles As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents ckLlistaFitxers As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblOrigin As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents linkHelp As System.Windows.Forms.LinkLabel
End Class
