' Shows a report whose two labels display a resource no-data text in light gray when their value
' is "-1", and opens its own preview through the ribbon interface.
Imports Ixtavex.Common

Public Class repKmsPerConductor
    Implements IPreviewRibbon

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub xBKms_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xEKms.BeforePrint, xBKms.BeforePrint
        Dim lblControl As DevExpress.XtraReports.UI.XRLabel
        lblControl = CType(sender, DevExpress.XtraReports.UI.XRLabel)

        ' A "-1" value means no data; Exit Sub keeps the light gray from being replaced by the
        ' normal gray set below.
        If lblControl.Text = "-1" Then
            lblControl.Text = My.Resources.DigitalReports.noDataRep
            lblControl.ForeColor = System.Drawing.Color.LightGray
            Exit Sub
        End If
        lblControl.ForeColor = System.Drawing.Color.Gray
    End Sub

#Region " IPreviewRibbon "

    Public Overloads Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon
        Util.PreviewReport(Me)
    End Sub

#End Region


End Class
