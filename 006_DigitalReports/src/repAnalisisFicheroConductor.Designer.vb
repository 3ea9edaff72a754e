Partial Class repAnalisisFicheroConductor
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repAnalisisFicheroConductor))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition5 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition6 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition7 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition8 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.colInfraccionDetalle5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colInfraccionDetalle4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colInfraccionDetalle3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colInfraccionDetalle2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colInfraccionDetalle1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colInfraccionDetalle = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMaximoConduccion5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.subJornadas = New DevExpress.XtraReports.UI.XRSubreport
        Me.RepAnalisisFicheroConductorJornadasTrabajadas1 = New repAnalisisFicheroConductorJornadasTrabajadas()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.WinControlContainer8 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridConduccionBisemanal = New DevExpress.XtraGrid.GridControl
        Me.PeriodoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colInicio5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFin5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTotalConduccion5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.WinControlContainer7 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridCondicionesEspecificas = New DevExpress.XtraGrid.GridControl
        Me.SpecificConditionPeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTipo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStartTime = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEndTime = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDuracion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.labelJornadasDeConduccion = New DevExpress.XtraReports.UI.XRLabel
        Me.labelResumenDeDescansos = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.WinControlContainer5 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridDescansoSemanal = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colIdSemana = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colInicio4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFin4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTotalDescanso4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMinimoDescanso4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTipoDeActividad4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.WinControlContainer4 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridConduccionSemanal = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colInicio3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFin3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTotalConduccion3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMaximoConduccion3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTipoDeActividad3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.WinControlContainer3 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridDescansoDiario = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colInicio2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFin2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSemanaDescanso1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTotalDescanso2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMinimoDescanso2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTipoDeActividad2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.WinControlContainer2 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridConduccionDiaria = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colInicio1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFin1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSemanaDescanso = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTotalConduccion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMaximoConduccion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTipoDeActividad1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PageBreakInfracciones = New DevExpress.XtraReports.UI.XRPageBreak
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridConduccionIninterrumpida = New DevExpress.XtraGrid.GridControl
        Me.gvResumenDeDescansos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTotalConduccion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMaximoConduccion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.subInfracciones = New DevExpress.XtraReports.UI.XRSubreport
        Me.RepFileDriverAnalysisInfracciones1 = New repAnalisisFicheroConductorInfraccionesMaster()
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
        Me.WinControlContainer6 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridJornadasDeConduccion = New DevExpress.XtraGrid.GridControl
        Me.InfraccionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvJornadasDeConduccion = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cSemana = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BeginDateOfFirstDisk = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cBeginDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cMinutesDrive = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cMinutesWork = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cMinutesAvailable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cMinutesPause = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cMinutesCDT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.KmsVehicle = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Kms = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PageBreakDetalleDiario = New DevExpress.XtraReports.UI.XRPageBreak
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.subDetalleDiario = New DevExpress.XtraReports.UI.XRSubreport
        Me.RepDetallDia1 = New repAnalisisFicheroConductorDetalleDiario()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.pageFoot2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.pageFoot1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.ActividadesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.RepAnalisisFicheroConductorJornadasTrabajadas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConduccionBisemanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCondicionesEspecificas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecificConditionPeriodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDescansoSemanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConduccionSemanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDescansoDiario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridConduccionDiaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridConduccionIninterrumpida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvResumenDeDescansos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepFileDriverAnalysisInfracciones1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridJornadasDeConduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfraccionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvJornadasDeConduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepDetallDia1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActividadesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'colInfraccionDetalle5
        '
        resources.ApplyResources(Me.colInfraccionDetalle5, "colInfraccionDetalle5")
        Me.colInfraccionDetalle5.FieldName = "InfraccionDetallex"
        Me.colInfraccionDetalle5.Name = "colInfraccionDetalle5"
        Me.colInfraccionDetalle5.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colInfraccionDetalle4
        '
        resources.ApplyResources(Me.colInfraccionDetalle4, "colInfraccionDetalle4")
        Me.colInfraccionDetalle4.FieldName = "InfraccionDetallex"
        Me.colInfraccionDetalle4.Name = "colInfraccionDetalle4"
        Me.colInfraccionDetalle4.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colInfraccionDetalle3
        '
        resources.ApplyResources(Me.colInfraccionDetalle3, "colInfraccionDetalle3")
        Me.colInfraccionDetalle3.FieldName = "InfraccionDetallex"
        Me.colInfraccionDetalle3.Name = "colInfraccionDetalle3"
        Me.colInfraccionDetalle3.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colInfraccionDetalle2
        '
        Me.colInfraccionDetalle2.AppearanceCell.Options.UseTextOptions = True
        Me.colInfraccionDetalle2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.colInfraccionDetalle2, "colInfraccionDetalle2")
        Me.colInfraccionDetalle2.FieldName = "InfraccionDetallex"
        Me.colInfraccionDetalle2.Name = "colInfraccionDetalle2"
        Me.colInfraccionDetalle2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colInfraccionDetalle1
        '
        resources.ApplyResources(Me.colInfraccionDetalle1, "colInfraccionDetalle1")
        Me.colInfraccionDetalle1.FieldName = "InfraccionDetallex"
        Me.colInfraccionDetalle1.Name = "colInfraccionDetalle1"
        Me.colInfraccionDetalle1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colInfraccionDetalle
        '
        resources.ApplyResources(Me.colInfraccionDetalle, "colInfraccionDetalle")
        Me.colInfraccionDetalle.FieldName = "InfraccionDetallex"
        Me.colInfraccionDetalle.Name = "colInfraccionDetalle"
        Me.colInfraccionDetalle.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colMaximoConduccion5
        '
        resources.ApplyResources(Me.colMaximoConduccion5, "colMaximoConduccion5")
        Me.colMaximoConduccion5.FieldName = "colMaximoConduccion"
        Me.colMaximoConduccion5.Name = "colMaximoConduccion5"
        Me.colMaximoConduccion5.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.subJornadas, Me.XrPictureBox1, Me.WinControlContainer8, Me.XrLabel11, Me.WinControlContainer7, Me.XrLabel9, Me.labelJornadasDeConduccion, Me.labelResumenDeDescansos, Me.XrLabel1, Me.XrLabel3, Me.XrLabel5, Me.XrLabel7, Me.WinControlContainer5, Me.WinControlContainer4, Me.WinControlContainer3, Me.WinControlContainer2, Me.PageBreakInfracciones, Me.WinControlContainer1, Me.subInfracciones, Me.XrPanel2, Me.WinControlContainer6, Me.PageBreakDetalleDiario, Me.XrLabel2, Me.subDetalleDiario})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 3492
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.StylePriority.UseBackColor = False
        '
        'subJornadas
        '
        Me.subJornadas.Dpi = 254.0!
        resources.ApplyResources(Me.subJornadas, "subJornadas")
        Me.subJornadas.Name = "subJornadas"
        Me.subJornadas.ReportSource = Me.RepAnalisisFicheroConductorJornadasTrabajadas1
        '
        'XrPictureBox1
        '
        resources.ApplyResources(Me.XrPictureBox1, "XrPictureBox1")
        Me.XrPictureBox1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrPictureBox1.Dpi = 254.0!
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPictureBox1.StylePriority.UseBorderColor = False
        Me.XrPictureBox1.StylePriority.UseBorders = False
        '
        'WinControlContainer8
        '
        Me.WinControlContainer8.Dpi = 254.0!
        resources.ApplyResources(Me.WinControlContainer8, "WinControlContainer8")
        Me.WinControlContainer8.Name = "WinControlContainer8"
        Me.WinControlContainer8.WinControl = Me.GridConduccionBisemanal
        '
        'GridConduccionBisemanal
        '
        Me.GridConduccionBisemanal.AccessibleDescription = Nothing
        Me.GridConduccionBisemanal.AccessibleName = Nothing
        resources.ApplyResources(Me.GridConduccionBisemanal, "GridConduccionBisemanal")
        Me.GridConduccionBisemanal.BackgroundImage = Nothing
        Me.GridConduccionBisemanal.DataSource = Me.PeriodoBindingSource
        '
        '
        '
        Me.GridConduccionBisemanal.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.GridConduccionBisemanal.EmbeddedNavigator.AccessibleName = Nothing
        Me.GridConduccionBisemanal.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridConduccionBisemanal.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridConduccionBisemanal.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridConduccionBisemanal.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridConduccionBisemanal.EmbeddedNavigator.BackgroundImage = Nothing
        Me.GridConduccionBisemanal.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridConduccionBisemanal.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridConduccionBisemanal.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridConduccionBisemanal.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridConduccionBisemanal.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridConduccionBisemanal.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridConduccionBisemanal.EmbeddedNavigator.ToolTip = resources.GetString("GridConduccionBisemanal.EmbeddedNavigator.ToolTip")
        Me.GridConduccionBisemanal.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridConduccionBisemanal.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridConduccionBisemanal.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridConduccionBisemanal.EmbeddedNavigator.ToolTipTitle")
        Me.GridConduccionBisemanal.Font = Nothing
        Me.GridConduccionBisemanal.MainView = Me.GridView6
        Me.GridConduccionBisemanal.Name = "GridConduccionBisemanal"
        Me.GridConduccionBisemanal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'PeriodoBindingSource
        '
        Me.PeriodoBindingSource.DataSource = GetType(DigitalRules.Periodo)
        '
        'GridView6
        '
        Me.GridView6.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView6.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView6.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView6.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView6.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView6.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView6.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView6.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView6.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView6.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView6.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView6.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView6.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView6.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView6.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView6.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView6.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView6.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView6.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView6.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView6.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView6.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView6.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView6.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView6.AppearancePrint.Lines.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.Lines.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView6.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView6.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView6.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView6.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView6.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView6.AppearancePrint.Preview.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.Preview.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView6.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView6.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView6.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView6.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView6.AppearancePrint.Row.Options.UseFont = True
        Me.GridView6.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.GridView6, "GridView6")
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInicio5, Me.colFin5, Me.colTotalConduccion5, Me.colMaximoConduccion5, Me.colInfraccionDetalle5})
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Firebrick
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colInfraccionDetalle5
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.NotEqual
        Me.GridView6.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView6.GridControl = Me.GridConduccionBisemanal
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView6.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView6.OptionsPrint.PrintDetails = True
        Me.GridView6.OptionsPrint.PrintFilterInfo = True
        Me.GridView6.OptionsPrint.UsePrintStyles = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'colInicio5
        '
        resources.ApplyResources(Me.colInicio5, "colInicio5")
        Me.colInicio5.DisplayFormat.FormatString = "g"
        Me.colInicio5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colInicio5.FieldName = "Inicio"
        Me.colInicio5.Name = "colInicio5"
        '
        'colFin5
        '
        resources.ApplyResources(Me.colFin5, "colFin5")
        Me.colFin5.DisplayFormat.FormatString = "g"
        Me.colFin5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFin5.FieldName = "Fin"
        Me.colFin5.Name = "colFin5"
        '
        'colTotalConduccion5
        '
        resources.ApplyResources(Me.colTotalConduccion5, "colTotalConduccion5")
        Me.colTotalConduccion5.FieldName = "colTotalConduccion"
        Me.colTotalConduccion5.Name = "colTotalConduccion5"
        Me.colTotalConduccion5.OptionsColumn.ReadOnly = True
        Me.colTotalConduccion5.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'XrLabel11
        '
        resources.ApplyResources(Me.XrLabel11, "XrLabel11")
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel11.BorderWidth = 0
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        '
        'WinControlContainer7
        '
        Me.WinControlContainer7.Dpi = 254.0!
        resources.ApplyResources(Me.WinControlContainer7, "WinControlContainer7")
        Me.WinControlContainer7.Name = "WinControlContainer7"
        Me.WinControlContainer7.WinControl = Me.GridCondicionesEspecificas
        '
        'GridCondicionesEspecificas
        '
        Me.GridCondicionesEspecificas.AccessibleDescription = Nothing
        Me.GridCondicionesEspecificas.AccessibleName = Nothing
        resources.ApplyResources(Me.GridCondicionesEspecificas, "GridCondicionesEspecificas")
        Me.GridCondicionesEspecificas.BackgroundImage = Nothing
        Me.GridCondicionesEspecificas.DataSource = Me.SpecificConditionPeriodBindingSource
        '
        '
        '
        Me.GridCondicionesEspecificas.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.GridCondicionesEspecificas.EmbeddedNavigator.AccessibleName = Nothing
        Me.GridCondicionesEspecificas.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridCondicionesEspecificas.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridCondicionesEspecificas.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridCondicionesEspecificas.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridCondicionesEspecificas.EmbeddedNavigator.BackgroundImage = Nothing
        Me.GridCondicionesEspecificas.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridCondicionesEspecificas.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridCondicionesEspecificas.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridCondicionesEspecificas.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridCondicionesEspecificas.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridCondicionesEspecificas.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridCondicionesEspecificas.EmbeddedNavigator.ToolTip = resources.GetString("GridCondicionesEspecificas.EmbeddedNavigator.ToolTip")
        Me.GridCondicionesEspecificas.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridCondicionesEspecificas.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridCondicionesEspecificas.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridCondicionesEspecificas.EmbeddedNavigator.ToolTipTitle")
        Me.GridCondicionesEspecificas.Font = Nothing
        Me.GridCondicionesEspecificas.MainView = Me.GridView5
        Me.GridCondicionesEspecificas.Name = "GridCondicionesEspecificas"
        Me.GridCondicionesEspecificas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'SpecificConditionPeriodBindingSource
        '
        Me.SpecificConditionPeriodBindingSource.DataSource = GetType(DigitalTacho.FileTGD.Dictionary.SpecificConditionPeriod)
        '
        'GridView5
        '
        Me.GridView5.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView5.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView5.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView5.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView5.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView5.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView5.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView5.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView5.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView5.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView5.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView5.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView5.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView5.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView5.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView5.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView5.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView5.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView5.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView5.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView5.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView5.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView5.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView5.AppearancePrint.Lines.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.Lines.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView5.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView5.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView5.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView5.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView5.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView5.AppearancePrint.Preview.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.Preview.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView5.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView5.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView5.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView5.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView5.AppearancePrint.Row.Options.UseFont = True
        Me.GridView5.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.GridView5, "GridView5")
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTipo, Me.colStartTime, Me.colEndTime, Me.colDuracion})
        Me.GridView5.GridControl = Me.GridCondicionesEspecificas
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView5.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView5.OptionsPrint.PrintDetails = True
        Me.GridView5.OptionsPrint.PrintFilterInfo = True
        Me.GridView5.OptionsPrint.PrintPreview = True
        Me.GridView5.OptionsPrint.UsePrintStyles = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colTipo
        '
        resources.ApplyResources(Me.colTipo, "colTipo")
        Me.colTipo.FieldName = "colTipo"
        Me.colTipo.Name = "colTipo"
        Me.colTipo.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colStartTime
        '
        resources.ApplyResources(Me.colStartTime, "colStartTime")
        Me.colStartTime.DisplayFormat.FormatString = "G"
        Me.colStartTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colStartTime.FieldName = "BeginDateWithSeconds"
        Me.colStartTime.Name = "colStartTime"
        '
        'colEndTime
        '
        resources.ApplyResources(Me.colEndTime, "colEndTime")
        Me.colEndTime.DisplayFormat.FormatString = "G"
        Me.colEndTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colEndTime.FieldName = "EndDateWithSeconds"
        Me.colEndTime.Name = "colEndTime"
        '
        'colDuracion
        '
        resources.ApplyResources(Me.colDuracion, "colDuracion")
        Me.colDuracion.FieldName = "colDuracion"
        Me.colDuracion.Name = "colDuracion"
        Me.colDuracion.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'XrLabel9
        '
        resources.ApplyResources(Me.XrLabel9, "XrLabel9")
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel9.BorderWidth = 0
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        '
        'labelJornadasDeConduccion
        '
        resources.ApplyResources(Me.labelJornadasDeConduccion, "labelJornadasDeConduccion")
        Me.labelJornadasDeConduccion.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.labelJornadasDeConduccion.BorderWidth = 0
        Me.labelJornadasDeConduccion.Dpi = 254.0!
        Me.labelJornadasDeConduccion.Name = "labelJornadasDeConduccion"
        Me.labelJornadasDeConduccion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labelJornadasDeConduccion.StylePriority.UseFont = False
        '
        'labelResumenDeDescansos
        '
        resources.ApplyResources(Me.labelResumenDeDescansos, "labelResumenDeDescansos")
        Me.labelResumenDeDescansos.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.labelResumenDeDescansos.BorderWidth = 0
        Me.labelResumenDeDescansos.Dpi = 254.0!
        Me.labelResumenDeDescansos.Name = "labelResumenDeDescansos"
        Me.labelResumenDeDescansos.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labelResumenDeDescansos.StylePriority.UseFont = False
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel1.BorderWidth = 0
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        '
        'XrLabel3
        '
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel3.BorderWidth = 0
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        '
        'XrLabel5
        '
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel5.BorderWidth = 0
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        '
        'XrLabel7
        '
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel7.BorderWidth = 0
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        '
        'WinControlContainer5
        '
        resources.ApplyResources(Me.WinControlContainer5, "WinControlContainer5")
        Me.WinControlContainer5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer5.BorderWidth = 1
        Me.WinControlContainer5.Dpi = 254.0!
        Me.WinControlContainer5.Name = "WinControlContainer5"
        Me.WinControlContainer5.WinControl = Me.GridDescansoSemanal
        '
        'GridDescansoSemanal
        '
        Me.GridDescansoSemanal.AccessibleDescription = Nothing
        Me.GridDescansoSemanal.AccessibleName = Nothing
        resources.ApplyResources(Me.GridDescansoSemanal, "GridDescansoSemanal")
        Me.GridDescansoSemanal.BackgroundImage = Nothing
        Me.GridDescansoSemanal.DataSource = Me.PeriodoBindingSource
        '
        '
        '
        Me.GridDescansoSemanal.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.GridDescansoSemanal.EmbeddedNavigator.AccessibleName = Nothing
        Me.GridDescansoSemanal.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridDescansoSemanal.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridDescansoSemanal.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridDescansoSemanal.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridDescansoSemanal.EmbeddedNavigator.BackgroundImage = Nothing
        Me.GridDescansoSemanal.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridDescansoSemanal.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridDescansoSemanal.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridDescansoSemanal.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridDescansoSemanal.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridDescansoSemanal.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridDescansoSemanal.EmbeddedNavigator.ToolTip = resources.GetString("GridDescansoSemanal.EmbeddedNavigator.ToolTip")
        Me.GridDescansoSemanal.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridDescansoSemanal.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridDescansoSemanal.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridDescansoSemanal.EmbeddedNavigator.ToolTipTitle")
        Me.GridDescansoSemanal.Font = Nothing
        Me.GridDescansoSemanal.MainView = Me.GridView4
        Me.GridDescansoSemanal.Name = "GridDescansoSemanal"
        Me.GridDescansoSemanal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView4.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView4.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView4.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView4.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView4.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView4.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView4.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView4.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView4.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView4.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView4.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView4.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView4.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView4.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView4.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView4.AppearancePrint.Lines.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.Lines.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView4.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView4.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView4.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView4.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView4.AppearancePrint.Preview.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.Preview.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView4.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView4.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.Row.Options.UseFont = True
        Me.GridView4.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.GridView4, "GridView4")
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdSemana, Me.colInicio4, Me.colFin4, Me.colTotalDescanso4, Me.colMinimoDescanso4, Me.colTipoDeActividad4, Me.colInfraccionDetalle4})
        StyleFormatCondition2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition2.Appearance.ForeColor = System.Drawing.Color.Firebrick
        StyleFormatCondition2.Appearance.Options.UseFont = True
        StyleFormatCondition2.Appearance.Options.UseForeColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colInfraccionDetalle4
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Between
        StyleFormatCondition2.Value1 = "00000"
        StyleFormatCondition2.Value2 = "99999"
        StyleFormatCondition3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StyleFormatCondition3.Appearance.ForeColor = System.Drawing.Color.Green
        StyleFormatCondition3.Appearance.Options.UseFont = True
        StyleFormatCondition3.Appearance.Options.UseForeColor = True
        StyleFormatCondition3.Column = Me.colInfraccionDetalle4
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Between
        StyleFormatCondition3.Value1 = "*"
        StyleFormatCondition3.Value2 = "**"
        Me.GridView4.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2, StyleFormatCondition3})
        Me.GridView4.GridControl = Me.GridDescansoSemanal
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView4.OptionsPrint.PrintDetails = True
        Me.GridView4.OptionsPrint.PrintFilterInfo = True
        Me.GridView4.OptionsPrint.PrintPreview = True
        Me.GridView4.OptionsPrint.UsePrintStyles = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colIdSemana
        '
        resources.ApplyResources(Me.colIdSemana, "colIdSemana")
        Me.colIdSemana.FieldName = "getIdSemana"
        Me.colIdSemana.Name = "colIdSemana"
        '
        'colInicio4
        '
        resources.ApplyResources(Me.colInicio4, "colInicio4")
        Me.colInicio4.DisplayFormat.FormatString = "g"
        Me.colInicio4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colInicio4.FieldName = "Inicio"
        Me.colInicio4.Name = "colInicio4"
        '
        'colFin4
        '
        resources.ApplyResources(Me.colFin4, "colFin4")
        Me.colFin4.DisplayFormat.FormatString = "g"
        Me.colFin4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFin4.FieldName = "Fin"
        Me.colFin4.Name = "colFin4"
        '
        'colTotalDescanso4
        '
        resources.ApplyResources(Me.colTotalDescanso4, "colTotalDescanso4")
        Me.colTotalDescanso4.FieldName = "TotalDescansox"
        Me.colTotalDescanso4.Name = "colTotalDescanso4"
        Me.colTotalDescanso4.OptionsColumn.ReadOnly = True
        Me.colTotalDescanso4.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colMinimoDescanso4
        '
        resources.ApplyResources(Me.colMinimoDescanso4, "colMinimoDescanso4")
        Me.colMinimoDescanso4.FieldName = "MinimoDescansox"
        Me.colMinimoDescanso4.Name = "colMinimoDescanso4"
        Me.colMinimoDescanso4.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colTipoDeActividad4
        '
        resources.ApplyResources(Me.colTipoDeActividad4, "colTipoDeActividad4")
        Me.colTipoDeActividad4.FieldName = "TipoDeActividadx"
        Me.colTipoDeActividad4.Name = "colTipoDeActividad4"
        Me.colTipoDeActividad4.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'WinControlContainer4
        '
        resources.ApplyResources(Me.WinControlContainer4, "WinControlContainer4")
        Me.WinControlContainer4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer4.BorderWidth = 1
        Me.WinControlContainer4.Dpi = 254.0!
        Me.WinControlContainer4.Name = "WinControlContainer4"
        Me.WinControlContainer4.WinControl = Me.GridConduccionSemanal
        '
        'GridConduccionSemanal
        '
        Me.GridConduccionSemanal.AccessibleDescription = Nothing
        Me.GridConduccionSemanal.AccessibleName = Nothing
        resources.ApplyResources(Me.GridConduccionSemanal, "GridConduccionSemanal")
        Me.GridConduccionSemanal.BackgroundImage = Nothing
        Me.GridConduccionSemanal.DataSource = Me.PeriodoBindingSource
        '
        '
        '
        Me.GridConduccionSemanal.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.GridConduccionSemanal.EmbeddedNavigator.AccessibleName = Nothing
        Me.GridConduccionSemanal.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridConduccionSemanal.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridConduccionSemanal.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridConduccionSemanal.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridConduccionSemanal.EmbeddedNavigator.BackgroundImage = Nothing
        Me.GridConduccionSemanal.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridConduccionSemanal.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridConduccionSemanal.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridConduccionSemanal.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridConduccionSemanal.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridConduccionSemanal.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridConduccionSemanal.EmbeddedNavigator.ToolTip = resources.GetString("GridConduccionSemanal.EmbeddedNavigator.ToolTip")
        Me.GridConduccionSemanal.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridConduccionSemanal.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridConduccionSemanal.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridConduccionSemanal.EmbeddedNavigator.ToolTipTitle")
        Me.GridConduccionSemanal.Font = Nothing
        Me.GridConduccionSemanal.MainView = Me.GridView3
        Me.GridConduccionSemanal.Name = "GridConduccionSemanal"
        Me.GridConduccionSemanal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView3.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView3.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView3.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView3.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView3.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView3.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView3.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView3.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView3.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView3.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView3.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView3.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView3.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView3.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView3.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView3.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView3.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView3.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView3.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView3.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView3.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView3.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView3.AppearancePrint.Lines.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.Lines.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView3.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView3.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView3.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView3.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView3.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView3.AppearancePrint.Preview.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.Preview.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView3.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView3.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView3.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView3.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView3.AppearancePrint.Row.Options.UseFont = True
        Me.GridView3.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.GridView3, "GridView3")
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInicio3, Me.colFin3, Me.colTotalConduccion3, Me.colMaximoConduccion3, Me.colTipoDeActividad3, Me.colInfraccionDetalle3})
        StyleFormatCondition4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition4.Appearance.ForeColor = System.Drawing.Color.Firebrick
        StyleFormatCondition4.Appearance.Options.UseFont = True
        StyleFormatCondition4.Appearance.Options.UseForeColor = True
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.colInfraccionDetalle3
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.NotEqual
        Me.GridView3.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition4})
        Me.GridView3.GridControl = Me.GridConduccionSemanal
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView3.OptionsPrint.PrintDetails = True
        Me.GridView3.OptionsPrint.PrintFilterInfo = True
        Me.GridView3.OptionsPrint.UsePrintStyles = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colInicio3
        '
        resources.ApplyResources(Me.colInicio3, "colInicio3")
        Me.colInicio3.DisplayFormat.FormatString = "g"
        Me.colInicio3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colInicio3.FieldName = "Inicio"
        Me.colInicio3.Name = "colInicio3"
        '
        'colFin3
        '
        resources.ApplyResources(Me.colFin3, "colFin3")
        Me.colFin3.DisplayFormat.FormatString = "g"
        Me.colFin3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFin3.FieldName = "Fin"
        Me.colFin3.Name = "colFin3"
        '
        'colTotalConduccion3
        '
        resources.ApplyResources(Me.colTotalConduccion3, "colTotalConduccion3")
        Me.colTotalConduccion3.FieldName = "TotalConduccionx"
        Me.colTotalConduccion3.Name = "colTotalConduccion3"
        Me.colTotalConduccion3.OptionsColumn.ReadOnly = True
        Me.colTotalConduccion3.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colMaximoConduccion3
        '
        resources.ApplyResources(Me.colMaximoConduccion3, "colMaximoConduccion3")
        Me.colMaximoConduccion3.FieldName = "MaximoConduccionx"
        Me.colMaximoConduccion3.Name = "colMaximoConduccion3"
        Me.colMaximoConduccion3.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colTipoDeActividad3
        '
        resources.ApplyResources(Me.colTipoDeActividad3, "colTipoDeActividad3")
        Me.colTipoDeActividad3.FieldName = "TipoDeActividadx"
        Me.colTipoDeActividad3.Name = "colTipoDeActividad3"
        Me.colTipoDeActividad3.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'WinControlContainer3
        '
        resources.ApplyResources(Me.WinControlContainer3, "WinControlContainer3")
        Me.WinControlContainer3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer3.BorderWidth = 1
        Me.WinControlContainer3.Dpi = 254.0!
        Me.WinControlContainer3.Name = "WinControlContainer3"
        Me.WinControlContainer3.WinControl = Me.GridDescansoDiario
        '
        'GridDescansoDiario
        '
        Me.GridDescansoDiario.AccessibleDescription = Nothing
        Me.GridDescansoDiario.AccessibleName = Nothing
        resources.ApplyResources(Me.GridDescansoDiario, "GridDescansoDiario")
        Me.GridDescansoDiario.BackgroundImage = Nothing
        Me.GridDescansoDiario.DataSource = Me.PeriodoBindingSource
        '
        '
        '
        Me.GridDescansoDiario.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.GridDescansoDiario.EmbeddedNavigator.AccessibleName = Nothing
        Me.GridDescansoDiario.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridDescansoDiario.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridDescansoDiario.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridDescansoDiario.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridDescansoDiario.EmbeddedNavigator.BackgroundImage = Nothing
        Me.GridDescansoDiario.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridDescansoDiario.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridDescansoDiario.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridDescansoDiario.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridDescansoDiario.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridDescansoDiario.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridDescansoDiario.EmbeddedNavigator.ToolTip = resources.GetString("GridDescansoDiario.EmbeddedNavigator.ToolTip")
        Me.GridDescansoDiario.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridDescansoDiario.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridDescansoDiario.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridDescansoDiario.EmbeddedNavigator.ToolTipTitle")
        Me.GridDescansoDiario.Font = Nothing
        Me.GridDescansoDiario.MainView = Me.GridView2
        Me.GridDescansoDiario.Name = "GridDescansoDiario"
        Me.GridDescansoDiario.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView2.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView2.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView2.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView2.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView2.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView2.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView2.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView2.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView2.AppearancePrint.Lines.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.Lines.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView2.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView2.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView2.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView2.AppearancePrint.Preview.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.Preview.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView2.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView2.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.Row.Options.UseFont = True
        Me.GridView2.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.GridView2, "GridView2")
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInicio2, Me.colFin2, Me.colSemanaDescanso1, Me.colTotalDescanso2, Me.colMinimoDescanso2, Me.colTipoDeActividad2, Me.colInfraccionDetalle2})
        StyleFormatCondition5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition5.Appearance.ForeColor = System.Drawing.Color.Firebrick
        StyleFormatCondition5.Appearance.Options.UseFont = True
        StyleFormatCondition5.Appearance.Options.UseForeColor = True
        StyleFormatCondition5.ApplyToRow = True
        StyleFormatCondition5.Column = Me.colInfraccionDetalle2
        StyleFormatCondition5.Condition = DevExpress.XtraGrid.FormatConditionEnum.Between
        StyleFormatCondition5.Value1 = "00000"
        StyleFormatCondition5.Value2 = "99999"
        StyleFormatCondition6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition6.Appearance.ForeColor = System.Drawing.Color.Green
        StyleFormatCondition6.Appearance.Options.UseFont = True
        StyleFormatCondition6.Appearance.Options.UseForeColor = True
        StyleFormatCondition6.Column = Me.colInfraccionDetalle2
        StyleFormatCondition6.Condition = DevExpress.XtraGrid.FormatConditionEnum.Between
        StyleFormatCondition6.Value1 = "*"
        StyleFormatCondition6.Value2 = "**"
        Me.GridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition5, StyleFormatCondition6})
        Me.GridView2.GridControl = Me.GridDescansoDiario
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView2.OptionsPrint.PrintDetails = True
        Me.GridView2.OptionsPrint.PrintFilterInfo = True
        Me.GridView2.OptionsPrint.UsePrintStyles = True
        '
        'colInicio2
        '
        resources.ApplyResources(Me.colInicio2, "colInicio2")
        Me.colInicio2.DisplayFormat.FormatString = "g"
        Me.colInicio2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colInicio2.FieldName = "Inicio"
        Me.colInicio2.Name = "colInicio2"
        '
        'colFin2
        '
        resources.ApplyResources(Me.colFin2, "colFin2")
        Me.colFin2.DisplayFormat.FormatString = "g"
        Me.colFin2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFin2.FieldName = "Fin"
        Me.colFin2.Name = "colFin2"
        '
        'colSemanaDescanso1
        '
        resources.ApplyResources(Me.colSemanaDescanso1, "colSemanaDescanso1")
        Me.colSemanaDescanso1.FieldName = "SemanaDescanso"
        Me.colSemanaDescanso1.Name = "colSemanaDescanso1"
        '
        'colTotalDescanso2
        '
        resources.ApplyResources(Me.colTotalDescanso2, "colTotalDescanso2")
        Me.colTotalDescanso2.FieldName = "TotalDescansox"
        Me.colTotalDescanso2.Name = "colTotalDescanso2"
        Me.colTotalDescanso2.OptionsColumn.ReadOnly = True
        Me.colTotalDescanso2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colMinimoDescanso2
        '
        resources.ApplyResources(Me.colMinimoDescanso2, "colMinimoDescanso2")
        Me.colMinimoDescanso2.FieldName = "MinimoDescansox"
        Me.colMinimoDescanso2.Name = "colMinimoDescanso2"
        Me.colMinimoDescanso2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colTipoDeActividad2
        '
        resources.ApplyResources(Me.colTipoDeActividad2, "colTipoDeActividad2")
        Me.colTipoDeActividad2.FieldName = "TipoDeActividadx"
        Me.colTipoDeActividad2.Name = "colTipoDeActividad2"
        Me.colTipoDeActividad2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'WinControlContainer2
        '
        resources.ApplyResources(Me.WinControlContainer2, "WinControlContainer2")
        Me.WinControlContainer2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer2.BorderWidth = 1
        Me.WinControlContainer2.Dpi = 254.0!
        Me.WinControlContainer2.Name = "WinControlContainer2"
        Me.WinControlContainer2.WinControl = Me.GridConduccionDiaria
        '
        'GridConduccionDiaria
        '
        Me.GridConduccionDiaria.AccessibleDescription = Nothing
        Me.GridConduccionDiaria.AccessibleName = Nothing
        resources.ApplyResources(Me.GridConduccionDiaria, "GridConduccionDiaria")
        Me.GridConduccionDiaria.BackgroundImage = Nothing
        Me.GridConduccionDiaria.DataSource = Me.PeriodoBindingSource
        '
        '
        '
        Me.GridConduccionDiaria.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.GridConduccionDiaria.EmbeddedNavigator.AccessibleName = Nothing
        Me.GridConduccionDiaria.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridConduccionDiaria.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridConduccionDiaria.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridConduccionDiaria.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridConduccionDiaria.EmbeddedNavigator.BackgroundImage = Nothing
        Me.GridConduccionDiaria.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridConduccionDiaria.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridConduccionDiaria.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridConduccionDiaria.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridConduccionDiaria.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridConduccionDiaria.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridConduccionDiaria.EmbeddedNavigator.ToolTip = resources.GetString("GridConduccionDiaria.EmbeddedNavigator.ToolTip")
        Me.GridConduccionDiaria.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridConduccionDiaria.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridConduccionDiaria.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridConduccionDiaria.EmbeddedNavigator.ToolTipTitle")
        Me.GridConduccionDiaria.Font = Nothing
        Me.GridConduccionDiaria.MainView = Me.GridView1
        Me.GridConduccionDiaria.Name = "GridConduccionDiaria"
        Me.GridConduccionDiaria.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView1.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView1.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView1.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView1.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView1.AppearancePrint.Lines.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Lines.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView1.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView1.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView1.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView1.AppearancePrint.Preview.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Preview.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView1.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView1.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.GridView1, "GridView1")
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInicio1, Me.colFin1, Me.colSemanaDescanso, Me.colTotalConduccion1, Me.colMaximoConduccion1, Me.colTipoDeActividad1, Me.colInfraccionDetalle1})
        StyleFormatCondition7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition7.Appearance.ForeColor = System.Drawing.Color.Firebrick
        StyleFormatCondition7.Appearance.Options.UseFont = True
        StyleFormatCondition7.Appearance.Options.UseForeColor = True
        StyleFormatCondition7.ApplyToRow = True
        StyleFormatCondition7.Column = Me.colInfraccionDetalle1
        StyleFormatCondition7.Condition = DevExpress.XtraGrid.FormatConditionEnum.NotEqual
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition7})
        Me.GridView1.GridControl = Me.GridConduccionDiaria
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFin1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colInicio1
        '
        resources.ApplyResources(Me.colInicio1, "colInicio1")
        Me.colInicio1.DisplayFormat.FormatString = "g"
        Me.colInicio1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colInicio1.FieldName = "Inicio"
        Me.colInicio1.Name = "colInicio1"
        '
        'colFin1
        '
        resources.ApplyResources(Me.colFin1, "colFin1")
        Me.colFin1.DisplayFormat.FormatString = "g"
        Me.colFin1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFin1.FieldName = "Fin"
        Me.colFin1.Name = "colFin1"
        '
        'colSemanaDescanso
        '
        resources.ApplyResources(Me.colSemanaDescanso, "colSemanaDescanso")
        Me.colSemanaDescanso.FieldName = "SemanaDescanso"
        Me.colSemanaDescanso.Name = "colSemanaDescanso"
        '
        'colTotalConduccion1
        '
        Me.colTotalConduccion1.AppearanceCell.Options.UseTextOptions = True
        Me.colTotalConduccion1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.colTotalConduccion1, "colTotalConduccion1")
        Me.colTotalConduccion1.FieldName = "TotalConduccionx"
        Me.colTotalConduccion1.Name = "colTotalConduccion1"
        Me.colTotalConduccion1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colMaximoConduccion1
        '
        resources.ApplyResources(Me.colMaximoConduccion1, "colMaximoConduccion1")
        Me.colMaximoConduccion1.FieldName = "MaximoConduccionx"
        Me.colMaximoConduccion1.Name = "colMaximoConduccion1"
        Me.colMaximoConduccion1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colTipoDeActividad1
        '
        resources.ApplyResources(Me.colTipoDeActividad1, "colTipoDeActividad1")
        Me.colTipoDeActividad1.FieldName = "TipoDeActividadx"
        Me.colTipoDeActividad1.Name = "colTipoDeActividad1"
        Me.colTipoDeActividad1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'PageBreakInfracciones
        '
        Me.PageBreakInfracciones.Dpi = 254.0!
        resources.ApplyResources(Me.PageBreakInfracciones, "PageBreakInfracciones")
        Me.PageBreakInfracciones.Name = "PageBreakInfracciones"
        '
        'WinControlContainer1
        '
        resources.ApplyResources(Me.WinControlContainer1, "WinControlContainer1")
        Me.WinControlContainer1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer1.BorderWidth = 1
        Me.WinControlContainer1.Dpi = 254.0!
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.WinControl = Me.gridConduccionIninterrumpida
        '
        'gridConduccionIninterrumpida
        '
        Me.gridConduccionIninterrumpida.AccessibleDescription = Nothing
        Me.gridConduccionIninterrumpida.AccessibleName = Nothing
        resources.ApplyResources(Me.gridConduccionIninterrumpida, "gridConduccionIninterrumpida")
        Me.gridConduccionIninterrumpida.BackgroundImage = Nothing
        Me.gridConduccionIninterrumpida.DataSource = Me.PeriodoBindingSource
        '
        '
        '
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridConduccionIninterrumpida.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridConduccionIninterrumpida.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridConduccionIninterrumpida.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridConduccionIninterrumpida.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridConduccionIninterrumpida.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.ToolTip = resources.GetString("gridConduccionIninterrumpida.EmbeddedNavigator.ToolTip")
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridConduccionIninterrumpida.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridConduccionIninterrumpida.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridConduccionIninterrumpida.EmbeddedNavigator.ToolTipTitle")
        Me.gridConduccionIninterrumpida.Font = Nothing
        Me.gridConduccionIninterrumpida.MainView = Me.gvResumenDeDescansos
        Me.gridConduccionIninterrumpida.Name = "gridConduccionIninterrumpida"
        Me.gridConduccionIninterrumpida.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvResumenDeDescansos})
        '
        'gvResumenDeDescansos
        '
        Me.gvResumenDeDescansos.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.gvResumenDeDescansos.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvResumenDeDescansos.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.gvResumenDeDescansos.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.EvenRow.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvResumenDeDescansos.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvResumenDeDescansos.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvResumenDeDescansos.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.gvResumenDeDescansos.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvResumenDeDescansos.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.gvResumenDeDescansos.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gvResumenDeDescansos.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.gvResumenDeDescansos.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvResumenDeDescansos.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.gvResumenDeDescansos.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvResumenDeDescansos.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.gvResumenDeDescansos.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.GroupRow.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvResumenDeDescansos.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gvResumenDeDescansos.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvResumenDeDescansos.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.gvResumenDeDescansos.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvResumenDeDescansos.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvResumenDeDescansos.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.Lines.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.Lines.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.Lines.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvResumenDeDescansos.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.gvResumenDeDescansos.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.gvResumenDeDescansos.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvResumenDeDescansos.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.gvResumenDeDescansos.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.OddRow.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvResumenDeDescansos.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvResumenDeDescansos.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.Preview.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.Preview.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.Preview.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvResumenDeDescansos.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.gvResumenDeDescansos.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.gvResumenDeDescansos.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvResumenDeDescansos.AppearancePrint.Row.Options.UseBackColor = True
        Me.gvResumenDeDescansos.AppearancePrint.Row.Options.UseBorderColor = True
        Me.gvResumenDeDescansos.AppearancePrint.Row.Options.UseFont = True
        Me.gvResumenDeDescansos.AppearancePrint.Row.Options.UseTextOptions = True
        Me.gvResumenDeDescansos.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.gvResumenDeDescansos, "gvResumenDeDescansos")
        Me.gvResumenDeDescansos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInicio, Me.colFin, Me.colTotalConduccion, Me.colMaximoConduccion, Me.colInfraccionDetalle})
        StyleFormatCondition8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition8.Appearance.ForeColor = System.Drawing.Color.Firebrick
        StyleFormatCondition8.Appearance.Options.UseFont = True
        StyleFormatCondition8.Appearance.Options.UseForeColor = True
        StyleFormatCondition8.ApplyToRow = True
        StyleFormatCondition8.Column = Me.colInfraccionDetalle
        StyleFormatCondition8.Condition = DevExpress.XtraGrid.FormatConditionEnum.NotEqual
        Me.gvResumenDeDescansos.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition8})
        Me.gvResumenDeDescansos.GridControl = Me.gridConduccionIninterrumpida
        Me.gvResumenDeDescansos.Name = "gvResumenDeDescansos"
        Me.gvResumenDeDescansos.OptionsBehavior.AutoExpandAllGroups = True
        Me.gvResumenDeDescansos.OptionsCustomization.AllowGroup = False
        Me.gvResumenDeDescansos.OptionsPrint.EnableAppearanceEvenRow = True
        Me.gvResumenDeDescansos.OptionsPrint.EnableAppearanceOddRow = True
        Me.gvResumenDeDescansos.OptionsPrint.PrintDetails = True
        Me.gvResumenDeDescansos.OptionsPrint.PrintFilterInfo = True
        Me.gvResumenDeDescansos.OptionsPrint.UsePrintStyles = True
        Me.gvResumenDeDescansos.OptionsView.ShowGroupPanel = False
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
        'colTotalConduccion
        '
        resources.ApplyResources(Me.colTotalConduccion, "colTotalConduccion")
        Me.colTotalConduccion.FieldName = "TotalConduccionx"
        Me.colTotalConduccion.Name = "colTotalConduccion"
        Me.colTotalConduccion.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colMaximoConduccion
        '
        resources.ApplyResources(Me.colMaximoConduccion, "colMaximoConduccion")
        Me.colMaximoConduccion.FieldName = "MaximoConduccionx"
        Me.colMaximoConduccion.Name = "colMaximoConduccion"
        Me.colMaximoConduccion.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'subInfracciones
        '
        Me.subInfracciones.Dpi = 254.0!
        resources.ApplyResources(Me.subInfracciones, "subInfracciones")
        Me.subInfracciones.Name = "subInfracciones"
        Me.subInfracciones.ReportSource = Me.RepFileDriverAnalysisInfracciones1
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Borders = DevExpress.XtraPrinting.BorderSide.All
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
        Me.XrLabel18.StylePriority.UseFont = False
        '
        'iIssueDate
        '
        resources.ApplyResources(Me.iIssueDate, "iIssueDate")
        Me.iIssueDate.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.iIssueDate.CanGrow = False
        Me.iIssueDate.Dpi = 254.0!
        Me.iIssueDate.Name = "iIssueDate"
        Me.iIssueDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iIssueDate.StylePriority.UseFont = False
        '
        'iCreationDate
        '
        resources.ApplyResources(Me.iCreationDate, "iCreationDate")
        Me.iCreationDate.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.iCreationDate.CanGrow = False
        Me.iCreationDate.Dpi = 254.0!
        Me.iCreationDate.Name = "iCreationDate"
        Me.iCreationDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iCreationDate.StylePriority.UseFont = False
        '
        'XrLabel24
        '
        Me.XrLabel24.BorderWidth = 0
        Me.XrLabel24.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        '
        'iLastCardDownload
        '
        resources.ApplyResources(Me.iLastCardDownload, "iLastCardDownload")
        Me.iLastCardDownload.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.iLastCardDownload.CanGrow = False
        Me.iLastCardDownload.Dpi = 254.0!
        Me.iLastCardDownload.Name = "iLastCardDownload"
        Me.iLastCardDownload.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iLastCardDownload.StylePriority.UseFont = False
        '
        'XrLabel20
        '
        Me.XrLabel20.BorderWidth = 0
        Me.XrLabel20.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel20, "XrLabel20")
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel20.StylePriority.UseFont = False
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
        Me.iValidez.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.iValidez.CanGrow = False
        Me.iValidez.Dpi = 254.0!
        Me.iValidez.Name = "iValidez"
        Me.iValidez.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iValidez.StylePriority.UseFont = False
        '
        'iIssuingAuthorityName
        '
        resources.ApplyResources(Me.iIssuingAuthorityName, "iIssuingAuthorityName")
        Me.iIssuingAuthorityName.Borders = DevExpress.XtraPrinting.BorderSide.All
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
        Me.XrLabel10.StylePriority.UseFont = False
        '
        'iBirthDate
        '
        resources.ApplyResources(Me.iBirthDate, "iBirthDate")
        Me.iBirthDate.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.iBirthDate.CanGrow = False
        Me.iBirthDate.Dpi = 254.0!
        Me.iBirthDate.Name = "iBirthDate"
        Me.iBirthDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iBirthDate.StylePriority.UseFont = False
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
        Me.iNumber14.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.iNumber14.CanGrow = False
        Me.iNumber14.Dpi = 254.0!
        Me.iNumber14.Name = "iNumber14"
        Me.iNumber14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iNumber14.StylePriority.UseFont = False
        '
        'iLargeName
        '
        resources.ApplyResources(Me.iLargeName, "iLargeName")
        Me.iLargeName.Borders = DevExpress.XtraPrinting.BorderSide.All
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
        Me.iPathFileName.Borders = DevExpress.XtraPrinting.BorderSide.All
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
        'WinControlContainer6
        '
        resources.ApplyResources(Me.WinControlContainer6, "WinControlContainer6")
        Me.WinControlContainer6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer6.BorderWidth = 1
        Me.WinControlContainer6.Dpi = 254.0!
        Me.WinControlContainer6.Name = "WinControlContainer6"
        Me.WinControlContainer6.WinControl = Me.gridJornadasDeConduccion
        '
        'gridJornadasDeConduccion
        '
        Me.gridJornadasDeConduccion.AccessibleDescription = Nothing
        Me.gridJornadasDeConduccion.AccessibleName = Nothing
        resources.ApplyResources(Me.gridJornadasDeConduccion, "gridJornadasDeConduccion")
        Me.gridJornadasDeConduccion.BackgroundImage = Nothing
        Me.gridJornadasDeConduccion.DataSource = Me.InfraccionBindingSource
        '
        '
        '
        Me.gridJornadasDeConduccion.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridJornadasDeConduccion.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridJornadasDeConduccion.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridJornadasDeConduccion.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridJornadasDeConduccion.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridJornadasDeConduccion.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridJornadasDeConduccion.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridJornadasDeConduccion.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridJornadasDeConduccion.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridJornadasDeConduccion.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridJornadasDeConduccion.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridJornadasDeConduccion.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridJornadasDeConduccion.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridJornadasDeConduccion.EmbeddedNavigator.ToolTip = resources.GetString("gridJornadasDeConduccion.EmbeddedNavigator.ToolTip")
        Me.gridJornadasDeConduccion.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridJornadasDeConduccion.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridJornadasDeConduccion.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridJornadasDeConduccion.EmbeddedNavigator.ToolTipTitle")
        Me.gridJornadasDeConduccion.MainView = Me.gvJornadasDeConduccion
        Me.gridJornadasDeConduccion.Name = "gridJornadasDeConduccion"
        Me.gridJornadasDeConduccion.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvJornadasDeConduccion})
        '
        'InfraccionBindingSource
        '
        Me.InfraccionBindingSource.DataSource = GetType(DigitalRules.Infraccion)
        '
        'gvJornadasDeConduccion
        '
        Me.gvJornadasDeConduccion.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.DetailTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.DetailTip.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.Empty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.Empty.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.EvenRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.FilterCloseButton.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.FilterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.FilterPanel.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.FixedLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.FixedLine.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.FocusedCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.FocusedCell.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.FocusedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.FocusedRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.FooterPanel.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.GroupButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.GroupButton.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.GroupFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gvJornadasDeConduccion.Appearance.GroupFooter.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.GroupPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.GroupPanel.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.GroupRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.HorzLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.HorzLine.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.OddRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.Preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.Preview.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.Row.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.RowSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.RowSeparator.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.SelectedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.SelectedRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.TopNewRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.TopNewRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.Appearance.VertLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gvJornadasDeConduccion.Appearance.VertLine.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.gvJornadasDeConduccion.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvJornadasDeConduccion.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.EvenRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvJornadasDeConduccion.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.gvJornadasDeConduccion.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvJornadasDeConduccion.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gvJornadasDeConduccion.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.gvJornadasDeConduccion.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvJornadasDeConduccion.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.gvJornadasDeConduccion.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvJornadasDeConduccion.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.GroupRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gvJornadasDeConduccion.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvJornadasDeConduccion.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.gvJornadasDeConduccion.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gvJornadasDeConduccion.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvJornadasDeConduccion.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.Lines.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.gvJornadasDeConduccion.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.gvJornadasDeConduccion.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvJornadasDeConduccion.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.OddRow.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvJornadasDeConduccion.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.Preview.Options.UseFont = True
        Me.gvJornadasDeConduccion.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.gvJornadasDeConduccion.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.gvJornadasDeConduccion.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.gvJornadasDeConduccion.AppearancePrint.Row.Options.UseBackColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.Row.Options.UseBorderColor = True
        Me.gvJornadasDeConduccion.AppearancePrint.Row.Options.UseFont = True
        resources.ApplyResources(Me.gvJornadasDeConduccion, "gvJornadasDeConduccion")
        Me.gvJornadasDeConduccion.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cSemana, Me.BeginDateOfFirstDisk, Me.cBeginDate, Me.cMinutesDrive, Me.cMinutesWork, Me.cMinutesAvailable, Me.cMinutesPause, Me.cMinutesCDT, Me.KmsVehicle, Me.Kms})
        Me.gvJornadasDeConduccion.CustomizationFormBounds = New System.Drawing.Rectangle(806, 473, 208, 170)
        Me.gvJornadasDeConduccion.GridControl = Me.gridJornadasDeConduccion
        Me.gvJornadasDeConduccion.GroupCount = 1
        Me.gvJornadasDeConduccion.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(CType(resources.GetObject("gvJornadasDeConduccion.GroupSummary"), DevExpress.Data.SummaryItemType), resources.GetString("gvJornadasDeConduccion.GroupSummary1"), Me.cMinutesDrive, resources.GetString("gvJornadasDeConduccion.GroupSummary2"), resources.GetString("gvJornadasDeConduccion.GroupSummary3")), New DevExpress.XtraGrid.GridGroupSummaryItem(CType(resources.GetObject("gvJornadasDeConduccion.GroupSummary4"), DevExpress.Data.SummaryItemType), resources.GetString("gvJornadasDeConduccion.GroupSummary5"), Me.cMinutesPause, resources.GetString("gvJornadasDeConduccion.GroupSummary6"), resources.GetString("gvJornadasDeConduccion.GroupSummary7")), New DevExpress.XtraGrid.GridGroupSummaryItem(CType(resources.GetObject("gvJornadasDeConduccion.GroupSummary8"), DevExpress.Data.SummaryItemType), resources.GetString("gvJornadasDeConduccion.GroupSummary9"), Me.cMinutesWork, resources.GetString("gvJornadasDeConduccion.GroupSummary10"), resources.GetString("gvJornadasDeConduccion.GroupSummary11")), New DevExpress.XtraGrid.GridGroupSummaryItem(CType(resources.GetObject("gvJornadasDeConduccion.GroupSummary12"), DevExpress.Data.SummaryItemType), resources.GetString("gvJornadasDeConduccion.GroupSummary13"), Me.cMinutesAvailable, resources.GetString("gvJornadasDeConduccion.GroupSummary14"), resources.GetString("gvJornadasDeConduccion.GroupSummary15")), New DevExpress.XtraGrid.GridGroupSummaryItem(CType(resources.GetObject("gvJornadasDeConduccion.GroupSummary16"), DevExpress.Data.SummaryItemType), resources.GetString("gvJornadasDeConduccion.GroupSummary17"), Me.cMinutesCDT, resources.GetString("gvJornadasDeConduccion.GroupSummary18"), resources.GetString("gvJornadasDeConduccion.GroupSummary19")), New DevExpress.XtraGrid.GridGroupSummaryItem(CType(resources.GetObject("gvJornadasDeConduccion.GroupSummary20"), DevExpress.Data.SummaryItemType), resources.GetString("gvJornadasDeConduccion.GroupSummary21"), Me.Kms, resources.GetString("gvJornadasDeConduccion.GroupSummary22"), resources.GetString("gvJornadasDeConduccion.GroupSummary23")), New DevExpress.XtraGrid.GridGroupSummaryItem(CType(resources.GetObject("gvJornadasDeConduccion.GroupSummary24"), DevExpress.Data.SummaryItemType), resources.GetString("gvJornadasDeConduccion.GroupSummary25"), Me.KmsVehicle, resources.GetString("gvJornadasDeConduccion.GroupSummary26"), resources.GetString("gvJornadasDeConduccion.GroupSummary27"))})
        Me.gvJornadasDeConduccion.Name = "gvJornadasDeConduccion"
        Me.gvJornadasDeConduccion.OptionsBehavior.AutoExpandAllGroups = True
        Me.gvJornadasDeConduccion.OptionsPrint.EnableAppearanceEvenRow = True
        Me.gvJornadasDeConduccion.OptionsPrint.EnableAppearanceOddRow = True
        Me.gvJornadasDeConduccion.OptionsPrint.ExpandAllDetails = True
        Me.gvJornadasDeConduccion.OptionsPrint.PrintFooter = False
        Me.gvJornadasDeConduccion.OptionsPrint.PrintHorzLines = False
        Me.gvJornadasDeConduccion.OptionsPrint.PrintVertLines = False
        Me.gvJornadasDeConduccion.OptionsPrint.UsePrintStyles = True
        Me.gvJornadasDeConduccion.OptionsView.ShowGroupPanel = False
        Me.gvJornadasDeConduccion.PaintStyleName = "Skin"
        Me.gvJornadasDeConduccion.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.cSemana, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.BeginDateOfFirstDisk, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'cSemana
        '
        resources.ApplyResources(Me.cSemana, "cSemana")
        Me.cSemana.FieldName = "cSemana"
        Me.cSemana.Name = "cSemana"
        Me.cSemana.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'BeginDateOfFirstDisk
        '
        resources.ApplyResources(Me.BeginDateOfFirstDisk, "BeginDateOfFirstDisk")
        Me.BeginDateOfFirstDisk.FieldName = "BeginDateOfFirstDisk"
        Me.BeginDateOfFirstDisk.MinWidth = 35
        Me.BeginDateOfFirstDisk.Name = "BeginDateOfFirstDisk"
        '
        'cBeginDate
        '
        resources.ApplyResources(Me.cBeginDate, "cBeginDate")
        Me.cBeginDate.FieldName = "cBeginDate"
        Me.cBeginDate.Name = "cBeginDate"
        Me.cBeginDate.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'cMinutesDrive
        '
        Me.cMinutesDrive.AppearanceCell.Options.UseTextOptions = True
        Me.cMinutesDrive.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMinutesDrive.AppearanceHeader.Options.UseTextOptions = True
        Me.cMinutesDrive.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.cMinutesDrive, "cMinutesDrive")
        Me.cMinutesDrive.FieldName = "cMinutesDrive"
        Me.cMinutesDrive.Name = "cMinutesDrive"
        Me.cMinutesDrive.SummaryItem.DisplayFormat = resources.GetString("cMinutesDrive.SummaryItem.DisplayFormat")
        Me.cMinutesDrive.SummaryItem.FieldName = "MinutesDrive"
        Me.cMinutesDrive.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.cMinutesDrive.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'cMinutesWork
        '
        Me.cMinutesWork.AppearanceCell.Options.UseTextOptions = True
        Me.cMinutesWork.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMinutesWork.AppearanceHeader.Options.UseTextOptions = True
        Me.cMinutesWork.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.cMinutesWork, "cMinutesWork")
        Me.cMinutesWork.FieldName = "cMinutesWork"
        Me.cMinutesWork.Name = "cMinutesWork"
        Me.cMinutesWork.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'cMinutesAvailable
        '
        Me.cMinutesAvailable.AppearanceCell.Options.UseTextOptions = True
        Me.cMinutesAvailable.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMinutesAvailable.AppearanceHeader.Options.UseTextOptions = True
        Me.cMinutesAvailable.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.cMinutesAvailable, "cMinutesAvailable")
        Me.cMinutesAvailable.FieldName = "cMinutesAvailable"
        Me.cMinutesAvailable.Name = "cMinutesAvailable"
        Me.cMinutesAvailable.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'cMinutesPause
        '
        Me.cMinutesPause.AppearanceCell.Options.UseTextOptions = True
        Me.cMinutesPause.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMinutesPause.AppearanceHeader.Options.UseTextOptions = True
        Me.cMinutesPause.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.cMinutesPause, "cMinutesPause")
        Me.cMinutesPause.FieldName = "cMinutesPause"
        Me.cMinutesPause.Name = "cMinutesPause"
        Me.cMinutesPause.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'cMinutesCDT
        '
        Me.cMinutesCDT.AppearanceCell.Options.UseTextOptions = True
        Me.cMinutesCDT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMinutesCDT.AppearanceHeader.Options.UseTextOptions = True
        Me.cMinutesCDT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.cMinutesCDT, "cMinutesCDT")
        Me.cMinutesCDT.FieldName = "cMinutesCDT"
        Me.cMinutesCDT.Name = "cMinutesCDT"
        Me.cMinutesCDT.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'KmsVehicle
        '
        Me.KmsVehicle.AppearanceHeader.Options.UseTextOptions = True
        Me.KmsVehicle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.KmsVehicle, "KmsVehicle")
        Me.KmsVehicle.DisplayFormat.FormatString = "N0"
        Me.KmsVehicle.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.KmsVehicle.FieldName = "KmsVehicle"
        Me.KmsVehicle.Name = "KmsVehicle"
        Me.KmsVehicle.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        '
        'Kms
        '
        Me.Kms.AppearanceHeader.Options.UseTextOptions = True
        Me.Kms.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.Kms, "Kms")
        Me.Kms.DisplayFormat.FormatString = "N0"
        Me.Kms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Kms.FieldName = "KmsDriven"
        Me.Kms.Name = "Kms"
        Me.Kms.SummaryItem.DisplayFormat = resources.GetString("Kms.SummaryItem.DisplayFormat")
        Me.Kms.SummaryItem.FieldName = "Kms"
        Me.Kms.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.Kms.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        '
        'PageBreakDetalleDiario
        '
        Me.PageBreakDetalleDiario.Dpi = 254.0!
        resources.ApplyResources(Me.PageBreakDetalleDiario, "PageBreakDetalleDiario")
        Me.PageBreakDetalleDiario.Name = "PageBreakDetalleDiario"
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel2.BorderWidth = 0
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        '
        'subDetalleDiario
        '
        Me.subDetalleDiario.Dpi = 254.0!
        resources.ApplyResources(Me.subDetalleDiario, "subDetalleDiario")
        Me.subDetalleDiario.Name = "subDetalleDiario"
        Me.subDetalleDiario.ReportSource = Me.RepDetallDia1
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo2, Me.XrPageInfo1, Me.lblTitulo})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo2, "XrPageInfo2")
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.StylePriority.UseFont = False
        Me.XrPageInfo2.StylePriority.UseTextAlignment = False
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        '
        'lblTitulo
        '
        Me.lblTitulo.CanGrow = False
        Me.lblTitulo.Dpi = 254.0!
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.StylePriority.UseFont = False
        '
        'PageFooter
        '
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 71
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.StylePriority.UseBackColor = False
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pageFoot2, Me.pageFoot1})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'pageFoot2
        '
        Me.pageFoot2.Dpi = 254.0!
        resources.ApplyResources(Me.pageFoot2, "pageFoot2")
        Me.pageFoot2.Name = "pageFoot2"
        Me.pageFoot2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.pageFoot2.StylePriority.UseFont = False
        '
        'pageFoot1
        '
        Me.pageFoot1.Dpi = 254.0!
        resources.ApplyResources(Me.pageFoot1, "pageFoot1")
        Me.pageFoot1.Name = "pageFoot1"
        Me.pageFoot1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.pageFoot1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.pageFoot1.StylePriority.UseFont = False
        '
        'PageHeader
        '
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 94
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.StylePriority.UseBackColor = False
        '
        'ActividadesBindingSource
        '
        Me.ActividadesBindingSource.DataMember = "Actividades"
        Me.ActividadesBindingSource.DataSource = Me.PeriodoBindingSource
        '
        'repAnalisisFicheroConductor
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter, Me.PageHeader})
        Me.DataSource = Me.InfraccionBindingSource
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repAnalisisFicheroConductor.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Pdf.DocumentOptions.Application")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Pdf.DocumentOptions.Author")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Pdf.DocumentOptions.Keywords")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Pdf.DocumentOptions.Title")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repAnalisisFicheroConductor.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repAnalisisFicheroConductor.ExportOptions.Xlsx.SheetName")
        resources.ApplyResources(Me, "$this")
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 99, 61)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "8.1"
        CType(Me.RepAnalisisFicheroConductorJornadasTrabajadas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConduccionBisemanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCondicionesEspecificas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecificConditionPeriodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDescansoSemanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConduccionSemanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDescansoDiario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridConduccionDiaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridConduccionIninterrumpida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvResumenDeDescansos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepFileDriverAnalysisInfracciones1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridJornadasDeConduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfraccionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvJornadasDeConduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepDetallDia1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActividadesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
