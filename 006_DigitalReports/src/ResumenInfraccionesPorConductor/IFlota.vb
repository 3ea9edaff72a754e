Imports System.Collections.Generic
Namespace ResumenInfraccionesPorConductor
''' <summary>
''' Opcion "02 Resumen de Infracciones por Conductor" 
''' </summary>
Public Interface IFlota

    ''' <summary>
    ''' Fleet name with its drivers, and each driver holds their own infractions.
    ''' </summary>
    ReadOnly Property Nombre() As String
    ReadOnly Property Conductores() As List(Of IConductor)


End Interface
End Namespace
