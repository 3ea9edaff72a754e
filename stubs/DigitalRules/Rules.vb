' Stand-in for the maker's DigitalRules library (not to be had): driving and rest time checks of the EU rules on the
' activities of a driver card. Declared with their real types; the rules work computes the periods and infractions.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalRules

    ''' <summary>The sanction scale an infraction is described by (RD560: the Spanish one).</summary>
    Public Enum eBaremoSancionador
        RD560 = 0
    End Enum

    Public Class Util
        Public Enum TipoActividad
            InicioJornada
            FueraJornada
            Pausa
            Fraccionamiento
            Disponibilidad
            CDT
            Ferry
            Tren
            EsperaEuropa
            FinEsperaEuropa
        End Enum

        ''' <summary>The regulation's SpecificConditionType: 1, 2 out of scope begin/end; 3, 4 ferry or train crossing begin/end.</summary>
        Public Enum TipoCondicionEspecifica
            EntradaFueraDeÁmbito = 1
            SalidaFueraDeÁmbito = 2
            EntradaEnFerry = 3
            SalidaDeFerry = 4
        End Enum

        ''' <summary>A duration as "hh:mm", hours not wrapped at 24.</summary>
        Public Shared Function FormatTimeSpan(ByVal _time As TimeSpan) As String
            Return DigitalTacho.Util.GethhmmFromMinutes(CInt(Math.Floor(_time.TotalMinutes)))
        End Function
    End Class

    Public Class Infraccion
        Public Enum TipoInfraccion
            ConducionContinuada
            ExcesoHorasRealizadas
            ConducionSinTarjeta
            ConduccionIlegalSinTarjetaEmpresa
            CondicionSinTarjetaGen1
            ActividadSinTarjeta
            ActividadSinTarjetaGen1
            ActividadNoIdentificadaCIC
            ActividadNoIdentificadaEmpresa
            ActividadNoIdentificadaNuevoDia
        End Enum

        Public Property IdInfraccion As Integer
        Public Property Nombre As String = String.Empty
        Public Property Tipo As TipoInfraccion
        Public Property Descripcion As String = String.Empty
        Public Property DescripcionNivel As String = String.Empty
        Public Property FechaInicio As Date
        Public Property FechaFin As Date
        ''' <summary>The value found and the rule's limit, in minutes.</summary>
        Public Property ValorActual As Integer
        Public Property ValorLimite As Integer
        Public Property ActividadesRelacionadas As New List(Of DigitalTacho.Dictionary.TimeActivity)
        Public Property Reglamento As String = String.Empty
        Public Property ArticuloInfraccion As String = String.Empty
        Public Property NormaSancionadora As String = String.Empty
        Public Property ArticuloSancionador As String = String.Empty
        Public Property ImporteSancion As String = String.Empty
        Public Property Immovilizacion As String = String.Empty
        Public Property PerdidaHonorabilidad As String = String.Empty
    End Class

    ''' <summary>A period of driving or rest; InfraccionDetalle is Nothing when it keeps within its limit.</summary>
    Public Class Periodo
        Public Property Inicio As Date
        Public Property Fin As Date
        Public Property TipoActividad As Util.TipoActividad
        Public Property TotalConduccion As TimeSpan
        Public Property MaximoConduccion As TimeSpan
        Public Property TotalDescanso As TimeSpan
        Public Property MinimoDescanso As TimeSpan
        Public Property InfraccionDetalle As Infraccion
        Public Property SemanaDescanso As String = String.Empty
        Public Property UnioDePausesPerInterrupcions As Boolean
        Public Property RecuperacionDescansoSemanalReducido As Date
        Public Property IsRecuperacionDescansosSemanalesReducidosExtranjero As Boolean

        ''' <summary>The week (from Monday) the period begins in, as yyyyMMdd of that Monday.</summary>
        Public ReadOnly Property getIdSemana As String
            Get
                Return Inicio.Date.AddDays(-((CInt(Inicio.DayOfWeek) + 6) Mod 7)).ToString("yyyyMMdd")
            End Get
        End Property
    End Class

    Partial Public Class GestorInfracciones
        Private ReadOnly m_Activities As DigitalTacho.Dictionary.TimeActivityCollection
        Private ReadOnly m_SpecificConditions As List(Of SpecificConditionPeriod)

        Public Sub New(ByVal _activities As DigitalTacho.Dictionary.TimeActivityCollection, ByVal _discs As DigitalTacho.Dictionary.DiscCollection,
                       ByVal _unificarDescansos As Boolean, ByVal _islas2300 As Boolean, ByVal _companyCountry As DigitalTacho.FileTGD.Country,
                       ByVal _specificConditions As List(Of SpecificConditionPeriod), ByVal _places As DigitalTacho.Dictionary.PlaceCollection,
                       ByVal _baremo As eBaremoSancionador, ByVal _fechaMaxima As Date)
            m_Activities = _activities
            m_SpecificConditions = If(_specificConditions, New List(Of SpecificConditionPeriod))
            Calcular(_unificarDescansos, _islas2300, _fechaMaxima)
        End Sub

        Public ReadOnly Property SpecificConditionPeriods As List(Of SpecificConditionPeriod)
            Get
                Return m_SpecificConditions
            End Get
        End Property

        Public ReadOnly Property PeriodosConduccionIninterrumpida As New List(Of Periodo)
        Public ReadOnly Property PeriodosConduccionDiaria As New List(Of Periodo)
        Public ReadOnly Property PeriodosDescansoDiario As New List(Of Periodo)
        Public ReadOnly Property PeriodosConduccionSemanal As New List(Of Periodo)
        Public ReadOnly Property PeriodosConduccionBisemanal As New List(Of Periodo)
        Public ReadOnly Property PeriodosDescansoSemanal As New List(Of Periodo)
        Public ReadOnly Property PeriodosActividadDesconocida As New List(Of Periodo)
        Public ReadOnly Property PeriodosFaltaAnotacionManualInicial As New List(Of Periodo)
        Public ReadOnly Property PeriodosFaltaAnotacionManualFinal As New List(Of Periodo)

        ''' <summary>The infractions of every period, in the order of the lists above.</summary>
        Public Function getInfracciones() As List(Of Infraccion)
            Dim all As New List(Of Periodo)
            For Each list As List(Of Periodo) In {PeriodosActividadDesconocida, PeriodosConduccionIninterrumpida, PeriodosConduccionDiaria,
                    PeriodosDescansoDiario, PeriodosConduccionSemanal, PeriodosConduccionBisemanal, PeriodosDescansoSemanal,
                    PeriodosFaltaAnotacionManualInicial, PeriodosFaltaAnotacionManualFinal}
                all.AddRange(list)
            Next
            Return all.Where(Function(p) p.InfraccionDetalle IsNot Nothing).Select(Function(p) p.InfraccionDetalle).ToList()
        End Function
    End Class

End Namespace
