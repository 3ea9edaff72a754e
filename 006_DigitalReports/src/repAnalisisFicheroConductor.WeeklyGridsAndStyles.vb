' Supplies display text and row colours for the DevExpress grids inside the report. The
' unbound-column handlers for GridView3, GridView4, GridView5 and GridView6 read bound fields of
' the current row with GetRowCellValue. They turn TimeSpans into text through
' DigitalRules.Util.FormatTimeSpan, activity types through getTipo, and infractions into "id.
' name" labels. The RowCellStyle handlers for GridView1 and GridView2 alternate white and
' AliceBlue by the parity of the rest-week number, so consecutive weeks stand apart. The handlers
' share no state; each works only from the row handle the grid passes in.
Imports DevExpress.XtraGrid.Views.Grid
Imports Ixtavex.Common
Imports DigitalRules
Imports DevExpress.Utils

Partial Public Class repAnalisisFicheroConductor
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Values are supplied only when the grid asks for them (IsGetData); set requests are ignored.
    ''' Columns are matched by Name, and any unmatched column keeps e.Value unset.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData_3(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView3.CustomUnboundColumnData
        Dim view = CType(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name

                Case colTotalConduccion3.Name
                    ' GetRowCellValue returns Object, and the assignment converts it to TimeSpan
                    ' implicitly.
                    Dim totalConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(totalConduccion)
                Case colMaximoConduccion3.Name
                    Dim maximoConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "MaximoConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(maximoConduccion)
                Case colTipoDeActividad3.Name
                    Dim tipoActividad As DigitalRules.Util.TipoActividad = view.GetRowCellValue(e.RowHandle, "TipoActividad")
                    e.Value = getTipo(tipoActividad)
                Case colInfraccionDetalle3.Name
                    Dim infraccionDetalle As Infraccion = view.GetRowCellValue(e.RowHandle, "InfraccionDetalle")
                    ' With no infraction, e.Value stays unset and the cell shows empty;
                    ' IdInfraccion 5 with Nombre "Exceso" would show "5. Exceso".
                    If infraccionDetalle IsNot Nothing Then e.Value = infraccionDetalle.IdInfraccion & ". " & infraccionDetalle.Nombre
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Rest-period counterpart of the GridView3 handler, with rest totals and minimums in place of
    ''' driving times.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData_4(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView4.CustomUnboundColumnData
        Dim view = CType(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name

                Case colTotalDescanso4.Name
                    Dim totalDescanso As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalDescanso")
                    e.Value = DigitalRules.Util.FormatTimeSpan(totalDescanso)
                Case colMinimoDescanso4.Name
                    Dim minimoDescanso As TimeSpan = view.GetRowCellValue(e.RowHandle, "MinimoDescanso")
                    e.Value = DigitalRules.Util.FormatTimeSpan(minimoDescanso)
                Case colTipoDeActividad4.Name
                    Dim tipoActividad As DigitalRules.Util.TipoActividad = view.GetRowCellValue(e.RowHandle, "TipoActividad")
                    e.Value = getTipo(tipoActividad)
                Case colInfraccionDetalle4.Name
                    ' A Date compared with Nothing is compared with its default value, so the
                    ' check below means "a recovery date is present".
                    Dim reduciced As Date = view.GetRowCellValue(e.RowHandle, "RecuperacionDescansoSemanalReducido")
                    'si tiene reducido
                    If reduciced <> Nothing Then
                        ' A recovery date takes precedence over any infraction; this flag only
                        ' chooses between the foreign and the ordinary message format.
                        Dim reducedOut As Boolean = view.GetRowCellValue(e.RowHandle, "IsRecuperacionDescansosSemanalesReducidosExtranjero")

                        If reducedOut Then
                            ' The "g" format gives the culture's short date plus short time. The
                            ' "* " prefix marks these rows apart from the numbered infraction
                            ' labels.
                            e.Value = "* " & String.Format(My.Resources.FileReports.DescansoExtRecuFechaFormat, reduciced.ToString("g"))
                        Else
                            e.Value = "* " & String.Format(My.Resources.FileReports.DescansoRecuFechaFormat, reduciced.ToString("g"))
                        End If
                    Else
                        ' The infraction label is reached only when no recovery date is set.
                        Dim infraccionDetalle As Infraccion = view.GetRowCellValue(e.RowHandle, "InfraccionDetalle")
                        If infraccionDetalle IsNot Nothing Then e.Value = infraccionDetalle.IdInfraccion & ". " & infraccionDetalle.Nombre
                    End If


            End Select
        End If

    End Sub

    ''' <summary>
    ''' Only the caption alignment changes; e.Handled is not set, so the header is still drawn by
    ''' the grid.
    ''' </summary>
    Private Sub gvJornadasDeConduccion_CustomDrawColumnHeader(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.ColumnHeaderCustomDrawEventArgs) Handles gvJornadasDeConduccion.CustomDrawColumnHeader
        e.Appearance.TextOptions.HAlignment = HorzAlignment.Center
    End Sub

    Private Sub GridView5_CustomUnboundColumnData_1(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView5.CustomUnboundColumnData
        Dim view = CType(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name
                Case colTipo.Name
                    ' Types 1 and 2 map to the "out" text and 3 and 4 to the ferry text; any other
                    ' value leaves the cell empty.
                    Dim type As Integer = view.GetRowCellValue(e.RowHandle, "Type")
                    Select Case type
                        Case 1, 2
                            e.Value = My.Resources.DigitalRules.SpecialCondition_Out
                        Case 3, 4
                            e.Value = My.Resources.DigitalRules.SpecialCondition_Ferry
                    End Select

                Case colDuracion.Name
                    ' Uses the bound columns' FieldName values rather than literal field names.
                    ' Start 08:00 and end 10:30 give 2:30; an end before the start gives a
                    ' negative TimeSpan.
                    Dim duracion As TimeSpan = CDate(view.GetRowCellValue(e.RowHandle, colEndTime.FieldName)) - CDate(view.GetRowCellValue(e.RowHandle, colStartTime.FieldName))
                    e.Value = DigitalRules.Util.FormatTimeSpan(duracion)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same as the GridView3 handler without the activity-type column.
    ''' </summary>
    Private Sub GridView6_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView6.CustomUnboundColumnData
        Dim view = CType(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
        If e.IsGetData Then
            Select Case e.Column.Name
                Case colTotalConduccion5.Name
                    Dim totalConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "TotalConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(totalConduccion)
                Case colMaximoConduccion5.Name
                    Dim maximoConduccion As TimeSpan = view.GetRowCellValue(e.RowHandle, "MaximoConduccion")
                    e.Value = DigitalRules.Util.FormatTimeSpan(maximoConduccion)
                Case colInfraccionDetalle5.Name
                    Dim infraccionDetalle As Infraccion = view.GetRowCellValue(e.RowHandle, "InfraccionDetalle")
                    If infraccionDetalle IsNot Nothing Then e.Value = infraccionDetalle.IdInfraccion & ". " & infraccionDetalle.Nombre
            End Select
        End If
    End Sub

    Private Sub GridView1_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = CType(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
        ' Odd weeks are white and even weeks AliceBlue; week 3 gives 3 Mod 2 = 1, so white, and
        ' week 4 gives AliceBlue.
        Dim semana As Integer = view.GetRowCellValue(e.RowHandle, "SemanaDescanso")

        If semana Mod 2 <> 0 Then
            e.Appearance.BackColor = Color.White
        Else
            e.Appearance.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' Reads the whole Periodo row object instead of a single cell value. Rows that are not a
    ''' Periodo leave the default appearance.
    ''' </summary>
    Private Sub GridViewDescansoDiario_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView2.RowCellStyle
        Dim semana As Integer
        Dim view As GridView = CType(sender, GridView)

        Try
            Dim periodoFila As Periodo = TryCast(view.GetRow(e.RowHandle), Periodo)

            If periodoFila Is Nothing Then Exit Sub

            ' The empty value is written back into the row object, so the Periodo keeps "1" after
            ' drawing and the row shades white.
            If periodoFila.SemanaDescanso = "" Then
                periodoFila.SemanaDescanso = "1"
            End If

            ' A non-numeric value throws here, and the empty Catch ends the handler with the
            ' appearance unchanged.
            semana = CType(periodoFila.SemanaDescanso, Integer)

            If semana Mod 2 <> 0 Then
                e.Appearance.BackColor = Color.White
            Else
                e.Appearance.BackColor = Color.AliceBlue
            End If

        Catch ex As Exception

        End Try

    End Sub


End Class
