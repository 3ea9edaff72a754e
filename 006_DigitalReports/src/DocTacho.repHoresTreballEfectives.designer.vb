<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repHoresTreballEfectives
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de informes
    Private components As System.ComponentModel.IContainer

    'OBSERVACIÓN: el Diseñador de informes requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de informes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repHoresTreballEfectives))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel()
        Me.dTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.dEndTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.dBeginTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPanel10 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRegistro2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRegistro1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblConductor = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupConductor = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblCCC = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWorkplace = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCIF = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFlota = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAnyMes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNIFXof = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAfiliacio = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrPanel6 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PanNightTit = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblTotalMes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblData, Me.dTotal, Me.dEndTime, Me.dBeginTime})
        Me.Detail.Dpi = 254.0!
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Height = 42
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("BeginSeconds", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'lblData
        '
        Me.lblData.Dpi = 254.0!
        resources.ApplyResources(Me.lblData, "lblData")
        Me.lblData.Name = "lblData"
        Me.lblData.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'dTotal
        '
        Me.dTotal.Dpi = 254.0!
        resources.ApplyResources(Me.dTotal, "dTotal")
        Me.dTotal.Name = "dTotal"
        Me.dTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.dTotal.StylePriority.UseForeColor = False
        '
        'dEndTime
        '
        Me.dEndTime.Dpi = 254.0!
        resources.ApplyResources(Me.dEndTime, "dEndTime")
        Me.dEndTime.Name = "dEndTime"
        Me.dEndTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.dEndTime.StylePriority.UseForeColor = False
        '
        'dBeginTime
        '
        Me.dBeginTime.Dpi = 254.0!
        resources.ApplyResources(Me.dBeginTime, "dBeginTime")
        Me.dBeginTime.Name = "dBeginTime"
        Me.dBeginTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.dBeginTime.StylePriority.UseForeColor = False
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
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.XrLabel16, Me.XrLabel14, Me.lblRegistro2, Me.lblRegistro1, Me.XrLine2})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 423
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LineWidth = 3
        resources.ApplyResources(Me.XrLine3, "XrLine3")
        Me.XrLine3.Name = "XrLine3"
        '
        'XrLabel16
        '
        resources.ApplyResources(Me.XrLabel16, "XrLabel16")
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.StylePriority.UseBackColor = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        '
        'XrLabel14
        '
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.StylePriority.UseBackColor = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        '
        'lblRegistro2
        '
        resources.ApplyResources(Me.lblRegistro2, "lblRegistro2")
        Me.lblRegistro2.Dpi = 254.0!
        Me.lblRegistro2.Name = "lblRegistro2"
        Me.lblRegistro2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblRegistro2.StylePriority.UseBackColor = False
        Me.lblRegistro2.StylePriority.UseForeColor = False
        Me.lblRegistro2.StylePriority.UseTextAlignment = False
        '
        'lblRegistro1
        '
        resources.ApplyResources(Me.lblRegistro1, "lblRegistro1")
        Me.lblRegistro1.Dpi = 254.0!
        Me.lblRegistro1.Name = "lblRegistro1"
        Me.lblRegistro1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblRegistro1.StylePriority.UseBackColor = False
        Me.lblRegistro1.StylePriority.UseForeColor = False
        Me.lblRegistro1.StylePriority.UseTextAlignment = False
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineWidth = 3
        resources.ApplyResources(Me.XrLine2, "XrLine2")
        Me.XrLine2.Name = "XrLine2"
        '
        'lblConductor
        '
        resources.ApplyResources(Me.lblConductor, "lblConductor")
        Me.lblConductor.Dpi = 254.0!
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblConductor.StylePriority.UseBackColor = False
        Me.lblConductor.StylePriority.UseForeColor = False
        '
        'GroupConductor
        '
        Me.GroupConductor.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.GroupConductor.Dpi = 254.0!
        Me.GroupConductor.Height = 280
        Me.GroupConductor.Level = 1
        Me.GroupConductor.Name = "GroupConductor"
        Me.GroupConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupConductor.RepeatEveryPage = True
        resources.ApplyResources(Me.GroupConductor, "GroupConductor")
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCCC, Me.XrLabel12, Me.XrLabel13, Me.lblWorkplace, Me.lblCIF, Me.lblFlota, Me.XrLabel11, Me.XrLabel9, Me.lblAnyMes, Me.XrLabel8, Me.XrLabel25, Me.XrLabel24, Me.lblNIFXof, Me.lblAfiliacio, Me.XrLabel23, Me.lblConductor, Me.XrLine1})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrPanel1.StylePriority.UseBackColor = False
        '
        'lblCCC
        '
        resources.ApplyResources(Me.lblCCC, "lblCCC")
        Me.lblCCC.Dpi = 254.0!
        Me.lblCCC.Name = "lblCCC"
        Me.lblCCC.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCCC.StylePriority.UseForeColor = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel12, "XrLabel12")
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.StylePriority.UseForeColor = False
        '
        'XrLabel13
        '
        resources.ApplyResources(Me.XrLabel13, "XrLabel13")
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.StylePriority.UseBackColor = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        '
        'lblWorkplace
        '
        resources.ApplyResources(Me.lblWorkplace, "lblWorkplace")
        Me.lblWorkplace.Dpi = 254.0!
        Me.lblWorkplace.Name = "lblWorkplace"
        Me.lblWorkplace.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblWorkplace.StylePriority.UseForeColor = False
        '
        'lblCIF
        '
        resources.ApplyResources(Me.lblCIF, "lblCIF")
        Me.lblCIF.Dpi = 254.0!
        Me.lblCIF.Name = "lblCIF"
        Me.lblCIF.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCIF.StylePriority.UseBackColor = False
        Me.lblCIF.StylePriority.UseForeColor = False
        '
        'lblFlota
        '
        resources.ApplyResources(Me.lblFlota, "lblFlota")
        Me.lblFlota.Dpi = 254.0!
        Me.lblFlota.Name = "lblFlota"
        Me.lblFlota.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFlota.StylePriority.UseBackColor = False
        Me.lblFlota.StylePriority.UseForeColor = False
        '
        'XrLabel11
        '
        resources.ApplyResources(Me.XrLabel11, "XrLabel11")
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.StylePriority.UseBackColor = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        '
        'XrLabel9
        '
        resources.ApplyResources(Me.XrLabel9, "XrLabel9")
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        '
        'lblAnyMes
        '
        resources.ApplyResources(Me.lblAnyMes, "lblAnyMes")
        Me.lblAnyMes.Dpi = 254.0!
        Me.lblAnyMes.Name = "lblAnyMes"
        Me.lblAnyMes.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblAnyMes.StylePriority.UseBackColor = False
        Me.lblAnyMes.StylePriority.UseForeColor = False
        '
        'XrLabel8
        '
        resources.ApplyResources(Me.XrLabel8, "XrLabel8")
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.StylePriority.UseBackColor = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        '
        'XrLabel25
        '
        resources.ApplyResources(Me.XrLabel25, "XrLabel25")
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel25.StylePriority.UseBackColor = False
        Me.XrLabel25.StylePriority.UseForeColor = False
        '
        'XrLabel24
        '
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.StylePriority.UseBackColor = False
        Me.XrLabel24.StylePriority.UseForeColor = False
        '
        'lblNIFXof
        '
        resources.ApplyResources(Me.lblNIFXof, "lblNIFXof")
        Me.lblNIFXof.Dpi = 254.0!
        Me.lblNIFXof.Name = "lblNIFXof"
        Me.lblNIFXof.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNIFXof.StylePriority.UseBackColor = False
        Me.lblNIFXof.StylePriority.UseForeColor = False
        '
        'lblAfiliacio
        '
        resources.ApplyResources(Me.lblAfiliacio, "lblAfiliacio")
        Me.lblAfiliacio.Dpi = 254.0!
        Me.lblAfiliacio.Name = "lblAfiliacio"
        Me.lblAfiliacio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblAfiliacio.StylePriority.UseBackColor = False
        Me.lblAfiliacio.StylePriority.UseForeColor = False
        '
        'XrLabel23
        '
        resources.ApplyResources(Me.XrLabel23, "XrLabel23")
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel23.StylePriority.UseBackColor = False
        Me.XrLabel23.StylePriority.UseForeColor = False
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        resources.ApplyResources(Me.XrLine1, "XrLine1")
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.StylePriority.UseForeColor = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.StylePriority.UseTextAlignment = False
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
        Me.GroupHeader.Name = "GroupHeader"
        Me.GroupHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.GroupHeader, "GroupHeader")
        '
        'XrPanel6
        '
        resources.ApplyResources(Me.XrPanel6, "XrPanel6")
        Me.XrPanel6.CanGrow = False
        Me.XrPanel6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6})
        Me.XrPanel6.Dpi = 254.0!
        Me.XrPanel6.Name = "XrPanel6"
        Me.XrPanel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrPanel4
        '
        resources.ApplyResources(Me.XrPanel4, "XrPanel4")
        Me.XrPanel4.CanGrow = False
        Me.XrPanel4.Dpi = 254.0!
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrPanel2
        '
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.CanGrow = False
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLabel1, Me.XrLabel15, Me.XrLabel22, Me.XrLabel21})
        Me.XrPanel2.Dpi = 254.0!
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel15, "XrLabel15")
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel22, "XrLabel22")
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel21, "XrLabel21")
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'PanNightTit
        '
        resources.ApplyResources(Me.PanNightTit, "PanNightTit")
        Me.PanNightTit.CanGrow = False
        Me.PanNightTit.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel2, Me.XrLabel4, Me.XrLabel5, Me.XrLabel10})
        Me.PanNightTit.Dpi = 254.0!
        Me.PanNightTit.Name = "PanNightTit"
        Me.PanNightTit.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'GroupFooter
        '
        Me.GroupFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotalMes, Me.XrLabel17, Me.XrLine4})
        Me.GroupFooter.Dpi = 254.0!
        Me.GroupFooter.Height = 50
        Me.GroupFooter.Name = "GroupFooter"
        '
        'lblTotalMes
        '
        Me.lblTotalMes.Dpi = 254.0!
        resources.ApplyResources(Me.lblTotalMes, "lblTotalMes")
        Me.lblTotalMes.Name = "lblTotalMes"
        Me.lblTotalMes.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTotalMes.StylePriority.UseForeColor = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblTotalMes.Summary = XrSummary1
        '
        'XrLabel17
        '
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel17, "XrLabel17")
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseForeColor = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        '
        'XrLine4
        '
        Me.XrLine4.Dpi = 254.0!
        Me.XrLine4.LineWidth = 3
        resources.ApplyResources(Me.XrLine4, "XrLine4")
        Me.XrLine4.Name = "XrLine4"
        '
        'repHoresTreballEfectives
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupConductor, Me.GroupHeader, Me.GroupFooter})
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
    Public WithEvents GroupConductor As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents lblAfiliacio As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupHeader As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents PanNightTit As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblNIFXof As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dTotal As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dEndTime As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents dBeginTime As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblRegistro1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrPanel10 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents XrPanel6 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblAnyMes As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Public WithEvents lblCIF As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFlota As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblWorkplace As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblCCC As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblRegistro2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents GroupFooter As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblTotalMes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
End Class
