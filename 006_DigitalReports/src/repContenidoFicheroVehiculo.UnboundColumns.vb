' Supplies computed duration cells for three grids of a vehicle-file report. Each handler answers
' its grid's request for an unbound cell, reads BeginTime and EndTime from the same row and passes
' an inclusive minute count to a formatting helper in DigitalTacho.Util. The handlers differ only
' in the grid and column name they handle.
Imports DigitalTacho

Partial Public Class repContenidoFicheroVehiculo
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub GridView4_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView4.CustomUnboundColumnData
        ' Only get-data requests for this column are answered; set requests and other columns
        ' leave e.Value untouched.
        If (e.Column.FieldName = "colDuracionExceso" AndAlso e.IsGetData) Then
            Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = CType(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
            Dim begintime As Date = CType(view.GetRowCellValue(e.RowHandle, "BeginTime"), Date)
            Dim Endtime As Date = CType(view.GetRowCellValue(e.RowHandle, "EndTime"), Date)
            ' Adding 1 counts both endpoints, so 10:00 to 10:29 gives 29 + 1 = 30 minutes; CInt
            ' rounds any fractional minutes to a whole number.
            e.Value = DigitalTacho.Util.GethhmmFromMinutes(CInt((Endtime - begintime).TotalMinutes + 1))
        End If
    End Sub
    Private Sub GridView5_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView5.CustomUnboundColumnData
        If (e.Column.FieldName = "colDuracionEvento" AndAlso e.IsGetData) Then
            Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = CType(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
            Dim begintime As Date = CType(view.GetRowCellValue(e.RowHandle, "BeginTime"), Date)
            Dim Endtime As Date = CType(view.GetRowCellValue(e.RowHandle, "EndTime"), Date)
            ' Same inclusive minute count as the excess grid above.
            e.Value = DigitalTacho.Util.GethhmmFromMinutes(CInt((Endtime - begintime).TotalMinutes + 1))
        End If
    End Sub
    Private Sub GridView6_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView6.CustomUnboundColumnData
        If (e.Column.FieldName = "colDuracionFalta" AndAlso e.IsGetData) Then
            Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = CType(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
            Dim begintime As Date = CType(view.GetRowCellValue(e.RowHandle, "BeginTime"), Date)
            Dim Endtime As Date = CType(view.GetRowCellValue(e.RowHandle, "EndTime"), Date)
            ' Same inclusive minute count as the other two grids.
            e.Value = DigitalTacho.Util.GethhmmFromMinutes(CInt((Endtime - begintime).TotalMinutes + 1))
        End If
    End Sub
End Class
