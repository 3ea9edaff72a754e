' Fills one report page per data row, where each row is a day of a driver card: labels get the
' day's time and distance totals, three grids are bound to that day's driving sessions, activities
' and events from fileDriver, and a circular disc image is drawn. fileDriver must be assigned
' before printing starts. OmplirDiesDescansManual must also be set by then, because it shapes
' every session query. Detail_BeforePrint runs first for each row. It sets the legend colours that
' DrawDisk copies and the event count that WinControlContainer3_BeforePrint reads.
Imports dt = DigitalTacho

Public Class repAnalisisFicheroConductorDetalleDiario
    ''' <summary>
    ''' Card data source for every query in the report; if it is Nothing, Detail_BeforePrint throws
    ''' and falls into its catch, leaving the row with empty grids.
    ''' </summary>
    Public fileDriver As dt.FileTGD.FileCard
    Private WithEvents xrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Passed as the second argument to every GetDrivingSessions call, so the sessions grid, the
    ''' plate lookup and the disc all work from the same session set for a day.
    ''' </summary>
    Private m_OmplirDiesDescansManual As Boolean = False
    ''' <summary>
    ''' Written per row by Detail_BeforePrint and read by WinControlContainer3_BeforePrint, so it
    ''' only reflects the current day if the detail band's BeforePrint fires before the container's.
    ''' </summary>
    Private eventsCnt As Integer = 0
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    Public Property OmplirDiesDescansManual() As Boolean
        Get
            Return m_OmplirDiesDescansManual
        End Get
        Set(ByVal value As Boolean)
            m_OmplirDiesDescansManual = value
        End Set
    End Property
#Region " Declaraciones "
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridSesionesConduccion As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridViewSesionesConduccion As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WinControlContainer2 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridActividades As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridViewActividades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WinControlContainer3 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridEventos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridViewEventos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents imgDisc As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DrivingSessionCompletBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colVehicle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeginTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutesDriveHHmm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutesPauseHHmm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutesWorkHHmm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutesAvailableHHmm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutesCDTHHmm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeginKms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndKms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEventos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iDateDisk As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iDrive As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iWork As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iAvailable As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iPause As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iKms As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iCDT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iHora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents iActividad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents iRanura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents iConduccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BeginTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TypeEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Vehicle As DevExpress.XtraGrid.Columns.GridColumn
#End Region

    ''' <summary>
    ''' Runs once per detail row; every control here persists across rows, so each one is reassigned
    ''' or cleared on every pass.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim currentDay As Date
        Try
            ' The begin date is truncated to midnight because getDrawSubDiscos later adds activity
            ' minutes to this value to get clock times.
            currentDay = Convert.ToDateTime(Me.GetCurrentColumnValue("BeginDateOfFirstDisk").ToString).Date

            iDateDisk.Text = Util.LongDate(currentDay)

            ' Each total is read from the row as minutes; CInt on a missing or DBNull column
            ' throws and sends the whole row to the outer catch.
            iDrive.Text = dt.Util.GethhmmFromMinutes(CInt(Me.GetCurrentColumnValue("MinutesDrive")))
            iPause.Text = dt.Util.GethhmmFromMinutes(CInt(Me.GetCurrentColumnValue("MinutesPause")))
            iWork.Text = dt.Util.GethhmmFromMinutes(CInt(Me.GetCurrentColumnValue("MinutesWork")))
            iAvailable.Text = dt.Util.GethhmmFromMinutes(CInt(Me.GetCurrentColumnValue("MinutesAvailable")))
            iCDT.Text = dt.Util.GethhmmFromMinutes(CInt(Me.GetCurrentColumnValue("MinutesCDT")))

            ' "{0:n0}" gives group separators and no decimals in the current culture, e.g. 123456
            ' becomes "123,456" under en-US.
            iKms.Text = String.Format("{0:n0}", CInt(Me.GetCurrentColumnValue("KmsVehicle")))
            iKmsConducidos.Text = String.Format("{0:n0}", CInt(Me.GetCurrentColumnValue("KmsDriven")))

            ' A missing or invalid colour setting leaves the designer colours in place instead of
            ' abandoning the row; these legend colours are what DrawDisk later paints the disc
            ' with, so this block must come before DrawDisk.
            Try
                legendDrive.FillColor = My.Settings.Color_Drive
                legendAvailable.FillColor = My.Settings.Color_Available
                legendPause.FillColor = My.Settings.Color_Pause
                legendWork.FillColor = My.Settings.Color_Work
                legendUnknown.FillColor = My.Settings.Color_Unknown
            Catch ex As Exception

            End Try

            ' The sessions list is fetched once and handed to GetActivitiesInfo, so the sessions
            ' grid and the activities grid are built from the same sessions.
            Dim sessions As New List(Of dt.FileTGD.Dictionary.DrivingSessionComplet)
            sessions = fileDriver.GetDrivingSessions(currentDay, OmplirDiesDescansManual)

            gridSesionesConduccion.DataSource = sessions
            gridActividades.DataSource = fileDriver.GetActivitiesInfo(currentDay, sessions)

            ' Esdeveniments
            gridEventos.DataSource = fileDriver.GetEvents(currentDay)
            ' The count is kept in the field so the events container can cancel its own printing
            ' when the day has no events; the events heading is hidden or shown in step with it.
            eventsCnt = fileDriver.GetEvents(currentDay).Count
            If eventsCnt > 0 Then
                lblEventos.Visible = True
            Else
                lblEventos.Visible = False
            End If

            ' AndAlso short-circuits, so Count is only read when sessions is not Nothing; the
            ' label shows only when the day has exactly one session and that session is flagged
            ' IsSimulat.
            lblInfManual.Visible = (Not sessions Is Nothing AndAlso sessions.Count = 1 AndAlso sessions(0).IsSimulat)

            ' Drawn last, after the legend colours above have been assigned.
            DrawDisk(currentDay, dt.FileTGD.Dictionary.eCardSlotNumber.ConductorIndex) 'draw disc conductor

        Catch ex As Exception
            ' Clearing all three grids keeps the previous day's data from printing on a row that
            ' failed.
            gridSesionesConduccion.DataSource = Nothing
            gridActividades.DataSource = Nothing
            gridEventos.DataSource = Nothing
            Try
                ' Nothing for a Date parameter is the default Date, 01/01/0001 at midnight, so a
                ' disc is attempted for that date; if that also fails, the picture is emptied.
                DrawDisk(Nothing, dt.FileTGD.Dictionary.eCardSlotNumber.ConductorIndex) 'draw disc conductor
            Catch exDisk As Exception
                imgDisc.Image = Nothing
            End Try
        End Try
    End Sub

#Region "Matrícules dels vehicles d'una mateixa Rang de Dates"
    ''' <summary>
    ''' Returns the vehicle shared by all of the day's sessions, e.g. sessions on "A","A" give "A"
    ''' while "A","B" give an empty string; a day with no sessions also gives an empty string.
    ''' </summary>
    Private Function getDiskMatricula(ByVal dataDisk As Date) As String
        Dim matricula As String = ""
        Dim sessions As List(Of dt.FileTGD.Dictionary.DrivingSessionComplet) = fileDriver.GetDrivingSessions(dataDisk, OmplirDiesDescansManual)
        Dim n As Integer
        If sessions.Count > 0 Then
            matricula = sessions(0).Vehicle
            ' Starts at 1 because session 0 supplies the reference vehicle.
            For n = 1 To sessions.Count - 1
                If sessions(n).Vehicle <> matricula Then
                    Return String.Empty
                End If
            Next
        End If
        Return matricula
    End Function
#End Region
#Region "Subdisc"
    ''' <summary>
    ''' Builds one SubDisco per session, indexed by its position n, then places each activity in the
    ''' subdisc whose time span contains it. An activity's clock time is dataDisk plus its Minuts,
    ''' e.g. midnight plus 450 gives 07:30.
    ''' </summary>
    Private Function getDrawSubDiscos(ByVal dataDisk As Date) As List(Of dt.DrawDisk.SubDisco)
        Dim subdiscos As New List(Of dt.DrawDisk.SubDisco)
        Dim sessions As List(Of dt.FileTGD.Dictionary.DrivingSessionComplet)
        Dim n As Integer
        Dim objActivitat As dt.FileTGD.Dictionary.ActivityRecordInfo
        Dim ini As Date

        sessions = fileDriver.GetDrivingSessions(dataDisk, OmplirDiesDescansManual)
        'afegim subdiscs pels diferents viatges del dia en qüestió
        For n = 0 To sessions.Count - 1
            subdiscos.Add(New dt.DrawDisk.SubDisco(n, dt.FileTGD.Dictionary.eCardSlotNumber.ConductorIndex, sessions(n).BeginTime, sessions(n).EndTime, _
                        False, sessions(n).BeginKms, sessions(n).EndKms, sessions(n).beginNation.Description, sessions(n).endNation.Description, 0, 0))
        Next

        'afegim activitats que s'han de pintar dins de cada viatge
        Dim activities As List(Of dt.FileTGD.Dictionary.ActivityRecordInfo) = fileDriver.GetActivitiesInfo(dataDisk, sessions)

        For n = 0 To activities.Count - 1

            objActivitat = activities(n)
            ini = dataDisk.AddMinutes(objActivitat.Minuts)

            ' The last-activity flag lets getSubdisc stretch the final subdisc to the end of the
            ' day for manual entries.
            Dim subdisc As dt.DrawDisk.SubDisco = getSubdisc(ini, subdiscos, objActivitat.IsManual, n = activities.Count - 1)
            ' Activities that match no subdisc are left off the disc, though they still appear in
            ' the activities grid.
            If subdisc Is Nothing Then Continue For
            'add activity in the correct disk
            If objActivitat.IsManual AndAlso n = activities.Count - 1 AndAlso objActivitat.Durada = 0 Then
                'posem la activitat complerta fins a final de dia
                subdisc.Activities.Add(objActivitat.Activitat, ini, objActivitat.CardSlotNumber, objActivitat.DrivingMode, True)
                ' Stretches the subdisc to 23:59:59 of its end date, e.g. an end of 18:40:00
                ' becomes 23:59:59 the same day.
                subdisc.EndDate = subdisc.EndDate.Date.AddDays(1).AddSeconds(-1)
            Else
                subdisc.Activities.Add(objActivitat.Activitat, ini, objActivitat.CardSlotNumber, objActivitat.DrivingMode, objActivitat.IsManual)
            End If


        Next
        Return subdiscos
    End Function

    ''' <summary>
    ''' Matches an activity time against each subdisc's span from BeginDate up to EndDate with its
    ''' seconds dropped, end excluded. For example, an end of 18:40:59 is trimmed to 18:40:00, so an
    ''' activity at 18:40 falls outside that subdisc.
    ''' </summary>
    Private Function getSubdisc(ByVal dataAct As Date, ByVal subdiscos As List(Of dt.DrawDisk.SubDisco), ByVal _IsManual As Boolean, ByVal _UltimaActivitatDelDia As Boolean) As dt.DrawDisk.SubDisco
        Dim m As Integer
        For m = 0 To subdiscos.Count - 1
            With subdiscos(m)
                If dataAct >= .BeginDate AndAlso dataAct < .EndDate.AddSeconds(-.EndDate.Second) Then Return subdiscos(m)
            End With
        Next
        Dim n As Integer
        'si no la trobem. es pot donar el cas que l'horari sigui avançat o endarerit de la màquina enregistradora.
        'o també perquè les activitats s'han enregistrat en un horari diferent
        For n = 0 To subdiscos.Count - 1
            With subdiscos(n)
                ' The second pass repeats the plain match, then for manual activities also accepts
                ' boundary times and adjusts the subdisc edges so the activity fits.
                If dataAct >= .BeginDate AndAlso dataAct < .EndDate.AddSeconds(-.EndDate.Second) Then Return subdiscos(n)
                If _IsManual Then
                    ' True for every subdisc except the last, and also for subdisc 0 when it is
                    ' the only one.
                    If n < subdiscos.Count - 1 OrElse n = 0 Then
                        If dataAct = .EndDate.AddSeconds(-.EndDate.Second) Then
                            ' At the last subdisc the end is pushed to 23:59:59 without returning,
                            ' and the fallback below then returns that same subdisc. Otherwise the
                            ' end moves to one second before the next subdisc begins, e.g. a next
                            ' start of 14:00:00 gives 13:59:59.
                            If n >= subdiscos.Count - 1 Then
                                'última activitat del dia
                                .EndDate = .EndDate.Date.AddDays(1).AddSeconds(-1)
                            Else
                                'la seguent activitat d'un altre dia, sense jornada definida
                                .EndDate = subdiscos(n + 1).BeginDate.AddSeconds(-1)
                                Return subdiscos(n)
                            End If
                        ElseIf n = 0 AndAlso dataAct = dataAct.Date Then
                            'primera activitat del dia
                            .BeginDate = .BeginDate.Date
                            ' A manual activity at exactly midnight pulls the first subdisc's
                            ' start back to 00:00 of its begin date.
                            Return subdiscos(n)
                        End If
                    End If
                End If
            End With
        Next

        'no la trobem ?
        If _IsManual Then
            ' A manual activity before the first subdisc or after the last one, if it is the day's
            ' final activity, extends the last subdisc to 23:59:59.
            If dataAct < subdiscos(0).BeginDate OrElse dataAct > subdiscos(subdiscos.Count - 1).EndDate Then
                'activitats no declarades dins de cap viatge
                If _UltimaActivitatDelDia Then
                    'tenim que omplir el dia sencer, fins a mitjanit. Ha agafat l'ultima activitat
                    subdiscos(subdiscos.Count - 1).EndDate = subdiscos(subdiscos.Count - 1).EndDate.Date.AddDays(1).AddSeconds(-1)
                    Return subdiscos(subdiscos.Count - 1)
                End If
            End If
            ' Any other unmatched manual activity goes to the last subdisc, while unmatched
            ' non-manual activities get Nothing and are skipped by the caller.
            Return subdiscos(subdiscos.Count - 1)
        End If
        Return Nothing

    End Function
#End Region
#Region "DRAW DISK"
    ''' <summary>
    ''' Renders the day onto a 380x380 bitmap: a Disco is filled with the holder name, card number,
    ''' plate and subdiscs, then painted with the legend colours so the disc matches the printed
    ''' legend.
    ''' </summary>
    Private Sub DrawDisk(ByVal dataDisk As Date, _CardSlotNumber As dt.FileTGD.Dictionary.eCardSlotNumber)
        Dim imgSize As Integer = 380
        Dim disco As dt.DrawDisk.Disco
        Dim bmp As New System.Drawing.Bitmap(imgSize, imgSize, Imaging.PixelFormat.Format24bppRgb)
        Dim g As System.Drawing.Graphics = Graphics.FromImage(bmp)
        Dim drawing As New dt.DrawDisk.DrawObject(Ixtavex.Common.Idioma.eLanguage.Spanish, g)

        disco = New dt.DrawDisk.Disco()
        ' The plate comes from getDiskMatricula, so it is blank when the day mixes vehicles.
        disco.SetValues(dataDisk, -1, fileDriver.Identification.Holder.LargeName, fileDriver.Identification.FullCardNumber.CardNumber.Number14, getDiskMatricula(dataDisk), False, _CardSlotNumber)
        ' getDrawSubDiscos queries the sessions again with the same date and flag as the grids.
        For Each sd As dt.DrawDisk.SubDisco In getDrawSubDiscos(dataDisk)
            disco.Subdiscos.Add(sd)
        Next
        drawing.ColorBackground = Color.WhiteSmoke
        drawing.ColorBackgroundCercleInt = Color.WhiteSmoke
        drawing.ViewDetailedHours = False
        drawing.ViewSumatoryHours = False
        drawing.Disco = disco
        ' If the legend colours cannot be read, the drawing object keeps its own activity colours.
        Try
            drawing.ColorActivityDriver = legendDrive.FillColor
            drawing.ColorActivityDispone = legendAvailable.FillColor
            drawing.ColorActivityPause = legendPause.FillColor
            drawing.ColorActivityWork = legendWork.FillColor
            drawing.ColorActivityUnknown = legendUnknown.FillColor
        Catch ex As Exception

        End Try
        drawing.ColorText = Color.Black
        drawing.ColorTextValues = Color.SteelBlue

        Try
            ' If drawing fails, imgDisc is cleared so that no other day's disc is shown.
            drawing.Draw(0, 0, imgSize, imgSize)
        Catch ex As Exception
            ' On failure both the Graphics and the bitmap are released, and the picture is
            ' emptied.
            g.Dispose()
            bmp.Dispose()
            imgDisc.Image = Nothing
            Exit Sub
        End Try
        ' On success only the Graphics is released; the bitmap is handed to imgDisc to be printed.
        g.Dispose()
        imgDisc.Image = bmp
    End Sub
#End Region

    ''' <summary>
    ''' Computes display text for the activities grid's unbound columns from the bound
    ''' ActivityRecordInfo fields of each row.
    ''' </summary>
    Private Sub gridViewActividades_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gridViewActividades.CustomUnboundColumnData
        ' IsGetData is False when the grid is pushing a value back, which these read-only columns
        ' ignore.
        If Not e.IsGetData Then Exit Sub
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = DirectCast(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim minutes As Integer
        Dim drivingMode As Integer
        Dim manual As Boolean
        Dim slot As Integer
        Dim durada As Integer
        Select Case e.Column.Name
            Case "iHora"
                ' GetRowCellValue returns Object, and the assignment relies on VB's implicit
                ' conversion to Integer.
                minutes = View.GetRowCellValue(e.RowHandle, "Minuts")
                e.Value = dt.Util.GethhmmFromMinutes(minutes)

            Case "iConduccion"
                drivingMode = View.GetRowCellValue(e.RowHandle, "DrivingMode")
                manual = View.GetRowCellValue(e.RowHandle, "IsManual")
                ' The manual flag takes precedence over driving mode; drivingMode 0 means solo and
                ' any other value means team.
                If manual Then
                    e.Value = My.Resources.DigitalReports.Manual
                Else
                    If drivingMode = 0 Then
                        e.Value = My.Resources.DigitalReports.ConduccionSolitario
                    Else
                        e.Value = My.Resources.DigitalReports.ConduccionEquipo
                    End If
                End If

            Case "iActividad"
                ' Codes 0 to 3 map to pause, availability, work and driving; any other code shows
                ' as unknown.
                Select Case CInt(View.GetRowCellValue(e.RowHandle, "Activitat"))
                    Case 0 : e.Value = My.Resources.DigitalReports.Actividad_Pausa
                    Case 1 : e.Value = My.Resources.DigitalReports.Actividad_Disponibilidad
                    Case 2 : e.Value = My.Resources.DigitalReports.Actividad_Trabajo
                    Case 3 : e.Value = My.Resources.DigitalReports.Actividad_Conduccion
                    Case Else
                        e.Value = My.Resources.DigitalReports.Actividad_Desconocida
                End Select
            Case "iRanura"
                ' Slot 0 is the driver slot; any other value is shown as the second driver.
                slot = View.GetRowCellValue(e.RowHandle, "CardSlotNumber")
                If slot = 0 Then
                    e.Value = My.Resources.DigitalReports.Ranura_Conductor
                Else
                    e.Value = My.Resources.DigitalReports.Ranura_SegundoConductor
                End If
            ' The duration in minutes is formatted with the same helper as the start time in
            ' iHora.
            Case "iDuracion"
                durada = View.GetRowCellValue(e.RowHandle, "Durada")
                e.Value = dt.Util.GethhmmFromMinutes(durada)

        End Select
    End Sub

    ''' <summary>
    ''' Replaces each event's numeric Type with the text from getEventDescription.
    ''' </summary>
    Private Sub gridViewEventos_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gridViewEventos.CustomUnboundColumnData
        If Not e.IsGetData Then Exit Sub
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = DirectCast(sender, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim type As Integer
        Select Case e.Column.Name
            Case "TypeEvent"
                type = View.GetRowCellValue(e.RowHandle, "Type")
                e.Value = dt.FileTGD.Common.getEventDescription(type)

        End Select
    End Sub

    ''' <summary>
    ''' Cancelling suppresses the events grid for days with no events; it relies on eventsCnt having
    ''' been set for the same row.
    ''' </summary>
    Private Sub WinControlContainer3_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles WinControlContainer3.BeforePrint
        If eventsCnt = 0 Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Only during printing, and only in the activity column, unknown activities get a salmon
    ''' background with white text; the on-screen grid is left unchanged.
    ''' </summary>
    Private Sub gridViewActividades_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gridViewActividades.RowCellStyle
        If TryCast(e.Column, DevExpress.XtraGrid.Columns.GridColumn) IsNot iActividad Then Exit Sub
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If Not view.GridControl.IsPrinting Then Exit Sub

        ' The row object can be cast directly because the grid's data source is the list returned
        ' by GetActivitiesInfo.
        Dim activitat As dt.FileTGD.Dictionary.ActivityRecordInfo = CType(view.GetRow(e.RowHandle), dt.FileTGD.Dictionary.ActivityRecordInfo)
        If activitat.Activitat <> dt.FileTGD.Dictionary.eActivitatInfo.Unknown Then Exit Sub
        e.Appearance.BackColor = Color.Salmon
        e.Appearance.ForeColor = Color.White
    End Sub
End Class
