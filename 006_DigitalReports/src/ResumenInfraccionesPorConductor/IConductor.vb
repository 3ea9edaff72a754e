Imports System.Collections.Generic
Namespace ResumenInfraccionesPorConductor
''' <summary>
''' Opcion "02 Resumen de Infracciones por Conductor" 
''' </summary>
Public Interface IConductor

    ReadOnly Property Nombre() As String
    ReadOnly Property ExternalCode() As String
    ''' <summary>
    ''' Supplied by the implementer and not derived here from Nombre and ExternalCode.
    ''' </summary>
    ReadOnly Property NombreAndExternalCode() As String
    ReadOnly Property Infracciones() As List(Of IInfraccion)


End Interface
End Namespace
