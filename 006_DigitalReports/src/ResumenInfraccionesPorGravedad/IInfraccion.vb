' One infraction in the by-severity summary, carrying driver identity, a time span, description
' texts, an integer severity, and integer minimum and maximum amounts next to the textual amount.
Namespace ResumenInfraccionesPorGravedad
Public Interface IInfraccion

    ReadOnly Property ImporteAAvaluarMax() As Integer
    ReadOnly Property ImporteAAvaluarMin() As Integer

    ReadOnly Property Conductor() As String
    ReadOnly Property ConductorAndExternalCode() As String
    ReadOnly Property ExternalCode() As String

    ReadOnly Property FechaInicio() As DateTime
    ReadOnly Property FechaFin() As DateTime
    ReadOnly Property Infraccion() As String
    ReadOnly Property Limite() As String
    ReadOnly Property Tiempo() As String
    ReadOnly Property Importe() As String
    ReadOnly Property Gravedad() As Integer

End Interface
End Namespace
