' Read-only view of one notice: its send time, status and phone.
Namespace AvisosProximasRevisionesDescargas
    Public Interface IAviso
        ReadOnly Property FechaEnvio() As DateTime
        ReadOnly Property EstadoAviso() As String
        ReadOnly Property Telefono() As String
    End Interface
End Namespace
