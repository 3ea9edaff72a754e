' Report root with title, subtitle, fleets, and whether a break follows each fleet.
Namespace AvisosProximasRevisionesDescargas
Public Interface IReport
    ReadOnly Property Title() As String
    ReadOnly Property SubTitle() As String
    ReadOnly Property Flotas() As IFlota()
    ReadOnly Property BreakAfterFleet() As Boolean
End Interface
End Namespace
