<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.webContent = New System.Windows.Forms.WebBrowser
        Me.SuspendLayout()
        '
        'webContent
        '
        Me.webContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webContent.Location = New System.Drawing.Point(0, 0)
        Me.webContent.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webContent.Name = "webContent"
        Me.webContent.Size = New System.Drawing.Size(472, 489)
        Me.webContent.TabIndex = 0
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 489)
        Me.Controls.Add(Me.webContent)
        Me.Name = "frmHelp"
        Me.Text = "frmHelp"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents webContent As System.Windows.Forms.WebBrowser
End Class
