' Severity summary root with the covered start and end dates and the fleets listed.
Imports System.Collections.Generic
Namespace ResumenInfraccionesPorGravedad
Public Interface IReport
    ReadOnly Property FechaInicial() As DateTime
    ReadOnly Property FechaFinal() As DateTime
    ReadOnly Property Flotas() As List(Of IFlota)
End Interface
End Namespace
