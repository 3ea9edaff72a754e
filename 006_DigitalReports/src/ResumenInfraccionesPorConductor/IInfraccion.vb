' One infraction entry for the per-driver summary, with start and end times, the infraction name,
' and text descriptions of limit, time and amount.
Namespace ResumenInfraccionesPorConductor
''' <summary>
''' Opcion "02 Resumen de Infracciones por Conductor" 
''' </summary>
Public Interface IInfraccion


    ReadOnly Property FechaInicio() As DateTime
    ReadOnly Property FechaFin() As DateTime
    ReadOnly Property Infraccion() As String
    ReadOnly Property DescripcionLimite() As String
    ReadOnly Property DescripcionTiempo() As String
    ReadOnly Property DescripcionImporte() As String

End Interface
End Namespace
