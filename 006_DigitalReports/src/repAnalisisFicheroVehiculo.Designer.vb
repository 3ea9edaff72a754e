<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repAnalisisFicheroVehiculo
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repAnalisisFicheroVehiculo))
        Me.lblNomFitxer = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.labLeyenda = New DevExpress.XtraReports.UI.XRRichText()
        Me.WinControlContainer3 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridInspecciones = New DevExpress.XtraGrid.GridControl()
        Me.VuControlActivityRecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCardDownload = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colVehicleDownload = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrint = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDisplay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFullCardNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDownloadPeriodBeginTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDownloadPeriodEndTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridCardIW = New DevExpress.XtraGrid.GridControl()
        Me.CardIwCompleteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colHolderCompleteName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardInsertionTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleKmsValueAtInsertion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardWithdrawalTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleKmsWithdrawal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalKms = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblDataCreacio = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBastidor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMatricula = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinControlContainer2 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridIncidencias = New DevExpress.XtraGrid.GridControl()
        Me.EventFaultRecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTypeDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBeginTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuracionIncidencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaximumSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAverageSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.labInspecciones = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinControlContainer4 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.GridPlaces = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colConductor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKms = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.iPathFileName = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.labLeyenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInspecciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuControlActivityRecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridCardIW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardIwCompleteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridIncidencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventFaultRecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'lblNomFitxer
        '
        resources.ApplyResources(Me.lblNomFitxer, "lblNomFitxer")
        Me.lblNomFitxer.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNomFitxer.Dpi = 254.0!
        Me.lblNomFitxer.Name = "lblNomFitxer"
        Me.lblNomFitxer.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNomFitxer.StylePriority.UseFont = False
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.labLeyenda, Me.WinControlContainer3, Me.WinControlContainer1, Me.XrLabel5, Me.XrPanel2, Me.XrLabel2, Me.XrLabel3, Me.WinControlContainer2, Me.labInspecciones, Me.WinControlContainer4})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 1741
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'XrLabel6
        '
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'labLeyenda
        '
        resources.ApplyResources(Me.labLeyenda, "labLeyenda")
        Me.labLeyenda.Dpi = 254.0!
        Me.labLeyenda.KeepTogether = True
        Me.labLeyenda.Name = "labLeyenda"
        Me.labLeyenda.SerializableRtfString = resources.GetString("labLeyenda.SerializableRtfString")
        Me.labLeyenda.StylePriority.UseBackColor = False
        Me.labLeyenda.StylePriority.UseFont = False
        '
        'WinControlContainer3
        '
        Me.WinControlContainer3.Dpi = 254.0!
        resources.ApplyResources(Me.WinControlContainer3, "WinControlContainer3")
        Me.WinControlContainer3.Name = "WinControlContainer3"
        Me.WinControlContainer3.WinControl = Me.gridInspecciones
        '
        'gridInspecciones
        '
        Me.gridInspecciones.DataSource = Me.VuControlActivityRecordBindingSource
        resources.ApplyResources(Me.gridInspecciones, "gridInspecciones")
        Me.gridInspecciones.MainView = Me.GridView3
        Me.gridInspecciones.Name = "gridInspecciones"
        Me.gridInspecciones.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gridInspecciones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'VuControlActivityRecordBindingSource
        '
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
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCardDownload, Me.colVehicleDownload, Me.colPrint, Me.colDisplay, Me.colTime, Me.colFullCardNumber, Me.GridColumn1, Me.colDownloadPeriodBeginTime, Me.colDownloadPeriodEndTime})
        Me.GridView3.GridControl = Me.gridInspecciones
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView3.OptionsPrint.PrintDetails = True
        Me.GridView3.OptionsPrint.PrintFilterInfo = True
        Me.GridView3.OptionsPrint.PrintPreview = True
        Me.GridView3.OptionsPrint.UsePrintStyles = True
        '
        'colCardDownload
        '
        Me.colCardDownload.AppearanceHeader.Options.UseTextOptions = True
        Me.colCardDownload.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colCardDownload, "colCardDownload")
        Me.colCardDownload.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colCardDownload.FieldName = "Control_Type.TransferDriverCard"
        Me.colCardDownload.Name = "colCardDownload"
        '
        'RepositoryItemCheckEdit1
        '
        resources.ApplyResources(Me.RepositoryItemCheckEdit1, "RepositoryItemCheckEdit1")
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colVehicleDownload
        '
        Me.colVehicleDownload.AppearanceHeader.Options.UseTextOptions = True
        Me.colVehicleDownload.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colVehicleDownload, "colVehicleDownload")
        Me.colVehicleDownload.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colVehicleDownload.FieldName = "Control_Type.TransferVehicleUnit"
        Me.colVehicleDownload.Name = "colVehicleDownload"
        '
        'colPrint
        '
        Me.colPrint.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrint.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colPrint, "colPrint")
        Me.colPrint.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colPrint.FieldName = "Control_Type.DataPrinted"
        Me.colPrint.Name = "colPrint"
        '
        'colDisplay
        '
        Me.colDisplay.AppearanceHeader.Options.UseTextOptions = True
        Me.colDisplay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colDisplay, "colDisplay")
        Me.colDisplay.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colDisplay.FieldName = "Control_Type.DataViewed"
        Me.colDisplay.Name = "colDisplay"
        '
        'colTime
        '
        resources.ApplyResources(Me.colTime, "colTime")
        Me.colTime.DisplayFormat.FormatString = "g"
        Me.colTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTime.FieldName = "Time"
        Me.colTime.Name = "colTime"
        Me.colTime.OptionsColumn.ReadOnly = True
        '
        'colFullCardNumber
        '
        resources.ApplyResources(Me.colFullCardNumber, "colFullCardNumber")
        Me.colFullCardNumber.FieldName = "FullCardNumber"
        Me.colFullCardNumber.Name = "colFullCardNumber"
        Me.colFullCardNumber.OptionsColumn.ReadOnly = True
        '
        'GridColumn1
        '
        resources.ApplyResources(Me.GridColumn1, "GridColumn1")
        Me.GridColumn1.FieldName = "FullCardNumber.CardNumber.IssuingMemberState"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'colDownloadPeriodBeginTime
        '
        resources.ApplyResources(Me.colDownloadPeriodBeginTime, "colDownloadPeriodBeginTime")
        Me.colDownloadPeriodBeginTime.DisplayFormat.FormatString = "g"
        Me.colDownloadPeriodBeginTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDownloadPeriodBeginTime.FieldName = "DownloadPeriodBeginTime"
        Me.colDownloadPeriodBeginTime.Name = "colDownloadPeriodBeginTime"
        Me.colDownloadPeriodBeginTime.OptionsColumn.ReadOnly = True
        '
        'colDownloadPeriodEndTime
        '
        resources.ApplyResources(Me.colDownloadPeriodEndTime, "colDownloadPeriodEndTime")
        Me.colDownloadPeriodEndTime.DisplayFormat.FormatString = "g"
        Me.colDownloadPeriodEndTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDownloadPeriodEndTime.FieldName = "DownloadPeriodEndTime"
        Me.colDownloadPeriodEndTime.Name = "colDownloadPeriodEndTime"
        Me.colDownloadPeriodEndTime.OptionsColumn.ReadOnly = True
        '
        'WinControlContainer1
        '
        resources.ApplyResources(Me.WinControlContainer1, "WinControlContainer1")
        Me.WinControlContainer1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer1.BorderWidth = 1
        Me.WinControlContainer1.Dpi = 254.0!
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.WinControl = Me.gridCardIW
        '
        'gridCardIW
        '
        Me.gridCardIW.DataSource = Me.CardIwCompleteBindingSource
        resources.ApplyResources(Me.gridCardIW, "gridCardIW")
        Me.gridCardIW.MainView = Me.GridView1
        Me.gridCardIW.Name = "gridCardIW"
        Me.gridCardIW.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView1.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Red
        Me.GridView1.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView1.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView1.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView1.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView1.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colHolderCompleteName, Me.colCardInsertionTime, Me.colVehicleKmsValueAtInsertion, Me.colCardWithdrawalTime, Me.colVehicleKmsWithdrawal, Me.colTotalTime, Me.colTotalKms})
        Me.GridView1.GridControl = Me.gridCardIW
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsPrint.PrintPreview = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCardInsertionTime, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colHolderCompleteName
        '
        resources.ApplyResources(Me.colHolderCompleteName, "colHolderCompleteName")
        Me.colHolderCompleteName.FieldName = "HolderCompleteName"
        Me.colHolderCompleteName.Name = "colHolderCompleteName"
        Me.colHolderCompleteName.OptionsColumn.ReadOnly = True
        '
        'colCardInsertionTime
        '
        resources.ApplyResources(Me.colCardInsertionTime, "colCardInsertionTime")
        Me.colCardInsertionTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm"
        Me.colCardInsertionTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCardInsertionTime.FieldName = "CardInsertionTime"
        Me.colCardInsertionTime.Name = "colCardInsertionTime"
        Me.colCardInsertionTime.OptionsColumn.ReadOnly = True
        '
        'colVehicleKmsValueAtInsertion
        '
        resources.ApplyResources(Me.colVehicleKmsValueAtInsertion, "colVehicleKmsValueAtInsertion")
        Me.colVehicleKmsValueAtInsertion.DisplayFormat.FormatString = "n0"
        Me.colVehicleKmsValueAtInsertion.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVehicleKmsValueAtInsertion.FieldName = "VehicleKmsValueAtInsertion"
        Me.colVehicleKmsValueAtInsertion.Name = "colVehicleKmsValueAtInsertion"
        Me.colVehicleKmsValueAtInsertion.OptionsColumn.ReadOnly = True
        '
        'colCardWithdrawalTime
        '
        resources.ApplyResources(Me.colCardWithdrawalTime, "colCardWithdrawalTime")
        Me.colCardWithdrawalTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm"
        Me.colCardWithdrawalTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCardWithdrawalTime.FieldName = "CardWithdrawalTime"
        Me.colCardWithdrawalTime.Name = "colCardWithdrawalTime"
        Me.colCardWithdrawalTime.OptionsColumn.ReadOnly = True
        '
        'colVehicleKmsWithdrawal
        '
        resources.ApplyResources(Me.colVehicleKmsWithdrawal, "colVehicleKmsWithdrawal")
        Me.colVehicleKmsWithdrawal.DisplayFormat.FormatString = "n0"
        Me.colVehicleKmsWithdrawal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVehicleKmsWithdrawal.FieldName = "colVehicleKmsWithdrawal"
        Me.colVehicleKmsWithdrawal.Name = "colVehicleKmsWithdrawal"
        Me.colVehicleKmsWithdrawal.OptionsColumn.ReadOnly = True
        Me.colVehicleKmsWithdrawal.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        '
        'colTotalTime
        '
        Me.colTotalTime.AppearanceCell.Options.UseTextOptions = True
        Me.colTotalTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colTotalTime, "colTotalTime")
        Me.colTotalTime.FieldName = "colTotalTime"
        Me.colTotalTime.Name = "colTotalTime"
        Me.colTotalTime.OptionsColumn.ReadOnly = True
        Me.colTotalTime.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colTotalKms
        '
        Me.colTotalKms.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotalKms.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colTotalKms, "colTotalKms")
        Me.colTotalKms.DisplayFormat.FormatString = "n0"
        Me.colTotalKms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalKms.FieldName = "TotalKms"
        Me.colTotalKms.Name = "colTotalKms"
        Me.colTotalKms.OptionsColumn.ReadOnly = True
        '
        'XrLabel5
        '
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDataCreacio, Me.XrLabel10, Me.lblBastidor, Me.XrLabel12, Me.lblMatricula, Me.XrLabel11, Me.lblNomFitxer, Me.XrLabel1})
        Me.XrPanel2.Dpi = 254.0!
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'lblDataCreacio
        '
        resources.ApplyResources(Me.lblDataCreacio, "lblDataCreacio")
        Me.lblDataCreacio.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDataCreacio.Dpi = 254.0!
        Me.lblDataCreacio.Name = "lblDataCreacio"
        Me.lblDataCreacio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDataCreacio.StylePriority.UseFont = False
        '
        'XrLabel10
        '
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        '
        'lblBastidor
        '
        resources.ApplyResources(Me.lblBastidor, "lblBastidor")
        Me.lblBastidor.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBastidor.Dpi = 254.0!
        Me.lblBastidor.Name = "lblBastidor"
        Me.lblBastidor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblBastidor.StylePriority.UseFont = False
        '
        'XrLabel12
        '
        resources.ApplyResources(Me.XrLabel12, "XrLabel12")
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        '
        'lblMatricula
        '
        resources.ApplyResources(Me.lblMatricula, "lblMatricula")
        Me.lblMatricula.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMatricula.Dpi = 254.0!
        Me.lblMatricula.Name = "lblMatricula"
        Me.lblMatricula.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMatricula.StylePriority.UseFont = False
        '
        'XrLabel11
        '
        resources.ApplyResources(Me.XrLabel11, "XrLabel11")
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderWidth = 0
        Me.XrLabel1.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel3
        '
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'WinControlContainer2
        '
        resources.ApplyResources(Me.WinControlContainer2, "WinControlContainer2")
        Me.WinControlContainer2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer2.BorderWidth = 1
        Me.WinControlContainer2.Dpi = 254.0!
        Me.WinControlContainer2.Name = "WinControlContainer2"
        Me.WinControlContainer2.WinControl = Me.gridIncidencias
        '
        'gridIncidencias
        '
        Me.gridIncidencias.DataSource = Me.EventFaultRecordBindingSource
        resources.ApplyResources(Me.gridIncidencias, "gridIncidencias")
        Me.gridIncidencias.MainView = Me.GridView2
        Me.gridIncidencias.Name = "gridIncidencias"
        Me.gridIncidencias.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'EventFaultRecordBindingSource
        '
        '
        'GridView2
        '
        Me.GridView2.Appearance.Preview.Options.UseTextOptions = True
        Me.GridView2.Appearance.Preview.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridView2.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView2.Appearance.ViewCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridView2.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView2.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Red
        Me.GridView2.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView2.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView2.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView2.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView2.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView2.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView2.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView2.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView2.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView2.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView2.AppearancePrint.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTypeDescription, Me.colBeginTime, Me.colEndTime, Me.colDuracionIncidencia, Me.colMaximumSpeed, Me.colAverageSpeed})
        Me.GridView2.GridControl = Me.gridIncidencias
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView2.OptionsPrint.PrintDetails = True
        Me.GridView2.OptionsPrint.PrintFilterInfo = True
        Me.GridView2.OptionsPrint.PrintFooter = False
        Me.GridView2.OptionsPrint.PrintPreview = True
        Me.GridView2.OptionsPrint.UsePrintStyles = True
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colEndTime, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colTypeDescription
        '
        Me.colTypeDescription.AppearanceCell.Options.UseTextOptions = True
        Me.colTypeDescription.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colTypeDescription.AppearanceHeader.Options.UseTextOptions = True
        Me.colTypeDescription.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        resources.ApplyResources(Me.colTypeDescription, "colTypeDescription")
        Me.colTypeDescription.FieldName = "TypeDescription"
        Me.colTypeDescription.Name = "colTypeDescription"
        Me.colTypeDescription.OptionsColumn.ReadOnly = True
        '
        'colBeginTime
        '
        resources.ApplyResources(Me.colBeginTime, "colBeginTime")
        Me.colBeginTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm"
        Me.colBeginTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colBeginTime.FieldName = "BeginTime"
        Me.colBeginTime.Name = "colBeginTime"
        '
        'colEndTime
        '
        resources.ApplyResources(Me.colEndTime, "colEndTime")
        Me.colEndTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm"
        Me.colEndTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colEndTime.FieldName = "EndTime"
        Me.colEndTime.Name = "colEndTime"
        '
        'colDuracionIncidencia
        '
        resources.ApplyResources(Me.colDuracionIncidencia, "colDuracionIncidencia")
        Me.colDuracionIncidencia.FieldName = "colDuracionIncidencia"
        Me.colDuracionIncidencia.Name = "colDuracionIncidencia"
        Me.colDuracionIncidencia.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colMaximumSpeed
        '
        resources.ApplyResources(Me.colMaximumSpeed, "colMaximumSpeed")
        Me.colMaximumSpeed.DisplayFormat.FormatString = "#"
        Me.colMaximumSpeed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMaximumSpeed.FieldName = "MaximumSpeed"
        Me.colMaximumSpeed.Name = "colMaximumSpeed"
        '
        'colAverageSpeed
        '
        resources.ApplyResources(Me.colAverageSpeed, "colAverageSpeed")
        Me.colAverageSpeed.DisplayFormat.FormatString = "#"
        Me.colAverageSpeed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAverageSpeed.FieldName = "AverageSpeed"
        Me.colAverageSpeed.Name = "colAverageSpeed"
        '
        'labInspecciones
        '
        resources.ApplyResources(Me.labInspecciones, "labInspecciones")
        Me.labInspecciones.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.labInspecciones.Dpi = 254.0!
        Me.labInspecciones.Name = "labInspecciones"
        Me.labInspecciones.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'WinControlContainer4
        '
        Me.WinControlContainer4.Dpi = 254.0!
        resources.ApplyResources(Me.WinControlContainer4, "WinControlContainer4")
        Me.WinControlContainer4.Name = "WinControlContainer4"
        Me.WinControlContainer4.WinControl = Me.GridPlaces
        '
        'GridPlaces
        '
        resources.ApplyResources(Me.GridPlaces, "GridPlaces")
        Me.GridPlaces.MainView = Me.GridView4
        Me.GridPlaces.Name = "GridPlaces"
        Me.GridPlaces.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView4.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView4.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView4.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView4.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView4.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView4.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView4.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView4.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView4.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView4.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView4.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView4.AppearancePrint.Row.Options.UseFont = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colConductor, Me.colNation, Me.colRegion, Me.colTimes, Me.colKms})
        Me.GridView4.GridControl = Me.GridPlaces
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView4.OptionsPrint.UsePrintStyles = True
        '
        'colConductor
        '
        resources.ApplyResources(Me.colConductor, "colConductor")
        Me.colConductor.FieldName = "HolderCompleteName"
        Me.colConductor.Name = "colConductor"
        '
        'colNation
        '
        resources.ApplyResources(Me.colNation, "colNation")
        Me.colNation.FieldName = "Nation"
        Me.colNation.Name = "colNation"
        '
        'colRegion
        '
        resources.ApplyResources(Me.colRegion, "colRegion")
        Me.colRegion.FieldName = "Region"
        Me.colRegion.Name = "colRegion"
        '
        'colTimes
        '
        resources.ApplyResources(Me.colTimes, "colTimes")
        Me.colTimes.FieldName = "Time"
        Me.colTimes.Name = "colTimes"
        '
        'colKms
        '
        resources.ApplyResources(Me.colKms, "colKms")
        Me.colKms.DisplayFormat.FormatString = "n0"
        Me.colKms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKms.FieldName = "Kms"
        Me.colKms.Name = "colKms"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 94
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitulo})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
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
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254.0!
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.StylePriority.UseFont = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 71
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo2, "XrPageInfo2")
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.StylePriority.UseFont = False
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderWidth = 0
        Me.XrLabel4.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        '
        'iPathFileName
        '
        resources.ApplyResources(Me.iPathFileName, "iPathFileName")
        Me.iPathFileName.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iPathFileName.Dpi = 254.0!
        Me.iPathFileName.Name = "iPathFileName"
        Me.iPathFileName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        '
        'repAnalisisFicheroVehiculo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.DataSource = Me.EventFaultRecordBindingSource
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 60)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.1"
        CType(Me.labLeyenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInspecciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuControlActivityRecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridCardIW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardIwCompleteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridIncidencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventFaultRecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iPathFileName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataCreacio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBastidor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMatricula As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridCardIW As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblNomFitxer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CardIwCompleteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colTotalTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalKms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHolderCompleteName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehicleKmsValueAtInsertion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardWithdrawalTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardInsertionTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehicleKmsWithdrawal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents WinControlContainer2 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridIncidencias As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents EventFaultRecordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colTypeDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeginTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaximumSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAverageSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents WinControlContainer3 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridInspecciones As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents labInspecciones As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents VuControlActivityRecordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFullCardNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDownloadPeriodBeginTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDownloadPeriodEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardDownload As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colVehicleDownload As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrint As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDisplay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents labLeyenda As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents colDuracionIncidencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WinControlContainer4 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents GridPlaces As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colConductor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRegion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
End Class
