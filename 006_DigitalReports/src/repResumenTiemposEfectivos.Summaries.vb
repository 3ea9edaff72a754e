' Turns computed summary values in a DevExpress report into display text. The report's labels,
' panels and bands are declared as WithEvents fields, and three SummaryCalculated handlers are
' attached to them through Handles clauses. The report engine raises that event once it has
' computed a bound label's summary, and the handler can then replace the label's text. The Total
' labels hide values that are not positive. The Week and XOF labels are always formatted. Begin
' and end times are capped at "24:00".
Imports DigitalTacho
Partial Public Class repResumenTiemposEfectivos
    Inherits DevExpress.XtraReports.UI.XtraReport
    Implements IPreviewRibbon

    ''' <summary>
    ''' WithEvents is required for a control to appear in a Handles clause below, so dropping it
    ''' from any listed label breaks compilation.
    ''' </summary>
    Public WithEvents XOFWorkNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel8 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XOFCT As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFAvailable As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFWork As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFDrive As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFPause As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel7 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XOFKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents dTotalAvailable As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel9 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents dTotalCTNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalAvailableNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalDriveNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalPauseNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalWorkNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalWork As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalPause As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalDrive As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalCT As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dEndTime As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dBeginTime As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dIsSimulateKmsEnd As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dIsSimulateKmsBegin As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dIsSimulateEndDate As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Public WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dIdDisk As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel10 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel11 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents lblPaisIni As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblPaisFi As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblPaisFiDetail As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblPaisIniDetail As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalDis As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalDNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekDis As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFDis As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekDisNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFDisNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalDSum As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalCTSum As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel13 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents WeekCTSum As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekDisSum As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel14 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XOFCTSum As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFDisSum As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Fourteen Total labels share this handler, so any change here reaches all of them.
    ''' </summary>
    Private Sub Dayli_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles TotalDrive.SummaryCalculated, TotalPause.SummaryCalculated, TotalAvailable.SummaryCalculated, TotalWork.SummaryCalculated, TotalDriveNight.SummaryCalculated, TotalPauseNight.SummaryCalculated, TotalWorkNight.SummaryCalculated, TotalAvailableNight.SummaryCalculated, TotalCTNight.SummaryCalculated, TotalCT.SummaryCalculated, TotalDis.SummaryCalculated, TotalDNight.SummaryCalculated, TotalDSum.SummaryCalculated, TotalCTSum.SummaryCalculated
        ' CInt rounds to the nearest integer, with halves going to even. A positive value of 0.5
        ' or less therefore becomes 0 and leaves the label empty. For example, 0.4 gives "" while
        ' 1.2 passes the check. A value that cannot be converted to a number throws here.
        If CInt(e.Value) <= 0 Then
            e.Text = ""
        Else
            ' CDbl hands the formatter the full value, including the fraction that the CInt test
            ' ignored, so 1.2 is formatted as 1.2 rather than 1.
            Dim sText As String = Util.Format_hhmm(CDbl(e.Value))
            e.Text = sText
        End If
    End Sub

    ''' <summary>
    ''' Twenty-eight Week and XOF labels share this handler. Unlike the Total handler it has no zero
    ''' test, so zero and negative values still go to Util.Format_hhmm and show whatever that
    ''' returns.
    ''' </summary>
    Private Sub Group_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles WeekDrive.SummaryCalculated, WeekWork.SummaryCalculated, WeekPause.SummaryCalculated, WeekAvailable.SummaryCalculated, WeekDriveNight.SummaryCalculated, WeekPauseNight.SummaryCalculated, WeekWorkNight.SummaryCalculated, WeekAvailableNight.SummaryCalculated, WeekCTNight.SummaryCalculated, WeekCT.SummaryCalculated, XOFCTNight.SummaryCalculated, XOFAvailableNight.SummaryCalculated, XOFDriveNight.SummaryCalculated, XOFPauseNight.SummaryCalculated, XOFWorkNight.SummaryCalculated, XOFCT.SummaryCalculated, XOFAvailable.SummaryCalculated, XOFWork.SummaryCalculated, XOFDrive.SummaryCalculated, XOFPause.SummaryCalculated, WeekDis.SummaryCalculated, XOFDis.SummaryCalculated, WeekDisNight.SummaryCalculated, XOFDisNight.SummaryCalculated, WeekCTSum.SummaryCalculated, WeekDisSum.SummaryCalculated, XOFCTSum.SummaryCalculated, XOFDisSum.SummaryCalculated
        Dim sText As String = Util.Format_hhmm(CDbl(e.Value))
        e.Text = sText
    End Sub

    ''' <summary>
    ''' The value is rounded to Integer before the cap test, so 86398.6 becomes 86399 and is shown
    ''' as "24:00".
    ''' </summary>
    Private Sub lblTime_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles lblBeginTime.SummaryCalculated, lblEndTime.SummaryCalculated
        ' Any value at or above 86399 is shown as the fixed text "24:00" instead of going through
        ' the helper.
        If CInt(e.Value) >= 86399 Then
            e.Text = "24:00"
        Else
            ' Values below the cap, including zero and negatives, reach Util.GethhmmFromSeconds as
            ' rounded integers. For example, 3600.5 becomes 3600 because halves round to even.
            e.Text = DigitalTacho.Util.GethhmmFromSeconds(CInt(e.Value))
        End If
    End Sub

End Class
