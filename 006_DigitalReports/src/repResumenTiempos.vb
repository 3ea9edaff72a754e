' An XtraReport that shows daily, weekly and XOF time summaries, turning summed second counts into
' hh:mm text and colouring cells by their content before printing. Summary events from many total
' labels go to three shared handlers, which differ only in how they treat zero and full-day
' values. BeforePrint handlers recolour cells, some of them according to companion labels whose
' text is "-1". The fleet name given at construction is kept read-only and passed to
' Util.PreviewReport when the ribbon preview is shown.
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DigitalTacho.DN

Public Class repResumenTiempos
    Inherits XtraReport
    Implements IPreviewRibbon


    'Summary form day in Hours format.
    Private Sub Dayli_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles TotalAvailable.SummaryCalculated, TotalDrive.SummaryCalculated, TotalPause.SummaryCalculated, TotalWork.SummaryCalculated, TotalCTD.SummaryCalculated, _
       TotalCTDNight.SummaryCalculated, TotalAvailableNight.SummaryCalculated, TotalDriveNight.SummaryCalculated, TotalPauseNight.SummaryCalculated, TotalWorkNight.SummaryCalculated

        ' Daily totals of zero or less print blank. CInt rounds before the comparison, so a total
        ' of 0.4 becomes 0 and is also left blank.
        If CInt(e.Value) <= 0 Then
            e.Text = ""
            Return
        End If

        Dim Seconds As Double = CType(e.Value, Double)
        Dim sec As String = Util.Format_hhmm(Seconds)
        e.Text = sec
        Return
    End Sub

    'Summary form week/XOF in Hours format.
    Private Sub Group_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles WeekCTD.SummaryCalculated, WeekAvailable.SummaryCalculated, WeekWork.SummaryCalculated, WeekPause.SummaryCalculated, WeekDrive.SummaryCalculated, _
    XOFCTD.SummaryCalculated, XOFAvailable.SummaryCalculated, XOFWork.SummaryCalculated, XOFPause.SummaryCalculated, XOFDrive.SummaryCalculated, _
    WeekCTDNight.SummaryCalculated, WeekAvailableNight.SummaryCalculated, WeekWorkNight.SummaryCalculated, WeekPauseNight.SummaryCalculated, WeekDriveNight.SummaryCalculated, _
    XOFCTDNight.SummaryCalculated, XOFAvailableNight.SummaryCalculated, XOFWorkNight.SummaryCalculated, XOFPauseNight.SummaryCalculated, XOFDriveNight.SummaryCalculated

        ' Unlike the daily handler, week and XOF totals are always passed through Format_hhmm,
        ' even when they are zero or negative.
        Dim Seconds As Double = CType(e.Value, Double)
        Dim sec As String = Util.Format_hhmm(Seconds)
        e.Text = sec
        Return
    End Sub

    'Summary form lblBeginTime and lblEndTime in Hours format.
    Private Sub lblTime_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles lblBeginTime.SummaryCalculated, lblEndTime.SummaryCalculated

        Dim Seconds As Integer = CType(e.Value, Integer)
        ' 86399 is 24*3600-1, the last second of a day. That value or anything larger prints as
        ' "24:00", so a period that runs to midnight reads as the end of the day.
        If Seconds >= 86399 Then
            e.Text = "24:00"
        Else
            Dim sec As String = DigitalTacho.Util.GethhmmFromSeconds(Seconds)
            e.Text = sec
        End If
        Return
    End Sub

    'Change color of dTotalAvailable.
    Private Sub dTotalAvailable_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles dTotalAvailable.BeforePrint, dTotalAvailableNight.BeforePrint, _
    dTotalPause.BeforePrint, dTotalPauseNight.BeforePrint, dTotalDrive.BeforePrint, dTotalDriveNight.BeforePrint, dTotalWork.BeforePrint, dTotalWorkNight.BeforePrint
        ' This relies on every handled control being an XRLabel, because sender is converted
        ' without a check.
        Dim t As XRLabel = sender
        ' Only the exact text "0:00" turns white. Any other text, blank included, prints dark
        ' gray.
        If t.Text = "0:00" Then
            t.ForeColor = Color.White
        Else
            t.ForeColor = Color.DarkGray
        End If

    End Sub

    'Change color of dTotalKms.
    Private Sub dTotalKms_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles dTotalKms.BeforePrint
        Dim t As XRLabel = sender
        ' Both colours are set in each branch, so a row without the flag resets the label and does
        ' not keep the previous row's highlight.
        If dIsSimulateKmsBegin.Text = "-1" Or dIsSimulateKmsEnd.Text = "-1" Then
            t.BackColor = Util.ColorBlueMiddle
            t.ForeColor = Color.White
        Else
            t.BackColor = Color.White
            t.ForeColor = Color.DarkGray
        End If
    End Sub

    'Change color of dEndTime.
    Private Sub dEndTime_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles dEndTime.BeforePrint
        Dim t As XRLabel = sender
        ' Same highlight scheme as the kms cell, driven here by the single end-date flag.
        If dIsSimulateEndDate.Text = "-1" Then
            t.BackColor = Util.ColorBlueMiddle
            t.ForeColor = Color.White
        Else
            t.BackColor = Color.White
            t.ForeColor = Color.DarkGray
        End If

    End Sub

    ''' <summary>
    ''' Fleet name, set only by the constructors. It stays empty when the parameterless constructor
    ''' is used.
    ''' </summary>
    Private m_FlotaNom As String = String.Empty

    Public ReadOnly Property FlotaNom() As String
        Get
            Return m_FlotaNom
        End Get
    End Property

    Public Overloads Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon
        ' Hands this report and the fleet name to the shared preview helper.
        Util.PreviewReport(Me, FlotaNom)
    End Sub


    Public Sub New()
        ' Chains to the other constructor so that InitializeComponent runs in one place.
        Me.New(String.Empty)
    End Sub

    Public Sub New(ByVal _FlotaNom As String)
        MyBase.New()
        InitializeComponent()
        m_FlotaNom = _FlotaNom
    End Sub


End Class
