<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repResumenTiempos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repResumenTiempos))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary36 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary34 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary37 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblPaisFiDetail = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPaisIniDetail = New DevExpress.XtraReports.UI.XRLabel
        Me.dIdDisk = New DevExpress.XtraReports.UI.XRLabel
        Me.dIsSimulateKmsEnd = New DevExpress.XtraReports.UI.XRLabel
        Me.dIsSimulateKmsBegin = New DevExpress.XtraReports.UI.XRLabel
        Me.dIsSimulateEndDate = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalAvailable = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel9 = New DevExpress.XtraReports.UI.XRPanel
        Me.dTotalCTDNight = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalAvailableNight = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalDriveNight = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalPauseNight = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalWorkNight = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalWork = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalPause = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalDrive = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalCTD = New DevExpress.XtraReports.UI.XRLabel
        Me.dEndTime = New DevExpress.XtraReports.UI.XRLabel
        Me.dTotalKms = New DevExpress.XtraReports.UI.XRLabel
        Me.dBeginTime = New DevExpress.XtraReports.UI.XRLabel
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPanel10 = New DevExpress.XtraReports.UI.XRPanel
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel11 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.lblConductor = New DevExpress.XtraReports.UI.XRLabel
        Me.panNight = New DevExpress.XtraReports.UI.XRPanel
        Me.TotalCTDNight = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalAvailableNight = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalDriveNight = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalPauseNight = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalWorkNight = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalAvailable = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalWork = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalPause = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalDrive = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMonth = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupConductor = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCardNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCountryXof = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupDay = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.lblPaisFi = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPaisIni = New DevExpress.XtraReports.UI.XRLabel
        Me.TotalCTD = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTotalKms = New DevExpress.XtraReports.UI.XRLabel
        Me.lblEndTime = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBeginTime = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrPanel5 = New DevExpress.XtraReports.UI.XRPanel
        Me.lblWeekKms = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.WeekCTD = New DevExpress.XtraReports.UI.XRLabel
        Me.WeekAvailable = New DevExpress.XtraReports.UI.XRLabel
        Me.WeekWork = New DevExpress.XtraReports.UI.XRLabel
        Me.WeekDrive = New DevExpress.XtraReports.UI.XRLabel
        Me.WeekPause = New DevExpress.XtraReports.UI.XRLabel
        Me.panWeekNightTot = New DevExpress.XtraReports.UI.XRPanel
        Me.WeekCTDNight = New DevExpress.XtraReports.UI.XRLabel
        Me.WeekAvailableNight = New DevExpress.XtraReports.UI.XRLabel
        Me.WeekDriveNight = New DevExpress.XtraReports.UI.XRLabel
        Me.WeekPauseNight = New DevExpress.XtraReports.UI.XRLabel
        Me.WeekWorkNight = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSetmana = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel6 = New DevExpress.XtraReports.UI.XRPanel
        Me.txtSetmana = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.PanNightTit = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel7 = New DevExpress.XtraReports.UI.XRPanel
        Me.XOFKms = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel8 = New DevExpress.XtraReports.UI.XRPanel
        Me.XOFCTD = New DevExpress.XtraReports.UI.XRLabel
        Me.XOFAvailable = New DevExpress.XtraReports.UI.XRLabel
        Me.XOFWork = New DevExpress.XtraReports.UI.XRLabel
        Me.XOFDrive = New DevExpress.XtraReports.UI.XRLabel
        Me.XOFPause = New DevExpress.XtraReports.UI.XRLabel
        Me.panTotNightTot = New DevExpress.XtraReports.UI.XRPanel
        Me.XOFPauseNight = New DevExpress.XtraReports.UI.XRLabel
        Me.XOFCTDNight = New DevExpress.XtraReports.UI.XRLabel
        Me.XOFAvailableNight = New DevExpress.XtraReports.UI.XRLabel
        Me.XOFDriveNight = New DevExpress.XtraReports.UI.XRLabel
        Me.XOFWorkNight = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPaisFiDetail, Me.lblPaisIniDetail, Me.dIdDisk, Me.dIsSimulateKmsEnd, Me.dIsSimulateKmsBegin, Me.dIsSimulateEndDate, Me.dTotalAvailable, Me.XrPanel9, Me.dTotalWork, Me.dTotalPause, Me.dTotalDrive, Me.dTotalCTD, Me.dEndTime, Me.dTotalKms, Me.dBeginTime})
        Me.Detail.Dpi = 254.0!
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Height = 45
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("BeginSeconds", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'lblPaisFiDetail
        '
        Me.lblPaisFiDetail.Dpi = 254.0!
        resources.ApplyResources(Me.lblPaisFiDetail, "lblPaisFiDetail")
        Me.lblPaisFiDetail.Name = "lblPaisFiDetail"
        Me.lblPaisFiDetail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblPaisFiDetail.StylePriority.UseFont = False
        Me.lblPaisFiDetail.StylePriority.UsePadding = False
        Me.lblPaisFiDetail.StylePriority.UseTextAlignment = False
        '
        'lblPaisIniDetail
        '
        Me.lblPaisIniDetail.Dpi = 254.0!
        resources.ApplyResources(Me.lblPaisIniDetail, "lblPaisIniDetail")
        Me.lblPaisIniDetail.Name = "lblPaisIniDetail"
        Me.lblPaisIniDetail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblPaisIniDetail.StylePriority.UseFont = False
        Me.lblPaisIniDetail.StylePriority.UsePadding = False
        Me.lblPaisIniDetail.StylePriority.UseTextAlignment = False
        '
        'dIdDisk
        '
        Me.dIdDisk.Dpi = 254.0!
        resources.ApplyResources(Me.dIdDisk, "dIdDisk")
        Me.dIdDisk.Name = "dIdDisk"
        Me.dIdDisk.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dIsSimulateKmsEnd
        '
        Me.dIsSimulateKmsEnd.Dpi = 254.0!
        resources.ApplyResources(Me.dIsSimulateKmsEnd, "dIsSimulateKmsEnd")
        Me.dIsSimulateKmsEnd.Name = "dIsSimulateKmsEnd"
        Me.dIsSimulateKmsEnd.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dIsSimulateKmsBegin
        '
        Me.dIsSimulateKmsBegin.Dpi = 254.0!
        resources.ApplyResources(Me.dIsSimulateKmsBegin, "dIsSimulateKmsBegin")
        Me.dIsSimulateKmsBegin.Name = "dIsSimulateKmsBegin"
        Me.dIsSimulateKmsBegin.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dIsSimulateEndDate
        '
        Me.dIsSimulateEndDate.Dpi = 254.0!
        resources.ApplyResources(Me.dIsSimulateEndDate, "dIsSimulateEndDate")
        Me.dIsSimulateEndDate.Name = "dIsSimulateEndDate"
        Me.dIsSimulateEndDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalAvailable
        '
        Me.dTotalAvailable.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalAvailable, "dTotalAvailable")
        Me.dTotalAvailable.Name = "dTotalAvailable"
        Me.dTotalAvailable.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPanel9
        '
        Me.XrPanel9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.dTotalCTDNight, Me.dTotalAvailableNight, Me.dTotalDriveNight, Me.dTotalPauseNight, Me.dTotalWorkNight})
        Me.XrPanel9.Dpi = 254.0!
        resources.ApplyResources(Me.XrPanel9, "XrPanel9")
        Me.XrPanel9.Name = "XrPanel9"
        Me.XrPanel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'dTotalCTDNight
        '
        Me.dTotalCTDNight.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalCTDNight, "dTotalCTDNight")
        Me.dTotalCTDNight.Name = "dTotalCTDNight"
        Me.dTotalCTDNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalAvailableNight
        '
        Me.dTotalAvailableNight.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalAvailableNight, "dTotalAvailableNight")
        Me.dTotalAvailableNight.Name = "dTotalAvailableNight"
        Me.dTotalAvailableNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalDriveNight
        '
        Me.dTotalDriveNight.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalDriveNight, "dTotalDriveNight")
        Me.dTotalDriveNight.Name = "dTotalDriveNight"
        Me.dTotalDriveNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalPauseNight
        '
        Me.dTotalPauseNight.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalPauseNight, "dTotalPauseNight")
        Me.dTotalPauseNight.Name = "dTotalPauseNight"
        Me.dTotalPauseNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalWorkNight
        '
        Me.dTotalWorkNight.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalWorkNight, "dTotalWorkNight")
        Me.dTotalWorkNight.Name = "dTotalWorkNight"
        Me.dTotalWorkNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalWork
        '
        Me.dTotalWork.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalWork, "dTotalWork")
        Me.dTotalWork.Name = "dTotalWork"
        Me.dTotalWork.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalPause
        '
        Me.dTotalPause.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalPause, "dTotalPause")
        Me.dTotalPause.Name = "dTotalPause"
        Me.dTotalPause.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalDrive
        '
        Me.dTotalDrive.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalDrive, "dTotalDrive")
        Me.dTotalDrive.Name = "dTotalDrive"
        Me.dTotalDrive.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalCTD
        '
        Me.dTotalCTD.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalCTD, "dTotalCTD")
        Me.dTotalCTD.Name = "dTotalCTD"
        Me.dTotalCTD.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dEndTime
        '
        Me.dEndTime.Dpi = 254.0!
        resources.ApplyResources(Me.dEndTime, "dEndTime")
        Me.dEndTime.Name = "dEndTime"
        Me.dEndTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotalKms
        '
        Me.dTotalKms.Dpi = 254.0!
        resources.ApplyResources(Me.dTotalKms, "dTotalKms")
        Me.dTotalKms.Name = "dTotalKms"
        Me.dTotalKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dBeginTime
        '
        Me.dBeginTime.Dpi = 254.0!
        resources.ApplyResources(Me.dBeginTime, "dBeginTime")
        Me.dBeginTime.Name = "dBeginTime"
        Me.dBeginTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblData
        '
        Me.lblData.Dpi = 254.0!
        resources.ApplyResources(Me.lblData, "lblData")
        Me.lblData.Name = "lblData"
        Me.lblData.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 5, 0, 0, 254.0!)
        Me.lblData.StylePriority.UsePadding = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel10})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 74
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        '
        'XrPanel10
        '
        resources.ApplyResources(Me.XrPanel10, "XrPanel10")
        Me.XrPanel10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo, Me.XrPictureBox1})
        Me.XrPanel10.Dpi = 254.0!
        Me.XrPanel10.Name = "XrPanel10"
        Me.XrPanel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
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
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel11})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 64
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrPanel11
        '
        resources.ApplyResources(Me.XrPanel11, "XrPanel11")
        Me.XrPanel11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel11.Dpi = 254.0!
        Me.XrPanel11.Name = "XrPanel11"
        Me.XrPanel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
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
        'lblConductor
        '
        resources.ApplyResources(Me.lblConductor, "lblConductor")
        Me.lblConductor.Dpi = 254.0!
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'panNight
        '
        Me.panNight.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TotalCTDNight, Me.TotalAvailableNight, Me.TotalDriveNight, Me.TotalPauseNight, Me.TotalWorkNight})
        Me.panNight.Dpi = 254.0!
        resources.ApplyResources(Me.panNight, "panNight")
        Me.panNight.Name = "panNight"
        Me.panNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'TotalCTDNight
        '
        Me.TotalCTDNight.Dpi = 254.0!
        resources.ApplyResources(Me.TotalCTDNight, "TotalCTDNight")
        Me.TotalCTDNight.Name = "TotalCTDNight"
        Me.TotalCTDNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalCTDNight.Summary = XrSummary1
        '
        'TotalAvailableNight
        '
        Me.TotalAvailableNight.Dpi = 254.0!
        resources.ApplyResources(Me.TotalAvailableNight, "TotalAvailableNight")
        Me.TotalAvailableNight.Name = "TotalAvailableNight"
        Me.TotalAvailableNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalAvailableNight.Summary = XrSummary2
        '
        'TotalDriveNight
        '
        Me.TotalDriveNight.Dpi = 254.0!
        resources.ApplyResources(Me.TotalDriveNight, "TotalDriveNight")
        Me.TotalDriveNight.Name = "TotalDriveNight"
        Me.TotalDriveNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalDriveNight.Summary = XrSummary3
        '
        'TotalPauseNight
        '
        Me.TotalPauseNight.Dpi = 254.0!
        resources.ApplyResources(Me.TotalPauseNight, "TotalPauseNight")
        Me.TotalPauseNight.Name = "TotalPauseNight"
        Me.TotalPauseNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalPauseNight.Summary = XrSummary4
        '
        'TotalWorkNight
        '
        Me.TotalWorkNight.Dpi = 254.0!
        resources.ApplyResources(Me.TotalWorkNight, "TotalWorkNight")
        Me.TotalWorkNight.Name = "TotalWorkNight"
        Me.TotalWorkNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalWorkNight.Summary = XrSummary5
        '
        'TotalAvailable
        '
        Me.TotalAvailable.Dpi = 254.0!
        resources.ApplyResources(Me.TotalAvailable, "TotalAvailable")
        Me.TotalAvailable.Name = "TotalAvailable"
        Me.TotalAvailable.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalAvailable.Summary = XrSummary6
        '
        'TotalWork
        '
        Me.TotalWork.Dpi = 254.0!
        resources.ApplyResources(Me.TotalWork, "TotalWork")
        Me.TotalWork.Name = "TotalWork"
        Me.TotalWork.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalWork.Summary = XrSummary7
        '
        'TotalPause
        '
        Me.TotalPause.Dpi = 254.0!
        resources.ApplyResources(Me.TotalPause, "TotalPause")
        Me.TotalPause.Name = "TotalPause"
        Me.TotalPause.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalPause.Summary = XrSummary8
        '
        'TotalDrive
        '
        Me.TotalDrive.Dpi = 254.0!
        resources.ApplyResources(Me.TotalDrive, "TotalDrive")
        Me.TotalDrive.Name = "TotalDrive"
        Me.TotalDrive.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalDrive.Summary = XrSummary9
        '
        'lblMonth
        '
        Me.lblMonth.Dpi = 254.0!
        resources.ApplyResources(Me.lblMonth, "lblMonth")
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'GroupConductor
        '
        Me.GroupConductor.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.GroupConductor.Dpi = 254.0!
        Me.GroupConductor.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("VisualNameXOF", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupConductor.Level = 2
        Me.GroupConductor.Name = "GroupConductor"
        Me.GroupConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupConductor.RepeatEveryPage = True
        resources.ApplyResources(Me.GroupConductor, "GroupConductor")
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel25, Me.XrLabel24, Me.lblCardNumber, Me.lblCountryXof, Me.XrLabel23, Me.lblConductor})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel25
        '
        Me.XrLabel25.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel25, "XrLabel25")
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblCardNumber
        '
        resources.ApplyResources(Me.lblCardNumber, "lblCardNumber")
        Me.lblCardNumber.Dpi = 254.0!
        Me.lblCardNumber.Name = "lblCardNumber"
        Me.lblCardNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblCountryXof
        '
        resources.ApplyResources(Me.lblCountryXof, "lblCountryXof")
        Me.lblCountryXof.Dpi = 254.0!
        Me.lblCountryXof.Name = "lblCountryXof"
        Me.lblCountryXof.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel23, "XrLabel23")
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'GroupDay
        '
        Me.GroupDay.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPaisFi, Me.lblPaisIni, Me.TotalCTD, Me.lblTotalKms, Me.lblEndTime, Me.lblBeginTime, Me.lblData, Me.TotalDrive, Me.TotalPause, Me.TotalWork, Me.panNight, Me.TotalAvailable})
        Me.GroupDay.Dpi = 254.0!
        Me.GroupDay.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("DateDisk", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupDay.Height = 45
        Me.GroupDay.Name = "GroupDay"
        Me.GroupDay.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.GroupDay, "GroupDay")
        '
        'lblPaisFi
        '
        Me.lblPaisFi.Dpi = 254.0!
        resources.ApplyResources(Me.lblPaisFi, "lblPaisFi")
        Me.lblPaisFi.Name = "lblPaisFi"
        Me.lblPaisFi.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblPaisFi.StylePriority.UseFont = False
        Me.lblPaisFi.StylePriority.UsePadding = False
        Me.lblPaisFi.StylePriority.UseTextAlignment = False
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        Me.lblPaisFi.Summary = XrSummary10
        '
        'lblPaisIni
        '
        Me.lblPaisIni.Dpi = 254.0!
        resources.ApplyResources(Me.lblPaisIni, "lblPaisIni")
        Me.lblPaisIni.Name = "lblPaisIni"
        Me.lblPaisIni.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblPaisIni.StylePriority.UseFont = False
        Me.lblPaisIni.StylePriority.UsePadding = False
        Me.lblPaisIni.StylePriority.UseTextAlignment = False
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.lblPaisIni.Summary = XrSummary11
        '
        'TotalCTD
        '
        Me.TotalCTD.Dpi = 254.0!
        resources.ApplyResources(Me.TotalCTD, "TotalCTD")
        Me.TotalCTD.Name = "TotalCTD"
        Me.TotalCTD.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.TotalCTD.Summary = XrSummary12
        '
        'lblTotalKms
        '
        Me.lblTotalKms.Dpi = 254.0!
        resources.ApplyResources(Me.lblTotalKms, "lblTotalKms")
        Me.lblTotalKms.Name = "lblTotalKms"
        Me.lblTotalKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTotalKms.Summary = XrSummary13
        '
        'lblEndTime
        '
        Me.lblEndTime.Dpi = 254.0!
        resources.ApplyResources(Me.lblEndTime, "lblEndTime")
        Me.lblEndTime.Name = "lblEndTime"
        Me.lblEndTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblEndTime.Summary = XrSummary14
        '
        'lblBeginTime
        '
        Me.lblBeginTime.Dpi = 254.0!
        resources.ApplyResources(Me.lblBeginTime, "lblBeginTime")
        Me.lblBeginTime.Name = "lblBeginTime"
        Me.lblBeginTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary37.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblBeginTime.Summary = XrSummary37
        '
        'GroupFooter
        '
        Me.GroupFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel5, Me.XrPanel3, Me.panWeekNightTot})
        Me.GroupFooter.Dpi = 254.0!
        Me.GroupFooter.Height = 66
        Me.GroupFooter.Level = 1
        Me.GroupFooter.Name = "GroupFooter"
        Me.GroupFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.GroupFooter, "GroupFooter")
        '
        'XrPanel5
        '
        resources.ApplyResources(Me.XrPanel5, "XrPanel5")
        Me.XrPanel5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblWeekKms})
        Me.XrPanel5.Dpi = 254.0!
        Me.XrPanel5.Name = "XrPanel5"
        Me.XrPanel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'lblWeekKms
        '
        Me.lblWeekKms.Dpi = 254.0!
        resources.ApplyResources(Me.lblWeekKms, "lblWeekKms")
        Me.lblWeekKms.Name = "lblWeekKms"
        Me.lblWeekKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblWeekKms.Summary = XrSummary15
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.WeekCTD, Me.WeekAvailable, Me.WeekWork, Me.WeekDrive, Me.WeekPause})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'WeekCTD
        '
        Me.WeekCTD.Dpi = 254.0!
        resources.ApplyResources(Me.WeekCTD, "WeekCTD")
        Me.WeekCTD.Name = "WeekCTD"
        Me.WeekCTD.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekCTD.Summary = XrSummary16
        '
        'WeekAvailable
        '
        Me.WeekAvailable.Dpi = 254.0!
        resources.ApplyResources(Me.WeekAvailable, "WeekAvailable")
        Me.WeekAvailable.Name = "WeekAvailable"
        Me.WeekAvailable.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekAvailable.Summary = XrSummary17
        '
        'WeekWork
        '
        Me.WeekWork.Dpi = 254.0!
        resources.ApplyResources(Me.WeekWork, "WeekWork")
        Me.WeekWork.Name = "WeekWork"
        Me.WeekWork.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekWork.Summary = XrSummary18
        '
        'WeekDrive
        '
        Me.WeekDrive.Dpi = 254.0!
        resources.ApplyResources(Me.WeekDrive, "WeekDrive")
        Me.WeekDrive.Name = "WeekDrive"
        Me.WeekDrive.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekDrive.Summary = XrSummary19
        '
        'WeekPause
        '
        Me.WeekPause.Dpi = 254.0!
        resources.ApplyResources(Me.WeekPause, "WeekPause")
        Me.WeekPause.Name = "WeekPause"
        Me.WeekPause.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekPause.Summary = XrSummary20
        '
        'panWeekNightTot
        '
        resources.ApplyResources(Me.panWeekNightTot, "panWeekNightTot")
        Me.panWeekNightTot.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.WeekCTDNight, Me.WeekAvailableNight, Me.WeekDriveNight, Me.WeekPauseNight, Me.WeekWorkNight})
        Me.panWeekNightTot.Dpi = 254.0!
        Me.panWeekNightTot.Name = "panWeekNightTot"
        Me.panWeekNightTot.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'WeekCTDNight
        '
        Me.WeekCTDNight.Dpi = 254.0!
        resources.ApplyResources(Me.WeekCTDNight, "WeekCTDNight")
        Me.WeekCTDNight.Name = "WeekCTDNight"
        Me.WeekCTDNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekCTDNight.Summary = XrSummary21
        '
        'WeekAvailableNight
        '
        Me.WeekAvailableNight.Dpi = 254.0!
        resources.ApplyResources(Me.WeekAvailableNight, "WeekAvailableNight")
        Me.WeekAvailableNight.Name = "WeekAvailableNight"
        Me.WeekAvailableNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekAvailableNight.Summary = XrSummary22
        '
        'WeekDriveNight
        '
        Me.WeekDriveNight.Dpi = 254.0!
        resources.ApplyResources(Me.WeekDriveNight, "WeekDriveNight")
        Me.WeekDriveNight.Name = "WeekDriveNight"
        Me.WeekDriveNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekDriveNight.Summary = XrSummary23
        '
        'WeekPauseNight
        '
        Me.WeekPauseNight.Dpi = 254.0!
        resources.ApplyResources(Me.WeekPauseNight, "WeekPauseNight")
        Me.WeekPauseNight.Name = "WeekPauseNight"
        Me.WeekPauseNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekPauseNight.Summary = XrSummary24
        '
        'WeekWorkNight
        '
        Me.WeekWorkNight.Dpi = 254.0!
        resources.ApplyResources(Me.WeekWorkNight, "WeekWorkNight")
        Me.WeekWorkNight.Name = "WeekWorkNight"
        Me.WeekWorkNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.WeekWorkNight.Summary = XrSummary25
        '
        'lblSetmana
        '
        Me.lblSetmana.Dpi = 254.0!
        resources.ApplyResources(Me.lblSetmana, "lblSetmana")
        Me.lblSetmana.Name = "lblSetmana"
        Me.lblSetmana.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel6, Me.XrPanel4, Me.XrPanel2, Me.PanNightTit})
        Me.GroupHeader.Dpi = 254.0!
        Me.GroupHeader.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Week", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader.Height = 90
        Me.GroupHeader.Level = 1
        Me.GroupHeader.Name = "GroupHeader"
        Me.GroupHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.GroupHeader, "GroupHeader")
        '
        'XrPanel6
        '
        resources.ApplyResources(Me.XrPanel6, "XrPanel6")
        Me.XrPanel6.CanGrow = False
        Me.XrPanel6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtSetmana, Me.lblSetmana, Me.lblMonth})
        Me.XrPanel6.Dpi = 254.0!
        Me.XrPanel6.Name = "XrPanel6"
        Me.XrPanel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'txtSetmana
        '
        Me.txtSetmana.CanGrow = False
        Me.txtSetmana.Dpi = 254.0!
        resources.ApplyResources(Me.txtSetmana, "txtSetmana")
        Me.txtSetmana.Name = "txtSetmana"
        Me.txtSetmana.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.CanGrow = False
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel22, Me.XrLabel21, Me.XrLabel1})
        Me.XrPanel4.Dpi = 254.0!
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel22, "XrLabel22")
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel21, "XrLabel21")
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.CanGrow = False
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel15, Me.XrLabel16, Me.XrLabel17, Me.XrLabel18, Me.XrLabel19, Me.XrLabel20})
        Me.XrPanel2.Dpi = 254.0!
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel17
        '
        Me.XrLabel17.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel17, "XrLabel17")
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel18, "XrLabel18")
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel19
        '
        Me.XrLabel19.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel19, "XrLabel19")
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel20
        '
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel20, "XrLabel20")
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'PanNightTit
        '
        resources.ApplyResources(Me.PanNightTit, "PanNightTit")
        Me.PanNightTit.CanGrow = False
        Me.PanNightTit.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel10})
        Me.PanNightTit.Dpi = 254.0!
        Me.PanNightTit.Name = "PanNightTit"
        Me.PanNightTit.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel14
        '
        Me.XrLabel14.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPanel7
        '
        resources.ApplyResources(Me.XrPanel7, "XrPanel7")
        Me.XrPanel7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XOFKms})
        Me.XrPanel7.Dpi = 254.0!
        Me.XrPanel7.Name = "XrPanel7"
        Me.XrPanel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XOFKms
        '
        Me.XOFKms.Dpi = 254.0!
        resources.ApplyResources(Me.XOFKms, "XOFKms")
        Me.XOFKms.Name = "XOFKms"
        Me.XOFKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFKms.Summary = XrSummary26
        '
        'XrPanel8
        '
        resources.ApplyResources(Me.XrPanel8, "XrPanel8")
        Me.XrPanel8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XOFCTD, Me.XOFAvailable, Me.XOFWork, Me.XOFDrive, Me.XOFPause})
        Me.XrPanel8.Dpi = 254.0!
        Me.XrPanel8.Name = "XrPanel8"
        Me.XrPanel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XOFCTD
        '
        Me.XOFCTD.Dpi = 254.0!
        resources.ApplyResources(Me.XOFCTD, "XOFCTD")
        Me.XOFCTD.Name = "XOFCTD"
        Me.XOFCTD.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFCTD.Summary = XrSummary27
        '
        'XOFAvailable
        '
        Me.XOFAvailable.Dpi = 254.0!
        resources.ApplyResources(Me.XOFAvailable, "XOFAvailable")
        Me.XOFAvailable.Name = "XOFAvailable"
        Me.XOFAvailable.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XOFAvailable.StylePriority.UsePadding = False
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFAvailable.Summary = XrSummary28
        '
        'XOFWork
        '
        Me.XOFWork.Dpi = 254.0!
        resources.ApplyResources(Me.XOFWork, "XOFWork")
        Me.XOFWork.Name = "XOFWork"
        Me.XOFWork.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XOFWork.StylePriority.UsePadding = False
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFWork.Summary = XrSummary29
        '
        'XOFDrive
        '
        Me.XOFDrive.Dpi = 254.0!
        resources.ApplyResources(Me.XOFDrive, "XOFDrive")
        Me.XOFDrive.Name = "XOFDrive"
        Me.XOFDrive.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XOFDrive.StylePriority.UsePadding = False
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFDrive.Summary = XrSummary30
        '
        'XOFPause
        '
        Me.XOFPause.Dpi = 254.0!
        resources.ApplyResources(Me.XOFPause, "XOFPause")
        Me.XOFPause.Name = "XOFPause"
        Me.XOFPause.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XOFPause.StylePriority.UsePadding = False
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFPause.Summary = XrSummary31
        '
        'panTotNightTot
        '
        resources.ApplyResources(Me.panTotNightTot, "panTotNightTot")
        Me.panTotNightTot.BookmarkParent = Me.dBeginTime
        Me.panTotNightTot.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XOFPauseNight, Me.XOFCTDNight, Me.XOFAvailableNight, Me.XOFDriveNight, Me.XOFWorkNight})
        Me.panTotNightTot.Dpi = 254.0!
        Me.panTotNightTot.Name = "panTotNightTot"
        Me.panTotNightTot.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.panTotNightTot.StylePriority.UseBackColor = False
        '
        'XOFPauseNight
        '
        resources.ApplyResources(Me.XOFPauseNight, "XOFPauseNight")
        Me.XOFPauseNight.Dpi = 254.0!
        Me.XOFPauseNight.Name = "XOFPauseNight"
        Me.XOFPauseNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XOFPauseNight.StylePriority.UsePadding = False
        XrSummary32.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFPauseNight.Summary = XrSummary32
        '
        'XOFCTDNight
        '
        Me.XOFCTDNight.Dpi = 254.0!
        resources.ApplyResources(Me.XOFCTDNight, "XOFCTDNight")
        Me.XOFCTDNight.Name = "XOFCTDNight"
        Me.XOFCTDNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFCTDNight.Summary = XrSummary33
        '
        'XOFAvailableNight
        '
        Me.XOFAvailableNight.Dpi = 254.0!
        resources.ApplyResources(Me.XOFAvailableNight, "XOFAvailableNight")
        Me.XOFAvailableNight.Name = "XOFAvailableNight"
        Me.XOFAvailableNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XOFAvailableNight.StylePriority.UsePadding = False
        XrSummary34.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFAvailableNight.Summary = XrSummary34
        '
        'XOFDriveNight
        '
        Me.XOFDriveNight.Dpi = 254.0!
        resources.ApplyResources(Me.XOFDriveNight, "XOFDriveNight")
        Me.XOFDriveNight.Name = "XOFDriveNight"
        Me.XOFDriveNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XOFDriveNight.StylePriority.UsePadding = False
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFDriveNight.Summary = XrSummary35
        '
        'XOFWorkNight
        '
        Me.XOFWorkNight.Dpi = 254.0!
        resources.ApplyResources(Me.XOFWorkNight, "XOFWorkNight")
        Me.XOFWorkNight.Name = "XOFWorkNight"
        Me.XOFWorkNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XOFWorkNight.StylePriority.UsePadding = False
        XrSummary36.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XOFWorkNight.Summary = XrSummary36
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel8, Me.panTotNightTot, Me.XrPanel7})
        Me.GroupFooter2.Dpi = 254.0!
        Me.GroupFooter2.Height = 61
        Me.GroupFooter2.Level = 2
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.GroupFooter2, "GroupFooter2")
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel26})
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.Height = 61
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.ReportFooter, "ReportFooter")
        '
        'XrLabel26
        '
        resources.ApplyResources(Me.XrLabel26, "XrLabel26")
        Me.XrLabel26.Dpi = 254.0!
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'repResumenTiempos
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupConductor, Me.GroupDay, Me.GroupFooter, Me.GroupHeader, Me.GroupFooter2, Me.ReportFooter})
        Me.Dpi = 254.0!
        resources.ApplyResources(Me, "$this")
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 99, 99)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "9.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Public WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Public WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Public WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents lblConductor As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalDrive As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupConductor As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents lblMonth As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupDay As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents lblCountryXof As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalPause As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalAvailable As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalWork As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents panNight As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents TotalDriveNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalPauseNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalWorkNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupFooter As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents WeekDrive As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekWork As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekPause As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekAvailable As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents panWeekNightTot As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents WeekDriveNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekPauseNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekWorkNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekAvailableNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblBeginTime As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblEndTime As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblSetmana As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupHeader As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents txtSetmana As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalAvailableNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblTotalKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblWeekKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents PanNightTit As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalCTDNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents WeekCTDNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents TotalCTD As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents WeekCTD As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel5 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrPanel6 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblCardNumber As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents panTotNightTot As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XOFCTDNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFAvailableNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFDriveNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFPauseNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFWorkNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel8 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XOFCTD As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFAvailable As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFWork As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFDrive As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XOFPause As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel7 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XOFKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents dTotalAvailable As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel9 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents dTotalCTDNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalAvailableNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalDriveNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalPauseNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalWorkNight As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalWork As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalPause As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalDrive As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalCTD As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dEndTime As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotalKms As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dBeginTime As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dIsSimulateKmsEnd As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dIsSimulateKmsBegin As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dIsSimulateEndDate As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Public WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dIdDisk As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel10 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel11 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents lblPaisIni As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblPaisFi As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblPaisFiDetail As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblPaisIniDetail As DevExpress.XtraReports.UI.XRLabel
End Class
