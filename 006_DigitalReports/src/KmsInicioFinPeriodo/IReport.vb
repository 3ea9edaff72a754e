' Mileage report root holding the period dates and the list of vehicle rows.
Imports System.Collections.Generic
Namespace KmsInicioFinPeriodo
Public Interface IReport
    ReadOnly Property FechaInicial() As DateTime
    ReadOnly Property FechaFinal() As DateTime
    ReadOnly Property Kilometraje() As List(Of IKilometraje)
End Interface
End Namespace
