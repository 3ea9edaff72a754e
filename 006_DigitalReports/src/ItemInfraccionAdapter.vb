''' <summary>
''' Builds the infractions report for a set of drivers, one ItemInfraccionAdapter each. Each adapter
''' wraps a DigitalRules.GestorInfracciones and exposes its period lists as bindable properties. It
''' also builds a cached summary holding only the periods that have an infraction detail. The
''' manager can use that summary to drop drivers with no infractions before binding them to
''' repInfracciones. It then passes the activity colours to the infractions subreport.
''' </summary>
Public Class ManagerRepInfracciones
    Private m_items As List(Of ItemInfraccionAdapter)
    Private m_color_Available As System.Drawing.Color
    Private m_color_Drive As System.Drawing.Color
    Private m_color_Pause As System.Drawing.Color
    Private m_color_Work As System.Drawing.Color
    Private m_verDetalleActividades As Boolean
    Private m_verDetalleInfracciones As Boolean
    Private m_UnificarDescansos As Boolean
    Private m_dataI As DateTime
    Private m_dataF As DateTime
    ''' <summary>
    ''' When False, every driver is reported. When True, only drivers whose summary has at least one
    ''' period are reported.
    ''' </summary>
    Private m_NoShowReportInfraccionsEmpty As Boolean = False

    Public Sub New(ByVal verDetalleActividades As Boolean, ByVal verDetalleInfracciones As Boolean, ByVal UnificarDescansos As Boolean, ByVal dataI As DateTime, ByVal dataF As DateTime, ByVal items As List(Of ItemInfraccionAdapter), ByVal color_Available As System.Drawing.Color, ByVal color_Drive As System.Drawing.Color, ByVal color_Pause As System.Drawing.Color, ByVal color_Work As System.Drawing.Color, ByVal _NoShowReportInfraccionsEmpty As Boolean)
        m_verDetalleActividades = verDetalleActividades
        m_verDetalleInfracciones = verDetalleInfracciones
        m_UnificarDescansos = UnificarDescansos
        ' Keeps a reference to the caller's list, not a copy, so items added to that list later
        ' are still seen by GetReport.
        m_items = items
        m_color_Available = color_Available
        m_color_Drive = color_Drive
        m_color_Pause = color_Pause
        m_color_Work = color_Work
        m_NoShowReportInfraccionsEmpty = _NoShowReportInfraccionsEmpty
        m_dataI = dataI
        m_dataF = dataF
    End Sub

    Public Function GetReport() As repInfracciones
        ' repInfracciones takes the infraction-detail flag before the activity-detail flag, which
        ' is the reverse of this class's constructor order. Keep the order when changing either
        ' signature.
        Dim rep As New repInfracciones(m_verDetalleInfracciones, m_verDetalleActividades, m_NoShowReportInfraccionsEmpty, m_dataI, m_dataF)
        Dim _DriversWithInfractions As List(Of DigitalReports.ItemInfraccionAdapter) = GetDriversInfractionsWithInfractions()
        rep.ItemInfraccionBindingSource.DataSource = _DriversWithInfractions
        ' The subreport source must be a repAnalisisFicheroConductorInfraccionesMaster, or the
        ' cast throws InvalidCastException. Details are always switched on here, whatever the two
        ' detail flags say.
        With CType(rep.subInfracciones.ReportSource, DigitalReports.repAnalisisFicheroConductorInfraccionesMaster)
            .includeDetails = True
            .color_Available = m_color_Available
            .color_Drive = m_color_Drive
            .color_Pause = m_color_Pause
            .color_Work = m_color_Work
        End With

        Return rep
    End Function

    ''' <summary>
    ''' Builds a new list on each call and leaves m_items unchanged.
    ''' </summary>
    Private Function GetDriversInfractionsWithInfractions() As List(Of DigitalReports.ItemInfraccionAdapter)
        Dim _DriversWithInfractions As New List(Of DigitalReports.ItemInfraccionAdapter)
        For Each item In Me.m_items
            ' With the flag True, a driver with 0 summary periods is dropped. With the flag False,
            ' the second condition is always true, so every driver is kept. Reading
            ' ResumenDeInfracciones builds and caches that driver's summary.
            If item.ResumenDeInfracciones.Count > 0 OrElse Not m_NoShowReportInfraccionsEmpty Then
                _DriversWithInfractions.Add(item)
            End If
        Next
        Return _DriversWithInfractions
    End Function

    ''' <summary>
    ''' Shows or hides a label together with its grid. Every grid column gets the same visibility,
    ''' so the columns match the grid.
    ''' </summary>
    Public Shared Sub DoVisible(ByVal label As DevExpress.XtraReports.UI.XRLabel, ByVal gridControl As DevExpress.XtraGrid.GridControl, ByVal gridView As DevExpress.XtraGrid.Views.Grid.GridView, ByVal visibleYN As Boolean)
        label.Visible = visibleYN
        gridControl.Visible = visibleYN
        For Each item As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
            item.Visible = visibleYN
        Next
    End Sub
End Class

Public Class ItemInfraccionAdapter
    Private m_idFlota As Integer
    Private m_nombreFlota As String
    Private m_nombreConductor As String
    Private m_ExternalCode As String
    Private m_CardNumber14 As String
    Private m_gestorInfracciones As DigitalRules.GestorInfracciones
    Public ReadOnly Property IdFlota() As Integer
        Get
            Return m_idFlota
        End Get
    End Property
    Public ReadOnly Property NombreFlota() As String
        Get
            Return m_nombreFlota
        End Get
    End Property
    Public ReadOnly Property NombreConductor() As String
        Get
            Return m_nombreConductor
        End Get
    End Property
    Public ReadOnly Property ExternalCode() As String
        Get
            Return m_ExternalCode
        End Get
    End Property
    Public ReadOnly Property CardNumber14() As String
        Get
            Return m_CardNumber14
        End Get
    End Property
    ''' <summary>
    ''' Null and empty codes both count as having no external code.
    ''' </summary>
    Friend ReadOnly Property HasExternalCode As Boolean
        Get
            Return Not String.IsNullOrEmpty(Me.ExternalCode)
        End Get
    End Property
    ''' <summary>
    ''' With an external code, this gives name, card number and "(code)", for example "NAME
    ''' 12345678901234 (X1)". Without one, it gives just "NAME 12345678901234".
    ''' </summary>
    Public ReadOnly Property NombreConductorAndExternalCode As String
        Get
            If Me.HasExternalCode Then
                Return Me.NombreConductor & " " & Me.CardNumber14 & " (" & Me.ExternalCode & ")"
            Else
                Return Me.NombreConductor & " " & Me.CardNumber14
            End If
        End Get
    End Property
    Public ReadOnly Property SpecificConditionPeriods() As List(Of DigitalTacho.FileTGD.Dictionary.SpecificConditionPeriod)
        Get
            Return m_gestorInfracciones.SpecificConditionPeriods
        End Get
    End Property

#Region " manejo de u n p"
    Public ReadOnly Property PeriodosConduccionBisemanal() As List(Of DigitalRules.Periodo)
        Get
            Return m_gestorInfracciones.PeriodosConduccionBisemanal
        End Get
    End Property
    Public ReadOnly Property PeriodosConduccionDiaria() As List(Of DigitalRules.Periodo)
        Get
            Return m_gestorInfracciones.PeriodosConduccionDiaria
        End Get
    End Property
    Public ReadOnly Property PeriodosConduccionIninterrumpida() As List(Of DigitalRules.Periodo)
        Get
            Return m_gestorInfracciones.PeriodosConduccionIninterrumpida
        End Get
    End Property
    Public ReadOnly Property PeriodosConduccionSemanal() As List(Of DigitalRules.Periodo)
        Get
            Return m_gestorInfracciones.PeriodosConduccionSemanal
        End Get
    End Property
    Public ReadOnly Property PeriodosDescansoDiario() As List(Of DigitalRules.Periodo)
        Get
            Return m_gestorInfracciones.PeriodosDescansoDiario
        End Get
    End Property
    Public ReadOnly Property PeriodosDescansoSemanal() As List(Of DigitalRules.Periodo)
        Get
            Return m_gestorInfracciones.PeriodosDescansoSemanal
        End Get
    End Property
    Public ReadOnly Property PeriodosFaltaAnotacionManualFinal() As List(Of DigitalRules.Periodo)
        Get
            Return m_gestorInfracciones.PeriodosFaltaAnotacionManualFinal
        End Get
    End Property
    Public ReadOnly Property PeriodosActividadDesconocida() As List(Of DigitalRules.Periodo)
        Get
            Return m_gestorInfracciones.PeriodosActividadDesconocida
        End Get
    End Property
    Public ReadOnly Property PeriodosFaltaAnotacionManualInicial() As List(Of DigitalRules.Periodo)
        Get
            Return m_gestorInfracciones.PeriodosFaltaAnotacionManualInicial
        End Get
    End Property

    ''' <summary>
    ''' Calls getInfracciones on each access, so repeated reads are not cached, unlike the summary
    ''' below.
    ''' </summary>
    Public ReadOnly Property DetalleInfracciones() As List(Of DigitalRules.Infraccion)
        Get
            Return m_gestorInfracciones.getInfracciones
        End Get
    End Property

    ''' <summary>
    ''' Built once on first read of ResumenDeInfracciones. Later changes in the wrapped manager's
    ''' period lists do not show up in it.
    ''' </summary>
    Private m_resumen As List(Of DigitalRules.Periodo)
    Public ReadOnly Property ResumenDeInfracciones() As List(Of DigitalRules.Periodo)
        Get
            If m_resumen Is Nothing Then
                m_resumen = New List(Of DigitalRules.Periodo)
                ' Periods are appended in a fixed order: uninterrupted, daily and weekly driving,
                ' daily and weekly rest, fortnightly driving, final and initial missing manual
                ' entries, then unknown activity. The summary keeps this order.
                m_resumen.AddRange(Me.PeriodosConduccionIninterrumpida)
                m_resumen.AddRange(Me.PeriodosConduccionDiaria)
                m_resumen.AddRange(Me.PeriodosDescansoDiario)
                m_resumen.AddRange(Me.PeriodosConduccionSemanal)
                m_resumen.AddRange(Me.PeriodosConduccionBisemanal)
                m_resumen.AddRange(Me.PeriodosDescansoSemanal)
                m_resumen.AddRange(Me.PeriodosFaltaAnotacionManualFinal)
                m_resumen.AddRange(Me.PeriodosFaltaAnotacionManualInicial)
                m_resumen.AddRange(Me.PeriodosActividadDesconocida)

                ' Drops every period with no infraction detail, so the summary count is the number
                ' of periods that have an infraction.
                m_resumen.RemoveAll(AddressOf pPeriodoSinInfracciones)
            End If
            Return m_resumen
        End Get
    End Property

    ''' <summary>
    ''' Predicate for RemoveAll: True means the period has no infraction detail and is removed.
    ''' </summary>
    Private Function pPeriodoSinInfracciones(ByVal per As DigitalRules.Periodo) As Boolean
        Return per.InfraccionDetalle Is Nothing
    End Function
#End Region

    ''' <summary>
    ''' gestorInfracciones must not be Nothing, or reading any period property or the summary throws
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New(ByVal idFlota As Integer, ByVal nombreFlota As String, ByVal nombreConductor As String, ByVal _ExternalCode As String, ByVal _CardNumber14 As String, ByVal gestorInfracciones As DigitalRules.GestorInfracciones)
        m_idFlota = idFlota
        m_nombreFlota = nombreFlota
        m_nombreConductor = nombreConductor
        m_ExternalCode = _ExternalCode
        m_CardNumber14 = _CardNumber14
        m_gestorInfracciones = gestorInfracciones
    End Sub

End Class
