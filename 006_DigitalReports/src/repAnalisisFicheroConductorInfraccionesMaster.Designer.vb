<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repAnalisisFicheroConductorInfraccionesMaster
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de informes
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de informes necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de informes.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DigitalReports.repAnalisisFicheroConductorInfraccionesMaster))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.labSancion = New DevExpress.XtraReports.UI.XRLabel
        Me.labNorma = New DevExpress.XtraReports.UI.XRLabel
        Me.iNorma = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInmo = New DevExpress.XtraReports.UI.XRLabel
        Me.labDetalle = New DevExpress.XtraReports.UI.XRLabel
        Me.iDetalle = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.iSancion = New DevExpress.XtraReports.UI.XRLabel
        Me.SubreportActividades = New DevExpress.XtraReports.UI.XRSubreport
        Me.RepFileDriverAnalysisInfraccionesActividades1 = New DigitalReports.repAnalisisFicheroConductorInfraccionesDetalle()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.tituloInfracciones = New DevExpress.XtraReports.UI.XRLabel
        Me.BindingActividades = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingInfraccion = New System.Windows.Forms.BindingSource(Me.components)
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.RepFileDriverAnalysisInfraccionesActividades1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingActividades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingInfraccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.SubreportActividades})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 781
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.PrintOnEmptyDataSource = False
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FechaInicio", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'XrPanel1
        '
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrPanel2})
        Me.XrPanel1.Dpi = 254.0!
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel5
        '
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Nombre")})
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel2.BorderWidth = 1
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel17, Me.XrLabel8, Me.labSancion, Me.labNorma, Me.iNorma, Me.lblInmo, Me.labDetalle, Me.iDetalle, Me.XrLabel16, Me.XrLabel15, Me.XrLabel12, Me.XrLabel14, Me.XrLabel13, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel4, Me.XrLabel2, Me.XrLabel1, Me.XrLabel7, Me.XrLabel6, Me.iSancion})
        Me.XrPanel2.Dpi = 254.0!
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel17
        '
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PerdidaHonorabilidad")})
        Me.XrLabel17.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel17, "XrLabel17")
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderWidth = 0
        Me.XrLabel8.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel8, "XrLabel8")
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        '
        'labSancion
        '
        Me.labSancion.BorderWidth = 0
        Me.labSancion.CanShrink = True
        Me.labSancion.Dpi = 254.0!
        resources.ApplyResources(Me.labSancion, "labSancion")
        Me.labSancion.Name = "labSancion"
        Me.labSancion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labSancion.StylePriority.UseFont = False
        '
        'labNorma
        '
        Me.labNorma.BorderWidth = 0
        Me.labNorma.CanShrink = True
        Me.labNorma.Dpi = 254.0!
        resources.ApplyResources(Me.labNorma, "labNorma")
        Me.labNorma.Name = "labNorma"
        Me.labNorma.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labNorma.StylePriority.UseFont = False
        '
        'iNorma
        '
        resources.ApplyResources(Me.iNorma, "iNorma")
        Me.iNorma.CanShrink = True
        Me.iNorma.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NormaSancionadora")})
        Me.iNorma.Dpi = 254.0!
        Me.iNorma.Multiline = True
        Me.iNorma.Name = "iNorma"
        Me.iNorma.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iNorma.StylePriority.UseFont = False
        '
        'lblInmo
        '
        resources.ApplyResources(Me.lblInmo, "lblInmo")
        Me.lblInmo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Immovilizacion")})
        Me.lblInmo.Dpi = 254.0!
        Me.lblInmo.Name = "lblInmo"
        Me.lblInmo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInmo.StylePriority.UseFont = False
        '
        'labDetalle
        '
        Me.labDetalle.BorderWidth = 0
        Me.labDetalle.CanShrink = True
        Me.labDetalle.Dpi = 254.0!
        resources.ApplyResources(Me.labDetalle, "labDetalle")
        Me.labDetalle.Name = "labDetalle"
        Me.labDetalle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labDetalle.StylePriority.UseFont = False
        '
        'iDetalle
        '
        resources.ApplyResources(Me.iDetalle, "iDetalle")
        Me.iDetalle.CanShrink = True
        Me.iDetalle.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArticuloInfraccion")})
        Me.iDetalle.Dpi = 254.0!
        Me.iDetalle.Name = "iDetalle"
        Me.iDetalle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iDetalle.StylePriority.UseFont = False
        '
        'XrLabel16
        '
        Me.XrLabel16.BorderWidth = 0
        Me.XrLabel16.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderWidth = 0
        Me.XrLabel15.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderWidth = 0
        Me.XrLabel12.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel12, "XrLabel12")
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        '
        'XrLabel14
        '
        Me.XrLabel14.BorderWidth = 0
        Me.XrLabel14.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        '
        'XrLabel13
        '
        resources.ApplyResources(Me.XrLabel13, "XrLabel13")
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FechaFin", "{0:g}")})
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        '
        'XrLabel11
        '
        resources.ApplyResources(Me.XrLabel11, "XrLabel11")
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ImporteSancion")})
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        '
        'XrLabel10
        '
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Reglamento")})
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        '
        'XrLabel9
        '
        resources.ApplyResources(Me.XrLabel9, "XrLabel9")
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DescripcionNivel")})
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderWidth = 0
        Me.XrLabel4.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FechaInicio", "{0:g}")})
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Descripcion")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseFont = False
        '
        'XrLabel7
        '
        Me.XrLabel7.BorderWidth = 0
        Me.XrLabel7.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderWidth = 0
        Me.XrLabel6.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        '
        'iSancion
        '
        resources.ApplyResources(Me.iSancion, "iSancion")
        Me.iSancion.CanShrink = True
        Me.iSancion.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArticuloSancionador")})
        Me.iSancion.Dpi = 254.0!
        Me.iSancion.Multiline = True
        Me.iSancion.Name = "iSancion"
        Me.iSancion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iSancion.StylePriority.UseFont = False
        '
        'SubreportActividades
        '
        Me.SubreportActividades.CanShrink = True
        Me.SubreportActividades.Dpi = 254.0!
        resources.ApplyResources(Me.SubreportActividades, "SubreportActividades")
        Me.SubreportActividades.Name = "SubreportActividades"
        Me.SubreportActividades.ReportSource = Me.RepFileDriverAnalysisInfraccionesActividades1
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tituloInfracciones})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.Height = 66
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'tituloInfracciones
        '
        resources.ApplyResources(Me.tituloInfracciones, "tituloInfracciones")
        Me.tituloInfracciones.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tituloInfracciones.Dpi = 254.0!
        Me.tituloInfracciones.Name = "tituloInfracciones"
        Me.tituloInfracciones.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.tituloInfracciones.StylePriority.UseFont = False
        '
        'BindingActividades
        '
        Me.BindingActividades.DataMember = "ActividadesRelacionadas"
        Me.BindingActividades.DataSource = Me.BindingInfraccion
        '
        'BindingInfraccion
        '
        Me.BindingInfraccion.DataSource = GetType(DigitalRules.Infraccion)
        Me.BindingInfraccion.Sort = ""
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 74
        Me.PageFooter.Name = "PageFooter"
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderWidth = 0
        Me.XrLabel3.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        '
        'repAnalisisFicheroConductorInfraccionesMaster
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.PageFooter})
        Me.DataSource = Me.BindingInfraccion
        Me.Dpi = 254.0!
        Me.ExportOptions.Html.CharacterSet = Nothing
        Me.ExportOptions.Html.Title = resources.GetString("repAnalisisFicheroConductorInfraccionesMaster.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = Nothing
        Me.ExportOptions.Mht.Title = resources.GetString("repAnalisisFicheroConductorInfraccionesMaster.ExportOptions.Mht.Title")
        Me.ExportOptions.Xls.SheetName = resources.GetString("repAnalisisFicheroConductorInfraccionesMaster.ExportOptions.Xls.SheetName")
        resources.ApplyResources(Me, "$this")
        Me.Margins = New System.Drawing.Printing.Margins(100, 93, 0, 34)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.1"
        CType(Me.RepFileDriverAnalysisInfraccionesActividades1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingActividades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingInfraccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents BindingInfraccion As System.Windows.Forms.BindingSource
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents tituloInfracciones As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Subreport1 As DevExpress.XtraReports.UI.XRSubreport
    Private WithEvents RepFileDriverAnalysisInfraccionesActividades1 As repAnalisisFicheroConductorInfraccionesDetalle
    Public WithEvents SubreportActividades As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents BindingActividades As System.Windows.Forms.BindingSource
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblInmo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents labDetalle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iDetalle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents labNorma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iNorma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iSancion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents labSancion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel

End Class
