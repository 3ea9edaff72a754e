<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repActividades
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repActividades))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSubtitle2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSubtitle1 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.GroupHeaderData = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFecha = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLugar = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel
        Me.checkVacaciones = New DevExpress.XtraReports.UI.XRCheckBox
        Me.checkDisponible = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel
        Me.checkTrabajoDistintoConduccion = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel
        Me.checkVehiculoReglamento = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel
        Me.checkPermisoDescanso = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFinalPeriodo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInicioPeriodo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblIdentificacion = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFechaContratacion = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFechaNacimiento = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblApellidosNombreConductor = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCargoEmpresa = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblApellidosNombreEmpresa = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSection2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCorreoElectronico = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFax = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTelefono = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLocalizacion = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNombreEmpresa = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSection1 = New DevExpress.XtraReports.UI.XRLabel
        Me.checkBajaEnfermedad = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLugar2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFecha2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 2425
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel2})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 392
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        '
        'XrPanel2
        '
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel1, Me.lblTitulo, Me.lblSubtitle2, Me.lblSubtitle1})
        Me.XrPanel2.Dpi = 254.0!
        resources.ApplyResources(Me.XrPanel2, "XrPanel2")
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 10, 254.0!)
        Me.XrPanel2.StylePriority.UsePadding = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'lblTitulo
        '
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Multiline = True
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 13, 13, 254.0!)
        Me.lblTitulo.StylePriority.UseBackColor = False
        Me.lblTitulo.StylePriority.UseFont = False
        Me.lblTitulo.StylePriority.UsePadding = False
        Me.lblTitulo.StylePriority.UseTextAlignment = False
        '
        'lblSubtitle2
        '
        resources.ApplyResources(Me.lblSubtitle2, "lblSubtitle2")
        Me.lblSubtitle2.Dpi = 254.0!
        Me.lblSubtitle2.Multiline = True
        Me.lblSubtitle2.Name = "lblSubtitle2"
        Me.lblSubtitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 13, 0, 254.0!)
        Me.lblSubtitle2.StylePriority.UseBackColor = False
        Me.lblSubtitle2.StylePriority.UseFont = False
        Me.lblSubtitle2.StylePriority.UsePadding = False
        Me.lblSubtitle2.StylePriority.UseTextAlignment = False
        '
        'lblSubtitle1
        '
        resources.ApplyResources(Me.lblSubtitle1, "lblSubtitle1")
        Me.lblSubtitle1.Dpi = 254.0!
        Me.lblSubtitle1.Multiline = True
        Me.lblSubtitle1.Name = "lblSubtitle1"
        Me.lblSubtitle1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 13, 13, 254.0!)
        Me.lblSubtitle1.StylePriority.UseBackColor = False
        Me.lblSubtitle1.StylePriority.UseBorderColor = False
        Me.lblSubtitle1.StylePriority.UseFont = False
        Me.lblSubtitle1.StylePriority.UsePadding = False
        Me.lblSubtitle1.StylePriority.UseTextAlignment = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel54, Me.XrLabel53, Me.XrLabel52, Me.XrLine1})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 200
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.PageFooter, "PageFooter")
        '
        'XrLabel54
        '
        Me.XrLabel54.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel54.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel54, "XrLabel54")
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel54.StylePriority.UseBorders = False
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.StylePriority.UseTextAlignment = False
        '
        'XrLabel53
        '
        Me.XrLabel53.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel53.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel53, "XrLabel53")
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel53.StylePriority.UseBorders = False
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.StylePriority.UseTextAlignment = False
        '
        'XrLabel52
        '
        Me.XrLabel52.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel52.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel52, "XrLabel52")
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel52.StylePriority.UseBorders = False
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 3
        resources.ApplyResources(Me.XrLine1, "XrLine1")
        Me.XrLine1.Name = "XrLine1"
        '
        'GroupHeaderData
        '
        Me.GroupHeaderData.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.XrLabel46, Me.lblLugar2, Me.lblFecha2, Me.XrLabel49, Me.XrLabel48, Me.XrLabel51})
        Me.GroupHeaderData.Dpi = 254.0!
        Me.GroupHeaderData.Height = 2311
        Me.GroupHeaderData.Name = "GroupHeaderData"
        resources.ApplyResources(Me.GroupHeaderData, "GroupHeaderData")
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel45, Me.lblFecha, Me.XrLabel43, Me.lblLugar, Me.XrLabel41, Me.checkVacaciones, Me.checkDisponible, Me.XrLabel40, Me.checkTrabajoDistintoConduccion, Me.XrLabel39, Me.checkVehiculoReglamento, Me.XrLabel38, Me.checkPermisoDescanso, Me.XrLabel37, Me.XrLabel36, Me.XrLabel35, Me.lblFinalPeriodo, Me.XrLabel33, Me.lblInicioPeriodo, Me.XrLabel31, Me.XrLabel30, Me.lblIdentificacion, Me.lblFechaContratacion, Me.XrLabel27, Me.XrLabel26, Me.lblFechaNacimiento, Me.XrLabel24, Me.lblApellidosNombreConductor, Me.XrLabel22, Me.XrLabel21, Me.lblCargoEmpresa, Me.XrLabel19, Me.lblApellidosNombreEmpresa, Me.XrLabel17, Me.lblSection2, Me.lblCorreoElectronico, Me.XrLabel14, Me.lblFax, Me.XrLabel12, Me.lblTelefono, Me.XrLabel10, Me.lblLocalizacion, Me.lblNombreEmpresa, Me.XrLabel7, Me.XrLabel5, Me.lblSection1, Me.checkBajaEnfermedad})
        Me.XrPanel1.Dpi = 254.0!
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrPanel1.StylePriority.UseBorders = False
        Me.XrPanel1.StylePriority.UsePadding = False
        '
        'XrLabel45
        '
        Me.XrLabel45.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel45.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel45, "XrLabel45")
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel45.StylePriority.UseBorders = False
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        '
        'lblFecha
        '
        Me.lblFecha.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFecha.Dpi = 254.0!
        resources.ApplyResources(Me.lblFecha, "lblFecha")
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFecha.StylePriority.UseBorders = False
        Me.lblFecha.StylePriority.UseFont = False
        '
        'XrLabel43
        '
        Me.XrLabel43.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel43.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel43, "XrLabel43")
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel43.StylePriority.UseBorders = False
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        '
        'lblLugar
        '
        Me.lblLugar.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblLugar.Dpi = 254.0!
        resources.ApplyResources(Me.lblLugar, "lblLugar")
        Me.lblLugar.Name = "lblLugar"
        Me.lblLugar.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLugar.StylePriority.UseBorders = False
        Me.lblLugar.StylePriority.UseFont = False
        '
        'XrLabel41
        '
        Me.XrLabel41.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel41.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel41, "XrLabel41")
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel41.StylePriority.UseBorders = False
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        '
        'checkVacaciones
        '
        Me.checkVacaciones.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.checkVacaciones.Dpi = 254.0!
        resources.ApplyResources(Me.checkVacaciones, "checkVacaciones")
        Me.checkVacaciones.Name = "checkVacaciones"
        Me.checkVacaciones.StylePriority.UseBorders = False
        Me.checkVacaciones.StylePriority.UseFont = False
        Me.checkVacaciones.StylePriority.UseTextAlignment = False
        '
        'checkDisponible
        '
        Me.checkDisponible.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.checkDisponible.Dpi = 254.0!
        resources.ApplyResources(Me.checkDisponible, "checkDisponible")
        Me.checkDisponible.Name = "checkDisponible"
        Me.checkDisponible.StylePriority.UseBorders = False
        Me.checkDisponible.StylePriority.UseFont = False
        Me.checkDisponible.StylePriority.UseTextAlignment = False
        '
        'XrLabel40
        '
        Me.XrLabel40.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel40.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel40, "XrLabel40")
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel40.StylePriority.UseBorders = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        '
        'checkTrabajoDistintoConduccion
        '
        Me.checkTrabajoDistintoConduccion.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.checkTrabajoDistintoConduccion.Dpi = 254.0!
        resources.ApplyResources(Me.checkTrabajoDistintoConduccion, "checkTrabajoDistintoConduccion")
        Me.checkTrabajoDistintoConduccion.Name = "checkTrabajoDistintoConduccion"
        Me.checkTrabajoDistintoConduccion.StylePriority.UseBorders = False
        Me.checkTrabajoDistintoConduccion.StylePriority.UseFont = False
        Me.checkTrabajoDistintoConduccion.StylePriority.UseTextAlignment = False
        '
        'XrLabel39
        '
        Me.XrLabel39.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel39.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel39, "XrLabel39")
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        '
        'checkVehiculoReglamento
        '
        Me.checkVehiculoReglamento.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.checkVehiculoReglamento.Dpi = 254.0!
        resources.ApplyResources(Me.checkVehiculoReglamento, "checkVehiculoReglamento")
        Me.checkVehiculoReglamento.Name = "checkVehiculoReglamento"
        Me.checkVehiculoReglamento.StylePriority.UseBorders = False
        Me.checkVehiculoReglamento.StylePriority.UseFont = False
        Me.checkVehiculoReglamento.StylePriority.UseTextAlignment = False
        '
        'XrLabel38
        '
        Me.XrLabel38.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel38.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel38, "XrLabel38")
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel38.StylePriority.UseBorders = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        '
        'checkPermisoDescanso
        '
        Me.checkPermisoDescanso.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.checkPermisoDescanso.Dpi = 254.0!
        resources.ApplyResources(Me.checkPermisoDescanso, "checkPermisoDescanso")
        Me.checkPermisoDescanso.Name = "checkPermisoDescanso"
        Me.checkPermisoDescanso.StylePriority.UseBorders = False
        Me.checkPermisoDescanso.StylePriority.UseFont = False
        Me.checkPermisoDescanso.StylePriority.UseTextAlignment = False
        '
        'XrLabel37
        '
        Me.XrLabel37.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel37.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel37, "XrLabel37")
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        '
        'XrLabel36
        '
        Me.XrLabel36.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel36.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel36, "XrLabel36")
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        '
        'XrLabel35
        '
        Me.XrLabel35.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel35.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel35, "XrLabel35")
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        '
        'lblFinalPeriodo
        '
        Me.lblFinalPeriodo.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFinalPeriodo.Dpi = 254.0!
        resources.ApplyResources(Me.lblFinalPeriodo, "lblFinalPeriodo")
        Me.lblFinalPeriodo.Name = "lblFinalPeriodo"
        Me.lblFinalPeriodo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFinalPeriodo.StylePriority.UseBorders = False
        Me.lblFinalPeriodo.StylePriority.UseFont = False
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel33.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel33, "XrLabel33")
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        '
        'lblInicioPeriodo
        '
        Me.lblInicioPeriodo.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblInicioPeriodo.Dpi = 254.0!
        resources.ApplyResources(Me.lblInicioPeriodo, "lblInicioPeriodo")
        Me.lblInicioPeriodo.Name = "lblInicioPeriodo"
        Me.lblInicioPeriodo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInicioPeriodo.StylePriority.UseBorders = False
        Me.lblInicioPeriodo.StylePriority.UseFont = False
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel31.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel31, "XrLabel31")
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel30.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel30, "XrLabel30")
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        '
        'lblIdentificacion
        '
        Me.lblIdentificacion.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblIdentificacion.Dpi = 254.0!
        resources.ApplyResources(Me.lblIdentificacion, "lblIdentificacion")
        Me.lblIdentificacion.Name = "lblIdentificacion"
        Me.lblIdentificacion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblIdentificacion.StylePriority.UseBorders = False
        Me.lblIdentificacion.StylePriority.UseFont = False
        '
        'lblFechaContratacion
        '
        Me.lblFechaContratacion.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFechaContratacion.Dpi = 254.0!
        resources.ApplyResources(Me.lblFechaContratacion, "lblFechaContratacion")
        Me.lblFechaContratacion.Name = "lblFechaContratacion"
        Me.lblFechaContratacion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFechaContratacion.StylePriority.UseBorders = False
        Me.lblFechaContratacion.StylePriority.UseFont = False
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel27.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel27, "XrLabel27")
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel26.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel26, "XrLabel26")
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        '
        'lblFechaNacimiento
        '
        Me.lblFechaNacimiento.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFechaNacimiento.Dpi = 254.0!
        resources.ApplyResources(Me.lblFechaNacimiento, "lblFechaNacimiento")
        Me.lblFechaNacimiento.Name = "lblFechaNacimiento"
        Me.lblFechaNacimiento.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFechaNacimiento.StylePriority.UseBorders = False
        Me.lblFechaNacimiento.StylePriority.UseFont = False
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel24.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel24, "XrLabel24")
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        '
        'lblApellidosNombreConductor
        '
        Me.lblApellidosNombreConductor.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblApellidosNombreConductor.Dpi = 254.0!
        resources.ApplyResources(Me.lblApellidosNombreConductor, "lblApellidosNombreConductor")
        Me.lblApellidosNombreConductor.Name = "lblApellidosNombreConductor"
        Me.lblApellidosNombreConductor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblApellidosNombreConductor.StylePriority.UseBorders = False
        Me.lblApellidosNombreConductor.StylePriority.UseFont = False
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel22.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel22, "XrLabel22")
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel21.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel21, "XrLabel21")
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        '
        'lblCargoEmpresa
        '
        Me.lblCargoEmpresa.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblCargoEmpresa.Dpi = 254.0!
        resources.ApplyResources(Me.lblCargoEmpresa, "lblCargoEmpresa")
        Me.lblCargoEmpresa.Name = "lblCargoEmpresa"
        Me.lblCargoEmpresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCargoEmpresa.StylePriority.UseBorders = False
        Me.lblCargoEmpresa.StylePriority.UseFont = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel19, "XrLabel19")
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        '
        'lblApellidosNombreEmpresa
        '
        Me.lblApellidosNombreEmpresa.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblApellidosNombreEmpresa.Dpi = 254.0!
        resources.ApplyResources(Me.lblApellidosNombreEmpresa, "lblApellidosNombreEmpresa")
        Me.lblApellidosNombreEmpresa.Name = "lblApellidosNombreEmpresa"
        Me.lblApellidosNombreEmpresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblApellidosNombreEmpresa.StylePriority.UseBorders = False
        Me.lblApellidosNombreEmpresa.StylePriority.UseFont = False
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel17.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel17, "XrLabel17")
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        '
        'lblSection2
        '
        Me.lblSection2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblSection2.Dpi = 254.0!
        resources.ApplyResources(Me.lblSection2, "lblSection2")
        Me.lblSection2.Name = "lblSection2"
        Me.lblSection2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSection2.StylePriority.UseBorders = False
        Me.lblSection2.StylePriority.UseFont = False
        '
        'lblCorreoElectronico
        '
        Me.lblCorreoElectronico.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblCorreoElectronico.Dpi = 254.0!
        resources.ApplyResources(Me.lblCorreoElectronico, "lblCorreoElectronico")
        Me.lblCorreoElectronico.Name = "lblCorreoElectronico"
        Me.lblCorreoElectronico.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCorreoElectronico.StylePriority.UseBorders = False
        Me.lblCorreoElectronico.StylePriority.UseFont = False
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel14, "XrLabel14")
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        '
        'lblFax
        '
        Me.lblFax.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFax.Dpi = 254.0!
        resources.ApplyResources(Me.lblFax, "lblFax")
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFax.StylePriority.UseBorders = False
        Me.lblFax.StylePriority.UseFont = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel12, "XrLabel12")
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        '
        'lblTelefono
        '
        Me.lblTelefono.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTelefono.Dpi = 254.0!
        resources.ApplyResources(Me.lblTelefono, "lblTelefono")
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTelefono.StylePriority.UseBorders = False
        Me.lblTelefono.StylePriority.UseFont = False
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel10, "XrLabel10")
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        '
        'lblLocalizacion
        '
        Me.lblLocalizacion.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblLocalizacion.Dpi = 254.0!
        resources.ApplyResources(Me.lblLocalizacion, "lblLocalizacion")
        Me.lblLocalizacion.Name = "lblLocalizacion"
        Me.lblLocalizacion.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLocalizacion.StylePriority.UseBorders = False
        Me.lblLocalizacion.StylePriority.UseFont = False
        '
        'lblNombreEmpresa
        '
        Me.lblNombreEmpresa.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblNombreEmpresa.Dpi = 254.0!
        resources.ApplyResources(Me.lblNombreEmpresa, "lblNombreEmpresa")
        Me.lblNombreEmpresa.Name = "lblNombreEmpresa"
        Me.lblNombreEmpresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNombreEmpresa.StylePriority.UseBorders = False
        Me.lblNombreEmpresa.StylePriority.UseFont = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        '
        'lblSection1
        '
        Me.lblSection1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblSection1.Dpi = 254.0!
        resources.ApplyResources(Me.lblSection1, "lblSection1")
        Me.lblSection1.Name = "lblSection1"
        Me.lblSection1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSection1.StylePriority.UseBorders = False
        Me.lblSection1.StylePriority.UseFont = False
        '
        'checkBajaEnfermedad
        '
        Me.checkBajaEnfermedad.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.checkBajaEnfermedad.Dpi = 254.0!
        resources.ApplyResources(Me.checkBajaEnfermedad, "checkBajaEnfermedad")
        Me.checkBajaEnfermedad.Name = "checkBajaEnfermedad"
        Me.checkBajaEnfermedad.StylePriority.UseBorders = False
        Me.checkBajaEnfermedad.StylePriority.UseFont = False
        Me.checkBajaEnfermedad.StylePriority.UseTextAlignment = False
        '
        'XrLabel46
        '
        Me.XrLabel46.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel46.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel46, "XrLabel46")
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel46.StylePriority.UseBorders = False
        Me.XrLabel46.StylePriority.UseFont = False
        '
        'lblLugar2
        '
        Me.lblLugar2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblLugar2.Dpi = 254.0!
        resources.ApplyResources(Me.lblLugar2, "lblLugar2")
        Me.lblLugar2.Name = "lblLugar2"
        Me.lblLugar2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLugar2.StylePriority.UseBorders = False
        Me.lblLugar2.StylePriority.UseFont = False
        '
        'lblFecha2
        '
        Me.lblFecha2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFecha2.Dpi = 254.0!
        resources.ApplyResources(Me.lblFecha2, "lblFecha2")
        Me.lblFecha2.Name = "lblFecha2"
        Me.lblFecha2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFecha2.StylePriority.UseBorders = False
        Me.lblFecha2.StylePriority.UseFont = False
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel49.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel49, "XrLabel49")
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        '
        'XrLabel48
        '
        Me.XrLabel48.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel48.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel48, "XrLabel48")
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        '
        'XrLabel51
        '
        Me.XrLabel51.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel51.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel51, "XrLabel51")
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel51.StylePriority.UseBorders = False
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.StylePriority.UseTextAlignment = False
        '
        'repActividades
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeaderData})
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repActividades.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repActividades.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repActividades.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repActividades.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repActividades.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repActividades.ExportOptions.Pdf.DocumentOptions.Application")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repActividades.ExportOptions.Pdf.DocumentOptions.Author")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repActividades.ExportOptions.Pdf.DocumentOptions.Keywords")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repActividades.ExportOptions.Pdf.DocumentOptions.Subject")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repActividades.ExportOptions.Pdf.DocumentOptions.Title")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repActividades.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repActividades.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repActividades.ExportOptions.Xlsx.SheetName")
        resources.ApplyResources(Me, "$this")
        Me.GridSize = New System.Drawing.Size(2, 2)
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 20, 51)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "9.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Public WithEvents lblSubtitle1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblSubtitle2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSection1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSection2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Public WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Public WithEvents lblLocalizacion As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblNombreEmpresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeaderData As DevExpress.XtraReports.UI.GroupHeaderBand
    Public WithEvents lblTelefono As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFax As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblCargoEmpresa As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblApellidosNombreEmpresa As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblCorreoElectronico As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblIdentificacion As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFechaContratacion As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFechaNacimiento As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblApellidosNombreConductor As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFinalPeriodo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblInicioPeriodo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents checkBajaEnfermedad As DevExpress.XtraReports.UI.XRCheckBox
    Public WithEvents checkVacaciones As DevExpress.XtraReports.UI.XRCheckBox
    Public WithEvents checkDisponible As DevExpress.XtraReports.UI.XRCheckBox
    Public WithEvents checkTrabajoDistintoConduccion As DevExpress.XtraReports.UI.XRCheckBox
    Public WithEvents checkVehiculoReglamento As DevExpress.XtraReports.UI.XRCheckBox
    Public WithEvents checkPermisoDescanso As DevExpress.XtraReports.UI.XRCheckBox
    Public WithEvents lblFecha As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblLugar As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblLugar2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents lblFecha2 As DevExpress.XtraReports.UI.XRLabel

End Class
