Partial Class repContenidoFicheroVehiculo
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the designer.
    'It can be modified using the designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repContenidoFicheroVehiculo))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblBorderCrossings = New DevExpress.XtraReports.UI.XRLabel()
        Me.labCompanyLockData = New DevExpress.XtraReports.UI.XRLabel()
        Me.labGNSS = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.labLeyenda = New DevExpress.XtraReports.UI.XRRichText()
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridInspecciones = New DevExpress.XtraGrid.GridControl()
        Me.VuControlActivityRecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView10 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTime1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFullCardNumber1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDownloadPeriodBeginTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDownloadPeriodEndTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.labInspecciones = New DevExpress.XtraReports.UI.XRLabel()
        Me.labSensorPaired = New DevExpress.XtraReports.UI.XRLabel()
        Me.labIdentification = New DevExpress.XtraReports.UI.XRLabel()
        Me.labDatosTacografo = New DevExpress.XtraReports.UI.XRLabel()
        Me.labCalibraciones = New DevExpress.XtraReports.UI.XRLabel()
        Me.gridContainerCalibraciones = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridCalibracions = New DevExpress.XtraGrid.GridControl()
        Me.vuCalibrationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.colCalibrationPurpose = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colworkshopName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colworkshopAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colworkshopFullCardnumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colworkshopExpiryDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleIdentificationNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleRegistration = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleCharacteristicConstant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConstantOfRecordingEquipment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTyrecircumference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTyreSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colauthorisedSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cololdKmsValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnewKmsValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cololdTimeValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnewTimeValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnextCalibrationDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.labErroresVerificacion = New DevExpress.XtraReports.UI.XRLabel()
        Me.gridContainerErrores = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridErrors = New DevExpress.XtraGrid.GridControl()
        Me.ErrorItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMessage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.gridContainerActividades = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.GridActivities = New DevExpress.XtraGrid.GridControl()
        Me.BindingActivityComplete = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewActivities = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colHoraActividad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstatTarjeta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActivitat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardSlotNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegimenCond = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuracion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gridContaninerOverSpeed = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridOverSpeed = New DevExpress.XtraGrid.GridControl()
        Me.VuOverSpeedingEventRecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBeginTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuracionExceso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxSpeedValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAverageSpeedValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridContainerEvents = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridEvents = New DevExpress.XtraGrid.GridControl()
        Me.VuEventRecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTypeDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colBeginTime1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndTime1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuracionEvento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.gridContainerFaltes = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridFaults = New DevExpress.XtraGrid.GridControl()
        Me.VuFaultRecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTypeDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colBeginTime2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndTime2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuracionFalta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridContainerCardsIW = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridCardsIW = New DevExpress.XtraGrid.GridControl()
        Me.CardIwCompleteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFullCardNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHolderCompleteName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardSlotNumber1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardInsertionTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleKmsValueAtInsertion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardWithdrawalTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleKmsWithdrawal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridContainerPlaces = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridPlaces = New DevExpress.XtraGrid.GridControl()
        Me.PlaceCompleteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypeDailyWorkPeriod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKms = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.labCardsIW = New DevExpress.XtraReports.UI.XRLabel()
        Me.labPlaces = New DevExpress.XtraReports.UI.XRLabel()
        Me.labActivities = New DevExpress.XtraReports.UI.XRLabel()
        Me.labOverSpeed = New DevExpress.XtraReports.UI.XRLabel()
        Me.labEvents = New DevExpress.XtraReports.UI.XRLabel()
        Me.labFaults = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.iSignatures = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.iBlocks = New DevExpress.XtraReports.UI.XRLabel()
        Me.iCertificates = New DevExpress.XtraReports.UI.XRLabel()
        Me.GridContainerGNSS = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.GridGNSS = New DevExpress.XtraGrid.GridControl()
        Me.vuGNSS = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView11 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDateHead = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKms1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccuracy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateGNSS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridContainerCompanyLockData = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.gridCompanyLockData = New DevExpress.XtraGrid.GridControl()
        Me.vuCompanyLockData = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView12 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNumber14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOutTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridContainerBorderCrossings = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.GridBorderCrossings = New DevExpress.XtraGrid.GridControl()
        Me.vuBorderCrossings = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Data = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CardNumberDriver = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CardNumberCoDriver = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Latitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Longitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PaisSortida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PaisEntrada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Kms = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView13 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ResumHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMatricula = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDataCreacio = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBastidor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNomFitxer = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel()
        Me.labVersion = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.labLeyenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInspecciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuControlActivityRecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridCalibracions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vuCalibrationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingActivityComplete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridOverSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuOverSpeedingEventRecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuEventRecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridFaults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuFaultRecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridCardsIW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardIwCompleteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlaceCompleteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridGNSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vuGNSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridCompanyLockData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vuCompanyLockData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBorderCrossings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vuBorderCrossings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResumHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblBorderCrossings, Me.labCompanyLockData, Me.labGNSS, Me.XrPageBreak1, Me.labLeyenda, Me.WinControlContainer1, Me.labInspecciones, Me.labSensorPaired, Me.labIdentification, Me.labDatosTacografo, Me.labCalibraciones, Me.gridContainerCalibraciones, Me.labErroresVerificacion, Me.gridContainerErrores, Me.XrLabel1, Me.gridContainerActividades, Me.gridContaninerOverSpeed, Me.gridContainerEvents, Me.gridContainerFaltes, Me.gridContainerCardsIW, Me.gridContainerPlaces, Me.labCardsIW, Me.labPlaces, Me.labActivities, Me.labOverSpeed, Me.labEvents, Me.labFaults, Me.XrLabel6, Me.XrLabel8, Me.iSignatures, Me.XrLabel5, Me.XrLabel13, Me.XrLabel14, Me.iBlocks, Me.iCertificates, Me.GridContainerGNSS, Me.GridContainerCompanyLockData, Me.GridContainerBorderCrossings})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 2604
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'lblBorderCrossings
        '
        Me.lblBorderCrossings.CanShrink = True
        Me.lblBorderCrossings.Dpi = 254.0!
        resources.ApplyResources(Me.lblBorderCrossings, "lblBorderCrossings")
        Me.lblBorderCrossings.Name = "lblBorderCrossings"
        Me.lblBorderCrossings.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblBorderCrossings.StylePriority.UseFont = False
        '
        'labCompanyLockData
        '
        Me.labCompanyLockData.CanShrink = True
        Me.labCompanyLockData.Dpi = 254.0!
        resources.ApplyResources(Me.labCompanyLockData, "labCompanyLockData")
        Me.labCompanyLockData.Name = "labCompanyLockData"
        Me.labCompanyLockData.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labCompanyLockData.StylePriority.UseFont = False
        '
        'labGNSS
        '
        Me.labGNSS.CanShrink = True
        Me.labGNSS.Dpi = 254.0!
        resources.ApplyResources(Me.labGNSS, "labGNSS")
        Me.labGNSS.Name = "labGNSS"
        Me.labGNSS.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labGNSS.StylePriority.UseFont = False
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageBreak1, "XrPageBreak1")
        Me.XrPageBreak1.Name = "XrPageBreak1"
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
        'WinControlContainer1
        '
        Me.WinControlContainer1.Dpi = 254.0!
        resources.ApplyResources(Me.WinControlContainer1, "WinControlContainer1")
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.WinControl = Me.gridInspecciones
        '
        'gridInspecciones
        '
        Me.gridInspecciones.AccessibleDescription = Nothing
        Me.gridInspecciones.AccessibleName = Nothing
        resources.ApplyResources(Me.gridInspecciones, "gridInspecciones")
        Me.gridInspecciones.BackgroundImage = Nothing
        Me.gridInspecciones.DataSource = Me.VuControlActivityRecordBindingSource
        Me.gridInspecciones.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridInspecciones.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridInspecciones.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridInspecciones.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridInspecciones.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridInspecciones.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridInspecciones.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridInspecciones.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridInspecciones.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridInspecciones.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridInspecciones.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridInspecciones.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridInspecciones.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridInspecciones.EmbeddedNavigator.ToolTip = resources.GetString("gridInspecciones.EmbeddedNavigator.ToolTip")
        Me.gridInspecciones.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridInspecciones.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridInspecciones.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridInspecciones.EmbeddedNavigator.ToolTipTitle")
        Me.gridInspecciones.Font = Nothing
        Me.gridInspecciones.MainView = Me.GridView10
        Me.gridInspecciones.Name = "gridInspecciones"
        Me.gridInspecciones.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gridInspecciones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView10})
        '
        'GridView10
        '
        Me.GridView10.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView10.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView10.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView10.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView10.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView10.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView10.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView10.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView10.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView10.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView10.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView10.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView10.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView10.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView10.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView10.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView10.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView10.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView10.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView10.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView10.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView10.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridView10.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView10.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView10.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView10.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView10.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView10.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView10.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView10.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView10.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView10.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView10.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView10.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView10.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView10.AppearancePrint.Lines.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.Lines.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView10.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView10.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView10.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView10.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView10.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView10.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView10.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView10.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView10.AppearancePrint.Preview.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.Preview.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView10.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView10.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView10.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.GridView10.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView10.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView10.AppearancePrint.Row.Options.UseFont = True
        Me.GridView10.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView10.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.GridView10, "GridView10")
        Me.GridView10.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn3, Me.GridColumn2, Me.GridColumn1, Me.colTime1, Me.colFullCardNumber1, Me.GridColumn5, Me.colDownloadPeriodBeginTime, Me.colDownloadPeriodEndTime})
        Me.GridView10.GridControl = Me.gridInspecciones
        Me.GridView10.Name = "GridView10"
        Me.GridView10.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView10.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView10.OptionsPrint.PrintDetails = True
        Me.GridView10.OptionsPrint.PrintFilterInfo = True
        Me.GridView10.OptionsPrint.PrintPreview = True
        Me.GridView10.OptionsPrint.UsePrintStyles = True
        '
        'GridColumn4
        '
        resources.ApplyResources(Me.GridColumn4, "GridColumn4")
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn4.FieldName = "TransferDataCard"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AccessibleDescription = Nothing
        Me.RepositoryItemCheckEdit1.AccessibleName = Nothing
        resources.ApplyResources(Me.RepositoryItemCheckEdit1, "RepositoryItemCheckEdit1")
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridColumn3
        '
        resources.ApplyResources(Me.GridColumn3, "GridColumn3")
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn3.FieldName = "TransferVU"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn2
        '
        resources.ApplyResources(Me.GridColumn2, "GridColumn2")
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn2.FieldName = "PrintData"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn1
        '
        resources.ApplyResources(Me.GridColumn1, "GridColumn1")
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn1.FieldName = "ViewData"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'colTime1
        '
        resources.ApplyResources(Me.colTime1, "colTime1")
        Me.colTime1.DisplayFormat.FormatString = "g"
        Me.colTime1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTime1.FieldName = "Time"
        Me.colTime1.Name = "colTime1"
        Me.colTime1.OptionsColumn.ReadOnly = True
        '
        'colFullCardNumber1
        '
        resources.ApplyResources(Me.colFullCardNumber1, "colFullCardNumber1")
        Me.colFullCardNumber1.FieldName = "FullCardNumber"
        Me.colFullCardNumber1.Name = "colFullCardNumber1"
        Me.colFullCardNumber1.OptionsColumn.ReadOnly = True
        '
        'GridColumn5
        '
        resources.ApplyResources(Me.GridColumn5, "GridColumn5")
        Me.GridColumn5.FieldName = "FullCardNumber.CardNumber.IssuingMemberState"
        Me.GridColumn5.Name = "GridColumn5"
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
        'labInspecciones
        '
        Me.labInspecciones.CanShrink = True
        Me.labInspecciones.Dpi = 254.0!
        resources.ApplyResources(Me.labInspecciones, "labInspecciones")
        Me.labInspecciones.Name = "labInspecciones"
        Me.labInspecciones.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labInspecciones.StylePriority.UseFont = False
        '
        'labSensorPaired
        '
        Me.labSensorPaired.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        resources.ApplyResources(Me.labSensorPaired, "labSensorPaired")
        Me.labSensorPaired.CanShrink = True
        Me.labSensorPaired.Dpi = 254.0!
        Me.labSensorPaired.Multiline = True
        Me.labSensorPaired.Name = "labSensorPaired"
        Me.labSensorPaired.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labSensorPaired.StylePriority.UseBackColor = False
        Me.labSensorPaired.StylePriority.UseFont = False
        '
        'labIdentification
        '
        resources.ApplyResources(Me.labIdentification, "labIdentification")
        Me.labIdentification.CanShrink = True
        Me.labIdentification.Dpi = 254.0!
        Me.labIdentification.Multiline = True
        Me.labIdentification.Name = "labIdentification"
        Me.labIdentification.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labIdentification.StylePriority.UseBackColor = False
        Me.labIdentification.StylePriority.UseFont = False
        '
        'labDatosTacografo
        '
        Me.labDatosTacografo.CanShrink = True
        Me.labDatosTacografo.Dpi = 254.0!
        resources.ApplyResources(Me.labDatosTacografo, "labDatosTacografo")
        Me.labDatosTacografo.Name = "labDatosTacografo"
        Me.labDatosTacografo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labDatosTacografo.StylePriority.UseFont = False
        '
        'labCalibraciones
        '
        Me.labCalibraciones.CanShrink = True
        Me.labCalibraciones.Dpi = 254.0!
        resources.ApplyResources(Me.labCalibraciones, "labCalibraciones")
        Me.labCalibraciones.Name = "labCalibraciones"
        Me.labCalibraciones.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labCalibraciones.StylePriority.UseFont = False
        '
        'gridContainerCalibraciones
        '
        Me.gridContainerCalibraciones.Dpi = 254.0!
        resources.ApplyResources(Me.gridContainerCalibraciones, "gridContainerCalibraciones")
        Me.gridContainerCalibraciones.Name = "gridContainerCalibraciones"
        Me.gridContainerCalibraciones.WinControl = Me.gridCalibracions
        '
        'gridCalibracions
        '
        Me.gridCalibracions.AccessibleDescription = Nothing
        Me.gridCalibracions.AccessibleName = Nothing
        resources.ApplyResources(Me.gridCalibracions, "gridCalibracions")
        Me.gridCalibracions.BackgroundImage = Nothing
        Me.gridCalibracions.DataSource = Me.vuCalibrationsBindingSource
        Me.gridCalibracions.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridCalibracions.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridCalibracions.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridCalibracions.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridCalibracions.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridCalibracions.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridCalibracions.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridCalibracions.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridCalibracions.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridCalibracions.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridCalibracions.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridCalibracions.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridCalibracions.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridCalibracions.EmbeddedNavigator.ToolTip = resources.GetString("gridCalibracions.EmbeddedNavigator.ToolTip")
        Me.gridCalibracions.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridCalibracions.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridCalibracions.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridCalibracions.EmbeddedNavigator.ToolTipTitle")
        Me.gridCalibracions.Font = Nothing
        Me.gridCalibracions.MainView = Me.CardView1
        Me.gridCalibracions.Name = "gridCalibracions"
        Me.gridCalibracions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CardView1})
        '
        'CardView1
        '
        Me.CardView1.AppearancePrint.Card.BackColor = System.Drawing.Color.White
        Me.CardView1.AppearancePrint.Card.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardView1.AppearancePrint.Card.ForeColor = System.Drawing.Color.Black
        Me.CardView1.AppearancePrint.Card.Options.UseBackColor = True
        Me.CardView1.AppearancePrint.Card.Options.UseFont = True
        Me.CardView1.AppearancePrint.Card.Options.UseForeColor = True
        Me.CardView1.AppearancePrint.Card.Options.UseTextOptions = True
        Me.CardView1.AppearancePrint.Card.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CardView1.AppearancePrint.CardCaption.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CardView1.AppearancePrint.CardCaption.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardView1.AppearancePrint.CardCaption.Options.UseBackColor = True
        Me.CardView1.AppearancePrint.CardCaption.Options.UseFont = True
        Me.CardView1.AppearancePrint.CardCaption.Options.UseTextOptions = True
        Me.CardView1.AppearancePrint.CardCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CardView1.AppearancePrint.FieldCaption.BackColor = System.Drawing.Color.AliceBlue
        Me.CardView1.AppearancePrint.FieldCaption.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardView1.AppearancePrint.FieldCaption.Options.UseBackColor = True
        Me.CardView1.AppearancePrint.FieldCaption.Options.UseFont = True
        Me.CardView1.AppearancePrint.FieldCaption.Options.UseTextOptions = True
        Me.CardView1.AppearancePrint.FieldCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CardView1.AppearancePrint.FieldValue.BackColor = System.Drawing.Color.White
        Me.CardView1.AppearancePrint.FieldValue.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardView1.AppearancePrint.FieldValue.ForeColor = System.Drawing.Color.Black
        Me.CardView1.AppearancePrint.FieldValue.Options.UseBackColor = True
        Me.CardView1.AppearancePrint.FieldValue.Options.UseFont = True
        Me.CardView1.AppearancePrint.FieldValue.Options.UseForeColor = True
        Me.CardView1.AppearancePrint.FieldValue.Options.UseTextOptions = True
        Me.CardView1.AppearancePrint.FieldValue.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CardView1.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.CardView1.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardView1.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.CardView1.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.CardView1.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.CardView1.AppearancePrint.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.CardView1, "CardView1")
        Me.CardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCalibrationPurpose, Me.colworkshopName, Me.colworkshopAddress, Me.colworkshopFullCardnumber, Me.colworkshopExpiryDate, Me.colVehicleIdentificationNumber, Me.colVehicleRegistration, Me.colVehicleCharacteristicConstant, Me.colConstantOfRecordingEquipment, Me.colTyrecircumference, Me.colTyreSize, Me.colauthorisedSpeed, Me.cololdKmsValue, Me.colnewKmsValue, Me.cololdTimeValue, Me.colnewTimeValue, Me.colnextCalibrationDate})
        Me.CardView1.FocusedCardTopFieldIndex = 0
        Me.CardView1.GridControl = Me.gridCalibracions
        Me.CardView1.MaximumCardColumns = 2
        Me.CardView1.Name = "CardView1"
        Me.CardView1.OptionsBehavior.AutoHorzWidth = True
        Me.CardView1.OptionsBehavior.FieldAutoHeight = True
        Me.CardView1.OptionsPrint.AutoHorzWidth = True
        Me.CardView1.OptionsPrint.PrintEmptyFields = False
        Me.CardView1.OptionsPrint.UsePrintStyles = True
        Me.CardView1.PrintMaximumCardColumns = 2
        Me.CardView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'colCalibrationPurpose
        '
        Me.colCalibrationPurpose.AppearanceCell.Options.UseTextOptions = True
        Me.colCalibrationPurpose.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCalibrationPurpose.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colCalibrationPurpose, "colCalibrationPurpose")
        Me.colCalibrationPurpose.FieldName = "CalibrationPurposeDescription"
        Me.colCalibrationPurpose.Name = "colCalibrationPurpose"
        Me.colCalibrationPurpose.OptionsColumn.ReadOnly = True
        '
        'colworkshopName
        '
        Me.colworkshopName.AppearanceCell.Options.UseTextOptions = True
        Me.colworkshopName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colworkshopName.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colworkshopName, "colworkshopName")
        Me.colworkshopName.FieldName = "workshopName"
        Me.colworkshopName.Name = "colworkshopName"
        Me.colworkshopName.OptionsColumn.ReadOnly = True
        '
        'colworkshopAddress
        '
        Me.colworkshopAddress.AppearanceCell.Options.UseTextOptions = True
        Me.colworkshopAddress.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colworkshopAddress.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colworkshopAddress, "colworkshopAddress")
        Me.colworkshopAddress.FieldName = "workshopAddress"
        Me.colworkshopAddress.Name = "colworkshopAddress"
        Me.colworkshopAddress.OptionsColumn.ReadOnly = True
        '
        'colworkshopFullCardnumber
        '
        Me.colworkshopFullCardnumber.AppearanceCell.Options.UseTextOptions = True
        Me.colworkshopFullCardnumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colworkshopFullCardnumber.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colworkshopFullCardnumber, "colworkshopFullCardnumber")
        Me.colworkshopFullCardnumber.FieldName = "workshopFullCardnumber"
        Me.colworkshopFullCardnumber.Name = "colworkshopFullCardnumber"
        Me.colworkshopFullCardnumber.OptionsColumn.ReadOnly = True
        '
        'colworkshopExpiryDate
        '
        Me.colworkshopExpiryDate.AppearanceCell.Options.UseTextOptions = True
        Me.colworkshopExpiryDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colworkshopExpiryDate.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colworkshopExpiryDate, "colworkshopExpiryDate")
        Me.colworkshopExpiryDate.DisplayFormat.FormatString = "g"
        Me.colworkshopExpiryDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colworkshopExpiryDate.FieldName = "workshopExpiryDate"
        Me.colworkshopExpiryDate.Name = "colworkshopExpiryDate"
        Me.colworkshopExpiryDate.OptionsColumn.ReadOnly = True
        '
        'colVehicleIdentificationNumber
        '
        Me.colVehicleIdentificationNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colVehicleIdentificationNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colVehicleIdentificationNumber.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colVehicleIdentificationNumber, "colVehicleIdentificationNumber")
        Me.colVehicleIdentificationNumber.FieldName = "VehicleIdentificationNumber"
        Me.colVehicleIdentificationNumber.Name = "colVehicleIdentificationNumber"
        Me.colVehicleIdentificationNumber.OptionsColumn.ReadOnly = True
        '
        'colVehicleRegistration
        '
        Me.colVehicleRegistration.AppearanceCell.Options.UseTextOptions = True
        Me.colVehicleRegistration.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colVehicleRegistration.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colVehicleRegistration, "colVehicleRegistration")
        Me.colVehicleRegistration.FieldName = "VehicleRegistration"
        Me.colVehicleRegistration.Name = "colVehicleRegistration"
        Me.colVehicleRegistration.OptionsColumn.ReadOnly = True
        '
        'colVehicleCharacteristicConstant
        '
        Me.colVehicleCharacteristicConstant.AppearanceCell.Options.UseTextOptions = True
        Me.colVehicleCharacteristicConstant.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colVehicleCharacteristicConstant.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colVehicleCharacteristicConstant, "colVehicleCharacteristicConstant")
        Me.colVehicleCharacteristicConstant.FieldName = "VehicleCharacteristicConstant"
        Me.colVehicleCharacteristicConstant.Name = "colVehicleCharacteristicConstant"
        Me.colVehicleCharacteristicConstant.OptionsColumn.ReadOnly = True
        '
        'colConstantOfRecordingEquipment
        '
        Me.colConstantOfRecordingEquipment.AppearanceCell.Options.UseTextOptions = True
        Me.colConstantOfRecordingEquipment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colConstantOfRecordingEquipment.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colConstantOfRecordingEquipment, "colConstantOfRecordingEquipment")
        Me.colConstantOfRecordingEquipment.FieldName = "ConstantOfRecordingEquipment"
        Me.colConstantOfRecordingEquipment.Name = "colConstantOfRecordingEquipment"
        Me.colConstantOfRecordingEquipment.OptionsColumn.ReadOnly = True
        '
        'colTyrecircumference
        '
        Me.colTyrecircumference.AppearanceCell.Options.UseTextOptions = True
        Me.colTyrecircumference.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTyrecircumference.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colTyrecircumference, "colTyrecircumference")
        Me.colTyrecircumference.FieldName = "Tyrecircumference"
        Me.colTyrecircumference.Name = "colTyrecircumference"
        Me.colTyrecircumference.OptionsColumn.ReadOnly = True
        '
        'colTyreSize
        '
        Me.colTyreSize.AppearanceCell.Options.UseTextOptions = True
        Me.colTyreSize.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTyreSize.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colTyreSize, "colTyreSize")
        Me.colTyreSize.FieldName = "TyreSize"
        Me.colTyreSize.Name = "colTyreSize"
        Me.colTyreSize.OptionsColumn.ReadOnly = True
        '
        'colauthorisedSpeed
        '
        Me.colauthorisedSpeed.AppearanceCell.Options.UseTextOptions = True
        Me.colauthorisedSpeed.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colauthorisedSpeed.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colauthorisedSpeed, "colauthorisedSpeed")
        Me.colauthorisedSpeed.FieldName = "authorisedSpeed"
        Me.colauthorisedSpeed.Name = "colauthorisedSpeed"
        Me.colauthorisedSpeed.OptionsColumn.ReadOnly = True
        '
        'cololdKmsValue
        '
        Me.cololdKmsValue.AppearanceCell.Options.UseTextOptions = True
        Me.cololdKmsValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cololdKmsValue.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.cololdKmsValue, "cololdKmsValue")
        Me.cololdKmsValue.FieldName = "oldKmsValue"
        Me.cololdKmsValue.Name = "cololdKmsValue"
        Me.cololdKmsValue.OptionsColumn.ReadOnly = True
        '
        'colnewKmsValue
        '
        Me.colnewKmsValue.AppearanceCell.Options.UseTextOptions = True
        Me.colnewKmsValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colnewKmsValue.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colnewKmsValue, "colnewKmsValue")
        Me.colnewKmsValue.FieldName = "newKmsValue"
        Me.colnewKmsValue.Name = "colnewKmsValue"
        Me.colnewKmsValue.OptionsColumn.ReadOnly = True
        '
        'cololdTimeValue
        '
        Me.cololdTimeValue.AppearanceCell.Options.UseTextOptions = True
        Me.cololdTimeValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cololdTimeValue.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.cololdTimeValue, "cololdTimeValue")
        Me.cololdTimeValue.DisplayFormat.FormatString = "g"
        Me.cololdTimeValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.cololdTimeValue.FieldName = "oldTimeValue"
        Me.cololdTimeValue.Name = "cololdTimeValue"
        Me.cololdTimeValue.OptionsColumn.ReadOnly = True
        '
        'colnewTimeValue
        '
        Me.colnewTimeValue.AppearanceCell.Options.UseTextOptions = True
        Me.colnewTimeValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colnewTimeValue.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colnewTimeValue, "colnewTimeValue")
        Me.colnewTimeValue.DisplayFormat.FormatString = "g"
        Me.colnewTimeValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colnewTimeValue.FieldName = "newTimeValue"
        Me.colnewTimeValue.Name = "colnewTimeValue"
        Me.colnewTimeValue.OptionsColumn.ReadOnly = True
        '
        'colnextCalibrationDate
        '
        Me.colnextCalibrationDate.AppearanceCell.Options.UseTextOptions = True
        Me.colnextCalibrationDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colnextCalibrationDate.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        resources.ApplyResources(Me.colnextCalibrationDate, "colnextCalibrationDate")
        Me.colnextCalibrationDate.DisplayFormat.FormatString = "g"
        Me.colnextCalibrationDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colnextCalibrationDate.FieldName = "nextCalibrationDate"
        Me.colnextCalibrationDate.Name = "colnextCalibrationDate"
        Me.colnextCalibrationDate.OptionsColumn.ReadOnly = True
        '
        'labErroresVerificacion
        '
        Me.labErroresVerificacion.CanShrink = True
        Me.labErroresVerificacion.Dpi = 254.0!
        resources.ApplyResources(Me.labErroresVerificacion, "labErroresVerificacion")
        Me.labErroresVerificacion.Name = "labErroresVerificacion"
        Me.labErroresVerificacion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labErroresVerificacion.StylePriority.UseFont = False
        '
        'gridContainerErrores
        '
        Me.gridContainerErrores.Dpi = 254.0!
        resources.ApplyResources(Me.gridContainerErrores, "gridContainerErrores")
        Me.gridContainerErrores.Name = "gridContainerErrores"
        Me.gridContainerErrores.WinControl = Me.gridErrors
        '
        'gridErrors
        '
        Me.gridErrors.AccessibleDescription = Nothing
        Me.gridErrors.AccessibleName = Nothing
        resources.ApplyResources(Me.gridErrors, "gridErrors")
        Me.gridErrors.BackgroundImage = Nothing
        Me.gridErrors.DataSource = Me.ErrorItemBindingSource
        Me.gridErrors.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridErrors.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridErrors.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridErrors.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridErrors.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridErrors.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridErrors.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridErrors.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridErrors.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridErrors.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridErrors.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridErrors.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridErrors.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridErrors.EmbeddedNavigator.ToolTip = resources.GetString("gridErrors.EmbeddedNavigator.ToolTip")
        Me.gridErrors.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridErrors.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridErrors.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridErrors.EmbeddedNavigator.ToolTipTitle")
        Me.gridErrors.Font = Nothing
        Me.gridErrors.MainView = Me.GridView9
        Me.gridErrors.Name = "gridErrors"
        Me.gridErrors.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.gridErrors.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView9})
        '
        'GridView9
        '
        Me.GridView9.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView9.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView9.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView9.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView9.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView9.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView9.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView9.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView9.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView9.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView9.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView9.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView9.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView9.AppearancePrint.OddRow.BackColor = System.Drawing.Color.Snow
        Me.GridView9.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView9.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView9.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView9.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.AppearancePrint.Row.Options.UseFont = True
        resources.ApplyResources(Me.GridView9, "GridView9")
        Me.GridView9.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMessage})
        Me.GridView9.GridControl = Me.gridErrors
        Me.GridView9.Name = "GridView9"
        Me.GridView9.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView9.OptionsPrint.PrintDetails = True
        Me.GridView9.OptionsPrint.PrintFilterInfo = True
        Me.GridView9.OptionsPrint.PrintPreview = True
        Me.GridView9.OptionsPrint.UsePrintStyles = True
        '
        'colMessage
        '
        Me.colMessage.AppearanceCell.Options.UseTextOptions = True
        Me.colMessage.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.colMessage, "colMessage")
        Me.colMessage.FieldName = "Message"
        Me.colMessage.Name = "colMessage"
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.AccessibleDescription = Nothing
        Me.RepositoryItemMemoEdit1.AccessibleName = Nothing
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        resources.ApplyResources(Me.RepositoryItemMemoEdit1, "RepositoryItemMemoEdit1")
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        '
        'gridContainerActividades
        '
        resources.ApplyResources(Me.gridContainerActividades, "gridContainerActividades")
        Me.gridContainerActividades.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.gridContainerActividades.BorderWidth = 1
        Me.gridContainerActividades.Dpi = 254.0!
        Me.gridContainerActividades.Name = "gridContainerActividades"
        Me.gridContainerActividades.WinControl = Me.GridActivities
        '
        'GridActivities
        '
        Me.GridActivities.AccessibleDescription = Nothing
        Me.GridActivities.AccessibleName = Nothing
        resources.ApplyResources(Me.GridActivities, "GridActivities")
        Me.GridActivities.BackgroundImage = Nothing
        Me.GridActivities.DataSource = Me.BindingActivityComplete
        Me.GridActivities.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.GridActivities.EmbeddedNavigator.AccessibleName = Nothing
        Me.GridActivities.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridActivities.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridActivities.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridActivities.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridActivities.EmbeddedNavigator.BackgroundImage = Nothing
        Me.GridActivities.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridActivities.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridActivities.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridActivities.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridActivities.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridActivities.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridActivities.EmbeddedNavigator.ToolTip = resources.GetString("GridActivities.EmbeddedNavigator.ToolTip")
        Me.GridActivities.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridActivities.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridActivities.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridActivities.EmbeddedNavigator.ToolTipTitle")
        Me.GridActivities.Font = Nothing
        Me.GridActivities.MainView = Me.GridViewActivities
        Me.GridActivities.Name = "GridActivities"
        Me.GridActivities.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewActivities, Me.GridView2, Me.GridView3})
        '
        'BindingActivityComplete
        '
        Me.BindingActivityComplete.DataSource = GetType(DigitalTacho.FileTGD.Dictionary.ActivityComplete)
        '
        'GridViewActivities
        '
        Me.GridViewActivities.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridViewActivities.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridViewActivities.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridViewActivities.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridViewActivities.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewActivities.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridViewActivities.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridViewActivities.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridViewActivities.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridViewActivities.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridViewActivities.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridViewActivities.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridViewActivities.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridViewActivities.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewActivities.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.Lines.Options.UseFont = True
        Me.GridViewActivities.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridViewActivities.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridViewActivities.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridViewActivities.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.Preview.Options.UseFont = True
        Me.GridViewActivities.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewActivities.AppearancePrint.Row.Options.UseFont = True
        resources.ApplyResources(Me.GridViewActivities, "GridViewActivities")
        Me.GridViewActivities.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colHoraActividad, Me.colEstatTarjeta, Me.colActivitat, Me.colCardSlotNumber, Me.colRegimenCond, Me.colDuracion})
        Me.GridViewActivities.GridControl = Me.GridActivities
        Me.GridViewActivities.Name = "GridViewActivities"
        Me.GridViewActivities.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridViewActivities.OptionsPrint.PrintDetails = True
        Me.GridViewActivities.OptionsPrint.PrintFilterInfo = True
        Me.GridViewActivities.OptionsPrint.UsePrintStyles = True
        '
        'colHoraActividad
        '
        resources.ApplyResources(Me.colHoraActividad, "colHoraActividad")
        Me.colHoraActividad.FieldName = "HoraActividad"
        Me.colHoraActividad.Name = "colHoraActividad"
        Me.colHoraActividad.OptionsColumn.ReadOnly = True
        '
        'colEstatTarjeta
        '
        resources.ApplyResources(Me.colEstatTarjeta, "colEstatTarjeta")
        Me.colEstatTarjeta.FieldName = "EstatTarjeta"
        Me.colEstatTarjeta.Name = "colEstatTarjeta"
        Me.colEstatTarjeta.OptionsColumn.ReadOnly = True
        '
        'colActivitat
        '
        resources.ApplyResources(Me.colActivitat, "colActivitat")
        Me.colActivitat.FieldName = "Activitat"
        Me.colActivitat.Name = "colActivitat"
        Me.colActivitat.OptionsColumn.ReadOnly = True
        '
        'colCardSlotNumber
        '
        resources.ApplyResources(Me.colCardSlotNumber, "colCardSlotNumber")
        Me.colCardSlotNumber.FieldName = "CardSlotNumber"
        Me.colCardSlotNumber.Name = "colCardSlotNumber"
        Me.colCardSlotNumber.OptionsColumn.ReadOnly = True
        '
        'colRegimenCond
        '
        resources.ApplyResources(Me.colRegimenCond, "colRegimenCond")
        Me.colRegimenCond.FieldName = "NomRegimConduccio"
        Me.colRegimenCond.Name = "colRegimenCond"
        '
        'colDuracion
        '
        Me.colDuracion.AppearanceCell.Options.UseTextOptions = True
        Me.colDuracion.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDuracion.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuracion.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colDuracion, "colDuracion")
        Me.colDuracion.FieldName = "Duration"
        Me.colDuracion.Name = "colDuracion"
        '
        'GridView2
        '
        resources.ApplyResources(Me.GridView2, "GridView2")
        Me.GridView2.GridControl = Me.GridActivities
        Me.GridView2.Name = "GridView2"
        '
        'GridView3
        '
        resources.ApplyResources(Me.GridView3, "GridView3")
        Me.GridView3.GridControl = Me.GridActivities
        Me.GridView3.Name = "GridView3"
        '
        'gridContaninerOverSpeed
        '
        resources.ApplyResources(Me.gridContaninerOverSpeed, "gridContaninerOverSpeed")
        Me.gridContaninerOverSpeed.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.gridContaninerOverSpeed.BorderWidth = 1
        Me.gridContaninerOverSpeed.Dpi = 254.0!
        Me.gridContaninerOverSpeed.Name = "gridContaninerOverSpeed"
        Me.gridContaninerOverSpeed.WinControl = Me.gridOverSpeed
        '
        'gridOverSpeed
        '
        Me.gridOverSpeed.AccessibleDescription = Nothing
        Me.gridOverSpeed.AccessibleName = Nothing
        resources.ApplyResources(Me.gridOverSpeed, "gridOverSpeed")
        Me.gridOverSpeed.BackgroundImage = Nothing
        Me.gridOverSpeed.DataSource = Me.VuOverSpeedingEventRecordBindingSource
        Me.gridOverSpeed.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridOverSpeed.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridOverSpeed.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridOverSpeed.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridOverSpeed.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridOverSpeed.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridOverSpeed.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridOverSpeed.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridOverSpeed.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridOverSpeed.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridOverSpeed.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridOverSpeed.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridOverSpeed.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridOverSpeed.EmbeddedNavigator.ToolTip = resources.GetString("gridOverSpeed.EmbeddedNavigator.ToolTip")
        Me.gridOverSpeed.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridOverSpeed.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridOverSpeed.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridOverSpeed.EmbeddedNavigator.ToolTipTitle")
        Me.gridOverSpeed.Font = Nothing
        Me.gridOverSpeed.MainView = Me.GridView4
        Me.gridOverSpeed.Name = "gridOverSpeed"
        Me.gridOverSpeed.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridView4.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView4.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView4.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView4.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView4.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView4.AppearancePrint.OddRow.BackColor = System.Drawing.Color.Snow
        Me.GridView4.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView4.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.AppearancePrint.Row.Options.UseFont = True
        resources.ApplyResources(Me.GridView4, "GridView4")
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBeginTime, Me.colEndTime, Me.colDuracionExceso, Me.colMaxSpeedValue, Me.colAverageSpeedValue})
        Me.GridView4.GridControl = Me.gridOverSpeed
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView4.OptionsPrint.PrintDetails = True
        Me.GridView4.OptionsPrint.PrintFilterInfo = True
        Me.GridView4.OptionsPrint.PrintPreview = True
        Me.GridView4.OptionsPrint.UsePrintStyles = True
        Me.GridView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBeginTime, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colBeginTime
        '
        resources.ApplyResources(Me.colBeginTime, "colBeginTime")
        Me.colBeginTime.DisplayFormat.FormatString = "g"
        Me.colBeginTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colBeginTime.FieldName = "BeginTime"
        Me.colBeginTime.Name = "colBeginTime"
        Me.colBeginTime.OptionsColumn.ReadOnly = True
        '
        'colEndTime
        '
        resources.ApplyResources(Me.colEndTime, "colEndTime")
        Me.colEndTime.DisplayFormat.FormatString = "g"
        Me.colEndTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colEndTime.FieldName = "EndTime"
        Me.colEndTime.Name = "colEndTime"
        Me.colEndTime.OptionsColumn.ReadOnly = True
        '
        'colDuracionExceso
        '
        resources.ApplyResources(Me.colDuracionExceso, "colDuracionExceso")
        Me.colDuracionExceso.FieldName = "colDuracionExceso"
        Me.colDuracionExceso.Name = "colDuracionExceso"
        Me.colDuracionExceso.UnboundType = DevExpress.Data.UnboundColumnType.String
        '
        'colMaxSpeedValue
        '
        resources.ApplyResources(Me.colMaxSpeedValue, "colMaxSpeedValue")
        Me.colMaxSpeedValue.DisplayFormat.FormatString = "n0"
        Me.colMaxSpeedValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMaxSpeedValue.FieldName = "MaxSpeedValue"
        Me.colMaxSpeedValue.Name = "colMaxSpeedValue"
        Me.colMaxSpeedValue.OptionsColumn.ReadOnly = True
        '
        'colAverageSpeedValue
        '
        resources.ApplyResources(Me.colAverageSpeedValue, "colAverageSpeedValue")
        Me.colAverageSpeedValue.DisplayFormat.FormatString = "n0"
        Me.colAverageSpeedValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAverageSpeedValue.FieldName = "AverageSpeedValue"
        Me.colAverageSpeedValue.Name = "colAverageSpeedValue"
        Me.colAverageSpeedValue.OptionsColumn.ReadOnly = True
        '
        'gridContainerEvents
        '
        resources.ApplyResources(Me.gridContainerEvents, "gridContainerEvents")
        Me.gridContainerEvents.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.gridContainerEvents.BorderWidth = 1
        Me.gridContainerEvents.Dpi = 254.0!
        Me.gridContainerEvents.Name = "gridContainerEvents"
        Me.gridContainerEvents.WinControl = Me.gridEvents
        '
        'gridEvents
        '
        Me.gridEvents.AccessibleDescription = Nothing
        Me.gridEvents.AccessibleName = Nothing
        resources.ApplyResources(Me.gridEvents, "gridEvents")
        Me.gridEvents.BackgroundImage = Nothing
        Me.gridEvents.DataSource = Me.VuEventRecordBindingSource
        Me.gridEvents.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridEvents.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridEvents.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridEvents.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridEvents.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridEvents.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridEvents.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridEvents.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridEvents.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridEvents.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridEvents.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridEvents.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridEvents.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridEvents.EmbeddedNavigator.ToolTip = resources.GetString("gridEvents.EmbeddedNavigator.ToolTip")
        Me.gridEvents.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridEvents.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridEvents.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridEvents.EmbeddedNavigator.ToolTipTitle")
        Me.gridEvents.Font = Nothing
        Me.gridEvents.MainView = Me.GridView5
        Me.gridEvents.Name = "gridEvents"
        Me.gridEvents.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1, Me.RepositoryItemMemoEdit2})
        Me.gridEvents.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Appearance.Row.Options.UseTextOptions = True
        Me.GridView5.Appearance.Row.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.GridView5.Appearance.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView5.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridView5.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView5.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView5.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView5.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView5.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView5.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView5.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView5.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView5.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView5.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView5.AppearancePrint.OddRow.BackColor = System.Drawing.Color.Snow
        Me.GridView5.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView5.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView5.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView5.AppearancePrint.Row.Options.UseFont = True
        Me.GridView5.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.GridView5, "GridView5")
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTypeDescription, Me.colBeginTime1, Me.colEndTime1, Me.colDuracionEvento})
        Me.GridView5.GridControl = Me.gridEvents
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView5.OptionsPrint.PrintDetails = True
        Me.GridView5.OptionsPrint.PrintFilterInfo = True
        Me.GridView5.OptionsPrint.UsePrintStyles = True
        Me.GridView5.OptionsView.RowAutoHeight = True
        Me.GridView5.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBeginTime1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colTypeDescription
        '
        Me.colTypeDescription.AppearanceCell.Options.HighPriority = True
        Me.colTypeDescription.AppearanceHeader.Options.UseTextOptions = True
        Me.colTypeDescription.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colTypeDescription, "colTypeDescription")
        Me.colTypeDescription.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colTypeDescription.FieldName = "TypeDescription"
        Me.colTypeDescription.Name = "colTypeDescription"
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.AccessibleDescription = Nothing
        Me.RepositoryItemMemoEdit2.AccessibleName = Nothing
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        resources.ApplyResources(Me.RepositoryItemMemoEdit2, "RepositoryItemMemoEdit2")
        '
        'colBeginTime1
        '
        Me.colBeginTime1.AppearanceCell.Options.UseTextOptions = True
        Me.colBeginTime1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colBeginTime1.AppearanceHeader.Options.UseTextOptions = True
        Me.colBeginTime1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colBeginTime1, "colBeginTime1")
        Me.colBeginTime1.DisplayFormat.FormatString = "g"
        Me.colBeginTime1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colBeginTime1.FieldName = "BeginTime"
        Me.colBeginTime1.Name = "colBeginTime1"
        Me.colBeginTime1.OptionsColumn.ReadOnly = True
        '
        'colEndTime1
        '
        Me.colEndTime1.AppearanceCell.Options.UseTextOptions = True
        Me.colEndTime1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colEndTime1.AppearanceHeader.Options.UseTextOptions = True
        Me.colEndTime1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colEndTime1, "colEndTime1")
        Me.colEndTime1.DisplayFormat.FormatString = "g"
        Me.colEndTime1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colEndTime1.FieldName = "EndTime"
        Me.colEndTime1.Name = "colEndTime1"
        Me.colEndTime1.OptionsColumn.ReadOnly = True
        '
        'colDuracionEvento
        '
        Me.colDuracionEvento.AppearanceCell.Options.UseTextOptions = True
        Me.colDuracionEvento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDuracionEvento.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuracionEvento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colDuracionEvento, "colDuracionEvento")
        Me.colDuracionEvento.FieldName = "colDuracionEvento"
        Me.colDuracionEvento.Name = "colDuracionEvento"
        Me.colDuracionEvento.UnboundType = DevExpress.Data.UnboundColumnType.String
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AccessibleDescription = Nothing
        Me.RepositoryItemMemoExEdit1.AccessibleName = Nothing
        Me.RepositoryItemMemoExEdit1.Appearance.BackColor = System.Drawing.Color.Green
        Me.RepositoryItemMemoExEdit1.Appearance.Options.UseBackColor = True
        Me.RepositoryItemMemoExEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoExEdit1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.RepositoryItemMemoExEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.RepositoryItemMemoExEdit1, "RepositoryItemMemoExEdit1")
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("RepositoryItemMemoExEdit1.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'gridContainerFaltes
        '
        resources.ApplyResources(Me.gridContainerFaltes, "gridContainerFaltes")
        Me.gridContainerFaltes.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.gridContainerFaltes.BorderWidth = 1
        Me.gridContainerFaltes.Dpi = 254.0!
        Me.gridContainerFaltes.Name = "gridContainerFaltes"
        Me.gridContainerFaltes.WinControl = Me.gridFaults
        '
        'gridFaults
        '
        Me.gridFaults.AccessibleDescription = Nothing
        Me.gridFaults.AccessibleName = Nothing
        resources.ApplyResources(Me.gridFaults, "gridFaults")
        Me.gridFaults.BackgroundImage = Nothing
        Me.gridFaults.DataSource = Me.VuFaultRecordBindingSource
        Me.gridFaults.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridFaults.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridFaults.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridFaults.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridFaults.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridFaults.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridFaults.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridFaults.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridFaults.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridFaults.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridFaults.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridFaults.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridFaults.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridFaults.EmbeddedNavigator.ToolTip = resources.GetString("gridFaults.EmbeddedNavigator.ToolTip")
        Me.gridFaults.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridFaults.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridFaults.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridFaults.EmbeddedNavigator.ToolTipTitle")
        Me.gridFaults.Font = Nothing
        Me.gridFaults.MainView = Me.GridView6
        Me.gridFaults.Name = "gridFaults"
        Me.gridFaults.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.gridFaults.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Appearance.Row.Options.UseTextOptions = True
        Me.GridView6.Appearance.Row.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.GridView6.Appearance.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView6.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridView6.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView6.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView6.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView6.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView6.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView6.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView6.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView6.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView6.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView6.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView6.AppearancePrint.OddRow.BackColor = System.Drawing.Color.Snow
        Me.GridView6.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView6.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView6.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView6.AppearancePrint.Row.Options.UseFont = True
        Me.GridView6.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView6.AppearancePrint.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.GridView6, "GridView6")
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTypeDescription1, Me.colBeginTime2, Me.colEndTime2, Me.colDuracionFalta})
        Me.GridView6.GridControl = Me.gridFaults
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView6.OptionsPrint.PrintDetails = True
        Me.GridView6.OptionsPrint.PrintFilterInfo = True
        Me.GridView6.OptionsPrint.UsePrintStyles = True
        Me.GridView6.OptionsView.RowAutoHeight = True
        Me.GridView6.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBeginTime2, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colTypeDescription1
        '
        Me.colTypeDescription1.AppearanceCell.Options.HighPriority = True
        resources.ApplyResources(Me.colTypeDescription1, "colTypeDescription1")
        Me.colTypeDescription1.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.colTypeDescription1.FieldName = "TypeDescription"
        Me.colTypeDescription1.Name = "colTypeDescription1"
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.AccessibleDescription = Nothing
        Me.RepositoryItemMemoEdit3.AccessibleName = Nothing
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        resources.ApplyResources(Me.RepositoryItemMemoEdit3, "RepositoryItemMemoEdit3")
        '
        'colBeginTime2
        '
        Me.colBeginTime2.AppearanceCell.Options.UseTextOptions = True
        Me.colBeginTime2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colBeginTime2.AppearanceHeader.Options.UseTextOptions = True
        Me.colBeginTime2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colBeginTime2, "colBeginTime2")
        Me.colBeginTime2.DisplayFormat.FormatString = "g"
        Me.colBeginTime2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colBeginTime2.FieldName = "BeginTime"
        Me.colBeginTime2.Name = "colBeginTime2"
        Me.colBeginTime2.OptionsColumn.ReadOnly = True
        '
        'colEndTime2
        '
        Me.colEndTime2.AppearanceCell.Options.UseTextOptions = True
        Me.colEndTime2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colEndTime2.AppearanceHeader.Options.UseTextOptions = True
        Me.colEndTime2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colEndTime2, "colEndTime2")
        Me.colEndTime2.DisplayFormat.FormatString = "g"
        Me.colEndTime2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colEndTime2.FieldName = "EndTime"
        Me.colEndTime2.Name = "colEndTime2"
        Me.colEndTime2.OptionsColumn.ReadOnly = True
        '
        'colDuracionFalta
        '
        Me.colDuracionFalta.AppearanceCell.Options.UseTextOptions = True
        Me.colDuracionFalta.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDuracionFalta.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuracionFalta.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colDuracionFalta, "colDuracionFalta")
        Me.colDuracionFalta.FieldName = "colDuracionFalta"
        Me.colDuracionFalta.Name = "colDuracionFalta"
        Me.colDuracionFalta.UnboundType = DevExpress.Data.UnboundColumnType.String
        '
        'gridContainerCardsIW
        '
        resources.ApplyResources(Me.gridContainerCardsIW, "gridContainerCardsIW")
        Me.gridContainerCardsIW.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.gridContainerCardsIW.BorderWidth = 1
        Me.gridContainerCardsIW.Dpi = 254.0!
        Me.gridContainerCardsIW.Name = "gridContainerCardsIW"
        Me.gridContainerCardsIW.WinControl = Me.gridCardsIW
        '
        'gridCardsIW
        '
        Me.gridCardsIW.AccessibleDescription = Nothing
        Me.gridCardsIW.AccessibleName = Nothing
        resources.ApplyResources(Me.gridCardsIW, "gridCardsIW")
        Me.gridCardsIW.BackgroundImage = Nothing
        Me.gridCardsIW.DataSource = Me.CardIwCompleteBindingSource
        Me.gridCardsIW.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridCardsIW.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridCardsIW.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridCardsIW.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridCardsIW.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridCardsIW.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridCardsIW.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridCardsIW.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridCardsIW.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridCardsIW.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridCardsIW.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridCardsIW.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridCardsIW.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridCardsIW.EmbeddedNavigator.ToolTip = resources.GetString("gridCardsIW.EmbeddedNavigator.ToolTip")
        Me.gridCardsIW.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridCardsIW.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridCardsIW.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridCardsIW.EmbeddedNavigator.ToolTipTitle")
        Me.gridCardsIW.Font = Nothing
        Me.gridCardsIW.MainView = Me.GridView7
        Me.gridCardsIW.Name = "gridCardsIW"
        Me.gridCardsIW.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView7.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView7.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView7.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView7.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView7.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView7.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView7.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView7.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView7.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView7.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView7.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView7.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView7.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView7.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView7.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView7.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView7.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView7.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView7.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.AppearancePrint.Row.Options.UseFont = True
        resources.ApplyResources(Me.GridView7, "GridView7")
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFullCardNumber, Me.colHolderCompleteName, Me.colCardSlotNumber1, Me.colCardInsertionTime, Me.colVehicleKmsValueAtInsertion, Me.colCardWithdrawalTime, Me.colVehicleKmsWithdrawal})
        Me.GridView7.GridControl = Me.gridCardsIW
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView7.OptionsPrint.ExpandAllGroups = False
        Me.GridView7.OptionsPrint.PrintDetails = True
        Me.GridView7.OptionsPrint.PrintFilterInfo = True
        Me.GridView7.OptionsPrint.PrintVertLines = False
        Me.GridView7.OptionsPrint.UsePrintStyles = True
        Me.GridView7.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCardInsertionTime, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colFullCardNumber
        '
        resources.ApplyResources(Me.colFullCardNumber, "colFullCardNumber")
        Me.colFullCardNumber.FieldName = "FullCardNumber"
        Me.colFullCardNumber.Name = "colFullCardNumber"
        Me.colFullCardNumber.OptionsColumn.ReadOnly = True
        '
        'colHolderCompleteName
        '
        resources.ApplyResources(Me.colHolderCompleteName, "colHolderCompleteName")
        Me.colHolderCompleteName.FieldName = "HolderCompleteName"
        Me.colHolderCompleteName.Name = "colHolderCompleteName"
        '
        'colCardSlotNumber1
        '
        resources.ApplyResources(Me.colCardSlotNumber1, "colCardSlotNumber1")
        Me.colCardSlotNumber1.FieldName = "CardSlotNumber"
        Me.colCardSlotNumber1.Name = "colCardSlotNumber1"
        Me.colCardSlotNumber1.OptionsColumn.ReadOnly = True
        '
        'colCardInsertionTime
        '
        Me.colCardInsertionTime.AppearanceCell.Options.UseTextOptions = True
        Me.colCardInsertionTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colCardInsertionTime, "colCardInsertionTime")
        Me.colCardInsertionTime.DisplayFormat.FormatString = "g"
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
        Me.colCardWithdrawalTime.AppearanceCell.Options.UseTextOptions = True
        Me.colCardWithdrawalTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colCardWithdrawalTime, "colCardWithdrawalTime")
        Me.colCardWithdrawalTime.DisplayFormat.FormatString = "g"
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
        Me.colVehicleKmsWithdrawal.FieldName = "VehicleKmsWithdrawal"
        Me.colVehicleKmsWithdrawal.Name = "colVehicleKmsWithdrawal"
        Me.colVehicleKmsWithdrawal.OptionsColumn.ReadOnly = True
        '
        'gridContainerPlaces
        '
        resources.ApplyResources(Me.gridContainerPlaces, "gridContainerPlaces")
        Me.gridContainerPlaces.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.gridContainerPlaces.BorderWidth = 1
        Me.gridContainerPlaces.Dpi = 254.0!
        Me.gridContainerPlaces.Name = "gridContainerPlaces"
        Me.gridContainerPlaces.WinControl = Me.gridPlaces
        '
        'gridPlaces
        '
        Me.gridPlaces.AccessibleDescription = Nothing
        Me.gridPlaces.AccessibleName = Nothing
        resources.ApplyResources(Me.gridPlaces, "gridPlaces")
        Me.gridPlaces.BackgroundImage = Nothing
        Me.gridPlaces.DataSource = Me.PlaceCompleteBindingSource
        Me.gridPlaces.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridPlaces.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridPlaces.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridPlaces.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridPlaces.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridPlaces.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridPlaces.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridPlaces.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridPlaces.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridPlaces.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridPlaces.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridPlaces.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridPlaces.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridPlaces.EmbeddedNavigator.ToolTip = resources.GetString("gridPlaces.EmbeddedNavigator.ToolTip")
        Me.gridPlaces.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridPlaces.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridPlaces.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridPlaces.EmbeddedNavigator.ToolTipTitle")
        Me.gridPlaces.Font = Nothing
        Me.gridPlaces.MainView = Me.GridView8
        Me.gridPlaces.Name = "gridPlaces"
        Me.gridPlaces.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView8.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView8.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView8.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView8.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView8.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView8.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView8.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView8.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView8.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView8.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView8.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView8.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView8.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView8.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView8.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView8.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView8.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView8.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView8.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.AppearancePrint.Row.Options.UseFont = True
        resources.ApplyResources(Me.GridView8, "GridView8")
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTime, Me.colCardNumber, Me.colNation, Me.colRegion, Me.colTypeDailyWorkPeriod, Me.colKms})
        Me.GridView8.GridControl = Me.gridPlaces
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView8.OptionsPrint.PrintDetails = True
        Me.GridView8.OptionsPrint.PrintFilterInfo = True
        Me.GridView8.OptionsPrint.UsePrintStyles = True
        Me.GridView8.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTime, DevExpress.Data.ColumnSortOrder.Ascending)})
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
        'colCardNumber
        '
        resources.ApplyResources(Me.colCardNumber, "colCardNumber")
        Me.colCardNumber.FieldName = "CardNumber"
        Me.colCardNumber.Name = "colCardNumber"
        '
        'colNation
        '
        resources.ApplyResources(Me.colNation, "colNation")
        Me.colNation.FieldName = "Nation"
        Me.colNation.Name = "colNation"
        Me.colNation.OptionsColumn.ReadOnly = True
        '
        'colRegion
        '
        resources.ApplyResources(Me.colRegion, "colRegion")
        Me.colRegion.FieldName = "Region"
        Me.colRegion.Name = "colRegion"
        Me.colRegion.OptionsColumn.ReadOnly = True
        '
        'colTypeDailyWorkPeriod
        '
        resources.ApplyResources(Me.colTypeDailyWorkPeriod, "colTypeDailyWorkPeriod")
        Me.colTypeDailyWorkPeriod.FieldName = "TypeDailyWorkPeriod"
        Me.colTypeDailyWorkPeriod.Name = "colTypeDailyWorkPeriod"
        Me.colTypeDailyWorkPeriod.OptionsColumn.ReadOnly = True
        '
        'colKms
        '
        resources.ApplyResources(Me.colKms, "colKms")
        Me.colKms.DisplayFormat.FormatString = "n0"
        Me.colKms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKms.FieldName = "Kms"
        Me.colKms.Name = "colKms"
        Me.colKms.OptionsColumn.ReadOnly = True
        '
        'labCardsIW
        '
        Me.labCardsIW.CanShrink = True
        Me.labCardsIW.Dpi = 254.0!
        resources.ApplyResources(Me.labCardsIW, "labCardsIW")
        Me.labCardsIW.Name = "labCardsIW"
        Me.labCardsIW.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labCardsIW.StylePriority.UseFont = False
        '
        'labPlaces
        '
        Me.labPlaces.CanShrink = True
        Me.labPlaces.Dpi = 254.0!
        resources.ApplyResources(Me.labPlaces, "labPlaces")
        Me.labPlaces.Name = "labPlaces"
        Me.labPlaces.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labPlaces.StylePriority.UseFont = False
        '
        'labActivities
        '
        Me.labActivities.CanShrink = True
        Me.labActivities.Dpi = 254.0!
        resources.ApplyResources(Me.labActivities, "labActivities")
        Me.labActivities.Name = "labActivities"
        Me.labActivities.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labActivities.StylePriority.UseFont = False
        '
        'labOverSpeed
        '
        Me.labOverSpeed.CanShrink = True
        Me.labOverSpeed.Dpi = 254.0!
        resources.ApplyResources(Me.labOverSpeed, "labOverSpeed")
        Me.labOverSpeed.Name = "labOverSpeed"
        Me.labOverSpeed.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labOverSpeed.StylePriority.UseFont = False
        '
        'labEvents
        '
        Me.labEvents.CanShrink = True
        Me.labEvents.Dpi = 254.0!
        resources.ApplyResources(Me.labEvents, "labEvents")
        Me.labEvents.Name = "labEvents"
        Me.labEvents.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labEvents.StylePriority.UseFont = False
        '
        'labFaults
        '
        Me.labFaults.CanShrink = True
        Me.labFaults.Dpi = 254.0!
        resources.ApplyResources(Me.labFaults, "labFaults")
        Me.labFaults.Name = "labFaults"
        Me.labFaults.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labFaults.StylePriority.UseFont = False
        '
        'XrLabel6
        '
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        '
        'XrLabel8
        '
        resources.ApplyResources(Me.XrLabel8, "XrLabel8")
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        '
        'iSignatures
        '
        resources.ApplyResources(Me.iSignatures, "iSignatures")
        Me.iSignatures.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iSignatures.Dpi = 254.0!
        Me.iSignatures.Name = "iSignatures"
        Me.iSignatures.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iSignatures.StylePriority.UseFont = False
        Me.iSignatures.StylePriority.UseTextAlignment = False
        '
        'XrLabel5
        '
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        '
        'XrLabel13
        '
        resources.ApplyResources(Me.XrLabel13, "XrLabel13")
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        '
        'XrLabel14
        '
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        '
        'iBlocks
        '
        resources.ApplyResources(Me.iBlocks, "iBlocks")
        Me.iBlocks.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iBlocks.Dpi = 254.0!
        Me.iBlocks.Name = "iBlocks"
        Me.iBlocks.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iBlocks.StylePriority.UseFont = False
        Me.iBlocks.StylePriority.UseTextAlignment = False
        '
        'iCertificates
        '
        resources.ApplyResources(Me.iCertificates, "iCertificates")
        Me.iCertificates.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.iCertificates.Dpi = 254.0!
        Me.iCertificates.Name = "iCertificates"
        Me.iCertificates.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iCertificates.StylePriority.UseFont = False
        Me.iCertificates.StylePriority.UseTextAlignment = False
        '
        'GridContainerGNSS
        '
        Me.GridContainerGNSS.Dpi = 254.0!
        resources.ApplyResources(Me.GridContainerGNSS, "GridContainerGNSS")
        Me.GridContainerGNSS.Name = "GridContainerGNSS"
        Me.GridContainerGNSS.WinControl = Me.GridGNSS
        '
        'GridGNSS
        '
        Me.GridGNSS.AccessibleDescription = Nothing
        Me.GridGNSS.AccessibleName = Nothing
        resources.ApplyResources(Me.GridGNSS, "GridGNSS")
        Me.GridGNSS.BackgroundImage = Nothing
        Me.GridGNSS.DataSource = Me.vuGNSS
        Me.GridGNSS.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.GridGNSS.EmbeddedNavigator.AccessibleName = Nothing
        Me.GridGNSS.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridGNSS.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridGNSS.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridGNSS.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridGNSS.EmbeddedNavigator.BackgroundImage = Nothing
        Me.GridGNSS.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridGNSS.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridGNSS.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridGNSS.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridGNSS.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridGNSS.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridGNSS.EmbeddedNavigator.ToolTip = resources.GetString("GridGNSS.EmbeddedNavigator.ToolTip")
        Me.GridGNSS.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridGNSS.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridGNSS.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridGNSS.EmbeddedNavigator.ToolTipTitle")
        Me.GridGNSS.Font = Nothing
        Me.GridGNSS.MainView = Me.GridView11
        Me.GridGNSS.Name = "GridGNSS"
        Me.GridGNSS.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView11})
        '
        'GridView11
        '
        Me.GridView11.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView11.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView11.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView11.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView11.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView11.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView11.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView11.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView11.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView11.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView11.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView11.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView11.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView11.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView11.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView11.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView11.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView11.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView11.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView11.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView11.AppearancePrint.Row.Options.UseFont = True
        resources.ApplyResources(Me.GridView11, "GridView11")
        Me.GridView11.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDateHead, Me.colKms1, Me.colAccuracy, Me.colDateGNSS, Me.colLatitude, Me.colLongitude})
        Me.GridView11.GridControl = Me.GridGNSS
        Me.GridView11.Name = "GridView11"
        Me.GridView11.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView11.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView11.OptionsPrint.UsePrintStyles = True
        '
        'colDateHead
        '
        resources.ApplyResources(Me.colDateHead, "colDateHead")
        Me.colDateHead.DisplayFormat.FormatString = "g"
        Me.colDateHead.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDateHead.FieldName = "DateHead"
        Me.colDateHead.Name = "colDateHead"
        Me.colDateHead.OptionsColumn.ReadOnly = True
        '
        'colKms1
        '
        resources.ApplyResources(Me.colKms1, "colKms1")
        Me.colKms1.DisplayFormat.FormatString = "n0"
        Me.colKms1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKms1.FieldName = "Kms"
        Me.colKms1.Name = "colKms1"
        Me.colKms1.OptionsColumn.ReadOnly = True
        '
        'colAccuracy
        '
        resources.ApplyResources(Me.colAccuracy, "colAccuracy")
        Me.colAccuracy.FieldName = "Accuracy"
        Me.colAccuracy.Name = "colAccuracy"
        Me.colAccuracy.OptionsColumn.ReadOnly = True
        '
        'colDateGNSS
        '
        resources.ApplyResources(Me.colDateGNSS, "colDateGNSS")
        Me.colDateGNSS.DisplayFormat.FormatString = "g"
        Me.colDateGNSS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDateGNSS.FieldName = "DateGNSS"
        Me.colDateGNSS.Name = "colDateGNSS"
        Me.colDateGNSS.OptionsColumn.ReadOnly = True
        '
        'colLatitude
        '
        resources.ApplyResources(Me.colLatitude, "colLatitude")
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLatitude.OptionsColumn.ReadOnly = True
        '
        'colLongitude
        '
        resources.ApplyResources(Me.colLongitude, "colLongitude")
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        Me.colLongitude.OptionsColumn.ReadOnly = True
        '
        'GridContainerCompanyLockData
        '
        Me.GridContainerCompanyLockData.Dpi = 254.0!
        resources.ApplyResources(Me.GridContainerCompanyLockData, "GridContainerCompanyLockData")
        Me.GridContainerCompanyLockData.Name = "GridContainerCompanyLockData"
        Me.GridContainerCompanyLockData.WinControl = Me.gridCompanyLockData
        '
        'gridCompanyLockData
        '
        Me.gridCompanyLockData.AccessibleDescription = Nothing
        Me.gridCompanyLockData.AccessibleName = Nothing
        resources.ApplyResources(Me.gridCompanyLockData, "gridCompanyLockData")
        Me.gridCompanyLockData.BackgroundImage = Nothing
        Me.gridCompanyLockData.DataSource = Me.vuCompanyLockData
        Me.gridCompanyLockData.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.gridCompanyLockData.EmbeddedNavigator.AccessibleName = Nothing
        Me.gridCompanyLockData.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gridCompanyLockData.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gridCompanyLockData.EmbeddedNavigator.Anchor = CType(resources.GetObject("gridCompanyLockData.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gridCompanyLockData.EmbeddedNavigator.BackgroundImage = Nothing
        Me.gridCompanyLockData.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gridCompanyLockData.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gridCompanyLockData.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gridCompanyLockData.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gridCompanyLockData.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gridCompanyLockData.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gridCompanyLockData.EmbeddedNavigator.ToolTip = resources.GetString("gridCompanyLockData.EmbeddedNavigator.ToolTip")
        Me.gridCompanyLockData.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gridCompanyLockData.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gridCompanyLockData.EmbeddedNavigator.ToolTipTitle = resources.GetString("gridCompanyLockData.EmbeddedNavigator.ToolTipTitle")
        Me.gridCompanyLockData.Font = Nothing
        Me.gridCompanyLockData.MainView = Me.GridView12
        Me.gridCompanyLockData.Name = "gridCompanyLockData"
        Me.gridCompanyLockData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView12})
        '
        'GridView12
        '
        Me.GridView12.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridView12.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView12.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView12.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView12.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView12.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView12.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView12.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView12.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView12.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView12.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView12.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView12.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView12.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView12.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView12.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView12.AppearancePrint.OddRow.BackColor = System.Drawing.Color.Snow
        Me.GridView12.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.GridView12.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView12.AppearancePrint.OddRow.Options.UseFont = True
        resources.ApplyResources(Me.GridView12, "GridView12")
        Me.GridView12.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNumber14, Me.colCompanyName, Me.colInTime, Me.colOutTime})
        Me.GridView12.GridControl = Me.gridCompanyLockData
        Me.GridView12.Name = "GridView12"
        Me.GridView12.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView12.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView12.OptionsPrint.UsePrintStyles = True
        '
        'colNumber14
        '
        resources.ApplyResources(Me.colNumber14, "colNumber14")
        Me.colNumber14.FieldName = "Number14"
        Me.colNumber14.Name = "colNumber14"
        '
        'colCompanyName
        '
        resources.ApplyResources(Me.colCompanyName, "colCompanyName")
        Me.colCompanyName.FieldName = "CompanyName"
        Me.colCompanyName.Name = "colCompanyName"
        '
        'colInTime
        '
        resources.ApplyResources(Me.colInTime, "colInTime")
        Me.colInTime.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colInTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colInTime.FieldName = "InTime"
        Me.colInTime.Name = "colInTime"
        '
        'colOutTime
        '
        resources.ApplyResources(Me.colOutTime, "colOutTime")
        Me.colOutTime.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colOutTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colOutTime.FieldName = "OutTime"
        Me.colOutTime.Name = "colOutTime"
        '
        'GridContainerBorderCrossings
        '
        Me.GridContainerBorderCrossings.Dpi = 254.0!
        resources.ApplyResources(Me.GridContainerBorderCrossings, "GridContainerBorderCrossings")
        Me.GridContainerBorderCrossings.Name = "GridContainerBorderCrossings"
        Me.GridContainerBorderCrossings.WinControl = Me.GridBorderCrossings
        '
        'GridBorderCrossings
        '
        Me.GridBorderCrossings.AccessibleDescription = Nothing
        Me.GridBorderCrossings.AccessibleName = Nothing
        resources.ApplyResources(Me.GridBorderCrossings, "GridBorderCrossings")
        Me.GridBorderCrossings.BackgroundImage = Nothing
        Me.GridBorderCrossings.DataSource = Me.vuBorderCrossings
        Me.GridBorderCrossings.EmbeddedNavigator.AccessibleDescription = Nothing
        Me.GridBorderCrossings.EmbeddedNavigator.AccessibleName = Nothing
        Me.GridBorderCrossings.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridBorderCrossings.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridBorderCrossings.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridBorderCrossings.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridBorderCrossings.EmbeddedNavigator.BackgroundImage = Nothing
        Me.GridBorderCrossings.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridBorderCrossings.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridBorderCrossings.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridBorderCrossings.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridBorderCrossings.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridBorderCrossings.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridBorderCrossings.EmbeddedNavigator.ToolTip = resources.GetString("GridBorderCrossings.EmbeddedNavigator.ToolTip")
        Me.GridBorderCrossings.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridBorderCrossings.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridBorderCrossings.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridBorderCrossings.EmbeddedNavigator.ToolTipTitle")
        Me.GridBorderCrossings.Font = Nothing
        Me.GridBorderCrossings.MainView = Me.GridView1
        Me.GridBorderCrossings.Name = "GridBorderCrossings"
        Me.GridBorderCrossings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView1.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.Lines.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView1.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.AppearancePrint.OddRow.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.Preview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        resources.ApplyResources(Me.GridView1, "GridView1")
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Data, Me.CardNumberDriver, Me.CardNumberCoDriver, Me.Latitud, Me.Longitud, Me.PaisSortida, Me.PaisEntrada, Me.Kms})
        Me.GridView1.GridControl = Me.GridBorderCrossings
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        '
        'Data
        '
        resources.ApplyResources(Me.Data, "Data")
        Me.Data.DisplayFormat.FormatString = "g"
        Me.Data.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Data.FieldName = "VisualData"
        Me.Data.Name = "Data"
        '
        'CardNumberDriver
        '
        resources.ApplyResources(Me.CardNumberDriver, "CardNumberDriver")
        Me.CardNumberDriver.FieldName = "VisualCardNumberDriver"
        Me.CardNumberDriver.Name = "CardNumberDriver"
        '
        'CardNumberCoDriver
        '
        resources.ApplyResources(Me.CardNumberCoDriver, "CardNumberCoDriver")
        Me.CardNumberCoDriver.FieldName = "VisualCardNumberCoDriver"
        Me.CardNumberCoDriver.Name = "CardNumberCoDriver"
        '
        'Latitud
        '
        resources.ApplyResources(Me.Latitud, "Latitud")
        Me.Latitud.FieldName = "VisualLatitude"
        Me.Latitud.Name = "Latitud"
        '
        'Longitud
        '
        resources.ApplyResources(Me.Longitud, "Longitud")
        Me.Longitud.FieldName = "VisualLongitude"
        Me.Longitud.Name = "Longitud"
        '
        'PaisSortida
        '
        resources.ApplyResources(Me.PaisSortida, "PaisSortida")
        Me.PaisSortida.FieldName = "VisualCountryLeft"
        Me.PaisSortida.Name = "PaisSortida"
        '
        'PaisEntrada
        '
        resources.ApplyResources(Me.PaisEntrada, "PaisEntrada")
        Me.PaisEntrada.FieldName = "VisualCountryEntered"
        Me.PaisEntrada.Name = "PaisEntrada"
        '
        'Kms
        '
        resources.ApplyResources(Me.Kms, "Kms")
        Me.Kms.DisplayFormat.FormatString = "n0"
        Me.Kms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Kms.FieldName = "Kms"
        Me.Kms.Name = "Kms"
        '
        'GridView13
        '
        resources.ApplyResources(Me.GridView13, "GridView13")
        Me.GridView13.Name = "GridView13"
        '
        'PageHeader
        '
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3, Me.XrPanel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 331
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel15, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.lblMatricula, Me.XrLabel12, Me.XrLabel11, Me.lblDataCreacio, Me.lblBastidor, Me.XrLabel10, Me.XrLabel9, Me.lblNomFitxer})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel15
        '
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DownloadActivityFullCardNumber.CardNumber.Number14")})
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel3
        '
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DownloadActivityCompany")})
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblMatricula
        '
        resources.ApplyResources(Me.lblMatricula, "lblMatricula")
        Me.lblMatricula.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "VehicleRegistration")})
        Me.lblMatricula.Dpi = 254.0!
        Me.lblMatricula.Name = "lblMatricula"
        Me.lblMatricula.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel12
        '
        resources.ApplyResources(Me.XrLabel12, "XrLabel12")
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel11
        '
        resources.ApplyResources(Me.XrLabel11, "XrLabel11")
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblDataCreacio
        '
        resources.ApplyResources(Me.lblDataCreacio, "lblDataCreacio")
        Me.lblDataCreacio.Dpi = 254.0!
        Me.lblDataCreacio.Name = "lblDataCreacio"
        Me.lblDataCreacio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDataCreacio.StylePriority.UseTextAlignment = False
        '
        'lblBastidor
        '
        resources.ApplyResources(Me.lblBastidor, "lblBastidor")
        Me.lblBastidor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "VehicleIdentificationNumber")})
        Me.lblBastidor.Dpi = 254.0!
        Me.lblBastidor.Name = "lblBastidor"
        Me.lblBastidor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel10
        '
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel9
        '
        resources.ApplyResources(Me.XrLabel9, "XrLabel9")
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblNomFitxer
        '
        resources.ApplyResources(Me.lblNomFitxer, "lblNomFitxer")
        Me.lblNomFitxer.Dpi = 254.0!
        Me.lblNomFitxer.Name = "lblNomFitxer"
        Me.lblNomFitxer.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrLabel7})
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
        'XrLabel7
        '
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel4})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 61
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.labVersion, Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel4.Dpi = 254.0!
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'labVersion
        '
        Me.labVersion.Dpi = 254.0!
        resources.ApplyResources(Me.labVersion, "labVersion")
        Me.labVersion.Name = "labVersion"
        Me.labVersion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.labVersion.StylePriority.UseFont = False
        Me.labVersion.StylePriority.UseTextAlignment = False
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo2, "XrPageInfo2")
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        '
        'repContenidoFicheroVehiculo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.DataSource = Me.ResumHeaderBindingSource
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repContenidoFicheroVehiculo.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Pdf.DocumentOptions.Application")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Pdf.DocumentOptions.Author")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Pdf.DocumentOptions.Keywords")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Pdf.DocumentOptions.Title")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repContenidoFicheroVehiculo.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repContenidoFicheroVehiculo.ExportOptions.Xlsx.SheetName")
        resources.ApplyResources(Me, "$this")
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 99, 99)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.1"
        CType(Me.labLeyenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInspecciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuControlActivityRecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridCalibracions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vuCalibrationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridErrors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingActivityComplete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridOverSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuOverSpeedingEventRecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridEvents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuEventRecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridFaults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuFaultRecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridCardsIW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardIwCompleteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlaceCompleteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridGNSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vuGNSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridCompanyLockData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vuCompanyLockData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBorderCrossings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vuBorderCrossings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResumHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
