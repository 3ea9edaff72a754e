' XtraReport that prints a no-data text in light gray on its two kms labels when their text is -1,
' and opens its preview through Util.PreviewReport.
Imports DigitalRules
Imports DigitalTacho
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Ixtavex.Common

Public Class repKmsPerVehicle
    Inherits XtraReport
    Implements IPreviewRibbon

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub xBKms_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xEKms.BeforePrint, xBKms.BeforePrint
        ' The implicit cast relies on both handled controls being XRLabel.
        Dim lbl As XRLabel = sender
        If lbl.Text = "-1" Then
            lbl.Text = My.Resources.DigitalReports.noDataRep
            lbl.ForeColor = System.Drawing.Color.LightGray
        Else
            ' The color is reset here because the same label prints again for each row and would
            ' otherwise keep the light gray from an earlier -1.
            lbl.ForeColor = System.Drawing.Color.Gray
        End If
    End Sub

#Region " IPreviewRibbon "

    Public Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon

        Util.PreviewReport(Me)

    End Sub

#End Region

End Class
