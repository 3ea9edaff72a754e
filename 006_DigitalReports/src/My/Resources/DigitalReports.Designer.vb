Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("DMKSoftware.CodeGenerators.Tools.StronglyTypedResourceBuilderEx", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public NotInheritable Class DigitalReports
        
        Private Sub New()
            MyBase.New
        End Sub
        
        Private Shared _resourceManager As Global.System.Resources.ResourceManager
        
        Private Shared _resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(_resourceManager, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DigitalReports.DigitalReports", GetType(DigitalReports).Assembly)
                    _resourceManager = temp
                End If
                Return _resourceManager
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return _resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                _resourceCulture = value
            End Set
        End Property
        
        Public Shared ReadOnly Property Actividad_Conduccion() As String
            Get
                Return ResourceManager.GetString("Actividad_Conduccion", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Actividad_Desconocida() As String
            Get
                Return ResourceManager.GetString("Actividad_Desconocida", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Actividad_Disponibilidad() As String
            Get
                Return ResourceManager.GetString("Actividad_Disponibilidad", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ExistenInfraccionesDeFaltaAnotacionManual() As String
            Get
                Return ResourceManager.GetString("ExistenInfraccionesDeFaltaAnotacionManual", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Actividad_Pausa() As String
            Get
                Return ResourceManager.GetString("Actividad_Pausa", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Actividad_Trabajo() As String
            Get
                Return ResourceManager.GetString("Actividad_Trabajo", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ActividadesRelacionadas() As String
            Get
                Return ResourceManager.GetString("ActividadesRelacionadas", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AnalisisFichero() As String
            Get
                Return ResourceManager.GetString("AnalisisFichero", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AssumedByObratorBegin() As String
            Get
                Return ResourceManager.GetString("AssumedByObratorBegin", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AssumedByObratorEnd() As String
            Get
                Return ResourceManager.GetString("AssumedByObratorEnd", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AssumedByVUBegin() As String
            Get
                Return ResourceManager.GetString("AssumedByVUBegin", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AssumedByVUEnd() As String
            Get
                Return ResourceManager.GetString("AssumedByVUEnd", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property CardInsertionBegin() As String
            Get
                Return ResourceManager.GetString("CardInsertionBegin", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property CardWithdrawalEnd() As String
            Get
                Return ResourceManager.GetString("CardWithdrawalEnd", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ConduccionEquipo() As String
            Get
                Return ResourceManager.GetString("ConduccionEquipo", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ConduccionSolitario() As String
            Get
                Return ResourceManager.GetString("ConduccionSolitario", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property day() As String
            Get
                Return ResourceManager.GetString("day", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DetalleDeInfracciones() As String
            Get
                Return ResourceManager.GetString("DetalleDeInfracciones", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ErrorFile() As String
            Get
                Return ResourceManager.GetString("ErrorFile", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property FechaImpresion() As String
            Get
                Return ResourceManager.GetString("FechaImpresion", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property FicheroDeConductor() As String
            Get
                Return ResourceManager.GetString("FicheroDeConductor", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fromTo() As String
            Get
                Return ResourceManager.GetString("fromTo", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property fromToSmall() As String
            Get
                Return ResourceManager.GetString("fromToSmall", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Infracciones() As String
            Get
                Return ResourceManager.GetString("Infracciones", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ManuallyEnteredBegin() As String
            Get
                Return ResourceManager.GetString("ManuallyEnteredBegin", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Manual() As String
            Get
                Return ResourceManager.GetString("Manual", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ManuallyEnteredEnd() As String
            Get
                Return ResourceManager.GetString("ManuallyEnteredEnd", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property month() As String
            Get
                Return ResourceManager.GetString("month", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property No() As String
            Get
                Return ResourceManager.GetString("No", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property noData() As String
            Get
                Return ResourceManager.GetString("noData", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property noDataRep() As String
            Get
                Return ResourceManager.GetString("noDataRep", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property noFlota() As String
            Get
                Return ResourceManager.GetString("noFlota", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property optGroupFlotas() As String
            Get
                Return ResourceManager.GetString("optGroupFlotas", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property optNewPageVEH() As String
            Get
                Return ResourceManager.GetString("optNewPageVEH", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property optNewPageXOF() As String
            Get
                Return ResourceManager.GetString("optNewPageXOF", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property optNightTime() As String
            Get
                Return ResourceManager.GetString("optNightTime", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property optShowActivi() As String
            Get
                Return ResourceManager.GetString("optShowActivi", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property optShowDetail() As String
            Get
                Return ResourceManager.GetString("optShowDetail", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Prueba() As String
            Get
                Return ResourceManager.GetString("Prueba", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Ranura_Conductor() As String
            Get
                Return ResourceManager.GetString("Ranura_Conductor", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Ranura_SegundoConductor() As String
            Get
                Return ResourceManager.GetString("Ranura_SegundoConductor", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ReportFooterFecha() As String
            Get
                Return ResourceManager.GetString("ReportFooterFecha", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ReportFooterPagina() As String
            Get
                Return ResourceManager.GetString("ReportFooterPagina", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinActividades() As String
            Get
                Return ResourceManager.GetString("SinActividades", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinCalibraciones() As String
            Get
                Return ResourceManager.GetString("SinCalibraciones", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinErroresValidacion() As String
            Get
                Return ResourceManager.GetString("SinErroresValidacion", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinEventos() As String
            Get
                Return ResourceManager.GetString("SinEventos", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinExcesos() As String
            Get
                Return ResourceManager.GetString("SinExcesos", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinFaltas() As String
            Get
                Return ResourceManager.GetString("SinFaltas", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinBloqueos() As String
            Get
                Return ResourceManager.GetString("SinBloqueos", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinInserciones() As String
            Get
                Return ResourceManager.GetString("SinInserciones", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinInspecciones() As String
            Get
                Return ResourceManager.GetString("SinInspecciones", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SinLugares() As String
            Get
                Return ResourceManager.GetString("SinLugares", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Total() As String
            Get
                Return ResourceManager.GetString("Total", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Vehiculo() As String
            Get
                Return ResourceManager.GetString("Vehiculo", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property week() As String
            Get
                Return ResourceManager.GetString("week", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LeyendaInspeccion() As String
            Get
                Return ResourceManager.GetString("LeyendaInspeccion", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property CeritifacoPorObratorFormat() As String
            Get
                Return ResourceManager.GetString("CeritifacoPorObratorFormat", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ErrorVisualizacionReport() As String
            Get
                Return ResourceManager.GetString("ErrorVisualizacionReport", _resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property VistaPreliminar() As String
            Get
                Return ResourceManager.GetString("VistaPreliminar", _resourceCulture)
            End Get
        End Property
        
        Public Shared Function fromToFormat(ByVal arg0 As Object, ByVal arg1 As Object) As String
            Return String.Format(_resourceCulture, fromTo, arg0, arg1)
        End Function
        
        Public Shared Function fromToSmallFormat(ByVal arg0 As Object, ByVal arg1 As Object) As String
            Return String.Format(_resourceCulture, fromToSmall, arg0, arg1)
        End Function
        
        Public Shared Function PruebaFormat(ByVal arg0 As Object) As String
            Return String.Format(_resourceCulture, Prueba, arg0)
        End Function
        
        Public Shared Function ReportFooterFechaFormat(ByVal arg0 As Object) As String
            Return String.Format(_resourceCulture, ReportFooterFecha, arg0)
        End Function
        
        Public Shared Function ReportFooterPaginaFormat(ByVal arg0 As Object, ByVal arg1 As Object) As String
            Return String.Format(_resourceCulture, ReportFooterPagina, arg0, arg1)
        End Function
    End Class
End Namespace
