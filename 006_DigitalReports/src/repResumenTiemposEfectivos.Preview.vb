' Formats a DevExpress summary report of effective times while it prints, and opens its ribbon
' preview. BeforePrint handlers recolor labels per printed value: zero totals are drawn in white,
' and distance and end-time cells get a blue highlight when hidden flag labels read "-1". The
' fleet name given at construction is stored once and passed to the preview.
Imports Ixtavex.Common
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing

Partial Public Class repResumenTiemposEfectivos
    Inherits DevExpress.XtraReports.UI.XtraReport
    Implements IPreviewRibbon

    Private m_FlotaNom As String = String.Empty

    ''' <summary>
    ''' One handler serves all eight total labels (day and night). The sender is cast to XRLabel, so
    ''' only labels may be attached here.
    ''' </summary>
    Private Sub dTotalAvailable_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles dTotalAvailable.BeforePrint, dTotalAvailableNight.BeforePrint, dTotalDriveNight.BeforePrint, dTotalPauseNight.BeforePrint, dTotalWorkNight.BeforePrint, dTotalWork.BeforePrint, dTotalPause.BeforePrint, dTotalDrive.BeforePrint
        ' Actualización de letras de color blanco en caso de cero.
        Dim xrLabelDecorate As DevExpress.XtraReports.UI.XRLabel = CType(sender, DevExpress.XtraReports.UI.XRLabel)
        ' This is an exact text match: only "0:00" turns white. Any other text, such as "00:00",
        ' stays dark gray.
        If xrLabelDecorate.Text = "0:00" Then
            xrLabelDecorate.ForeColor = Color.White
        Else
            xrLabelDecorate.ForeColor = Color.DarkGray
        End If
    End Sub

    Private Sub dTotalKms_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles dTotalKms.BeforePrint
        ' Coloreado si la lectura de los Kms. está simulada.
        Dim objControlDecorate As DevExpress.XtraReports.UI.XRLabel = CType(sender, DevExpress.XtraReports.UI.XRLabel)
        ' If either the start or the end flag reads "-1", the distance is highlighted.
        If dIsSimulateKmsBegin.Text = "-1" Or dIsSimulateKmsEnd.Text = "-1" Then
            objControlDecorate.BackColor = Util.ColorBlueMiddle ' Señal simulada.
            objControlDecorate.ForeColor = Color.White
        Else
            ' Both colors are reset on every print so that a highlight from one printed row does
            ' not carry into the next.
            objControlDecorate.BackColor = Color.White
            objControlDecorate.ForeColor = Color.DarkGray
        End If
    End Sub

    Private Sub dEndTime_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles dEndTime.BeforePrint
        ' Coloreado si la fecha está simulada.
        Dim objControlDecorate As DevExpress.XtraReports.UI.XRLabel = CType(sender, DevExpress.XtraReports.UI.XRLabel)
        If dIsSimulateEndDate.Text = "-1" Then
            objControlDecorate.BackColor = Util.ColorBlueMiddle ' Señal simulada.
            objControlDecorate.ForeColor = Color.White
        Else
            ' The reset here prevents an earlier row's simulated-date colors from persisting.
            objControlDecorate.BackColor = Color.White
            objControlDecorate.ForeColor = Color.DarkGray
        End If
    End Sub

    Public Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon
        Util.PreviewReport(Me, Me.FlotaNom, True)
    End Sub

    Public Sub New()
        ' A parameterless construction leaves the fleet name as an empty string.
        MyClass.New(String.Empty)
    End Sub

    Public Sub New(ByVal _FlotaNom As String)
        MyBase.New()
        InitializeComponent()
        ' The name is set after InitializeComponent and is read-only afterwards.
        m_FlotaNom = _FlotaNom
    End Sub

    Public ReadOnly Property FlotaNom() As String
        Get
            Return m_FlotaNom
        End Get
    End Property

End Class
