' Described driver or vehicle entry holding its array of notice categories.
Namespace AvisosProximasRevisionesDescargas
    Public Interface IConductorVehiculo
        ReadOnly Property Descripcion() As String
        ReadOnly Property Categorias() As ICategoria()
    End Interface
End Namespace
