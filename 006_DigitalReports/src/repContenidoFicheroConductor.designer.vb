<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repContenidoFicheroConductor
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repContenidoFicheroConductor))
        Dim StyleFormatCondition7 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblLeyendaCruces = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLeyendaGNSS = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLeyendaLugares = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBorderCrossings = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.WinControlContainer3 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridErrores = New DevExpress.XtraGrid.GridControl
        Me.ErrorItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMessage = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.iSignatures = New DevExpress.XtraReports.UI.XRLabel
        Me.iCertificates = New DevExpress.XtraReports.UI.XRLabel
        Me.iBlocks = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.WinControlContainer5 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridEvents = New DevExpress.XtraGrid.GridControl
        Me.bsEvents = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewEvents = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colBeginTime1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEndTime1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVehicle = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn
        Me.WinControlContainer4 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridPlaces = New DevExpress.XtraGrid.GridControl
        Me.bsPlaces = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewPlaces = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTime = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKms = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAccio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNation = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRegion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLatitudePlaces = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLongitudePlaces = New DevExpress.XtraGrid.Columns.GridColumn
        Me.WinControlContainer2 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridVehiclesUsed = New DevExpress.XtraGrid.GridControl
        Me.bsVehicles = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colVehicleRegistration = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBeginTime = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBeginKm = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEndTime = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEndKm = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridActivity = New DevExpress.XtraGrid.GridControl
        Me.bsActivity = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colHoraActividad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colActivitat = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRegimConduccio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEstatTarjeta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCardSlotNumber = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCardSlotDescription = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDuracion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.WinControlContainer6 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridGeolocation = New DevExpress.XtraGrid.GridControl
        Me.bsGNSS = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewGeolocation = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colDateHead = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKms1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAccuracy = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDateGNSS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridContainerBorderCrossings = New DevExpress.XtraReports.UI.WinControlContainer
        Me.gridBorderCrossings = New DevExpress.XtraGrid.GridControl
        Me.bsBorderCrossings = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.Data = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCountryLeft = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCountryEntered = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Kms = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLatitudBorderCrossing = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLongitudBorderCrossing = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDataCreacio = New DevExpress.XtraReports.UI.XRLabel
        Me.labelNomConductor = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.labelNomFitxer = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        CType(Me.GridErrores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridVehiclesUsed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridActivity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsActivity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridGeolocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGNSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGeolocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridBorderCrossings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBorderCrossings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblLeyendaCruces, Me.lblLeyendaGNSS, Me.lblLeyendaLugares, Me.lblBorderCrossings, Me.XrLabel16, Me.WinControlContainer3, Me.XrLabel15, Me.iSignatures, Me.iCertificates, Me.iBlocks, Me.XrLabel14, Me.XrLabel13, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.WinControlContainer5, Me.WinControlContainer4, Me.WinControlContainer2, Me.XrLabel1, Me.WinControlContainer1, Me.XrLabel6, Me.XrLabel8, Me.XrLabel11, Me.WinControlContainer6, Me.GridContainerBorderCrossings})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 2202
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'lblLeyendaCruces
        '
        Me.lblLeyendaCruces.Dpi = 254.0!
        resources.ApplyResources(Me.lblLeyendaCruces, "lblLeyendaCruces")
        Me.lblLeyendaCruces.Name = "lblLeyendaCruces"
        Me.lblLeyendaCruces.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLeyendaCruces.StylePriority.UseFont = False
        '
        'lblLeyendaGNSS
        '
        Me.lblLeyendaGNSS.Dpi = 254.0!
        resources.ApplyResources(Me.lblLeyendaGNSS, "lblLeyendaGNSS")
        Me.lblLeyendaGNSS.Name = "lblLeyendaGNSS"
        Me.lblLeyendaGNSS.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLeyendaGNSS.StylePriority.UseFont = False
        '
        'lblLeyendaLugares
        '
        Me.lblLeyendaLugares.Dpi = 254.0!
        resources.ApplyResources(Me.lblLeyendaLugares, "lblLeyendaLugares")
        Me.lblLeyendaLugares.Name = "lblLeyendaLugares"
        Me.lblLeyendaLugares.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLeyendaLugares.StylePriority.UseFont = False
        '
        'lblBorderCrossings
        '
        Me.lblBorderCrossings.Dpi = 254.0!
        resources.ApplyResources(Me.lblBorderCrossings, "lblBorderCrossings")
        Me.lblBorderCrossings.Name = "lblBorderCrossings"
        Me.lblBorderCrossings.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblBorderCrossings.StylePriority.UseFont = False
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        '
        'WinControlContainer3
        '
        Me.WinControlContainer3.Dpi = 254.0!
        resources.ApplyResources(Me.WinControlContainer3, "WinControlContainer3")
        Me.WinControlContainer3.Name = "WinControlContainer3"
        Me.WinControlContainer3.WinControl = Me.GridErrores
        '
        'GridErrores
        '
        Me.GridErrores.DataSource = Me.ErrorItemBindingSource
        resources.ApplyResources(Me.GridErrores, "GridErrores")
        Me.GridErrores.MainView = Me.GridView3
        Me.GridErrores.Name = "GridErrores"
        Me.GridErrores.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'ErrorItemBindingSource
        '
        '
        'GridView3
        '
        Me.GridView3.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridView3.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView3.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView3.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView3.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView3.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView3.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView3.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView3.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView3.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView3.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView3.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView3.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView3.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView3.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView3.AppearancePrint.Lines.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView3.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView3.AppearancePrint.OddRow.BackColor = System.Drawing.Color.Snow
        Me.GridView3.AppearancePrint.OddRow.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView3.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView3.AppearancePrint.Preview.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView3.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView3.AppearancePrint.Row.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView3.AppearancePrint.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMessage})
        Me.GridView3.GridControl = Me.GridErrores
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView3.OptionsPrint.PrintDetails = True
        Me.GridView3.OptionsPrint.PrintFilterInfo = True
        Me.GridView3.OptionsPrint.PrintPreview = True
        Me.GridView3.OptionsPrint.UsePrintStyles = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 50
        '
        'colMessage
        '
        Me.colMessage.AppearanceCell.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMessage.AppearanceCell.Options.UseFont = True
        resources.ApplyResources(Me.colMessage, "colMessage")
        Me.colMessage.FieldName = "Message"
        Me.colMessage.Name = "colMessage"
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.StylePriority.UseFont = False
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
        'XrLabel14
        '
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        '
        'XrLabel13
        '
        resources.ApplyResources(Me.XrLabel13, "XrLabel13")
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        '
        'XrLabel5
        '
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        '
        'WinControlContainer5
        '
        resources.ApplyResources(Me.WinControlContainer5, "WinControlContainer5")
        Me.WinControlContainer5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer5.BorderWidth = 1
        Me.WinControlContainer5.Dpi = 254.0!
        Me.WinControlContainer5.Name = "WinControlContainer5"
        Me.WinControlContainer5.WinControl = Me.gridEvents
        '
        'gridEvents
        '
        Me.gridEvents.DataSource = Me.bsEvents
        resources.ApplyResources(Me.gridEvents, "gridEvents")
        Me.gridEvents.MainView = Me.GridViewEvents
        Me.gridEvents.Name = "gridEvents"
        Me.gridEvents.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewEvents})
        '
        'bsEvents
        '
        '
        'GridViewEvents
        '
        Me.GridViewEvents.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridViewEvents.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridViewEvents.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridViewEvents.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridViewEvents.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewEvents.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridViewEvents.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridViewEvents.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridViewEvents.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridViewEvents.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridViewEvents.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridViewEvents.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridViewEvents.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridViewEvents.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewEvents.AppearancePrint.Lines.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.Lines.Options.UseFont = True
        Me.GridViewEvents.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridViewEvents.AppearancePrint.OddRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridViewEvents.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridViewEvents.AppearancePrint.Preview.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.Preview.Options.UseFont = True
        Me.GridViewEvents.AppearancePrint.Row.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewEvents.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewEvents.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBeginTime1, Me.colEndTime1, Me.colVehicle, Me.colType})
        Me.GridViewEvents.GridControl = Me.gridEvents
        Me.GridViewEvents.Name = "GridViewEvents"
        Me.GridViewEvents.OptionsCustomization.AllowGroup = False
        Me.GridViewEvents.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridViewEvents.OptionsPrint.PrintDetails = True
        Me.GridViewEvents.OptionsPrint.PrintFilterInfo = True
        Me.GridViewEvents.OptionsPrint.UsePrintStyles = True
        Me.GridViewEvents.OptionsView.ShowGroupPanel = False
        Me.GridViewEvents.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBeginTime1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colBeginTime1
        '
        resources.ApplyResources(Me.colBeginTime1, "colBeginTime1")
        Me.colBeginTime1.DisplayFormat.FormatString = "g"
        Me.colBeginTime1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colBeginTime1.FieldName = "BeginTime"
        Me.colBeginTime1.Name = "colBeginTime1"
        Me.colBeginTime1.OptionsColumn.ReadOnly = True
        '
        'colEndTime1
        '
        resources.ApplyResources(Me.colEndTime1, "colEndTime1")
        Me.colEndTime1.DisplayFormat.FormatString = "g"
        Me.colEndTime1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colEndTime1.FieldName = "EndTime"
        Me.colEndTime1.Name = "colEndTime1"
        Me.colEndTime1.OptionsColumn.ReadOnly = True
        '
        'colVehicle
        '
        resources.ApplyResources(Me.colVehicle, "colVehicle")
        Me.colVehicle.FieldName = "Vehicle"
        Me.colVehicle.Name = "colVehicle"
        Me.colVehicle.OptionsColumn.ReadOnly = True
        '
        'colType
        '
        resources.ApplyResources(Me.colType, "colType")
        Me.colType.FieldName = "colType"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.ReadOnly = True
        Me.colType.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'WinControlContainer4
        '
        resources.ApplyResources(Me.WinControlContainer4, "WinControlContainer4")
        Me.WinControlContainer4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer4.BorderWidth = 1
        Me.WinControlContainer4.Dpi = 254.0!
        Me.WinControlContainer4.Name = "WinControlContainer4"
        Me.WinControlContainer4.WinControl = Me.GridPlaces
        '
        'GridPlaces
        '
        Me.GridPlaces.DataSource = Me.bsPlaces
        resources.ApplyResources(Me.GridPlaces, "GridPlaces")
        Me.GridPlaces.MainView = Me.GridViewPlaces
        Me.GridPlaces.Name = "GridPlaces"
        Me.GridPlaces.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPlaces})
        '
        'bsPlaces
        '
        '
        'GridViewPlaces
        '
        Me.GridViewPlaces.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridViewPlaces.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridViewPlaces.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridViewPlaces.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridViewPlaces.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewPlaces.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightYellow
        Me.GridViewPlaces.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridViewPlaces.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridViewPlaces.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridViewPlaces.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridViewPlaces.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridViewPlaces.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridViewPlaces.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridViewPlaces.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewPlaces.AppearancePrint.Lines.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.Lines.Options.UseFont = True
        Me.GridViewPlaces.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridViewPlaces.AppearancePrint.OddRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridViewPlaces.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridViewPlaces.AppearancePrint.Preview.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.Preview.Options.UseFont = True
        Me.GridViewPlaces.AppearancePrint.Row.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewPlaces.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewPlaces.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTime, Me.colKms, Me.colAccio, Me.colNation, Me.colRegion, Me.colLatitudePlaces, Me.colLongitudePlaces})
        Me.GridViewPlaces.GridControl = Me.GridPlaces
        Me.GridViewPlaces.Name = "GridViewPlaces"
        Me.GridViewPlaces.OptionsCustomization.AllowGroup = False
        Me.GridViewPlaces.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridViewPlaces.OptionsPrint.PrintDetails = True
        Me.GridViewPlaces.OptionsPrint.PrintFilterInfo = True
        Me.GridViewPlaces.OptionsPrint.UsePrintStyles = True
        Me.GridViewPlaces.OptionsView.ShowGroupPanel = False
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
        'colKms
        '
        resources.ApplyResources(Me.colKms, "colKms")
        Me.colKms.DisplayFormat.FormatString = "n0"
        Me.colKms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKms.FieldName = "Kms"
        Me.colKms.Name = "colKms"
        Me.colKms.OptionsColumn.ReadOnly = True
        '
        'colAccio
        '
        resources.ApplyResources(Me.colAccio, "colAccio")
        Me.colAccio.FieldName = "colTypeDailyWorkPeriod"
        Me.colAccio.Name = "colAccio"
        Me.colAccio.OptionsColumn.ReadOnly = True
        Me.colAccio.UnboundType = DevExpress.Data.UnboundColumnType.[String]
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
        'colLatitudePlaces
        '
        resources.ApplyResources(Me.colLatitudePlaces, "colLatitudePlaces")
        Me.colLatitudePlaces.FieldName = "Latitude"
        Me.colLatitudePlaces.Name = "colLatitudePlaces"
        Me.colLatitudePlaces.OptionsColumn.ReadOnly = True
        '
        'colLongitudePlaces
        '
        resources.ApplyResources(Me.colLongitudePlaces, "colLongitudePlaces")
        Me.colLongitudePlaces.FieldName = "Longitude"
        Me.colLongitudePlaces.Name = "colLongitudePlaces"
        Me.colLongitudePlaces.OptionsColumn.ReadOnly = True
        '
        'WinControlContainer2
        '
        resources.ApplyResources(Me.WinControlContainer2, "WinControlContainer2")
        Me.WinControlContainer2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer2.BorderWidth = 1
        Me.WinControlContainer2.Dpi = 254.0!
        Me.WinControlContainer2.Name = "WinControlContainer2"
        Me.WinControlContainer2.WinControl = Me.gridVehiclesUsed
        '
        'gridVehiclesUsed
        '
        Me.gridVehiclesUsed.DataSource = Me.bsVehicles
        resources.ApplyResources(Me.gridVehiclesUsed, "gridVehiclesUsed")
        Me.gridVehiclesUsed.MainView = Me.GridView2
        Me.gridVehiclesUsed.Name = "gridVehiclesUsed"
        Me.gridVehiclesUsed.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'bsVehicles
        '
        '
        'GridView2
        '
        Me.GridView2.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView2.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView2.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView2.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView2.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView2.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.Lines.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView2.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.AppearancePrint.OddRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.Preview.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView2.AppearancePrint.Row.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView2.AppearancePrint.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVehicleRegistration, Me.colBeginTime, Me.colBeginKm, Me.colEndTime, Me.colEndKm})
        Me.GridView2.GridControl = Me.gridVehiclesUsed
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView2.OptionsPrint.PrintDetails = True
        Me.GridView2.OptionsPrint.PrintFilterInfo = True
        Me.GridView2.OptionsPrint.UsePrintStyles = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colVehicleRegistration
        '
        resources.ApplyResources(Me.colVehicleRegistration, "colVehicleRegistration")
        Me.colVehicleRegistration.FieldName = "VehicleRegistration"
        Me.colVehicleRegistration.Name = "colVehicleRegistration"
        Me.colVehicleRegistration.OptionsColumn.ReadOnly = True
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
        'colBeginKm
        '
        resources.ApplyResources(Me.colBeginKm, "colBeginKm")
        Me.colBeginKm.DisplayFormat.FormatString = "n0"
        Me.colBeginKm.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBeginKm.FieldName = "BeginKm"
        Me.colBeginKm.Name = "colBeginKm"
        Me.colBeginKm.OptionsColumn.ReadOnly = True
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
        'colEndKm
        '
        Me.colEndKm.AppearanceCell.Options.UseTextOptions = True
        Me.colEndKm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colEndKm.AppearanceHeader.Options.UseTextOptions = True
        Me.colEndKm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colEndKm, "colEndKm")
        Me.colEndKm.DisplayFormat.FormatString = "n0"
        Me.colEndKm.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colEndKm.FieldName = "EndKm"
        Me.colEndKm.Name = "colEndKm"
        Me.colEndKm.OptionsColumn.ReadOnly = True
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        '
        'WinControlContainer1
        '
        resources.ApplyResources(Me.WinControlContainer1, "WinControlContainer1")
        Me.WinControlContainer1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer1.BorderWidth = 1
        Me.WinControlContainer1.Dpi = 254.0!
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.WinControl = Me.gridActivity
        '
        'gridActivity
        '
        Me.gridActivity.DataSource = Me.bsActivity
        resources.ApplyResources(Me.gridActivity, "gridActivity")
        Me.gridActivity.MainView = Me.GridView1
        Me.gridActivity.Name = "gridActivity"
        Me.gridActivity.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsActivity
        '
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colHoraActividad, Me.colActivitat, Me.colRegimConduccio, Me.colEstatTarjeta, Me.colCardSlotNumber, Me.colCardSlotDescription, Me.colDuracion})
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition7})
        Me.GridView1.GridControl = Me.gridActivity
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colHoraActividad, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colHoraActividad
        '
        resources.ApplyResources(Me.colHoraActividad, "colHoraActividad")
        Me.colHoraActividad.DisplayFormat.FormatString = "g"
        Me.colHoraActividad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colHoraActividad.FieldName = "TimeActivity"
        Me.colHoraActividad.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.[Date]
        Me.colHoraActividad.Name = "colHoraActividad"
        Me.colHoraActividad.OptionsColumn.ReadOnly = True
        '
        'colActivitat
        '
        resources.ApplyResources(Me.colActivitat, "colActivitat")
        Me.colActivitat.FieldName = "Activitat"
        Me.colActivitat.Name = "colActivitat"
        '
        'colRegimConduccio
        '
        resources.ApplyResources(Me.colRegimConduccio, "colRegimConduccio")
        Me.colRegimConduccio.FieldName = "NomRegimConduccio"
        Me.colRegimConduccio.Name = "colRegimConduccio"
        Me.colRegimConduccio.OptionsColumn.ReadOnly = True
        '
        'colEstatTarjeta
        '
        resources.ApplyResources(Me.colEstatTarjeta, "colEstatTarjeta")
        Me.colEstatTarjeta.FieldName = "EstatTarjeta"
        Me.colEstatTarjeta.Name = "colEstatTarjeta"
        Me.colEstatTarjeta.OptionsColumn.ReadOnly = True
        '
        'colCardSlotNumber
        '
        resources.ApplyResources(Me.colCardSlotNumber, "colCardSlotNumber")
        Me.colCardSlotNumber.FieldName = "CardSlotNumber"
        Me.colCardSlotNumber.Name = "colCardSlotNumber"
        Me.colCardSlotNumber.OptionsColumn.ReadOnly = True
        '
        'colCardSlotDescription
        '
        resources.ApplyResources(Me.colCardSlotDescription, "colCardSlotDescription")
        Me.colCardSlotDescription.FieldName = "CardSlotDescription"
        Me.colCardSlotDescription.Name = "colCardSlotDescription"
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
        'XrLabel11
        '
        resources.ApplyResources(Me.XrLabel11, "XrLabel11")
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        '
        'WinControlContainer6
        '
        Me.WinControlContainer6.Dpi = 254.0!
        resources.ApplyResources(Me.WinControlContainer6, "WinControlContainer6")
        Me.WinControlContainer6.Name = "WinControlContainer6"
        Me.WinControlContainer6.WinControl = Me.GridGeolocation
        '
        'GridGeolocation
        '
        Me.GridGeolocation.DataSource = Me.bsGNSS
        resources.ApplyResources(Me.GridGeolocation, "GridGeolocation")
        Me.GridGeolocation.MainView = Me.GridViewGeolocation
        Me.GridGeolocation.Name = "GridGeolocation"
        Me.GridGeolocation.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGeolocation})
        '
        'bsGNSS
        '
        '
        'GridViewGeolocation
        '
        Me.GridViewGeolocation.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridViewGeolocation.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridViewGeolocation.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridViewGeolocation.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridViewGeolocation.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewGeolocation.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridViewGeolocation.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridViewGeolocation.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridViewGeolocation.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridViewGeolocation.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridViewGeolocation.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridViewGeolocation.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridViewGeolocation.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridViewGeolocation.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewGeolocation.AppearancePrint.Lines.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.Lines.Options.UseFont = True
        Me.GridViewGeolocation.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridViewGeolocation.AppearancePrint.OddRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridViewGeolocation.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridViewGeolocation.AppearancePrint.Preview.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.Preview.Options.UseFont = True
        Me.GridViewGeolocation.AppearancePrint.Row.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridViewGeolocation.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewGeolocation.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDateHead, Me.colKms1, Me.colAccuracy, Me.colDateGNSS, Me.colLatitude, Me.colLongitude})
        Me.GridViewGeolocation.GridControl = Me.GridGeolocation
        Me.GridViewGeolocation.Name = "GridViewGeolocation"
        Me.GridViewGeolocation.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridViewGeolocation.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridViewGeolocation.OptionsPrint.UsePrintStyles = True
        Me.GridViewGeolocation.OptionsView.ShowGroupPanel = False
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
        Me.colLatitude.AppearanceCell.Options.UseTextOptions = True
        Me.colLatitude.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colLatitude.AppearanceHeader.Options.UseTextOptions = True
        Me.colLatitude.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colLatitude, "colLatitude")
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLatitude.OptionsColumn.ReadOnly = True
        '
        'colLongitude
        '
        Me.colLongitude.AppearanceCell.Options.UseTextOptions = True
        Me.colLongitude.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colLongitude.AppearanceHeader.Options.UseTextOptions = True
        Me.colLongitude.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        resources.ApplyResources(Me.colLongitude, "colLongitude")
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        Me.colLongitude.OptionsColumn.ReadOnly = True
        '
        'GridContainerBorderCrossings
        '
        Me.GridContainerBorderCrossings.Dpi = 254.0!
        resources.ApplyResources(Me.GridContainerBorderCrossings, "GridContainerBorderCrossings")
        Me.GridContainerBorderCrossings.Name = "GridContainerBorderCrossings"
        Me.GridContainerBorderCrossings.WinControl = Me.gridBorderCrossings
        '
        'gridBorderCrossings
        '
        Me.gridBorderCrossings.DataSource = Me.bsBorderCrossings
        resources.ApplyResources(Me.gridBorderCrossings, "gridBorderCrossings")
        Me.gridBorderCrossings.MainView = Me.GridView4
        Me.gridBorderCrossings.Name = "gridBorderCrossings"
        Me.gridBorderCrossings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'bsBorderCrossings
        '
        '
        'GridView4
        '
        Me.GridView4.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView4.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.LightYellow
        Me.GridView4.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView4.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView4.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView4.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView4.AppearancePrint.Lines.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView4.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView4.AppearancePrint.OddRow.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView4.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView4.AppearancePrint.Preview.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView4.AppearancePrint.Row.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.GridView4.AppearancePrint.Row.Options.UseFont = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Data, Me.colCountryLeft, Me.colCountryEntered, Me.Kms, Me.colLatitudBorderCrossing, Me.colLongitudBorderCrossing})
        Me.GridView4.GridControl = Me.gridBorderCrossings
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsCustomization.AllowGroup = False
        Me.GridView4.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView4.OptionsPrint.PrintDetails = True
        Me.GridView4.OptionsPrint.PrintFilterInfo = True
        Me.GridView4.OptionsPrint.UsePrintStyles = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'Data
        '
        resources.ApplyResources(Me.Data, "Data")
        Me.Data.DisplayFormat.FormatString = "g"
        Me.Data.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Data.FieldName = "DateGNSS"
        Me.Data.Name = "Data"
        '
        'colCountryLeft
        '
        resources.ApplyResources(Me.colCountryLeft, "colCountryLeft")
        Me.colCountryLeft.FieldName = "CountryLeft"
        Me.colCountryLeft.Name = "colCountryLeft"
        '
        'colCountryEntered
        '
        resources.ApplyResources(Me.colCountryEntered, "colCountryEntered")
        Me.colCountryEntered.FieldName = "CountryEntered"
        Me.colCountryEntered.Name = "colCountryEntered"
        '
        'Kms
        '
        resources.ApplyResources(Me.Kms, "Kms")
        Me.Kms.DisplayFormat.FormatString = "n0"
        Me.Kms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Kms.FieldName = "Kms"
        Me.Kms.Name = "Kms"
        '
        'colLatitudBorderCrossing
        '
        resources.ApplyResources(Me.colLatitudBorderCrossing, "colLatitudBorderCrossing")
        Me.colLatitudBorderCrossing.FieldName = "Latitude"
        Me.colLatitudBorderCrossing.Name = "colLatitudBorderCrossing"
        '
        'colLongitudBorderCrossing
        '
        resources.ApplyResources(Me.colLongitudBorderCrossing, "colLongitudBorderCrossing")
        Me.colLongitudBorderCrossing.FieldName = "Longitude"
        Me.colLongitudBorderCrossing.Name = "colLongitudBorderCrossing"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.XrPanel3})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 262
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageHeader, "PageHeader")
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
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel12, Me.lblDataCreacio, Me.labelNomConductor, Me.XrLabel10, Me.XrLabel9, Me.labelNomFitxer})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel12
        '
        resources.ApplyResources(Me.XrLabel12, "XrLabel12")
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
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
        '
        'labelNomConductor
        '
        resources.ApplyResources(Me.labelNomConductor, "labelNomConductor")
        Me.labelNomConductor.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.labelNomConductor.Dpi = 254.0!
        Me.labelNomConductor.Name = "labelNomConductor"
        Me.labelNomConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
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
        'labelNomFitxer
        '
        resources.ApplyResources(Me.labelNomFitxer, "labelNomFitxer")
        Me.labelNomFitxer.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.labelNomFitxer.Dpi = 254.0!
        Me.labelNomFitxer.Name = "labelNomFitxer"
        Me.labelNomFitxer.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel4})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 76
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel4.Dpi = 254.0!
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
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
        'repContenidoFicheroConductor
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.DataSource = Me.bsActivity
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 99, 99)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.1"
        CType(Me.GridErrores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridEvents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEvents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewEvents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridVehiclesUsed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridActivity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsActivity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridGeolocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGNSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGeolocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridBorderCrossings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBorderCrossings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataCreacio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents labelNomConductor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents labelNomFitxer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridActivity As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bsActivity As System.Windows.Forms.BindingSource
    Friend WithEvents colHoraActividad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActivitat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRegimConduccio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstatTarjeta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardSlotNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents WinControlContainer5 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridEvents As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewEvents As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WinControlContainer4 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents GridPlaces As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPlaces As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WinControlContainer2 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridVehiclesUsed As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsVehicles As System.Windows.Forms.BindingSource
    Friend WithEvents bsPlaces As System.Windows.Forms.BindingSource
    Friend WithEvents bsEvents As System.Windows.Forms.BindingSource
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeginTime1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehicle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndTime1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRegion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndKm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeginTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeginKm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehicleRegistration As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents colCardSlotDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iSignatures As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iCertificates As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents iBlocks As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents WinControlContainer3 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents GridErrores As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ErrorItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colMessage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bsGNSS As System.Windows.Forms.BindingSource
    Friend WithEvents WinControlContainer6 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents GridGeolocation As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGeolocation As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDateHead As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKms1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccuracy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateGNSS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuracion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblBorderCrossings As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GridContainerBorderCrossings As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridBorderCrossings As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCountryLeft As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountryEntered As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents bsBorderCrossings As System.Windows.Forms.BindingSource
    Friend WithEvents Data As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitudBorderCrossing As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitudBorderCrossing As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Kms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblLeyendaLugares As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLeyendaCruces As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLeyendaGNSS As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colLatitudePlaces As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitudePlaces As DevExpress.XtraGrid.Columns.GridColumn
End Class
