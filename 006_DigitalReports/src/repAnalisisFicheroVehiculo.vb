' Fills the report grids' computed columns as each grid asks for them, and colours cells. The
' first grid shows each row's total time in use as an hours-and-minutes text and passes kilometres
' straight through, with both replaced by zero above fixed limits. It also tints holder-name cells
' that show the no-driver-card text. The second grid works out each incident's duration from its
' begin and end times.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Public Class repAnalisisFicheroVehiculo

    Private Sub GridView1_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        Dim gridView As ColumnView = CType(sender, ColumnView)
        Dim totalTime As TimeSpan
        Dim iKms As Integer
        Select Case e.Column.Name
            Case "colTotalTime"
                totalTime = CType(gridView.GetRowCellValue(e.RowHandle, "TotalTimeInUse"), TimeSpan)
                ' Totals of 1000000 minutes or more are shown as "0" rather than being formatted.
                If totalTime.TotalMinutes < 1000000 Then
                    e.Value = DigitalTacho.Util.GethhmmFromMinutes(CInt(totalTime.TotalMinutes))
                Else
                    e.Value = "0"
                End If
            Case "colVehicleKmsWithdrawal"
                iKms = Convert.ToInt32(gridView.GetRowCellValue(e.RowHandle, "VehicleKmsWithdrawal"))
                ' Readings of 16000000 or more are replaced by 0.
                If iKms < 16000000 Then
                    e.Value = iKms
                Else
                    e.Value = 0
                End If
        End Select
    End Sub

    Private Sub GridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim gridView As GridView
        gridView = CType(sender, GridView)
        Select Case e.Column.FieldName
            Case colHolderCompleteName.FieldName
                ' Matches on the displayed text against the localized resource string, so only
                ' cells showing exactly that text turn pink.
                If gridView.GetRowCellDisplayText(e.RowHandle, gridView.Columns("HolderCompleteName")) = My.Resources.DigitalTacho.NoDriverCard Then
                    e.Appearance.BackColor = Color.LightPink
                End If
        End Select
    End Sub

    Private Sub GridView2_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView2.CustomUnboundColumnData
        If e.Column.FieldName = "colDuracionIncidencia" Then
            ' Only read requests are answered; values the grid tries to store back are ignored.
            If e.IsGetData Then
                Dim gridView As ColumnView = CType(sender, ColumnView)
                Dim dtInici, dtFi As Date
                dtInici = CType(gridView.GetRowCellValue(e.RowHandle, "BeginTime"), Date)
                dtFi = CType(gridView.GetRowCellValue(e.RowHandle, "EndTime"), Date)
                ' The end minute is counted too: 10:00 to 10:04 gives 4 + 1 = 5 minutes, and CInt
                ' rounds any fractional minutes.
                e.Value = DigitalTacho.Util.GethhmmFromMinutes(CInt((dtFi - dtInici).TotalMinutes + 1))
            End If
        End If
    End Sub

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        ' This must come after InitializeComponent, which creates the label.
        Me.labLeyenda.Text = My.Resources.DigitalReports.LeyendaInspeccion
    End Sub

End Class
