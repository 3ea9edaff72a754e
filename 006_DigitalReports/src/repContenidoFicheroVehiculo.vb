' Defines a report whose grids list a vehicle file's contents. The constructor builds the designer
' layout, then overrides column widths and sets the legend text. The grid's cell-style handler
' shades holder-name cells whose text marks a missing driver card.
Option Explicit On
Option Strict On

Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DigitalTacho
Imports DigitalRules
Imports System.Drawing

Partial Public Class repContenidoFicheroVehiculo
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region "Private Events"

    Private Sub GridView7_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView7.RowCellStyle
        Dim gv As GridView = CType(sender, GridView)
        Dim fieldName As String = e.Column.FieldName

        ' Only the holder-name column is checked; the match uses displayed text against the
        ' resource string, so a changed resource wording or display format stops the shading.
        If fieldName = colHolderCompleteName.FieldName Then
            If gv.GetRowCellDisplayText(e.RowHandle, gv.Columns("HolderCompleteName")) = Global.DigitalReports.My.Resources.DigitalTacho.NoDriverCard Then
                e.Appearance.BackColor = Color.LightPink
            End If
        End If

    End Sub

#End Region
#Region "Constructor"

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' These widths come after InitializeComponent so the designer's own width settings do not
        ' replace them.
        GridColumn4.Width = 40
        GridColumn3.Width = 40
        GridColumn2.Width = 40
        GridColumn1.Width = 40

        colTime1.Width = 193
        colFullCardNumber1.Width = 216

        GridColumn5.Width = 163
        colDownloadPeriodBeginTime.Width = 178
        colDownloadPeriodEndTime.Width = 178

        labLeyenda.Text = My.Resources.DigitalReports.LeyendaInspeccion

    End Sub

#End Region

End Class
