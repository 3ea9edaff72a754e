<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repAnalisisFicheroConductorDetalleDiario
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
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repAnalisisFicheroConductorDetalleDiario))
        Dim ShapeRectangle1 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle
        Dim ShapeRectangle2 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle
        Dim ShapeRectangle3 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle
        Dim ShapeRectangle4 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle
        Dim ShapeRectangle5 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle
        Dim ShapeRectangle6 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.legendUnknown = New DevExpress.XtraReports.UI.XRShape
        Me.XrShape1 = New DevExpress.XtraReports.UI.XRShape
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.legendDrive = New DevExpress.XtraReports.UI.XRShape
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.legendPause = New DevExpress.XtraReports.UI.XRShape
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.legendWork = New DevExpress.XtraReports.UI.XRShape
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.legendAvailable = New DevExpress.XtraReports.UI.XRShape
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblEventos = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel
        Me.iKmsConducidos = New DevExpress.XtraReports.UI.XRLabel
        Me.iCDT = New DevExpress.XtraReports.UI.XRLabel
        Me.iKms = New DevExpress.XtraReports.UI.XRLabel
        Me.iPause = New DevExpress.XtraReports.UI.XRLabel
        Me.iAvailable = New DevExpress.XtraReports.UI.XRLabel
        Me.iWork = New DevExpress.XtraReports.UI.XRLabel
        Me.iDrive = New DevExpress.XtraReports.UI.XRLabel
        Me.iDateDisk = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.WinControlContainer2 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridActividades = New DevExpress.XtraGrid.GridControl
        Me.gridViewActividades = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.iHora = New DevExpress.XtraGrid.Columns.GridColumn
        Me.iDuracion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.iActividad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.iRanura = New DevExpress.XtraGrid.Columns.GridColumn
        Me.iConduccion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.WinControlContainer3 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridEventos = New DevExpress.XtraGrid.GridControl
        Me.gridViewEventos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.BeginTime = New DevExpress.XtraGrid.Columns.GridColumn
        Me.EndTime = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Vehicle = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TypeEvent = New DevExpress.XtraGrid.Columns.GridColumn
        Me.imgDisc = New DevExpress.XtraReports.UI.XRPictureBox
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridSesionesConduccion = New DevExpress.XtraGrid.GridControl
        Me.gridViewSesionesConduccion = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colVehicle = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBeginTime = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEndTime = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMinutesDriveHHmm = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMinutesWorkHHmm = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMinutesAvailableHHmm = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMinutesPauseHHmm = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMinutesCDTHHmm = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBeginKms = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEndKms = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKms = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInfManual = New DevExpress.XtraReports.UI.XRLabel
        Me.DrivingSessionCompletBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle
        CType(Me.gridActividades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridViewActividades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridViewEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridSesionesConduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridViewSesionesConduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrivingSessionCompletBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3, Me.XrLabel12, Me.lblEventos, Me.XrLabel2, Me.XrPanel2, Me.XrLabel13, Me.WinControlContainer2, Me.WinControlContainer3, Me.imgDisc, Me.WinControlContainer1, Me.XrPanel1, Me.lblInfManual})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 1443
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        Me.Detail.PrintOnEmptyDataSource = False
        Me.Detail.StylePriority.UseBackColor = False
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.legendUnknown, Me.XrShape1, Me.XrLabel19, Me.legendDrive, Me.XrLabel3, Me.legendPause, Me.XrLabel4, Me.legendWork, Me.XrLabel14, Me.legendAvailable, Me.XrLabel15})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrPanel3.StylePriority.UseBorderColor = False
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel20, "XrLabel20")
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        '
        'legendUnknown
        '
        resources.ApplyResources(Me.legendUnknown, "legendUnknown")
        Me.legendUnknown.BorderWidth = 0
        Me.legendUnknown.Dpi = 254.0!
        Me.legendUnknown.FillColor = System.Drawing.Color.Black
        Me.legendUnknown.Name = "legendUnknown"
        Me.legendUnknown.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.legendUnknown.Shape = ShapeRectangle1
        '
        'XrShape1
        '
        Me.XrShape1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrShape1.BorderWidth = 0
        Me.XrShape1.Dpi = 254.0!
        Me.XrShape1.FillColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.XrShape1, "XrShape1")
        Me.XrShape1.Name = "XrShape1"
        Me.XrShape1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrShape1.Shape = ShapeRectangle2
        Me.XrShape1.StylePriority.UseBorders = False
        Me.XrShape1.StylePriority.UseForeColor = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel19, "XrLabel19")
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        '
        'legendDrive
        '
        resources.ApplyResources(Me.legendDrive, "legendDrive")
        Me.legendDrive.BorderWidth = 0
        Me.legendDrive.Dpi = 254.0!
        Me.legendDrive.FillColor = System.Drawing.Color.Firebrick
        Me.legendDrive.Name = "legendDrive"
        Me.legendDrive.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.legendDrive.Shape = ShapeRectangle3
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        '
        'legendPause
        '
        resources.ApplyResources(Me.legendPause, "legendPause")
        Me.legendPause.BorderWidth = 0
        Me.legendPause.Dpi = 254.0!
        Me.legendPause.FillColor = System.Drawing.Color.YellowGreen
        Me.legendPause.Name = "legendPause"
        Me.legendPause.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.legendPause.Shape = ShapeRectangle4
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        '
        'legendWork
        '
        resources.ApplyResources(Me.legendWork, "legendWork")
        Me.legendWork.BorderWidth = 0
        Me.legendWork.Dpi = 254.0!
        Me.legendWork.FillColor = System.Drawing.Color.Gold
        Me.legendWork.Name = "legendWork"
        Me.legendWork.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.legendWork.Shape = ShapeRectangle5
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        '
        'legendAvailable
        '
        resources.ApplyResources(Me.legendAvailable, "legendAvailable")
        Me.legendAvailable.BorderWidth = 0
        Me.legendAvailable.Dpi = 254.0!
        Me.legendAvailable.FillColor = System.Drawing.Color.SteelBlue
        Me.legendAvailable.Name = "legendAvailable"
        Me.legendAvailable.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.legendAvailable.Shape = ShapeRectangle6
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        '
        'XrLabel12
        '
        resources.ApplyResources(Me.XrLabel12, "XrLabel12")
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        '
        'lblEventos
        '
        resources.ApplyResources(Me.lblEventos, "lblEventos")
        Me.lblEventos.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblEventos.Dpi = 254.0!
        Me.lblEventos.Name = "lblEventos"
        Me.lblEventos.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblEventos.StylePriority.UseFont = False
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.iKmsConducidos, Me.iCDT, Me.iKms, Me.iPause, Me.iAvailable, Me.iWork, Me.iDrive, Me.iDateDisk})
        Me.XrPanel2.Dpi = 254.0!
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'iKmsConducidos
        '
        Me.iKmsConducidos.Dpi = 254.0!
        resources.ApplyResources(Me.iKmsConducidos, "iKmsConducidos")
        Me.iKmsConducidos.Name = "iKmsConducidos"
        Me.iKmsConducidos.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iKmsConducidos.StylePriority.UseFont = False
        '
        'iCDT
        '
        Me.iCDT.Dpi = 254.0!
        resources.ApplyResources(Me.iCDT, "iCDT")
        Me.iCDT.Name = "iCDT"
        Me.iCDT.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iCDT.StylePriority.UseFont = False
        '
        'iKms
        '
        Me.iKms.Dpi = 254.0!
        resources.ApplyResources(Me.iKms, "iKms")
        Me.iKms.Name = "iKms"
        Me.iKms.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iKms.StylePriority.UseFont = False
        '
        'iPause
        '
        Me.iPause.Dpi = 254.0!
        resources.ApplyResources(Me.iPause, "iPause")
        Me.iPause.Name = "iPause"
        Me.iPause.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iPause.StylePriority.UseFont = False
        '
        'iAvailable
        '
        Me.iAvailable.Dpi = 254.0!
        resources.ApplyResources(Me.iAvailable, "iAvailable")
        Me.iAvailable.Name = "iAvailable"
        Me.iAvailable.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iAvailable.StylePriority.UseFont = False
        '
        'iWork
        '
        Me.iWork.Dpi = 254.0!
        resources.ApplyResources(Me.iWork, "iWork")
        Me.iWork.Name = "iWork"
        Me.iWork.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iWork.StylePriority.UseFont = False
        '
        'iDrive
        '
        Me.iDrive.Dpi = 254.0!
        resources.ApplyResources(Me.iDrive, "iDrive")
        Me.iDrive.Name = "iDrive"
        Me.iDrive.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iDrive.StylePriority.UseFont = False
        '
        'iDateDisk
        '
        Me.iDateDisk.Dpi = 254.0!
        resources.ApplyResources(Me.iDateDisk, "iDateDisk")
        Me.iDateDisk.Name = "iDateDisk"
        Me.iDateDisk.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.iDateDisk.StylePriority.UseFont = False
        '
        'XrLabel13
        '
        resources.ApplyResources(Me.XrLabel13, "XrLabel13")
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        '
        'WinControlContainer2
        '
        resources.ApplyResources(Me.WinControlContainer2, "WinControlContainer2")
        Me.WinControlContainer2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer2.BorderWidth = 1
        Me.WinControlContainer2.Dpi = 254.0!
        Me.WinControlContainer2.Name = "WinControlContainer2"
        Me.WinControlContainer2.WinControl = Me.gridActividades
        '
        'gridActividades
        '
        resources.ApplyResources(Me.gridActividades, "gridActividades")
        Me.gridActividades.MainView = Me.gridViewActividades
        Me.gridActividades.Name = "gridActividades"
        Me.gridActividades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridViewActividades})
        '
        'gridViewActividades
        '
        Me.gridViewActividades.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gridViewActividades.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewActividades.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewActividades.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gridViewActividades.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gridViewActividades.Appearance.Empty.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.gridViewActividades.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gridViewActividades.Appearance.EvenRow.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.EvenRow.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gridViewActividades.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gridViewActividades.Appearance.FilterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gridViewActividades.Appearance.FixedLine.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.gridViewActividades.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gridViewActividades.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.gridViewActividades.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.FooterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gridViewActividades.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupButton.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gridViewActividades.Appearance.GroupButton.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupFooter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gridViewActividades.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gridViewActividades.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gridViewActividades.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.GroupRow.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gridViewActividades.Appearance.GroupRow.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewActividades.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewActividades.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gridViewActividades.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.gridViewActividades.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gridViewActividades.Appearance.HorzLine.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gridViewActividades.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gridViewActividades.Appearance.OddRow.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.OddRow.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.gridViewActividades.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.gridViewActividades.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewActividades.Appearance.Preview.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.Preview.Options.UseFont = True
        Me.gridViewActividades.Appearance.Preview.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gridViewActividades.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gridViewActividades.Appearance.Row.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.Row.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.gridViewActividades.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.gridViewActividades.Appearance.SelectedRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewActividades.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gridViewActividades.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gridViewActividades.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gridViewActividades.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gridViewActividades.Appearance.VertLine.Options.UseBackColor = True
        Me.gridViewActividades.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.gridViewActividades.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewActividades.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.gridViewActividades.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.EvenRow.Options.UseFont = True
        Me.gridViewActividades.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewActividades.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.gridViewActividades.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.Lavender
        Me.gridViewActividades.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewActividades.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.gridViewActividades.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.gridViewActividades.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gridViewActividades.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.gridViewActividades.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Red
        Me.gridViewActividades.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.gridViewActividades.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.gridViewActividades.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.gridViewActividades.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.gridViewActividades.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gridViewActividades.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.gridViewActividades.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gridViewActividades.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.gridViewActividades.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewActividades.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.gridViewActividades.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.GroupRow.Options.UseFont = True
        Me.gridViewActividades.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gridViewActividades.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewActividades.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.gridViewActividades.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.gridViewActividades.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.gridViewActividades.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gridViewActividades.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewActividades.AppearancePrint.Lines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.Lines.Options.UseFont = True
        Me.gridViewActividades.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.gridViewActividades.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.gridViewActividades.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewActividades.AppearancePrint.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.gridViewActividades.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.OddRow.Options.UseFont = True
        Me.gridViewActividades.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewActividades.AppearancePrint.Preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.Preview.Options.UseFont = True
        Me.gridViewActividades.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.gridViewActividades.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewActividades.AppearancePrint.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewActividades.AppearancePrint.Row.Options.UseBackColor = True
        Me.gridViewActividades.AppearancePrint.Row.Options.UseBorderColor = True
        Me.gridViewActividades.AppearancePrint.Row.Options.UseFont = True
        Me.gridViewActividades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.iHora, Me.iDuracion, Me.iActividad, Me.iRanura, Me.iConduccion})
        Me.gridViewActividades.GridControl = Me.gridActividades
        Me.gridViewActividades.Name = "gridViewActividades"
        Me.gridViewActividades.OptionsPrint.EnableAppearanceEvenRow = True
        Me.gridViewActividades.OptionsPrint.EnableAppearanceOddRow = True
        Me.gridViewActividades.OptionsPrint.UsePrintStyles = True
        Me.gridViewActividades.OptionsView.EnableAppearanceEvenRow = True
        Me.gridViewActividades.OptionsView.EnableAppearanceOddRow = True
        Me.gridViewActividades.OptionsView.ShowGroupPanel = False
        '
        'iHora
        '
        Me.iHora.AppearanceHeader.ForeColor = System.Drawing.Color.Black
        Me.iHora.AppearanceHeader.Options.UseForeColor = True
        Me.iHora.AppearanceHeader.Options.UseTextOptions = True
        Me.iHora.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.iHora, "iHora")
        Me.iHora.FieldName = "GridColumn3"
        Me.iHora.Name = "iHora"
        Me.iHora.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'iDuracion
        '
        Me.iDuracion.AppearanceHeader.ForeColor = System.Drawing.Color.Black
        Me.iDuracion.AppearanceHeader.Options.UseForeColor = True
        resources.ApplyResources(Me.iDuracion, "iDuracion")
        Me.iDuracion.FieldName = "iDuracion"
        Me.iDuracion.Name = "iDuracion"
        Me.iDuracion.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'iActividad
        '
        Me.iActividad.AppearanceHeader.ForeColor = System.Drawing.Color.Black
        Me.iActividad.AppearanceHeader.Options.UseForeColor = True
        Me.iActividad.AppearanceHeader.Options.UseTextOptions = True
        Me.iActividad.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.iActividad, "iActividad")
        Me.iActividad.FieldName = "GridColumn4"
        Me.iActividad.Name = "iActividad"
        Me.iActividad.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'iRanura
        '
        Me.iRanura.AppearanceHeader.ForeColor = System.Drawing.Color.Black
        Me.iRanura.AppearanceHeader.Options.UseForeColor = True
        Me.iRanura.AppearanceHeader.Options.UseTextOptions = True
        Me.iRanura.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(Me.iRanura, "iRanura")
        Me.iRanura.FieldName = "GridColumn5"
        Me.iRanura.Name = "iRanura"
        Me.iRanura.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'iConduccion
        '
        Me.iConduccion.AppearanceCell.Options.UseTextOptions = True
        Me.iConduccion.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.iConduccion.AppearanceHeader.ForeColor = System.Drawing.Color.Black
        Me.iConduccion.AppearanceHeader.Options.UseForeColor = True
        Me.iConduccion.AppearanceHeader.Options.UseTextOptions = True
        Me.iConduccion.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.iConduccion, "iConduccion")
        Me.iConduccion.FieldName = "GridColumn6"
        Me.iConduccion.Name = "iConduccion"
        Me.iConduccion.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'WinControlContainer3
        '
        resources.ApplyResources(Me.WinControlContainer3, "WinControlContainer3")
        Me.WinControlContainer3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer3.BorderWidth = 1
        Me.WinControlContainer3.Dpi = 254.0!
        Me.WinControlContainer3.Name = "WinControlContainer3"
        Me.WinControlContainer3.WinControl = Me.gridEventos
        '
        'gridEventos
        '
        resources.ApplyResources(Me.gridEventos, "gridEventos")
        Me.gridEventos.MainView = Me.gridViewEventos
        Me.gridEventos.Name = "gridEventos"
        Me.gridEventos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridViewEventos})
        '
        'gridViewEventos
        '
        Me.gridViewEventos.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.gridViewEventos.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewEventos.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.gridViewEventos.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.EvenRow.Options.UseFont = True
        Me.gridViewEventos.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewEventos.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.gridViewEventos.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.gridViewEventos.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewEventos.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.gridViewEventos.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.gridViewEventos.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gridViewEventos.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.gridViewEventos.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Red
        Me.gridViewEventos.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.gridViewEventos.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.gridViewEventos.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.gridViewEventos.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.gridViewEventos.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gridViewEventos.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.gridViewEventos.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gridViewEventos.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.gridViewEventos.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewEventos.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.gridViewEventos.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.GroupRow.Options.UseFont = True
        Me.gridViewEventos.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gridViewEventos.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewEventos.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.gridViewEventos.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.gridViewEventos.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.gridViewEventos.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gridViewEventos.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewEventos.AppearancePrint.Lines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.Lines.Options.UseFont = True
        Me.gridViewEventos.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.gridViewEventos.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.gridViewEventos.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewEventos.AppearancePrint.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.gridViewEventos.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.OddRow.Options.UseFont = True
        Me.gridViewEventos.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewEventos.AppearancePrint.Preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.Preview.Options.UseFont = True
        Me.gridViewEventos.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.gridViewEventos.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewEventos.AppearancePrint.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.gridViewEventos.AppearancePrint.Row.Options.UseBackColor = True
        Me.gridViewEventos.AppearancePrint.Row.Options.UseBorderColor = True
        Me.gridViewEventos.AppearancePrint.Row.Options.UseFont = True
        Me.gridViewEventos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.BeginTime, Me.EndTime, Me.Vehicle, Me.TypeEvent})
        Me.gridViewEventos.GridControl = Me.gridEventos
        Me.gridViewEventos.Name = "gridViewEventos"
        Me.gridViewEventos.OptionsPrint.EnableAppearanceEvenRow = True
        Me.gridViewEventos.OptionsPrint.EnableAppearanceOddRow = True
        Me.gridViewEventos.OptionsPrint.UsePrintStyles = True
        Me.gridViewEventos.OptionsView.ShowGroupPanel = False
        '
        'BeginTime
        '
        resources.ApplyResources(Me.BeginTime, "BeginTime")
        Me.BeginTime.DisplayFormat.FormatString = "t"
        Me.BeginTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BeginTime.FieldName = "BeginTime"
        Me.BeginTime.Name = "BeginTime"
        '
        'EndTime
        '
        resources.ApplyResources(Me.EndTime, "EndTime")
        Me.EndTime.DisplayFormat.FormatString = "t"
        Me.EndTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.EndTime.FieldName = "EndTime"
        Me.EndTime.Name = "EndTime"
        '
        'Vehicle
        '
        Me.Vehicle.AppearanceHeader.Options.UseTextOptions = True
        Me.Vehicle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.Vehicle, "Vehicle")
        Me.Vehicle.FieldName = "Vehicle"
        Me.Vehicle.Name = "Vehicle"
        '
        'TypeEvent
        '
        resources.ApplyResources(Me.TypeEvent, "TypeEvent")
        Me.TypeEvent.FieldName = "GridColumn5"
        Me.TypeEvent.Name = "TypeEvent"
        Me.TypeEvent.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'imgDisc
        '
        Me.imgDisc.Dpi = 254.0!
        Me.imgDisc.Image = CType(resources.GetObject("imgDisc.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.imgDisc, "imgDisc")
        Me.imgDisc.Name = "imgDisc"
        Me.imgDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.imgDisc.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'WinControlContainer1
        '
        resources.ApplyResources(Me.WinControlContainer1, "WinControlContainer1")
        Me.WinControlContainer1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer1.BorderWidth = 1
        Me.WinControlContainer1.Dpi = 254.0!
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.WinControl = Me.gridSesionesConduccion
        '
        'gridSesionesConduccion
        '
        resources.ApplyResources(Me.gridSesionesConduccion, "gridSesionesConduccion")
        Me.gridSesionesConduccion.MainView = Me.gridViewSesionesConduccion
        Me.gridSesionesConduccion.Name = "gridSesionesConduccion"
        Me.gridSesionesConduccion.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridViewSesionesConduccion})
        '
        'gridViewSesionesConduccion
        '
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.Appearance.Empty.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gridViewSesionesConduccion.Appearance.EvenRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.EvenRow.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.Appearance.FilterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FixedLine.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gridViewSesionesConduccion.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FooterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupButton.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupButton.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupFooter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gridViewSesionesConduccion.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.GroupRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.Appearance.GroupRow.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.HorzLine.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gridViewSesionesConduccion.Appearance.OddRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.OddRow.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.gridViewSesionesConduccion.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.Preview.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.Preview.Options.UseFont = True
        Me.gridViewSesionesConduccion.Appearance.Preview.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gridViewSesionesConduccion.Appearance.Row.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.Row.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.SelectedRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gridViewSesionesConduccion.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gridViewSesionesConduccion.Appearance.VertLine.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewSesionesConduccion.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.EvenRow.Options.UseFont = True
        Me.gridViewSesionesConduccion.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewSesionesConduccion.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.gridViewSesionesConduccion.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.gridViewSesionesConduccion.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewSesionesConduccion.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Red
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.gridViewSesionesConduccion.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.gridViewSesionesConduccion.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gridViewSesionesConduccion.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewSesionesConduccion.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.GroupRow.Options.UseFont = True
        Me.gridViewSesionesConduccion.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gridViewSesionesConduccion.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewSesionesConduccion.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.gridViewSesionesConduccion.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewSesionesConduccion.AppearancePrint.Lines.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.Lines.Options.UseFont = True
        Me.gridViewSesionesConduccion.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.gridViewSesionesConduccion.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.gridViewSesionesConduccion.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewSesionesConduccion.AppearancePrint.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.OddRow.Options.UseFont = True
        Me.gridViewSesionesConduccion.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewSesionesConduccion.AppearancePrint.Preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.Preview.Options.UseFont = True
        Me.gridViewSesionesConduccion.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.gridViewSesionesConduccion.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.gridViewSesionesConduccion.AppearancePrint.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridViewSesionesConduccion.AppearancePrint.Row.Options.UseBackColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.Row.Options.UseBorderColor = True
        Me.gridViewSesionesConduccion.AppearancePrint.Row.Options.UseFont = True
        Me.gridViewSesionesConduccion.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVehicle, Me.colBeginTime, Me.colEndTime, Me.colMinutesDriveHHmm, Me.colMinutesWorkHHmm, Me.colMinutesAvailableHHmm, Me.colMinutesPauseHHmm, Me.colMinutesCDTHHmm, Me.colBeginKms, Me.GridColumn1, Me.colEndKms, Me.GridColumn2, Me.colKms})
        Me.gridViewSesionesConduccion.GridControl = Me.gridSesionesConduccion
        Me.gridViewSesionesConduccion.Name = "gridViewSesionesConduccion"
        Me.gridViewSesionesConduccion.OptionsCustomization.AllowGroup = False
        Me.gridViewSesionesConduccion.OptionsPrint.EnableAppearanceEvenRow = True
        Me.gridViewSesionesConduccion.OptionsPrint.EnableAppearanceOddRow = True
        Me.gridViewSesionesConduccion.OptionsPrint.ExpandAllGroups = False
        Me.gridViewSesionesConduccion.OptionsPrint.PrintFooter = False
        Me.gridViewSesionesConduccion.OptionsPrint.PrintGroupFooter = False
        Me.gridViewSesionesConduccion.OptionsPrint.UsePrintStyles = True
        Me.gridViewSesionesConduccion.OptionsView.EnableAppearanceEvenRow = True
        Me.gridViewSesionesConduccion.OptionsView.EnableAppearanceOddRow = True
        Me.gridViewSesionesConduccion.OptionsView.ShowGroupPanel = False
        Me.gridViewSesionesConduccion.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBeginTime, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colVehicle
        '
        Me.colVehicle.AppearanceCell.Options.UseTextOptions = True
        Me.colVehicle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colVehicle, "colVehicle")
        Me.colVehicle.FieldName = "Vehicle"
        Me.colVehicle.Name = "colVehicle"
        '
        'colBeginTime
        '
        Me.colBeginTime.AppearanceCell.Options.UseTextOptions = True
        Me.colBeginTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colBeginTime.AppearanceHeader.Options.UseTextOptions = True
        Me.colBeginTime.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colBeginTime, "colBeginTime")
        Me.colBeginTime.DisplayFormat.FormatString = "t"
        Me.colBeginTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colBeginTime.FieldName = "BeginTime"
        Me.colBeginTime.Name = "colBeginTime"
        '
        'colEndTime
        '
        Me.colEndTime.AppearanceCell.Options.UseTextOptions = True
        Me.colEndTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colEndTime, "colEndTime")
        Me.colEndTime.DisplayFormat.FormatString = "t"
        Me.colEndTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colEndTime.FieldName = "EndTime"
        Me.colEndTime.Name = "colEndTime"
        '
        'colMinutesDriveHHmm
        '
        Me.colMinutesDriveHHmm.AppearanceCell.Options.UseTextOptions = True
        Me.colMinutesDriveHHmm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colMinutesDriveHHmm, "colMinutesDriveHHmm")
        Me.colMinutesDriveHHmm.FieldName = "MinutesDriveHHmm"
        Me.colMinutesDriveHHmm.Name = "colMinutesDriveHHmm"
        '
        'colMinutesWorkHHmm
        '
        Me.colMinutesWorkHHmm.AppearanceCell.Options.UseTextOptions = True
        Me.colMinutesWorkHHmm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colMinutesWorkHHmm, "colMinutesWorkHHmm")
        Me.colMinutesWorkHHmm.FieldName = "MinutesWorkHHmm"
        Me.colMinutesWorkHHmm.Name = "colMinutesWorkHHmm"
        '
        'colMinutesAvailableHHmm
        '
        Me.colMinutesAvailableHHmm.AppearanceCell.Options.UseTextOptions = True
        Me.colMinutesAvailableHHmm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colMinutesAvailableHHmm, "colMinutesAvailableHHmm")
        Me.colMinutesAvailableHHmm.FieldName = "MinutesAvailableHHmm"
        Me.colMinutesAvailableHHmm.Name = "colMinutesAvailableHHmm"
        '
        'colMinutesPauseHHmm
        '
        Me.colMinutesPauseHHmm.AppearanceCell.Options.UseTextOptions = True
        Me.colMinutesPauseHHmm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colMinutesPauseHHmm, "colMinutesPauseHHmm")
        Me.colMinutesPauseHHmm.FieldName = "MinutesPauseHHmm"
        Me.colMinutesPauseHHmm.Name = "colMinutesPauseHHmm"
        '
        'colMinutesCDTHHmm
        '
        Me.colMinutesCDTHHmm.AppearanceCell.Options.UseTextOptions = True
        Me.colMinutesCDTHHmm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colMinutesCDTHHmm, "colMinutesCDTHHmm")
        Me.colMinutesCDTHHmm.FieldName = "MinutesCDTHHmm"
        Me.colMinutesCDTHHmm.Name = "colMinutesCDTHHmm"
        '
        'colBeginKms
        '
        Me.colBeginKms.AppearanceCell.Options.UseTextOptions = True
        Me.colBeginKms.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colBeginKms, "colBeginKms")
        Me.colBeginKms.DisplayFormat.FormatString = "n0"
        Me.colBeginKms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBeginKms.FieldName = "BeginKms"
        Me.colBeginKms.Name = "colBeginKms"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.GridColumn1, "GridColumn1")
        Me.GridColumn1.FieldName = "Origin"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'colEndKms
        '
        Me.colEndKms.AppearanceCell.Options.UseTextOptions = True
        Me.colEndKms.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colEndKms, "colEndKms")
        Me.colEndKms.DisplayFormat.FormatString = "n0"
        Me.colEndKms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colEndKms.FieldName = "EndKms"
        Me.colEndKms.MinWidth = 55
        Me.colEndKms.Name = "colEndKms"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.GridColumn2, "GridColumn2")
        Me.GridColumn2.FieldName = "Destination"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'colKms
        '
        Me.colKms.AppearanceCell.Options.UseTextOptions = True
        Me.colKms.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colKms, "colKms")
        Me.colKms.DisplayFormat.FormatString = "n0"
        Me.colKms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKms.FieldName = "Kms"
        Me.colKms.Name = "colKms"
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel18, "XrLabel18")
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        '
        'XrLabel17
        '
        Me.XrLabel17.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel17, "XrLabel17")
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel8, "XrLabel8")
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel9, "XrLabel9")
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel11, "XrLabel11")
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        '
        'lblInfManual
        '
        resources.ApplyResources(Me.lblInfManual, "lblInfManual")
        Me.lblInfManual.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblInfManual.Dpi = 254.0!
        Me.lblInfManual.Name = "lblInfManual"
        Me.lblInfManual.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInfManual.StylePriority.UseBackColor = False
        Me.lblInfManual.StylePriority.UseBorderColor = False
        Me.lblInfManual.StylePriority.UseBorders = False
        Me.lblInfManual.StylePriority.UseFont = False
        '
        'DrivingSessionCompletBindingSource
        '
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "GetWorkingDays"
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XrControlStyle1.BorderColor = System.Drawing.Color.LightGray
        Me.XrControlStyle1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrControlStyle1.BorderWidth = 1
        Me.XrControlStyle1.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrControlStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrControlStyle1.Name = "XrControlStyle1"
        '
        'repAnalisisFicheroConductorDetalleDiario
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
        Me.DataSource = Me.BindingSource1
        Me.Dpi = 254.0!
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1})
        Me.Version = "8.1"
        CType(Me.gridActividades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridViewActividades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridViewEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSesionesConduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridViewSesionesConduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrivingSessionCompletBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents legendPause As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents legendWork As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents legendAvailable As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents legendDrive As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents iDuracion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iKmsConducidos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrShape1 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfManual As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents legendUnknown As DevExpress.XtraReports.UI.XRShape
End Class
