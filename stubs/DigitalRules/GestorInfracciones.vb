' Stand-in for the maker's DigitalRules library (not to be had): the driving and rest time checks of Regulation (EC)
' 561/2006 computed from a driver's activities, and the Spanish grading (RD560 scale) of what they find.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalRules

    Partial Public Class GestorInfracciones

        ''' <summary>Other work of at most these minutes between two rests joins them when rests are unified.</summary>
        Private Const MinutosUnionDescansos As Integer = 5

        ''' <summary>By IdInfraccion - 1: name and the article of Regulation (EC) 561/2006 it breaks.</summary>
        Private Shared ReadOnly Nombres() As String = {"Conducción ininterrumpida superior a 4h30", "Conducción diaria superior a la permitida",
            "Conducción semanal superior a 56h", "Conducción bisemanal superior a 90h", "Descanso diario inferior al exigido", "Descanso semanal inferior al exigido"}
        Private Shared ReadOnly Articulos() As String = {"Art. 7", "Art. 6.1", "Art. 6.2", "Art. 6.3", "Art. 8.2", "Art. 8.6"}
        ''' <summary>RD560 scale by level (minor, serious, very serious): level name, article of Ley 16/1987 (LOTT), fine.</summary>
        Private Shared ReadOnly Niveles(,) As String = {{"Leve", "Art. 142.3", "100 €"}, {"Grave", "Art. 141.24", "401 - 600 €"},
            {"Muy grave", "Art. 140.37", "1.001 - 2.000 €"}}

        ''' <summary>A stretch of the timeline: "C"c driving, "D"c break or rest (or no recorded activity), "T"c other work or availability.</summary>
        Private Class Tramo
            Public Inicio As Date
            Public Fin As Date
            Public Tipo As Char
            Public Unido As Boolean
            Public ReadOnly Property Minutos As Integer
                Get
                    Return CInt((Fin - Inicio).TotalMinutes)
                End Get
            End Property
        End Class

        Private m_Exento As Boolean

        Private Sub Calcular(ByVal _unificarDescansos As Boolean, ByVal _islas2300 As Boolean, ByVal _fechaMaxima As Date)
            ' Transport on islands under 2300 km2 is exempt (Art. 13.1.e): the periods are listed, none is an infraction.
            m_Exento = _islas2300
            Dim tramos As List(Of Tramo) = Linea(_unificarDescansos, _fechaMaxima)
            If tramos.Count = 0 Then Return
            CalcularConduccionIninterrumpida(tramos)
            CalcularJornadas(tramos)
            CalcularSemanas(tramos)
            CalcularDescansoSemanal(tramos)
        End Sub

        ''' <summary>
        ''' The activities in time order up to the maximum date (Date.MinValue: all) as driving, rest and work. Gaps and
        ''' unknown activity count as rest and are listed in PeriodosActividadDesconocida. Driving out of scope counts as
        ''' work; work on a ferry or train does not break a rest.
        ''' </summary>
        Private Function Linea(ByVal _unificar As Boolean, ByVal _fechaMaxima As Date) As List(Of Tramo)
            Dim tramos As New List(Of Tramo)
            Dim ultimoFin As Date = Date.MinValue
            For Each a As DigitalTacho.Dictionary.TimeActivity In m_Activities.OrderBy(Function(x) x.DateStart)
                Dim inicio As Date = If(a.DateStart < ultimoFin, ultimoFin, a.DateStart)
                Dim fin As Date = a.DateFinish
                If _fechaMaxima <> Date.MinValue AndAlso fin > _fechaMaxima Then fin = _fechaMaxima
                If fin <= inicio Then Continue For
                If tramos.Count > 0 AndAlso inicio > ultimoFin Then Anadir(tramos, ultimoFin, inicio, "D"c, True)
                Select Case a.Activity
                    Case eActivitatInfo.Conduccio
                        Anadir(tramos, inicio, fin, If(EnCondicion(inicio, 1), "T"c, "C"c), False)
                    Case eActivitatInfo.TreballDeLaFeina, eActivitatInfo.Disponibilitat
                        Anadir(tramos, inicio, fin, If(EnCondicion(inicio, 2), "D"c, "T"c), False)
                    Case Else
                        Anadir(tramos, inicio, fin, "D"c, a.Activity = eActivitatInfo.Desconegut)
                End Select
                ultimoFin = fin
            Next
            If _unificar Then
                For i As Integer = tramos.Count - 2 To 1 Step -1
                    If tramos(i).Tipo = "T"c AndAlso tramos(i).Minutos <= MinutosUnionDescansos AndAlso tramos(i - 1).Tipo = "D"c AndAlso tramos(i + 1).Tipo = "D"c Then
                        tramos(i - 1).Fin = tramos(i + 1).Fin
                        tramos(i - 1).Unido = True
                        tramos.RemoveRange(i, 2)
                    End If
                Next
            End If
            Return tramos
        End Function

        Private Sub Anadir(ByVal _tramos As List(Of Tramo), ByVal _inicio As Date, ByVal _fin As Date, ByVal _tipo As Char, ByVal _desconocida As Boolean)
            If _desconocida Then
                Dim ultima As Periodo = PeriodosActividadDesconocida.LastOrDefault()
                If ultima IsNot Nothing AndAlso ultima.Fin = _inicio Then
                    ultima.Fin = _fin
                Else
                    ultima = New Periodo With {.Inicio = _inicio, .Fin = _fin}
                    PeriodosActividadDesconocida.Add(ultima)
                End If
                ultima.TotalDescanso = ultima.Fin - ultima.Inicio
            End If
            Dim ultimo As Tramo = _tramos.LastOrDefault()
            If ultimo IsNot Nothing AndAlso ultimo.Tipo = _tipo AndAlso ultimo.Fin = _inicio Then
                ultimo.Fin = _fin
            Else
                _tramos.Add(New Tramo With {.Inicio = _inicio, .Fin = _fin, .Tipo = _tipo})
            End If
        End Sub

        ''' <summary>Whether _fecha lies in a specific condition of the group: 1 out of scope (types 1, 2), 2 ferry or train (3, 4).</summary>
        Private Function EnCondicion(ByVal _fecha As Date, ByVal _grupo As Integer) As Boolean
            Return m_SpecificConditions.Any(Function(c) (c.Type + 1) \ 2 = _grupo AndAlso _fecha >= c.BeginDateWithSeconds AndAlso _fecha < c.EndDateWithSeconds)
        End Function

        ''' <summary>Driving between breaks of 45 minutes, or of 15 then 30 (Art. 7): at most 4h30.</summary>
        Private Sub CalcularConduccionIninterrumpida(ByVal _tramos As List(Of Tramo))
            Dim per As Periodo = Nothing
            Dim quince As Boolean = False
            For Each t As Tramo In _tramos
                If t.Tipo = "C"c Then
                    If per Is Nothing Then per = New Periodo With {.Inicio = t.Inicio, .MaximoConduccion = TimeSpan.FromMinutes(270)}
                    per.Fin = t.Fin
                    per.TotalConduccion += TimeSpan.FromMinutes(t.Minutos)
                ElseIf t.Tipo = "D"c AndAlso per IsNot Nothing Then
                    If t.Minutos >= 45 OrElse (quince AndAlso t.Minutos >= 30) Then
                        If t.Minutos < 45 Then per.TipoActividad = Util.TipoActividad.Fraccionamiento
                        CerrarIninterrumpida(per)
                        per = Nothing
                        quince = False
                    ElseIf t.Minutos >= 15 Then
                        quince = True
                    End If
                End If
            Next
            If per IsNot Nothing Then CerrarIninterrumpida(per)
        End Sub

        Private Sub CerrarIninterrumpida(ByVal _per As Periodo)
            _per.InfraccionDetalle = NuevaInfraccion(_per, 1, CInt(_per.TotalConduccion.TotalMinutes), 270, 30, 90)
            PeriodosConduccionIninterrumpida.Add(_per)
        End Sub

        ''' <summary>
        ''' Working days: from the first activity after a daily rest, the daily rest is the longest rest begun within 24
        ''' hours, counted up to the 24th hour (Art. 8.2). It is 11h, 3h then 9h (split), or 9h reduced at most three times
        ''' between weekly rests. The driving before it is at most 9h, 10h twice in a week from Monday (Art. 6.1).
        ''' </summary>
        Private Sub CalcularJornadas(ByVal _tramos As List(Of Tramo))
            Dim finDatos As Date = _tramos.Last().Fin
            Dim reducidos As Integer = 0
            Dim semana As Integer = 1
            Dim ampliadas As New Dictionary(Of Date, Integer)
            Dim i As Integer = _tramos.FindIndex(Function(t) t.Tipo <> "D"c)
            While i >= 0
                Dim inicio As Date = _tramos(i).Inicio
                Dim limite As Date = inicio.AddHours(24)
                Dim elegido As Integer = -1, descanso As Integer = -1
                Dim tres As Boolean = False, tresAntes As Boolean = False
                For j As Integer = i To _tramos.Count - 1
                    Dim t As Tramo = _tramos(j)
                    If t.Tipo <> "D"c Then Continue For
                    If t.Inicio >= limite Then
                        If elegido < 0 Then elegido = j : descanso = 0
                        Exit For
                    End If
                    Dim minutos As Integer = CInt(((If(t.Fin < limite, t.Fin, limite)) - t.Inicio).TotalMinutes)
                    If minutos > descanso Then elegido = j : descanso = minutos : tres = tresAntes
                    If minutos >= 180 Then tresAntes = True
                Next
                ' A day still open when the data ends has its driving only.
                Dim abierta As Boolean = elegido < 0 OrElse (limite > finDatos AndAlso descanso < 540)
                Dim finDia As Date = If(abierta, finDatos, _tramos(elegido).Inicio)

                Dim conduccion As Integer = _tramos.Skip(i).TakeWhile(Function(t) t.Inicio < finDia).Where(Function(t) t.Tipo = "C"c).Sum(Function(t) t.Minutos)
                Dim lunes As Date = PrimerDiaSemana(inicio)
                Dim usadas As Integer = 0
                ampliadas.TryGetValue(lunes, usadas)
                Dim dia As New Periodo With {.Inicio = inicio, .Fin = finDia, .TotalConduccion = TimeSpan.FromMinutes(conduccion),
                    .MaximoConduccion = TimeSpan.FromMinutes(540), .SemanaDescanso = semana.ToString()}
                If conduccion > 540 AndAlso usadas < 2 Then
                    ampliadas(lunes) = usadas + 1
                    dia.MaximoConduccion = TimeSpan.FromMinutes(600)
                    dia.TipoActividad = Util.TipoActividad.Ferry
                End If
                dia.InfraccionDetalle = NuevaInfraccion(dia, 2, conduccion, CInt(dia.MaximoConduccion.TotalMinutes), 60, 120)
                PeriodosConduccionDiaria.Add(dia)
                If abierta Then Exit While

                Dim tramo As Tramo = _tramos(elegido)
                Dim rest As New Periodo With {.Inicio = tramo.Inicio, .Fin = tramo.Fin, .TotalDescanso = TimeSpan.FromMinutes(descanso),
                    .MinimoDescanso = TimeSpan.FromMinutes(660), .SemanaDescanso = semana.ToString(), .UnioDePausesPerInterrupcions = tramo.Unido}
                If descanso >= If(tres, 540, 660) Then
                    If tres Then rest.TipoActividad = Util.TipoActividad.Fraccionamiento : rest.MinimoDescanso = TimeSpan.FromMinutes(540)
                ElseIf reducidos < 3 Then
                    reducidos += 1
                    rest.TipoActividad = Util.TipoActividad.Pausa
                    rest.MinimoDescanso = TimeSpan.FromMinutes(540)
                End If
                Dim minimo As Integer = CInt(rest.MinimoDescanso.TotalMinutes)
                rest.InfraccionDetalle = NuevaInfraccion(rest, 5, descanso, minimo, 61, If(minimo = 660, 151, 121))
                PeriodosDescansoDiario.Add(rest)
                If tramo.Minutos >= 1440 Then
                    reducidos = 0
                    semana += 1
                End If
                i = If(elegido + 1 < _tramos.Count, elegido + 1, -1)
            End While
        End Sub

        ''' <summary>Driving per week from Monday 00:00: at most 56h; in two weeks running at most 90h (Art. 6.2, 6.3).</summary>
        Private Sub CalcularSemanas(ByVal _tramos As List(Of Tramo))
            Dim semanas As New SortedDictionary(Of Date, Integer)
            For Each t As Tramo In _tramos.Where(Function(x) x.Tipo = "C"c)
                Dim inicio As Date = t.Inicio
                While inicio < t.Fin
                    Dim lunes As Date = PrimerDiaSemana(inicio)
                    Dim fin As Date = If(t.Fin < lunes.AddDays(7), t.Fin, lunes.AddDays(7))
                    Dim minutos As Integer = 0
                    semanas.TryGetValue(lunes, minutos)
                    semanas(lunes) = minutos + CInt((fin - inicio).TotalMinutes)
                    inicio = fin
                End While
            Next
            For Each s As KeyValuePair(Of Date, Integer) In semanas
                Dim sem As New Periodo With {.Inicio = s.Key, .Fin = s.Key.AddDays(7), .TotalConduccion = TimeSpan.FromMinutes(s.Value), .MaximoConduccion = TimeSpan.FromHours(56)}
                sem.InfraccionDetalle = NuevaInfraccion(sem, 3, s.Value, 3360, 240, 840)
                PeriodosConduccionSemanal.Add(sem)
                Dim siguiente As Integer = 0
                semanas.TryGetValue(s.Key.AddDays(7), siguiente)
                Dim bis As New Periodo With {.Inicio = s.Key, .Fin = s.Key.AddDays(14), .TotalConduccion = TimeSpan.FromMinutes(s.Value + siguiente), .MaximoConduccion = TimeSpan.FromHours(90)}
                bis.InfraccionDetalle = NuevaInfraccion(bis, 4, s.Value + siguiente, 5400, 600, 1350)
                PeriodosConduccionBisemanal.Add(bis)
            Next
        End Sub

        ''' <summary>Rests of 24h or more: 45h regular, 24h reduced, and no two reduced ones running (Art. 8.6).</summary>
        Private Sub CalcularDescansoSemanal(ByVal _tramos As List(Of Tramo))
            Dim anteriorReducido As Boolean = False
            Dim semana As Integer = 1
            For Each t As Tramo In _tramos.Where(Function(x) x.Tipo = "D"c AndAlso x.Minutos >= 1440)
                Dim minimo As Integer = If(anteriorReducido, 2700, 1440)
                Dim per As New Periodo With {.Inicio = t.Inicio, .Fin = t.Fin, .TotalDescanso = TimeSpan.FromMinutes(t.Minutos), .MinimoDescanso = TimeSpan.FromMinutes(minimo),
                    .SemanaDescanso = semana.ToString(), .UnioDePausesPerInterrupcions = t.Unido}
                anteriorReducido = t.Minutos < 2700
                If anteriorReducido Then per.TipoActividad = Util.TipoActividad.Disponibilidad
                per.InfraccionDetalle = NuevaInfraccion(per, 6, t.Minutos, minimo, If(minimo = 2700, 181, 121), If(minimo = 2700, 541, 241))
                PeriodosDescansoSemanal.Add(per)
                semana += 1
            Next
        End Sub

        Private Shared Function PrimerDiaSemana(ByVal _fecha As Date) As Date
            Return _fecha.Date.AddDays(-((CInt(_fecha.DayOfWeek) + 6) Mod 7))
        End Function

        ''' <summary>
        ''' The infraction of a period whose value passes its limit (driving over it; rests, ids 5 and 6, under it), or Nothing.
        ''' The level is serious from _grave minutes past the limit, very serious from _muyGrave (the bands of the Spanish law).
        ''' </summary>
        Private Function NuevaInfraccion(ByVal _per As Periodo, ByVal _id As Integer, ByVal _actual As Integer, ByVal _limite As Integer,
                                         ByVal _grave As Integer, ByVal _muyGrave As Integer) As Infraccion
            Dim diferencia As Integer = If(_id >= 5, _limite - _actual, _actual - _limite)
            If m_Exento OrElse diferencia <= 0 Then Return Nothing
            Dim nivel As Integer = If(diferencia >= _muyGrave, 2, If(diferencia >= _grave, 1, 0))
            Return New Infraccion With {.IdInfraccion = _id, .Nombre = Nombres(_id - 1),
                .Tipo = If(_id = 1, Infraccion.TipoInfraccion.ConducionContinuada, Infraccion.TipoInfraccion.ExcesoHorasRealizadas),
                .Descripcion = String.Format("{0}: {1} ({2})", Nombres(_id - 1), DigitalTacho.Util.GethhmmFromMinutes(_actual), DigitalTacho.Util.GethhmmFromMinutes(_limite)),
                .DescripcionNivel = Niveles(nivel, 0), .FechaInicio = _per.Inicio, .FechaFin = _per.Fin, .ValorActual = _actual, .ValorLimite = _limite,
                .ActividadesRelacionadas = m_Activities.Where(Function(a) a.DateStart < _per.Fin AndAlso a.DateFinish > _per.Inicio).ToList(),
                .Reglamento = "Reglamento (CE) 561/2006", .ArticuloInfraccion = Articulos(_id - 1), .NormaSancionadora = "Ley 16/1987 (LOTT)",
                .ArticuloSancionador = Niveles(nivel, 1), .ImporteSancion = Niveles(nivel, 2), .Immovilizacion = If(nivel = 2, "Sí", "No")}
        End Function

    End Class

End Namespace
