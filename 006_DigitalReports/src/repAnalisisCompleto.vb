Imports DigitalTacho
''' <summary>
''' Page is A4 at 827 x 1169 hundredths of an inch, so 20 margins on each side leave 787 x 1129 for
''' the bands.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class repAnalisisCompleto
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' The constructor builds the whole layout in InitializeComponent. The Detail band holds
    ''' WinControlContainer1, which prints the gridActividades grid, and that grid takes its rows
    ''' from TimeActivityBindingSource.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing until InitializeComponent runs, and it owns
        ' TimeActivityBindingSource, so this disposes that too.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs whether disposing is True or False, so the report's own cleanup
        ' happens even when no components were created.
        MyBase.Dispose(disposing)
    End Sub

    'RequiredKome per la gestione della finestra di progettazione componenti
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione componenti
    'Può essere modificata in Progettazione componenti.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repAnalisisCompleto))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridActividades = New DevExpress.XtraGrid.GridControl
        Me.TimeActivityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colOrigen = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMinutesActivity = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDuracion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDrivingMode = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDateHour = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDateStart = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDateFinish = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colActivity = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colActividadNombreLargo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colActividadNombreCorto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCardSlotNumber = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIdVEH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        CType(Me.gridActividades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeActivityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.WinControlContainer1})
        Me.Detail.Height = 105
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'WinControlContainer1
        '
        resources.ApplyResources(Me.WinControlContainer1, "WinControlContainer1")
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.WinControl = Me.gridActividades
        '
        'gridActividades
        '
        Me.gridActividades.DataSource = Me.TimeActivityBindingSource
        resources.ApplyResources(Me.gridActividades, "gridActividades")
        Me.gridActividades.MainView = Me.GridView1
        Me.gridActividades.Name = "gridActividades"
        Me.gridActividades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'TimeActivityBindingSource
        '
        Me.TimeActivityBindingSource.DataSource = GetType(DigitalTacho.Dictionary.TimeActivity)
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOrigen, Me.colMinutesActivity, Me.colDuracion, Me.colDrivingMode, Me.colDateHour, Me.colDateStart, Me.colDateFinish, Me.colActivity, Me.colActividadNombreLargo, Me.colActividadNombreCorto, Me.colCardSlotNumber, Me.colIdVEH, Me.GridColumn1})
        Me.GridView1.GridControl = Me.gridActividades
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colOrigen
        '
        resources.ApplyResources(Me.colOrigen, "colOrigen")
        Me.colOrigen.FieldName = "Origen"
        Me.colOrigen.Name = "colOrigen"
        '
        'colMinutesActivity
        '
        resources.ApplyResources(Me.colMinutesActivity, "colMinutesActivity")
        Me.colMinutesActivity.FieldName = "MinutesActivity"
        Me.colMinutesActivity.Name = "colMinutesActivity"
        Me.colMinutesActivity.OptionsColumn.ReadOnly = True
        '
        'colDuracion
        '
        resources.ApplyResources(Me.colDuracion, "colDuracion")
        Me.colDuracion.FieldName = "Duracion"
        Me.colDuracion.Name = "colDuracion"
        Me.colDuracion.OptionsColumn.ReadOnly = True
        '
        'colDrivingMode
        '
        resources.ApplyResources(Me.colDrivingMode, "colDrivingMode")
        Me.colDrivingMode.FieldName = "DrivingMode"
        Me.colDrivingMode.Name = "colDrivingMode"
        Me.colDrivingMode.OptionsColumn.ReadOnly = True
        '
        'colDateHour
        '
        resources.ApplyResources(Me.colDateHour, "colDateHour")
        Me.colDateHour.FieldName = "DateHour"
        Me.colDateHour.Name = "colDateHour"
        Me.colDateHour.OptionsColumn.ReadOnly = True
        '
        'colDateStart
        '
        resources.ApplyResources(Me.colDateStart, "colDateStart")
        Me.colDateStart.FieldName = "DateStart"
        Me.colDateStart.Name = "colDateStart"
        '
        'colDateFinish
        '
        resources.ApplyResources(Me.colDateFinish, "colDateFinish")
        Me.colDateFinish.FieldName = "DateFinish"
        Me.colDateFinish.Name = "colDateFinish"
        '
        'colActivity
        '
        resources.ApplyResources(Me.colActivity, "colActivity")
        Me.colActivity.FieldName = "Activity"
        Me.colActivity.Name = "colActivity"
        '
        'colActividadNombreLargo
        '
        resources.ApplyResources(Me.colActividadNombreLargo, "colActividadNombreLargo")
        Me.colActividadNombreLargo.FieldName = "ActividadNombreLargo"
        Me.colActividadNombreLargo.Name = "colActividadNombreLargo"
        Me.colActividadNombreLargo.OptionsColumn.ReadOnly = True
        '
        'colActividadNombreCorto
        '
        resources.ApplyResources(Me.colActividadNombreCorto, "colActividadNombreCorto")
        Me.colActividadNombreCorto.FieldName = "ActividadNombreCorto"
        Me.colActividadNombreCorto.Name = "colActividadNombreCorto"
        Me.colActividadNombreCorto.OptionsColumn.ReadOnly = True
        '
        'colCardSlotNumber
        '
        resources.ApplyResources(Me.colCardSlotNumber, "colCardSlotNumber")
        Me.colCardSlotNumber.FieldName = "CardSlotNumber"
        Me.colCardSlotNumber.Name = "colCardSlotNumber"
        Me.colCardSlotNumber.OptionsColumn.ReadOnly = True
        '
        'colIdVEH
        '
        resources.ApplyResources(Me.colIdVEH, "colIdVEH")
        Me.colIdVEH.FieldName = "IdVEH"
        Me.colIdVEH.Name = "colIdVEH"
        Me.colIdVEH.OptionsColumn.ReadOnly = True
        '
        'GridColumn1
        '
        resources.ApplyResources(Me.GridColumn1, "GridColumn1")
        Me.GridColumn1.Name = "GridColumn1"
        '
        'PageHeader
        '
        Me.PageHeader.Height = 30
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        '
        'PageFooter
        '
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'repAnalisisCompleto
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.3"
        CType(Me.gridActividades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeActivityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The three bands are added to Bands at heights of 105 for Detail and 30 each for the header
    ''' and footer, all with zero padding.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    ''' <summary>
    ''' This grid is printed only through WinControlContainer1, and its MainView is GridView1.
    ''' </summary>
    Friend WithEvents gridActividades As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' GridView1 holds thirteen columns: the twelve col fields plus GridColumn1.
    ''' </summary>
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Each col column binds by FieldName to a TimeActivity property, and resources supply the rest
    ''' of its settings. Origen, DateStart, DateFinish and Activity are the only ones not set
    ''' ReadOnly.
    ''' </summary>
    Friend WithEvents colOrigen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutesActivity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuracion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDrivingMode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateHour As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateFinish As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActivity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActividadNombreLargo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActividadNombreCorto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardSlotNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdVEH As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The designer binds this only to the TimeActivity type, so rows come from the list callers
    ''' assign to DataSource.
    ''' </summary>
    Public WithEvents TimeActivityBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' GroupCount = 1 groups on the first SortInfo column, which is this one.
    ''' </summary>
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
