' Per-vehicle mileage row for a period, giving plate, start and end odometer, dates, fleet and
' total.
Namespace KmsInicioFinPeriodo
Public Interface IKilometraje
    ReadOnly Property Matricula() As String
    ReadOnly Property KmsIniciales() As Integer
    ReadOnly Property KmsFinales() As Integer
    ReadOnly Property FechaInicial() As DateTime
    ReadOnly Property FechaFinal() As DateTime
    ReadOnly Property Flota() As String
    ReadOnly Property Total() As Integer
End Interface
End Namespace
