''' <summary>
''' Declares the contracts for showing a report preview, for producing file-based reports and for
''' showing a ribbon preview. IFileReport pairs each Run method with a get function returning a
''' DevExpress XtraReport for the matching kind: analysis, contents, contents with detailed speed,
''' and infractions. Analysis and infraction calls take the penalty scale, the rest-unification
''' flag, the island flag, a country and a maximum date. Analysis also takes the manual rest-day
''' fill flag.
''' </summary>
Public Interface IReport
    Sub DisplayPreview()
End Interface

''' <summary>
''' Implementers must supply both Run overloads for analysis and all four get functions, because VB
''' requires every interface member to be implemented. The Run methods return nothing, unlike the
''' get functions.
''' </summary>
Public Interface IFileReport
    ''' <summary>
    ''' Crea el report y lo mete buffer
    ''' </summary>
    ''' <param name="_IslasInferior2300M2">aplicar o no la super isla de 2300 metros inferior bajo 2 horas</param>
    Sub RunReportAnalysis(ByVal baremoSancionador As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _Country As DigitalTacho.FileTGD.Country, _FechaMaxima As Date)
    ''' <summary>
    ''' This overload adds four colours for drive, pause, work and available time ahead of the
    ''' flags. Its country parameter is named for the company.
    ''' </summary>
    Sub RunReportAnalysis(ByVal baremoSancionador As DigitalRules.eBaremoSancionador, ByVal ColorDrive As Drawing.Color, ByVal ColorPause As Drawing.Color, ByVal ColorWork As Drawing.Color, ByVal ColorAvailable As Drawing.Color, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _CountryCompany As DigitalTacho.FileTGD.Country, _FechaMaxima As Date)
    Sub RunReportContents()
    Sub RunReportcontentsDetailedSpeed()
    ''' <summary>
    ''' Unlike the analysis members, the infraction members take no manual rest-day fill flag.
    ''' </summary>
    Sub RunReportInfractions(ByVal baremoSancionador As DigitalRules.eBaremoSancionador, ByVal UnificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _Country As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date)
    Function getReportAnalysis(ByVal baremo As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _Country As DigitalTacho.FileTGD.Country, _FechaMaxima As Date) As DevExpress.XtraReports.UI.XtraReport
    Function getReportContents() As DevExpress.XtraReports.UI.XtraReport
    Function getReportContentsDetailedSpeed() As DevExpress.XtraReports.UI.XtraReport
    Function getReportInfractions(ByVal baremoSancionador As DigitalRules.eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _Country As DigitalTacho.FileTGD.Country, ByVal _FechaMaxima As Date) As DevExpress.XtraReports.UI.XtraReport
End Interface

Public Interface IPreviewRibbon
    Sub ShowPreviewRibbon()
End Interface
