' Fleet in the by-severity summary, with its name and infraction list.
Imports System.Collections.Generic

Namespace ResumenInfraccionesPorGravedad
Public Interface IFlota
    ReadOnly Property NombreFlota() As String
    ReadOnly Property Infracciones() As List(Of IInfraccion)
End Interface
End Namespace
