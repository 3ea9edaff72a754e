' Designer-generated half of a DevExpress report that implements IPreviewRibbon, declaring a
' picture box and panel and freeing its component container when disposed.
Imports DevExpress.XtraReports.UI

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repResumenTiemposEfectivos
    Inherits DevExpress.XtraReports.UI.XtraReport
    Implements IPreviewRibbon

    'Obligatoria para el disenador
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XrPictureBox1 As XRPictureBox
    Friend WithEvents XrPanel12 As XRPanel

#Region "Declaraciones de variables miembro"
#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not finalization, and only when the
        ' designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base report is disposed in every case.
        MyBase.Dispose(disposing)
    End Sub
End Class
