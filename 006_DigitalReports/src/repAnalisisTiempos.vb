''' <summary>
''' Turns the raw time totals of a DevExpress time-analysis report into Util.Format_hhmm text.
''' Detail labels are rewritten just before they print, and group and total summaries are rewritten
''' when they are calculated. If a value fails to convert, the cell shows "Error" instead of
''' stopping the report. The ribbon preview is opened through Util.PreviewReport.
''' </summary>
Public Class repAnalisisTiempos
    Implements IPreviewRibbon

    Public Sub New()
        MyBase.New()

        'Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub FormatHores_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles dCondLost.BeforePrint, dCond.BeforePrint, dDisp.BeforePrint, dTrab.BeforePrint, dHNP.BeforePrint, dMaxC.BeforePrint, dTDD.BeforePrint, dHoresPerPausa.BeforePrint, dHP.BeforePrint, dTP.BeforePrint, dTPD.BeforePrint, dTUC.BeforePrint, dTPC.BeforePrint, dTNP.BeforePrint

        ' The label's bound text must parse as an integer, or the Catch replaces it with "Error".
        Dim l As DevExpress.XtraReports.UI.XRLabel = CType(sender, DevExpress.XtraReports.UI.XRLabel)

        Try
            Dim total As Integer = CType(l.Text, Integer)
            l.Text = Util.Format_hhmm(total)
        Catch ex As Exception
            l.Text = "Error"
        End Try

    End Sub


    ''' <summary>
    ''' The summary value is converted as a Double, so a fractional sum still reaches Format_hhmm.
    ''' </summary>
    Private Sub Group_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles dCondSem.SummaryCalculated, dTPDSem.SummaryCalculated, dDispSem.SummaryCalculated, dTrabSem.SummaryCalculated, dTUCSem.SummaryCalculated, dTPCSem.SummaryCalculated, dCondLostSem.SummaryCalculated, dHNPSem.SummaryCalculated, dHPSem.SummaryCalculated, dTPSem.SummaryCalculated, dTiempoCondExtDiariaNoRealizada.SummaryCalculated, dTNPTotal.SummaryCalculated, dTNPSem.SummaryCalculated, dCondSem.SummaryCalculated

        Try
            Dim strTime As String = Util.Format_hhmm(CType(e.Value, Double))
            e.Text = strTime
        Catch ex As Exception
            e.Text = "Error"
        End Try

    End Sub

    Public Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon
        ' Opens this report in the shared preview, passing True.
        Util.PreviewReport(Me, True)
    End Sub
End Class
