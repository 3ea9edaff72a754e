' Report of effective working hours that turns summary values into hh:mm text through event
' handlers and previews itself in a ribbon under a fleet name. The constructor sets the report and
' printer names and stores the fleet name that ShowPreviewRibbon reads later. It also adds a group
' on one combined field and fills two legal-notice labels from resources. Daily and group
' summaries are read as seconds, and the month total as minutes.
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports Ixtavex.Common
Public Class repHoresTreballEfectives
    Implements IPreviewRibbon

    Private Sub Dayli_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        ' CInt rounds first, so a summary of 0.4 seconds counts as zero and shows blank rather
        ' than a time.
        If CInt(e.Value) <= 0 Then
            e.Text = ""
        Else
            Dim iSeconds As Double = CDbl(e.Value)
            Dim sTime As String = Util.Format_hhmm(iSeconds)
            e.Text = sTime
        End If
    End Sub
    ''' <summary>
    ''' Unlike the daily handler, this formats zero and negative values too.
    ''' </summary>
    Private Sub Group_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        Dim iSeconds As Double = CDbl(e.Value)
        Dim sTime As String = Util.Format_hhmm(iSeconds)
        e.Text = sTime
    End Sub
    Private Sub lblTime_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        ' 86399 is one second short of a full day, so 23:59:59 and anything longer shows as 24:00.
        If CInt(e.Value) >= 86399 Then
            e.Text = "24:00"
        Else
            e.Text = DigitalTacho.Util.GethhmmFromSeconds(CInt(e.Value))
        End If
    End Sub
    Public Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon
        Util.PreviewReport(Me, FlotaNom)
    End Sub

    Sub New()
        ' The fleet name stays empty, so the preview gets an empty string.
        MyClass.New(String.Empty)
    End Sub

    Sub New(ByVal _FlotaNom As String)

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        Me.Name = "HorasTrabajoEfectivo"
        Me.PrinterName = "HorasTrabajoEfectivo"
        m_FlotaNom = _FlotaNom
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.GroupConductor.GroupFields.Add(New GroupField("FlotaConductorAndAnyMes", XRColumnSortOrder.Ascending))
        Me.lblRegistro1.Text = My.Resources.DataReports.RegistroRealizadoLetraHArt1RDLey16_2013_20dic_art12_5_TrabajadoresTiempoParcial
        Me.lblRegistro2.Text = My.Resources.DataReports.EmpresarioObligadoConservarResMensualesRegJornada4Años
    End Sub
    Private m_FlotaNom As String = String.Empty
    Public ReadOnly Property FlotaNom() As String
        Get
            Return m_FlotaNom
        End Get
    End Property
    Private Sub lblTotalMes_SummaryCalculated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles lblTotalMes.SummaryCalculated
        e.Text = DigitalTacho.Util.GethhmmFromMinutes(CInt(e.Value), True)
    End Sub

End Class
