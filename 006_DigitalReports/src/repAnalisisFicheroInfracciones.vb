' Fills three unbound grid columns of the report from the Infraccion object held in each row's
' InfraccionDetalle cell, showing current and limit values as hours and minutes.
Imports DigitalRules

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base

Public Class repAnalisisFicheroInfracciones

    Private Sub GridView1_CustomUnboundColumnData(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        Dim view As ColumnView = CType(sender, ColumnView)
        ' Only value reads are handled, and rows whose InfraccionDetalle is Nothing leave these
        ' columns empty.
        If e.IsGetData Then
            Dim infraccion As Infraccion = CType(view.GetRowCellValue(e.RowHandle, "InfraccionDetalle"), Infraccion)
            If infraccion IsNot Nothing Then
                Select Case e.Column.FieldName
                    Case colTiempo.FieldName
                        ' ValorActual is treated as minutes, and CInt rounds it to a whole number
                        ' before formatting; ValorLimite below is handled the same way.
                        e.Value = DigitalTacho.Util.GethhmmFromMinutes(CInt(infraccion.ValorActual)) & "h"
                    Case colLimite.FieldName
                        e.Value = DigitalTacho.Util.GethhmmFromMinutes(CInt(infraccion.ValorLimite)) & "h"
                    Case colInfraccionDetallex.FieldName
                        If infraccion IsNot Nothing Then
                            e.Value = infraccion.Nombre
                        End If
                End Select
            End If
        End If
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
