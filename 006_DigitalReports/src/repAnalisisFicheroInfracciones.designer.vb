<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repAnalisisFicheroInfracciones
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de XtraReport
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de XtraReport necesita la siguiente declaración del procedimiento
    'Se puede modificar usando el Diseñador de XtraReport.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repAnalisisFicheroInfracciones))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.subInfracciones = New DevExpress.XtraReports.UI.XRSubreport
        Me.RepAnalisisFicheroConductorInfraccionesMaster1 = New DigitalReports.repAnalisisFicheroConductorInfraccionesMaster
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridInfracciones = New DevExpress.XtraGrid.GridControl
        Me.periodoBindingSorce = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colInfraccionDetallex = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLimite = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTiempo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.labelJornadasDeConduccion = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.iIssueDate = New DevExpress.XtraReports.UI.XRLabel
        Me.iCreationDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.iLastCardDownload = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.iValidez = New DevExpress.XtraReports.UI.XRLabel
        Me.iIssuingAuthorityName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.iBirthDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.iNumber14 = New DevExpress.XtraReports.UI.XRLabel
        Me.iLargeName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.iPathFileName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo3 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo4 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle
        CType(Me.RepAnalisisFicheroConductorInfraccionesMaster1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInfracciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.periodoBindingSorce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.subInfracciones, Me.WinControlContainer1, Me.labelJornadasDeConduccion, Me.XrLabel2, Me.XrPanel2})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 796
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.StylePriority.UseBackColor = False
        '
        'XrPictureBox1
        '
        resources.ApplyResources(Me.XrPictureBox1, "XrPictureBox1")
        Me.XrPictureBox1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPictureBox1.Dpi = 254.0!
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPictureBox1.StylePriority.UseBorderColor = False
        Me.XrPictureBox1.StylePriority.UseBorders = False
        '
        'subInfracciones
        '
        Me.subInfracciones.Dpi = 254.0!
        resources.ApplyResources(Me.subInfracciones, "subInfracciones")
        Me.subInfracciones.Name = "subInfracciones"
        Me.subInfracciones.ReportSource = Me.RepAnalisisFicheroConductorInfraccionesMaster1
        '
        'WinControlContainer1
        '
        resources.ApplyResources(Me.WinControlContainer1, "WinControlContainer1")
        Me.WinControlContainer1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.WinControlContainer1.BorderWidth = 1
        Me.WinControlContainer1.Dpi = 254.0!
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.WinControl = Me.gridInfracciones
        '
        'gridInfracciones
        '
        Me.gridInfracciones.AccessibleDescription = Nothing
        Me.gridInfracciones.AccessibleName = Nothing
        resources.ApplyResources(Me.gridInfracciones, "gridInfracciones")
        Me.gridInfracciones.BackgroundImage = Nothing
        Me.gridInfracciones.DataSource = Me.periodoBindingSorce
        '
        '
        '
        Me.gridInfracciones.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridInfracciones.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridInfracciones.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridInfracciones.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridInfracciones.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridInfracciones.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridInfracciones.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridInfracciones.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridInfracciones.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridInfracciones.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridInfracciones.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridInfracciones.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridInfracciones.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridInfracciones.EmbeddedNavigator.ToolTip = resources.GetString("gridInfracciones.EmbeddedNavigator.ToolTip")
        Me.gridInfracciones.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridInfracciones.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridInfracciones.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridInfracciones.EmbeddedNavigator.ToolTipTitle")
        Me.gridInfracciones.Font = Nothing
        Me.gridInfracciones.MainView = Me.GridView1
        Me.gridInfracciones.Name = "gridInfracciones"
        Me.gridInfracciones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'periodoBindingSorce
        '
        Me.periodoBindingSorce.DataSource = GetType(DigitalRules.Periodo)
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView1.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.Lines.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView1.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.AppearancePrint.OddRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.Preview.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        resources.ApplyResources(Me.GridView1, "GridView1")
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInicio, Me.colFin, Me.colInfraccionDetallex, Me.colLimite, Me.colTiempo})
        Me.GridView1.GridControl = Me.gridInfracciones
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colInicio, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colInicio
        '
        resources.ApplyResources(Me.colInicio, "colInicio")
        Me.colInicio.DisplayFormat.FormatString = "g"
        Me.colInicio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colInicio.FieldName = "Inicio"
        Me.colInicio.Name = "colInicio"
        '
        'colFin
        '
        resources.ApplyResources(Me.colFin, "colFin")
        Me.colFin.DisplayFormat.FormatString = "g"
        Me.colFin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFin.FieldName = "Fin"
        Me.colFin.Name = "colFin"
        '
        'colInfraccionDetallex
        '
        resources.ApplyResources(Me.colInfraccionDetallex, "colInfraccionDetallex")
        Me.colInfraccionDetallex.FieldName = "InfraccionDetallex"
        Me.colInfraccionDetallex.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Value
        Me.colInfraccionDetallex.Name = "colInfraccionDetallex"
        Me.colInfraccionDetallex.UnboundType = DevExpress.Data.UnboundColumnType.String
        '
        'colLimite
        '
        resources.ApplyResources(Me.colLimite, "colLimite")
        Me.colLimite.FieldName = "colLimite"
        Me.colLimite.Name = "colLimite"
        Me.colLimite.UnboundType = DevExpress.Data.UnboundColumnType.String
        '
        'colTiempo
        '
        resources.ApplyResources(Me.colTiempo, "colTiempo")
        Me.colTiempo.FieldName = "colTiempo"
        Me.colTiempo.Name = "colTiempo"
        Me.colTiempo.UnboundType = DevExpress.Data.UnboundColumnType.String
        '
        'labelJornadasDeConduccion
        '
        resources.ApplyResources(Me.labelJornadasDeConduccion, "labelJornadasDeConduccion")
        Me.labelJornadasDeConduccion.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.labelJornadasDeConduccion.BorderWidth = 0
        Me.labelJornadasDeConduccion.Dpi = 254.0!
        Me.labelJornadasDeConduccion.Name = "labelJornadasDeConduccion"
        Me.labelJornadasDeConduccion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labelJornadasDeConduccion.StylePriority.UseFont = False
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.BorderWidth = 0
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel2.BorderWidth = 1
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.iIssueDate, Me.iCreationDate, Me.XrLabel24, Me.iLastCardDownload, Me.XrLabel20, Me.XrLabel14, Me.iValidez, Me.iIssuingAuthorityName, Me.XrLabel12, Me.XrLabel10, Me.iBirthDate, Me.XrLabel8, Me.iNumber14, Me.iLargeName, Me.XrLabel6, Me.iPathFileName, Me.XrLabel4})
        Me.XrPanel2.Dpi = 254.0!
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel18
        '
        Me.XrLabel18.BorderWidth = 0
        Me.XrLabel18.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel18, "XrLabel18")
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'iIssueDate
        '
        resources.ApplyResources(Me.iIssueDate, "iIssueDate")
        Me.iIssueDate.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iIssueDate.CanGrow = False
        Me.iIssueDate.Dpi = 254.0!
        Me.iIssueDate.Name = "iIssueDate"
        Me.iIssueDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'iCreationDate
        '
        resources.ApplyResources(Me.iCreationDate, "iCreationDate")
        Me.iCreationDate.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iCreationDate.CanGrow = False
        Me.iCreationDate.Dpi = 254.0!
        Me.iCreationDate.Name = "iCreationDate"
        Me.iCreationDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel24
        '
        Me.XrLabel24.BorderWidth = 0
        Me.XrLabel24.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'iLastCardDownload
        '
        resources.ApplyResources(Me.iLastCardDownload, "iLastCardDownload")
        Me.iLastCardDownload.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iLastCardDownload.CanGrow = False
        Me.iLastCardDownload.Dpi = 254.0!
        Me.iLastCardDownload.Name = "iLastCardDownload"
        Me.iLastCardDownload.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel20
        '
        Me.XrLabel20.BorderWidth = 0
        Me.XrLabel20.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel20, "XrLabel20")
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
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
        'iValidez
        '
        resources.ApplyResources(Me.iValidez, "iValidez")
        Me.iValidez.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iValidez.CanGrow = False
        Me.iValidez.Dpi = 254.0!
        Me.iValidez.Name = "iValidez"
        Me.iValidez.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iValidez.StylePriority.UseFont = False
        '
        'iIssuingAuthorityName
        '
        resources.ApplyResources(Me.iIssuingAuthorityName, "iIssuingAuthorityName")
        Me.iIssuingAuthorityName.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iIssuingAuthorityName.CanGrow = False
        Me.iIssuingAuthorityName.Dpi = 254.0!
        Me.iIssuingAuthorityName.Name = "iIssuingAuthorityName"
        Me.iIssuingAuthorityName.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iIssuingAuthorityName.StylePriority.UseFont = False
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
        'XrLabel10
        '
        Me.XrLabel10.BorderWidth = 0
        Me.XrLabel10.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'iBirthDate
        '
        resources.ApplyResources(Me.iBirthDate, "iBirthDate")
        Me.iBirthDate.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iBirthDate.CanGrow = False
        Me.iBirthDate.Dpi = 254.0!
        Me.iBirthDate.Name = "iBirthDate"
        Me.iBirthDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderWidth = 0
        Me.XrLabel8.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel8, "XrLabel8")
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        '
        'iNumber14
        '
        resources.ApplyResources(Me.iNumber14, "iNumber14")
        Me.iNumber14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iNumber14.CanGrow = False
        Me.iNumber14.Dpi = 254.0!
        Me.iNumber14.Name = "iNumber14"
        Me.iNumber14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iNumber14.StylePriority.UseFont = False
        '
        'iLargeName
        '
        resources.ApplyResources(Me.iLargeName, "iLargeName")
        Me.iLargeName.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iLargeName.CanGrow = False
        Me.iLargeName.Dpi = 254.0!
        Me.iLargeName.Name = "iLargeName"
        Me.iLargeName.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iLargeName.StylePriority.UseFont = False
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
        'iPathFileName
        '
        resources.ApplyResources(Me.iPathFileName, "iPathFileName")
        Me.iPathFileName.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iPathFileName.CanGrow = False
        Me.iPathFileName.Dpi = 254.0!
        Me.iPathFileName.Name = "iPathFileName"
        Me.iPathFileName.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iPathFileName.StylePriority.UseFont = False
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderWidth = 0
        Me.XrLabel4.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        '
        'PageHeader
        '
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 84
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.StylePriority.UseBackColor = False
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo, Me.XrPageInfo3, Me.XrPageInfo4})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254.0!
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.StylePriority.UseFont = False
        '
        'XrPageInfo3
        '
        Me.XrPageInfo3.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo3, "XrPageInfo3")
        Me.XrPageInfo3.Name = "XrPageInfo3"
        Me.XrPageInfo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo3.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo3.StylePriority.UseFont = False
        Me.XrPageInfo3.StylePriority.UseTextAlignment = False
        '
        'XrPageInfo4
        '
        Me.XrPageInfo4.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo4, "XrPageInfo4")
        Me.XrPageInfo4.Name = "XrPageInfo4"
        Me.XrPageInfo4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo4.StylePriority.UseFont = False
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.Name = "XrControlStyle1"
        Me.XrControlStyle1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'repAnalisisFicheroInfracciones
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader})
        Me.DataSource = Me.periodoBindingSorce
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repAnalisisFicheroInfracciones.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Pdf.DocumentOptions.Application")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Pdf.DocumentOptions.Author")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Pdf.DocumentOptions.Keywords")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Pdf.DocumentOptions.Title")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repAnalisisFicheroInfracciones.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repAnalisisFicheroInfracciones.ExportOptions.Xlsx.SheetName")
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1})
        Me.Version = "8.1"
        resources.ApplyResources(Me, "$this")
        CType(Me.RepAnalisisFicheroConductorInfraccionesMaster1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInfracciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.periodoBindingSorce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iIssueDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iCreationDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iLastCardDownload As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iValidez As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iIssuingAuthorityName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iBirthDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iNumber14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iLargeName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iPathFileName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents labelJornadasDeConduccion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridInfracciones As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents periodoBindingSorce As System.Windows.Forms.BindingSource
    Friend WithEvents colInicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInfraccionDetallex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTiempo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLimite As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents subInfracciones As DevExpress.XtraReports.UI.XRSubreport
    Private WithEvents RepAnalisisFicheroConductorInfraccionesMaster1 As DigitalReports.repAnalisisFicheroConductorInfraccionesMaster
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPageInfo3 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo4 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
End Class
