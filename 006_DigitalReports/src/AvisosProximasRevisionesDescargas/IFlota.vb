' Named fleet holding the driver or vehicle entries listed beneath it.
Namespace AvisosProximasRevisionesDescargas
    Public Interface IFlota
        ReadOnly Property Nombre() As String
        ReadOnly Property ConductorVehiculo() As IConductorVehiculo()
    End Interface
End Namespace
