' Builds the report screen for a driver file's contents by handling DevExpress grid events on
' several views: activities, places, events, GNSS positions and border crossings. Unbound-column
' handlers turn raw record codes into readable text: place period types become localized resource
' strings and event types get a description. Row-cell-style handlers colour individual cells to
' flag suspect data, such as repeated timestamps or period types, undefined nations, and the error
' kilometre marker. The same colour marks GNSS-authenticated coordinates in every view that shows
' them. Each handler reads the bound row object through GetRow and only changes the cell currently
' being drawn.
Imports DigitalTacho.FileTGD.Common
Imports DigitalTacho.FileTGD.Dictionary
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid


Public Class repContenidoFicheroConductor

    ''' <summary>
    ''' Sentinel odometer value; a Kms cell whose text parses to exactly this number is painted
    ''' pink.
    ''' </summary>
    Private Const ERROR_KMS As Integer = &HFFFFFF
    ''' <summary>
    ''' Shared background for authenticated GNSS coordinates, used by the places, geolocation and
    ''' border-crossing views so they look the same.
    ''' </summary>
    Private Shared COLOR_VERIFICAT_GNSS As Color = Color.FromArgb(231, 255, 206)

    ''' <summary>
    ''' Fills the unbound action column of the places grid from the row's PlaceRecord. Known period
    ''' types map to localized resource strings, and any other value falls back to the enum member
    ''' name, so the cell is never left empty.
    ''' </summary>
    Private Sub GridViewPlaces_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridViewPlaces.CustomUnboundColumnData
        ' Set-data calls are ignored, so edits to the unbound column are never stored back.
        If e.IsGetData = False Then Exit Sub
        If e.Column IsNot colAccio Then Exit Sub

        Dim grid As GridView = CType(sender, GridView)
        Dim pr As DigitalTacho.FileTGD.Dictionary.PlaceRecord = grid.GetRow(e.RowHandle)

        Select Case pr.TypeDailyWorkPeriod
            Case eTypeDailyWorkPeriod.CardInsertionBegin
                e.Value = My.Resources.DigitalReports.CardInsertionBegin
            Case eTypeDailyWorkPeriod.CardWithdrawalEnd
                e.Value = My.Resources.DigitalReports.CardWithdrawalEnd
            Case eTypeDailyWorkPeriod.ManuallyEnteredBegin
                e.Value = My.Resources.DigitalReports.ManuallyEnteredBegin
            Case eTypeDailyWorkPeriod.ManuallyEnteredEnd
                e.Value = My.Resources.DigitalReports.ManuallyEnteredEnd
            Case eTypeDailyWorkPeriod.AssumedByVUBegin
                e.Value = My.Resources.DigitalReports.AssumedByVUBegin
            Case eTypeDailyWorkPeriod.AssumedByVUEnd
                e.Value = My.Resources.DigitalReports.AssumedByVUEnd
            Case eTypeDailyWorkPeriod.AssumedByObratorBegin
                e.Value = My.Resources.DigitalReports.AssumedByObratorBegin
            Case eTypeDailyWorkPeriod.AssumedByObratorEnd
                e.Value = My.Resources.DigitalReports.AssumedByObratorEnd
            Case Else
                e.Value = pr.TypeDailyWorkPeriod.ToString
        End Select

    End Sub

    ''' <summary>
    ''' Gives the events grid's unbound type column a text description built from the record's Type
    ''' code through the shared common helper.
    ''' </summary>
    Private Sub GridViewEvents_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridViewEvents.CustomUnboundColumnData
        If e.IsGetData = False Then Exit Sub
        If e.Column Is colType Then
            Dim grid As GridView = CType(sender, GridView)
            Dim efr As DigitalTacho.FileTGD.Dictionary.EventFaultRecord = grid.GetRow(e.RowHandle)
            e.Value = DigitalTacho.FileTGD.Common.getEventDescription(efr.Type)
        End If

    End Sub

    ''' <summary>
    ''' Colours activity cells. A time cell turns pink when it equals the previous row's time, and
    ''' row 0 is skipped because it has no predecessor. An activity cell is judged against the next
    ''' row.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim view As GridView = CType(sender, GridView)
        Dim actPrevNext As ActivityComplete
        Dim activity As ActivityComplete = DirectCast(view.GetRow(e.RowHandle), ActivityComplete)

        Select Case e.Column.FieldName
            Case colHoraActividad.FieldName
                If e.RowHandle > 0 Then
                    actPrevNext = DirectCast(view.GetRow(e.RowHandle - 1), ActivityComplete)
                    If activity.TimeActivity = actPrevNext.TimeActivity Then e.Appearance.BackColor = Color.LightPink
                End If
            Case colActivitat.FieldName
                Try
                    ' TryCast returns Nothing past the last row, so the final activity is never
                    ' coloured.
                    actPrevNext = TryCast(view.GetRow(e.RowHandle + 1), ActivityComplete)
                    If actPrevNext Is Nothing Then Exit Sub
                    Select Case activity.Type
                        Case eActivitatInfo.Descans
                            ' A rest turns pink only when the next activity is of another type and
                            ' starts exactly at midnight, meaning its time equals its own Date.
                            If activity.Type <> actPrevNext.Type AndAlso actPrevNext.TimeActivity = actPrevNext.TimeActivity.Date Then e.Appearance.BackColor = Color.LightPink
                        Case eActivitatInfo.Desconegut
                            e.Appearance.BackColor = Color.LightYellow
                    End Select
                Catch

                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Styles the places grid. A period-type repeat with the previous row paints the action cell
    ''' pink. The operator-assumed check runs afterwards, so for a repeated operator-assumed entry
    ''' yellow overrides pink.
    ''' </summary>
    Private Sub GridView4_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridViewPlaces.RowCellStyle
        Dim view As GridView = CType(sender, GridView)

        Select Case e.Column.FieldName
            Case colAccio.FieldName
                If e.RowHandle > 0 Then
                    Dim activityText As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("colTypeDailyWorkPeriod"))
                    Dim activityPrevText As String = view.GetRowCellDisplayText(e.RowHandle - 1, view.Columns("colTypeDailyWorkPeriod"))
                    If activityText.Equals(activityPrevText) Then e.Appearance.BackColor = Color.LightPink
                End If
                Dim accion As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns(colAccio.FieldName))
                Select Case accion
                    ' Matches both the strongly typed resource property and the ResourceManager
                    ' lookup of the same key.
                    Case My.Resources.DigitalReports.AssumedByObratorBegin, My.Resources.DigitalReports.ResourceManager.GetString("AssumedByObratorBegin"), _
                    My.Resources.DigitalReports.AssumedByObratorEnd, My.Resources.DigitalReports.ResourceManager.GetString("AssumedByObratorEnd")
                        e.Appearance.BackColor = Color.LightYellow
                End Select
            Case colLongitudePlaces.FieldName, colLatitudePlaces.FieldName
                ' Latitude and longitude cells get the GNSS colour only when the record itself is
                ' flagged as authenticated.
                Dim place As PlaceRecord = CType(view.GetRow(e.RowHandle), PlaceRecord)
                If place.GNSSAuthenticate Then e.Appearance.BackColor = COLOR_VERIFICAT_GNSS

            Case colNation.FieldName
                ' Compares the nation column's display text against the literal undefined entry.
                Dim nation As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("Nation"))
                If nation.Equals("[0,,Undefined]") Then
                    e.Appearance.BackColor = Color.LightPink
                End If
            Case colRegion.FieldName
                ' An undefined region is flagged only when the nation is the Spain entry. For any
                ' other nation, an undefined region stays uncoloured.
                Dim region As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("Region"))
                If region.Equals("[0,,Undefined]") Then
                    Dim nation As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("Nation"))
                    If nation.Equals("[15,E,ES,Spain]") Then
                        e.Appearance.BackColor = Color.LightPink
                    End If
                End If
            Case colKms.FieldName
                ' The Kms display text is converted to an integer so it can be compared with
                ' ERROR_KMS.
                Dim iKms As Integer = CInt(view.GetRowCellDisplayText(e.RowHandle, view.Columns("Kms")))
                If iKms = ERROR_KMS Then
                    e.Appearance.BackColor = Color.LightPink
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Tints latitude and longitude cells of the geolocation grid when the GNSSItemReport row
    ''' reports authentication.
    ''' </summary>
    Private Sub GridViewGeolocation_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridViewGeolocation.RowCellStyle
        Dim view As GridView = CType(sender, GridView)

        Select Case e.Column.FieldName
            Case colLongitude.FieldName, colLatitude.FieldName
                Dim place As GNSSItemReport = CType(view.GetRow(e.RowHandle), GNSSItemReport)
                If place.GNSSAuthentication Then e.Appearance.BackColor = COLOR_VERIFICAT_GNSS
        End Select

    End Sub


    ''' <summary>
    ''' Applies the same authenticated-coordinate tint to the border-crossing grid, reading each row
    ''' as a BorderCrossingItemReport.
    ''' </summary>
    Private Sub GridView4_RowCellStyle1(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView4.RowCellStyle
        Dim view As GridView = CType(sender, GridView)

        Select Case e.Column.FieldName
            Case colLongitudBorderCrossing.FieldName, colLatitudBorderCrossing.FieldName
                Dim crossing As BorderCrossingItemReport = CType(view.GetRow(e.RowHandle), BorderCrossingItemReport)
                If crossing.GNSSAuthentication Then e.Appearance.BackColor = COLOR_VERIFICAT_GNSS

        End Select

    End Sub
End Class
