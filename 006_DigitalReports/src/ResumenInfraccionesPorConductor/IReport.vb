Imports System.Collections.Generic
Namespace ResumenInfraccionesPorConductor
''' <summary>
''' Opcion "02 Resumen de Infracciones por Conductor" 
''' </summary>
Public Interface IReport

    ''' <summary>
    ''' Named FechaInicio and FechaFin here, unlike FechaInicial and FechaFinal in other reports.
    ''' </summary>
    ReadOnly Property FechaInicio() As DateTime
    ReadOnly Property FechaFin() As DateTime
    ReadOnly Property Flotas() As List(Of IFlota)
    ReadOnly Property SaltoDePaginaPorConductor() As Boolean


End Interface
End Namespace
