''' <summary>
''' Turns a parsed vehicle-unit tachograph file, or an error message when there is none, into
''' DevExpress reports behind the IFileReport interface. The error handler answers every report
''' request with the same one-label error report and ignores all rule and colour parameters. The
''' vehicle handler opens the file in its constructor and keeps it for the object's lifetime. Its
''' getReport* functions fill a report from that file's data and return it, and its Run* methods
''' hand the result to Util.PreviewReport. The analysis overload that takes colours only forwards to
''' the one without them, so the colours never reach a report.
''' </summary>
Public Class handlerFileError
    Implements IFileReport

    ''' <summary>
    ''' Set once by the constructor and shown on every report this handler returns.
    ''' </summary>
    Private _errorMessage As String
    Public Property ErrorMessage() As String
        Get
            Return _errorMessage
        End Get
        Set(ByVal Value As String)
            _errorMessage = Value
        End Set
    End Property

    ''' <summary>
    ''' The contents, analysis and infraction paths all show the same error report, so the caller
    ''' gets one view whichever report it asked for.
    ''' </summary>
    Public Sub RunReportContents() Implements IFileReport.RunReportContents
        Util.PreviewReport(getReport)
    End Sub
    ''' <summary>
    ''' Does nothing, so asking for the detailed speed preview opens no window.
    ''' </summary>
    Public Sub RunReportcontentsDetailedSpeed() Implements IFileReport.RunReportcontentsDetailedSpeed
    End Sub
    ''' <summary>
    ''' Builds a new repError on each call with the current message in its label, so each caller
    ''' gets its own report instance.
    ''' </summary>
    Private Function getReport() As repError
        Dim rep As New repError
        rep.lblError.Text = ErrorMessage
        Return rep
    End Function

    Public Sub New(ByVal errorMsg As String)
        ErrorMessage = errorMsg
    End Sub

    ''' <summary>
    ''' Every rule, colour and date argument is ignored, and the error report is previewed instead.
    ''' </summary>
    Public Sub RunReportAnalysis(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal ColorDrive As System.Drawing.Color, ByVal ColorPause As System.Drawing.Color, ByVal ColorWork As System.Drawing.Color, ByVal ColorAvailable As System.Drawing.Color, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) Implements IFileReport.RunReportAnalysis
        RunReportContents()
    End Sub

    Public Sub RunReportAnalysis(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) Implements IFileReport.RunReportAnalysis
        RunReportContents()
    End Sub

    Public Sub RunReportInfractions(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) Implements IFileReport.RunReportInfractions
        RunReportContents()
    End Sub

    Public Function getReportAnalysis(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) As DevExpress.XtraReports.UI.XtraReport Implements IFileReport.getReportAnalysis
        Return getReport()
    End Function

    Public Function getReportContents() As DevExpress.XtraReports.UI.XtraReport Implements IFileReport.getReportContents
        Return getReport()
    End Function

    Public Function getReportInfractions(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) As DevExpress.XtraReports.UI.XtraReport Implements IFileReport.getReportInfractions
        Return getReport()
    End Function

    ''' <summary>
    ''' Returns Nothing rather than an error report, so callers of this member must check for
    ''' Nothing before using the result.
    ''' </summary>
    Public Function getReportContentsDetailedSpeed() As DevExpress.XtraReports.UI.XtraReport Implements IFileReport.getReportContentsDetailedSpeed
        Return Nothing
    End Function

End Class

Public Class HandlerFicheroVehiculo
    Implements IFileReport
    ''' <summary>
    ''' Replaced by the file opened in the constructor, so every report and validity property reads
    ''' that file.
    ''' </summary>
    Private ficheroVehiculo As New DigitalTacho.FileTGD.FileVU
    ''' <summary>
    ''' Passed to the detailed speed report. The constructor keeps it at 1 or more.
    ''' </summary>
    Private accelerationMS As Byte = 0
    ''' <summary>
    ''' The validity properties all read the loaded file directly, so they reflect whatever checks
    ''' it ran when it was opened.
    ''' </summary>
    Public ReadOnly Property IsFileValid() As Boolean
        Get
            Return ficheroVehiculo.IsFileValid()
        End Get
    End Property
    Public ReadOnly Property ExistAllBlocks As Boolean
        Get
            Return ficheroVehiculo.ExistAllBlocks
        End Get
    End Property
    Public ReadOnly Property IsCertificateValid As Boolean
        Get
            Return ficheroVehiculo.IsCertificateValid
        End Get
    End Property
    Public ReadOnly Property IsSignatureValid As Boolean
        Get
            Return ficheroVehiculo.IsSignatureValid
        End Get
    End Property

    ''' <summary>
    ''' The file is opened before the acceleration is checked, so an accelerationMS of 0 still opens
    ''' the file and then throws. Since the type is Byte, 0 is the only value rejected, and 1
    ''' through 255 are accepted. The parameter hides the field of the same name, which is why the
    ''' assignment needs Me.
    ''' </summary>
    Public Sub New(ByVal fileName As String, ByVal accelerationMS As Byte)
        ficheroVehiculo = New DigitalTacho.FileTGD.FileVU(fileName)
        If accelerationMS < 1 Then
            Throw New Exception(My.Resources.FileReports.AcceleracionNoAdmitida)
        End If
        Me.accelerationMS = accelerationMS
    End Sub
    Public Sub RunReportContents() Implements IFileReport.RunReportContents
        Util.PreviewReport(getReportContents)
    End Sub
    ''' <summary>
    ''' Builds the speed report from the file's summary header and detailed speed records. The speed
    ''' limit is read from the last calibration record.
    ''' </summary>
    Public Function getReportContentsDetailedSpeed() As DevExpress.XtraReports.UI.XtraReport Implements IFileReport.getReportContentsDetailedSpeed
        Dim rep As New repContenidoFicheroVehiculoVelocidades
        rep.ResumHeaderBindingSource.DataSource = ficheroVehiculo.getResumHeader
        Dim nomFitxer As String = IO.Path.GetFileName(ficheroVehiculo.PathFileName)
        ' Title layout: the localized analysis caption, then the file name, then the localized
        ' vehicle caption with the plate, then the VIN in brackets. Each part reads the summary
        ' header again.
        rep.lblTitulo.Text = My.Resources.DigitalReports.AnalisisFichero + " " + nomFitxer + ".     " + _
                             My.Resources.DigitalReports.Vehiculo + ": " + _
                             ficheroVehiculo.getResumHeader.VehicleRegistration.Matricula.ToString + _
                             "     [VIN: " + ficheroVehiculo.getResumHeader.VehicleIdentificationNumber.ToString + "]"
        ' The literal {0} is left as a placeholder that the page-info control fills in at print
        ' time, and the application version follows it.
        rep.XrPageInfo2.Format = My.Resources.DigitalReports.FechaImpresion + " {0}    v" + My.Application.Info.Version.ToString()
        rep.accelerationMS = accelerationMS
        Try
            ' Takes the last calibration, at index Count - 1. With 3 calibrations, index 2
            ' supplies authorisedSpeed. If reading it throws for any reason, the limit is set to
            ' 90.
            rep.maxVelocidad = ficheroVehiculo.getCalibrations(ficheroVehiculo.getCalibrations.Count - 1).authorisedSpeed
        Catch ex As Exception
            rep.maxVelocidad = 90
        End Try

        rep.VuSpeedRecordBindingSource.DataSource = ficheroVehiculo.getDetailedSpeedData
        Return rep
    End Function
    ''' <summary>
    ''' Fills every section of the contents report from the loaded file. Each list section is
    ''' hidden, or relabelled, when it has no rows. The document is generated before it is returned.
    ''' </summary>
    Public Function getReportContents() As DevExpress.XtraReports.UI.XtraReport Implements IFileReport.getReportContents
        Dim rep As New repContenidoFicheroVehiculo
        rep.ResumHeaderBindingSource.DataSource = ficheroVehiculo.getResumHeader
        rep.labVersion.Text = "v" + My.Application.Info.Version.ToString

        Dim nomFitxer As String = IO.Path.GetFileName(ficheroVehiculo.PathFileName)
        ' The file name without its folder, followed by the file's Generation value in
        ' parentheses.
        rep.lblNomFitxer.Text = nomFitxer + " (" + ficheroVehiculo.Generation.ToString + ")"
        rep.lblMatricula.Text = ficheroVehiculo.getResumHeader.VehicleRegistration.Matricula

        Try
            ' If the header time cannot be read or formatted, the label is left empty instead of
            ' the report failing. The "g" format is the short date and time of the current
            ' culture.
            rep.lblDataCreacio.Text = ficheroVehiculo.vuResumHeader.CurrentDateTime.ToString("g")
        Catch ex As Exception
            rep.lblDataCreacio.Text = ""
        End Try

        With rep
            ' Each flag is drawn as a yes/no label through Util.ColorLabelYesNo, so block,
            ' certificate and signature checks appear side by side.
            Util.ColorLabelYesNo(.iBlocks, ExistAllBlocks)
            Util.ColorLabelYesNo(.iCertificates, IsCertificateValid)
            Util.ColorLabelYesNo(.iSignatures, IsSignatureValid)
        End With

        ' If either tachograph read throws, all three labels for the tachograph block are hidden.
        ' A partly filled block is never shown.
        Try
            rep.labIdentification.Text = ficheroVehiculo.getTachographIdentification
            rep.labSensorPaired.Text = ficheroVehiculo.getTachographSensorPaired
        Catch ex As Exception
            rep.labDatosTacografo.Visible = False
            rep.labIdentification.Visible = False
            rep.labSensorPaired.Visible = False
        End Try

        ' Pattern used for each section below: bind the data, then check Count. An empty section
        ' hides its grid and replaces the caption with a localized "none" message.
        rep.CardIwCompleteBindingSource.DataSource = ficheroVehiculo.getCardIWs
        If rep.CardIwCompleteBindingSource.Count = 0 Then
            rep.gridContainerCardsIW.Visible = False
            rep.labCardsIW.Text = My.Resources.DigitalReports.SinInserciones
        End If

        rep.PlaceCompleteBindingSource.DataSource = ficheroVehiculo.getPlaces
        If rep.PlaceCompleteBindingSource.Count = 0 Then
            rep.gridContainerPlaces.Visible = False
            rep.labPlaces.Text = My.Resources.DigitalReports.SinLugares
        End If

        rep.BindingActivityComplete.DataSource = ficheroVehiculo.getActivities
        If rep.BindingActivityComplete.Count = 0 Then
            rep.gridContainerActividades.Visible = False
            rep.labActivities.Text = My.Resources.DigitalReports.SinActividades
        End If


        rep.VuOverSpeedingEventRecordBindingSource.DataSource = ficheroVehiculo.getOverSpeeds
        If rep.VuOverSpeedingEventRecordBindingSource.Count = 0 Then
            rep.gridContaninerOverSpeed.Visible = False
            rep.labOverSpeed.Text = My.Resources.DigitalReports.SinExcesos
        End If

        rep.VuEventRecordBindingSource.DataSource = ficheroVehiculo.getEvents
        If rep.VuEventRecordBindingSource.Count = 0 Then
            rep.gridContainerEvents.Visible = False
            rep.labEvents.Text = My.Resources.DigitalReports.SinEventos
        End If

        rep.VuFaultRecordBindingSource.DataSource = ficheroVehiculo.getFaults
        If rep.VuFaultRecordBindingSource.Count = 0 Then
            rep.gridContainerFaltes.Visible = False
            rep.labFaults.Text = My.Resources.DigitalReports.SinFaltas
        End If

        ' Unlike most sections, an empty GNSS list also hides and blanks its caption, so nothing
        ' remains of the section.
        rep.vuGNSS.DataSource = ficheroVehiculo.getGNSS
        If rep.vuGNSS.Count = 0 Then
            rep.GridContainerGNSS.Visible = False
            rep.labGNSS.Text = String.Empty
            rep.labGNSS.Visible = False
        End If

        '2.2.2.12	VuBorderOfTransportsRecord - Passos transfronterers 
        rep.vuBorderCrossings.DataSource = ficheroVehiculo.getBorderCrossing
        If rep.vuBorderCrossings.Count = 0 Then
            rep.GridContainerBorderCrossings.Visible = False
            rep.lblBorderCrossings.Text = String.Empty
            rep.lblBorderCrossings.Visible = False
        End If


        ' An empty company-lock list hides its grid and shows the localized no-locks message.
        rep.vuCompanyLockData.DataSource = ficheroVehiculo.getCompanyLockData
        If rep.vuCompanyLockData.Count = 0 Then
            rep.GridContainerCompanyLockData.Visible = False
            rep.labCompanyLockData.Text = My.Resources.DigitalReports.SinBloqueos
        End If


        ' When there are no verification errors, the grid is hidden and the caption text cleared.
        ' The caption itself is not hidden, unlike GNSS and border crossings.
        rep.ErrorItemBindingSource.DataSource = ficheroVehiculo.Errors
        If rep.ErrorItemBindingSource.Count = 0 Then
            rep.gridContainerErrores.Visible = False
            rep.labErroresVerificacion.Text = String.Empty
        End If

        Try
            rep.vuCalibrationsBindingSource.DataSource = ficheroVehiculo.getCalibrations
            ' Throwing on an empty list sends both cases, no calibrations and a failed read, to
            ' one catch that hides the grid and shows the no-calibrations message.
            If rep.vuCalibrationsBindingSource.Count = 0 Then Throw New Exception("")
        Catch ex As Exception
            rep.gridContainerCalibraciones.Visible = False
            rep.labCalibraciones.Text = My.Resources.DigitalReports.SinCalibraciones
        End Try

        rep.VuControlActivityRecordBindingSource.DataSource = ficheroVehiculo.getControlActivities
        ' With no control activities, the legend is hidden as well, since it only explains that
        ' grid.
        If rep.VuControlActivityRecordBindingSource.Count = 0 Then
            rep.gridInspecciones.Visible = False
            rep.labInspecciones.Text = My.Resources.DigitalReports.SinInspecciones
            rep.labLeyenda.Visible = False
        End If

        ' Only this report is generated here. The other getReport* functions return their report
        ' ungenerated.
        rep.CreateDocument()
        Return rep
    End Function
    Public Sub RunReportAnalysis(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal ColorDrive As System.Drawing.Color, ByVal ColorPause As System.Drawing.Color, _
                                 ByVal ColorWork As System.Drawing.Color, ByVal ColorAvailable As System.Drawing.Color, _
                                 ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, _
                                 ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) Implements IFileReport.RunReportAnalysis
        ' The colours are dropped, and control passes to the overload without them.
        RunReportAnalysis(baremo, unificarDescansos, _IslasInferior2300M2, _OmplirDiesDeDescansManual, _CountryCompany, _FechaMaxima)
    End Sub
    Public Sub RunReportAnalysis(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, _
                                 ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) Implements IFileReport.RunReportAnalysis
        Util.PreviewReport(getReportAnalysis(baremo, unificarDescansos, _IslasInferior2300M2, _OmplirDiesDeDescansManual, _CountryCompany, _FechaMaxima))
    End Sub
    ''' <summary>
    ''' Builds the analysis report from card insertions, driven days, and one merged incident list.
    ''' The rule, country and date arguments are not read in this body.
    ''' </summary>
    Public Function getReportAnalysis(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, _
                                      ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) As DevExpress.XtraReports.UI.XtraReport Implements IFileReport.getReportAnalysis
        Dim rep As New repAnalisisFicheroVehiculo
        Dim nomFitxer As String = Ixtavex.Common.IO.File.GetShortFileName(ficheroVehiculo.PathFileName)
        rep.lblNomFitxer.Text = nomFitxer + " (" + ficheroVehiculo.Generation.ToString + ")"
        rep.lblMatricula.Text = ficheroVehiculo.getResumHeader.VehicleRegistration.Matricula.ToString
        rep.lblBastidor.Text = ficheroVehiculo.getResumHeader.VehicleIdentificationNumber.ToString
        ' Appends to the title already set on the report, so the designer's caption is kept and
        ' followed by the plate.
        rep.lblTitulo.Text += " " + rep.lblMatricula.Text
        Try
            rep.lblDataCreacio.Text = ficheroVehiculo.vuResumHeader.CurrentDateTime.ToString("g")
        Catch ex As Exception
            rep.lblDataCreacio.Text = ""
        End Try
        rep.gridCardIW.DataSource = ficheroVehiculo.getCardIWs
        rep.GridPlaces.DataSource = ficheroVehiculo.getDiesConduits
        ' Merges events, then faults, then overspeeds into one list, in that order. Each entry
        ' carries the vehicle registration. Only overspeed entries get average and maximum speeds,
        ' and the others keep their defaults.
        Dim infracciones As New List(Of DigitalTacho.FileTGD.Dictionary.EventFaultRecord)
        For Each ev As DigitalTacho.FileTGD.Dictionary.vuEventRecord In ficheroVehiculo.getEvents
            Dim nuevoEvento As New DigitalTacho.FileTGD.Dictionary.EventFaultRecord
            nuevoEvento.Type = ev.Type
            nuevoEvento.Vehicle = ficheroVehiculo.vuResumHeader.VehicleRegistration
            nuevoEvento.BeginTime = ev.BeginTime
            nuevoEvento.EndTime = ev.EndTime
            infracciones.Add(nuevoEvento)
        Next

        For Each ev As DigitalTacho.FileTGD.Dictionary.vuFaultRecord In ficheroVehiculo.getFaults
            Dim nuevoEvento As New DigitalTacho.FileTGD.Dictionary.EventFaultRecord
            nuevoEvento.Type = ev.Type
            nuevoEvento.Vehicle = ficheroVehiculo.vuResumHeader.VehicleRegistration
            nuevoEvento.BeginTime = ev.BeginTime
            nuevoEvento.EndTime = ev.EndTime
            infracciones.Add(nuevoEvento)
        Next

        For Each ev As DigitalTacho.FileTGD.Dictionary.vuOverSpeedingEventRecord In ficheroVehiculo.getOverSpeeds
            Dim nuevoEvento As New DigitalTacho.FileTGD.Dictionary.EventFaultRecord
            nuevoEvento.Type = ev.Type
            nuevoEvento.Vehicle = ficheroVehiculo.vuResumHeader.VehicleRegistration
            nuevoEvento.BeginTime = ev.BeginTime
            nuevoEvento.EndTime = ev.EndTime
            nuevoEvento.AverageSpeed = ev.AverageSpeedValue
            nuevoEvento.MaximumSpeed = ev.MaxSpeedValue
            infracciones.Add(nuevoEvento)
        Next

        rep.gridIncidencias.DataSource = infracciones

        rep.VuControlActivityRecordBindingSource.DataSource = ficheroVehiculo.getControlActivities
        ' Same rule as in the contents report: with no control activities, the grid and legend are
        ' hidden and the no-inspections message is shown.
        If rep.VuControlActivityRecordBindingSource.Count = 0 Then
            rep.gridInspecciones.Visible = False
            rep.labInspecciones.Text = My.Resources.DigitalReports.SinInspecciones
            rep.labLeyenda.Visible = False
        End If
        Return rep
    End Function
    Public Sub RunReportInfractions(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) Implements IFileReport.RunReportInfractions
    End Sub
    Public Function getReportInfractions(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _CountryCompany As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) As DevExpress.XtraReports.UI.XtraReport Implements IFileReport.getReportInfractions
        Throw New NotImplementedException
    End Function
    Public Sub RunReportcontentsDetailedSpeed() Implements IFileReport.RunReportcontentsDetailedSpeed
        Util.PreviewReport(getReportContentsDetailedSpeed, True)
    End Sub

End Class
