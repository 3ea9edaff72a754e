' Hides the detail label at print time when xDLin1 is empty, and opens its preview by passing
' itself to Util.PreviewReport.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Public Class repInfraccions
    Implements IPreviewRibbon

    Private Sub lblDetalle_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblDetalle.BeforePrint
        Dim report As XRLabel = sender
        ' Checked before each print of the label, so visibility follows xDLin1's current text.
        If Me.xDLin1.Text = String.Empty Then
            report.Visible = False
        Else
            report.Visible = True
        End If
    End Sub

    Public Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon
        Util.PreviewReport(Me)
    End Sub
End Class
