' Named category that groups an array of notices for the report.
Namespace AvisosProximasRevisionesDescargas
    Public Interface ICategoria
        ReadOnly Property NombreCategoria() As String

        ReadOnly Property Avisos() As IAviso()
    End Interface


End Namespace
