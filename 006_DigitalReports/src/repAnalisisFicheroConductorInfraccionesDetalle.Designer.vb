<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repAnalisisFicheroConductorInfraccionesDetalle
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor. Do not make other Modifications to it.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repAnalisisFicheroConductorInfraccionesDetalle))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.liniaConectora = New DevExpress.XtraReports.UI.XRLine()
        Me.lblMinutos = New DevExpress.XtraReports.UI.XRLabel()
        Me.panelActividad = New DevExpress.XtraReports.UI.XRPanel()
        Me.labelNombreActividad = New DevExpress.XtraReports.UI.XRLabel()
        Me.labelDateStart = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDuracion = New DevExpress.XtraReports.UI.XRLabel()
        Me.labelTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.liniaConectora, Me.lblMinutos, Me.panelActividad})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 102
        Me.Detail.MultiColumn.ColumnCount = 5
        Me.Detail.MultiColumn.ColumnWidth = 380.0!
        Me.Detail.MultiColumn.Direction = DevExpress.XtraReports.UI.ColumnDirection.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'liniaConectora
        '
        Me.liniaConectora.Dpi = 254.0!
        resources.ApplyResources(Me.liniaConectora, "liniaConectora")
        Me.liniaConectora.LineWidth = 3
        Me.liniaConectora.Name = "liniaConectora"
        Me.liniaConectora.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'lblMinutos
        '
        resources.ApplyResources(Me.lblMinutos, "lblMinutos")
        Me.lblMinutos.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMinutos.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MinutesActivity")})
        Me.lblMinutos.Dpi = 254.0!
        Me.lblMinutos.Name = "lblMinutos"
        Me.lblMinutos.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'panelActividad
        '
        resources.ApplyResources(Me.panelActividad, "panelActividad")
        Me.panelActividad.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.panelActividad.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.labelNombreActividad, Me.labelDateStart, Me.lblDuracion})
        Me.panelActividad.Dpi = 254.0!
        Me.panelActividad.Name = "panelActividad"
        Me.panelActividad.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.panelActividad.StylePriority.UseBackColor = False
        '
        'labelNombreActividad
        '
        resources.ApplyResources(Me.labelNombreActividad, "labelNombreActividad")
        Me.labelNombreActividad.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.labelNombreActividad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ActividadNombreLargo")})
        Me.labelNombreActividad.Dpi = 254.0!
        Me.labelNombreActividad.Name = "labelNombreActividad"
        Me.labelNombreActividad.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labelNombreActividad.StylePriority.UseFont = False
        '
        'labelDateStart
        '
        resources.ApplyResources(Me.labelDateStart, "labelDateStart")
        Me.labelDateStart.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.labelDateStart.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DateStart", "{0:g}")})
        Me.labelDateStart.Dpi = 254.0!
        Me.labelDateStart.Name = "labelDateStart"
        Me.labelDateStart.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labelDateStart.StylePriority.UseFont = False
        '
        'lblDuracion
        '
        resources.ApplyResources(Me.lblDuracion, "lblDuracion")
        Me.lblDuracion.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDuracion.Dpi = 254.0!
        Me.lblDuracion.Name = "lblDuracion"
        Me.lblDuracion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDuracion.StylePriority.UseFont = False
        '
        'labelTitulo
        '
        resources.ApplyResources(Me.labelTitulo, "labelTitulo")
        Me.labelTitulo.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.labelTitulo.Dpi = 254.0!
        Me.labelTitulo.Name = "labelTitulo"
        Me.labelTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labelTitulo.StylePriority.UseFont = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.labelTitulo})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.Height = 61
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "ActividadesRelacionadas"
        Me.BindingSource1.DataSource = GetType(DigitalRules.Infraccion)
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.Height = 254
        Me.BottomMargin.Name = "BottomMargin"
        '
        'repAnalisisFicheroConductorInfraccionesDetalle
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.GroupHeader1, Me.BottomMargin})
        Me.DataSource = Me.BindingSource1
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 3, 254, 254)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.1"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents panelActividad As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblDuracion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents labelDateStart As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents labelNombreActividad As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents lblMinutos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents liniaConectora As DevExpress.XtraReports.UI.XRLine
    Public WithEvents labelTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
End Class
