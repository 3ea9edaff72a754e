<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repAnalisisFicheroConductorJornadasTrabajadas
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Component reference requerido por el Diseñador de informes.
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de informes requiere el siguiente procedimiento
    'Puede modificarlo usando el Diseñador de informes. 
    'No lo modifique usando el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repAnalisisFicheroConductorJornadasTrabajadas))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.Day31 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day30 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day29 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day28 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day27 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day26 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day25 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day24 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day23 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day22 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day21 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day20 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day19 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day18 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day17 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day16 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day15 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day14 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day13 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day12 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day11 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day10 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day9 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day8 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day7 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day6 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day5 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day4 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day3 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day2 = New DevExpress.XtraReports.UI.XRLabel
        Me.Day1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.ActivityMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ActivityMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Day31, Me.Day30, Me.Day29, Me.Day28, Me.Day27, Me.Day26, Me.Day25, Me.Day24, Me.Day23, Me.Day22, Me.Day21, Me.Day20, Me.Day19, Me.Day18, Me.Day17, Me.Day16, Me.Day15, Me.Day14, Me.Day13, Me.Day12, Me.Day11, Me.Day10, Me.Day9, Me.Day8, Me.Day7, Me.Day6, Me.Day5, Me.Day4, Me.Day3, Me.Day2, Me.Day1, Me.XrLabel1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 49
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'Day31
        '
        Me.Day31.Dpi = 254.0!
        resources.ApplyResources(Me.Day31, "Day31")
        Me.Day31.Name = "Day31"
        Me.Day31.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day31.StylePriority.UseFont = False
        Me.Day31.StylePriority.UsePadding = False
        Me.Day31.StylePriority.UseTextAlignment = False
        '
        'Day30
        '
        Me.Day30.Dpi = 254.0!
        resources.ApplyResources(Me.Day30, "Day30")
        Me.Day30.Name = "Day30"
        Me.Day30.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day30.StylePriority.UseFont = False
        Me.Day30.StylePriority.UsePadding = False
        Me.Day30.StylePriority.UseTextAlignment = False
        '
        'Day29
        '
        Me.Day29.Dpi = 254.0!
        resources.ApplyResources(Me.Day29, "Day29")
        Me.Day29.Name = "Day29"
        Me.Day29.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day29.StylePriority.UseFont = False
        Me.Day29.StylePriority.UsePadding = False
        Me.Day29.StylePriority.UseTextAlignment = False
        '
        'Day28
        '
        Me.Day28.Dpi = 254.0!
        resources.ApplyResources(Me.Day28, "Day28")
        Me.Day28.Name = "Day28"
        Me.Day28.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day28.StylePriority.UseFont = False
        Me.Day28.StylePriority.UsePadding = False
        Me.Day28.StylePriority.UseTextAlignment = False
        '
        'Day27
        '
        Me.Day27.Dpi = 254.0!
        resources.ApplyResources(Me.Day27, "Day27")
        Me.Day27.Name = "Day27"
        Me.Day27.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day27.StylePriority.UseFont = False
        Me.Day27.StylePriority.UsePadding = False
        Me.Day27.StylePriority.UseTextAlignment = False
        '
        'Day26
        '
        Me.Day26.Dpi = 254.0!
        resources.ApplyResources(Me.Day26, "Day26")
        Me.Day26.Name = "Day26"
        Me.Day26.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day26.StylePriority.UseFont = False
        Me.Day26.StylePriority.UsePadding = False
        Me.Day26.StylePriority.UseTextAlignment = False
        '
        'Day25
        '
        Me.Day25.Dpi = 254.0!
        resources.ApplyResources(Me.Day25, "Day25")
        Me.Day25.Name = "Day25"
        Me.Day25.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day25.StylePriority.UseFont = False
        Me.Day25.StylePriority.UsePadding = False
        Me.Day25.StylePriority.UseTextAlignment = False
        '
        'Day24
        '
        Me.Day24.Dpi = 254.0!
        resources.ApplyResources(Me.Day24, "Day24")
        Me.Day24.Name = "Day24"
        Me.Day24.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day24.StylePriority.UseFont = False
        Me.Day24.StylePriority.UsePadding = False
        Me.Day24.StylePriority.UseTextAlignment = False
        '
        'Day23
        '
        Me.Day23.Dpi = 254.0!
        resources.ApplyResources(Me.Day23, "Day23")
        Me.Day23.Name = "Day23"
        Me.Day23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day23.StylePriority.UseFont = False
        Me.Day23.StylePriority.UsePadding = False
        Me.Day23.StylePriority.UseTextAlignment = False
        '
        'Day22
        '
        Me.Day22.Dpi = 254.0!
        resources.ApplyResources(Me.Day22, "Day22")
        Me.Day22.Name = "Day22"
        Me.Day22.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day22.StylePriority.UseFont = False
        Me.Day22.StylePriority.UsePadding = False
        Me.Day22.StylePriority.UseTextAlignment = False
        '
        'Day21
        '
        Me.Day21.Dpi = 254.0!
        resources.ApplyResources(Me.Day21, "Day21")
        Me.Day21.Name = "Day21"
        Me.Day21.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day21.StylePriority.UseFont = False
        Me.Day21.StylePriority.UsePadding = False
        Me.Day21.StylePriority.UseTextAlignment = False
        '
        'Day20
        '
        Me.Day20.Dpi = 254.0!
        resources.ApplyResources(Me.Day20, "Day20")
        Me.Day20.Name = "Day20"
        Me.Day20.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day20.StylePriority.UseFont = False
        Me.Day20.StylePriority.UsePadding = False
        Me.Day20.StylePriority.UseTextAlignment = False
        '
        'Day19
        '
        Me.Day19.Dpi = 254.0!
        resources.ApplyResources(Me.Day19, "Day19")
        Me.Day19.Name = "Day19"
        Me.Day19.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day19.StylePriority.UseFont = False
        Me.Day19.StylePriority.UsePadding = False
        Me.Day19.StylePriority.UseTextAlignment = False
        '
        'Day18
        '
        Me.Day18.Dpi = 254.0!
        resources.ApplyResources(Me.Day18, "Day18")
        Me.Day18.Name = "Day18"
        Me.Day18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day18.StylePriority.UseFont = False
        Me.Day18.StylePriority.UsePadding = False
        Me.Day18.StylePriority.UseTextAlignment = False
        '
        'Day17
        '
        Me.Day17.Dpi = 254.0!
        resources.ApplyResources(Me.Day17, "Day17")
        Me.Day17.Name = "Day17"
        Me.Day17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day17.StylePriority.UseFont = False
        Me.Day17.StylePriority.UsePadding = False
        Me.Day17.StylePriority.UseTextAlignment = False
        '
        'Day16
        '
        Me.Day16.Dpi = 254.0!
        resources.ApplyResources(Me.Day16, "Day16")
        Me.Day16.Name = "Day16"
        Me.Day16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day16.StylePriority.UseFont = False
        Me.Day16.StylePriority.UsePadding = False
        Me.Day16.StylePriority.UseTextAlignment = False
        '
        'Day15
        '
        Me.Day15.Dpi = 254.0!
        resources.ApplyResources(Me.Day15, "Day15")
        Me.Day15.Name = "Day15"
        Me.Day15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day15.StylePriority.UseFont = False
        Me.Day15.StylePriority.UsePadding = False
        Me.Day15.StylePriority.UseTextAlignment = False
        '
        'Day14
        '
        Me.Day14.Dpi = 254.0!
        resources.ApplyResources(Me.Day14, "Day14")
        Me.Day14.Name = "Day14"
        Me.Day14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day14.StylePriority.UseFont = False
        Me.Day14.StylePriority.UsePadding = False
        Me.Day14.StylePriority.UseTextAlignment = False
        '
        'Day13
        '
        Me.Day13.Dpi = 254.0!
        resources.ApplyResources(Me.Day13, "Day13")
        Me.Day13.Name = "Day13"
        Me.Day13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day13.StylePriority.UseFont = False
        Me.Day13.StylePriority.UsePadding = False
        Me.Day13.StylePriority.UseTextAlignment = False
        '
        'Day12
        '
        Me.Day12.Dpi = 254.0!
        resources.ApplyResources(Me.Day12, "Day12")
        Me.Day12.Name = "Day12"
        Me.Day12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day12.StylePriority.UseFont = False
        Me.Day12.StylePriority.UsePadding = False
        Me.Day12.StylePriority.UseTextAlignment = False
        '
        'Day11
        '
        Me.Day11.Dpi = 254.0!
        resources.ApplyResources(Me.Day11, "Day11")
        Me.Day11.Name = "Day11"
        Me.Day11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day11.StylePriority.UseFont = False
        Me.Day11.StylePriority.UsePadding = False
        Me.Day11.StylePriority.UseTextAlignment = False
        '
        'Day10
        '
        Me.Day10.Dpi = 254.0!
        resources.ApplyResources(Me.Day10, "Day10")
        Me.Day10.Name = "Day10"
        Me.Day10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day10.StylePriority.UseFont = False
        Me.Day10.StylePriority.UsePadding = False
        Me.Day10.StylePriority.UseTextAlignment = False
        '
        'Day9
        '
        Me.Day9.Dpi = 254.0!
        resources.ApplyResources(Me.Day9, "Day9")
        Me.Day9.Name = "Day9"
        Me.Day9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day9.StylePriority.UseFont = False
        Me.Day9.StylePriority.UsePadding = False
        Me.Day9.StylePriority.UseTextAlignment = False
        '
        'Day8
        '
        Me.Day8.Dpi = 254.0!
        resources.ApplyResources(Me.Day8, "Day8")
        Me.Day8.Name = "Day8"
        Me.Day8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day8.StylePriority.UseFont = False
        Me.Day8.StylePriority.UsePadding = False
        Me.Day8.StylePriority.UseTextAlignment = False
        '
        'Day7
        '
        Me.Day7.Dpi = 254.0!
        resources.ApplyResources(Me.Day7, "Day7")
        Me.Day7.Name = "Day7"
        Me.Day7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day7.StylePriority.UseFont = False
        Me.Day7.StylePriority.UsePadding = False
        Me.Day7.StylePriority.UseTextAlignment = False
        '
        'Day6
        '
        Me.Day6.Dpi = 254.0!
        resources.ApplyResources(Me.Day6, "Day6")
        Me.Day6.Name = "Day6"
        Me.Day6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day6.StylePriority.UseFont = False
        Me.Day6.StylePriority.UsePadding = False
        Me.Day6.StylePriority.UseTextAlignment = False
        '
        'Day5
        '
        Me.Day5.Dpi = 254.0!
        resources.ApplyResources(Me.Day5, "Day5")
        Me.Day5.Name = "Day5"
        Me.Day5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day5.StylePriority.UseFont = False
        Me.Day5.StylePriority.UsePadding = False
        Me.Day5.StylePriority.UseTextAlignment = False
        '
        'Day4
        '
        Me.Day4.Dpi = 254.0!
        resources.ApplyResources(Me.Day4, "Day4")
        Me.Day4.Name = "Day4"
        Me.Day4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day4.StylePriority.UseFont = False
        Me.Day4.StylePriority.UsePadding = False
        Me.Day4.StylePriority.UseTextAlignment = False
        '
        'Day3
        '
        Me.Day3.Dpi = 254.0!
        resources.ApplyResources(Me.Day3, "Day3")
        Me.Day3.Name = "Day3"
        Me.Day3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day3.StylePriority.UseFont = False
        Me.Day3.StylePriority.UsePadding = False
        Me.Day3.StylePriority.UseTextAlignment = False
        '
        'Day2
        '
        Me.Day2.Dpi = 254.0!
        resources.ApplyResources(Me.Day2, "Day2")
        Me.Day2.Name = "Day2"
        Me.Day2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day2.StylePriority.UseFont = False
        Me.Day2.StylePriority.UsePadding = False
        Me.Day2.StylePriority.UseTextAlignment = False
        '
        'Day1
        '
        Me.Day1.Dpi = 254.0!
        resources.ApplyResources(Me.Day1, "Day1")
        Me.Day1.Name = "Day1"
        Me.Day1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 254.0!)
        Me.Day1.StylePriority.UseFont = False
        Me.Day1.StylePriority.UsePadding = False
        Me.Day1.StylePriority.UseTextAlignment = False
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Description")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseFont = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.XrLabel13})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.Height = 126
        Me.ReportHeader.Name = "ReportHeader"
        resources.ApplyResources(Me.ReportHeader, "ReportHeader")
        '
        'XrPanel1
        '
        Me.XrPanel1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel63, Me.XrLabel62, Me.XrLabel61, Me.XrLabel60, Me.XrLabel59, Me.XrLabel58, Me.XrLabel57, Me.XrLabel56, Me.XrLabel55, Me.XrLabel54, Me.XrLabel53, Me.XrLabel52, Me.XrLabel51, Me.XrLabel50, Me.XrLabel49, Me.XrLabel48, Me.XrLabel47, Me.XrLabel46, Me.XrLabel45, Me.XrLabel44, Me.XrLabel43, Me.XrLabel42, Me.XrLabel41, Me.XrLabel40, Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.XrLabel36, Me.XrLabel35, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.StylePriority.UseBackColor = False
        '
        'XrLabel63
        '
        Me.XrLabel63.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel63, "XrLabel63")
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel63.StylePriority.UseFont = False
        Me.XrLabel63.StylePriority.UseTextAlignment = False
        '
        'XrLabel62
        '
        Me.XrLabel62.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel62, "XrLabel62")
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel62.StylePriority.UseFont = False
        Me.XrLabel62.StylePriority.UseTextAlignment = False
        '
        'XrLabel61
        '
        Me.XrLabel61.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel61, "XrLabel61")
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel61.StylePriority.UseFont = False
        Me.XrLabel61.StylePriority.UseTextAlignment = False
        '
        'XrLabel60
        '
        Me.XrLabel60.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel60, "XrLabel60")
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.StylePriority.UseTextAlignment = False
        '
        'XrLabel59
        '
        Me.XrLabel59.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel59, "XrLabel59")
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.StylePriority.UseTextAlignment = False
        '
        'XrLabel58
        '
        Me.XrLabel58.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel58, "XrLabel58")
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.StylePriority.UseTextAlignment = False
        '
        'XrLabel57
        '
        Me.XrLabel57.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel57, "XrLabel57")
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.StylePriority.UseTextAlignment = False
        '
        'XrLabel56
        '
        Me.XrLabel56.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel56, "XrLabel56")
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.StylePriority.UseTextAlignment = False
        '
        'XrLabel55
        '
        Me.XrLabel55.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel55, "XrLabel55")
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.StylePriority.UseTextAlignment = False
        '
        'XrLabel54
        '
        Me.XrLabel54.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel54, "XrLabel54")
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.StylePriority.UseTextAlignment = False
        '
        'XrLabel53
        '
        Me.XrLabel53.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel53, "XrLabel53")
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.StylePriority.UseTextAlignment = False
        '
        'XrLabel52
        '
        Me.XrLabel52.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel52, "XrLabel52")
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        '
        'XrLabel51
        '
        Me.XrLabel51.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel51, "XrLabel51")
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.StylePriority.UseTextAlignment = False
        '
        'XrLabel50
        '
        Me.XrLabel50.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel50, "XrLabel50")
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        '
        'XrLabel49
        '
        Me.XrLabel49.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel49, "XrLabel49")
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        '
        'XrLabel48
        '
        Me.XrLabel48.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel48, "XrLabel48")
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        '
        'XrLabel47
        '
        Me.XrLabel47.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel47, "XrLabel47")
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        '
        'XrLabel46
        '
        Me.XrLabel46.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel46, "XrLabel46")
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        '
        'XrLabel45
        '
        Me.XrLabel45.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel45, "XrLabel45")
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        '
        'XrLabel44
        '
        Me.XrLabel44.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel44, "XrLabel44")
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        '
        'XrLabel43
        '
        Me.XrLabel43.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel43, "XrLabel43")
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        '
        'XrLabel42
        '
        Me.XrLabel42.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel42, "XrLabel42")
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        '
        'XrLabel41
        '
        Me.XrLabel41.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel41, "XrLabel41")
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        '
        'XrLabel40
        '
        Me.XrLabel40.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel40, "XrLabel40")
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        '
        'XrLabel39
        '
        Me.XrLabel39.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel39, "XrLabel39")
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        '
        'XrLabel38
        '
        Me.XrLabel38.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel38, "XrLabel38")
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        '
        'XrLabel37
        '
        Me.XrLabel37.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel37, "XrLabel37")
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        '
        'XrLabel36
        '
        Me.XrLabel36.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel36, "XrLabel36")
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        '
        'XrLabel35
        '
        Me.XrLabel35.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel35, "XrLabel35")
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel7, "XrLabel7")
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        resources.ApplyResources(Me.XrLabel5, "XrLabel5")
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        '
        'XrLabel13
        '
        resources.ApplyResources(Me.XrLabel13, "XrLabel13")
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel13.BorderWidth = 0
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        '
        'ActivityMonthBindingSource
        '
        Me.ActivityMonthBindingSource.DataSource = GetType(DigitalTacho.FileTGD.ActivityMonth)
        '
        'repAnalisisFicheroConductorJornadasTrabajadas
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader})
        Me.DataSource = Me.ActivityMonthBindingSource
        Me.Dpi = 254.0!
        Me.ExportOptions.Csv.EncodingType = CType(resources.GetObject("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Csv.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Html.CharacterSet = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Html.CharacterSet")
        Me.ExportOptions.Html.Title = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Html.Title")
        Me.ExportOptions.Mht.CharacterSet = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Mht.CharacterSet")
        Me.ExportOptions.Mht.Title = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Mht.Title")
        Me.ExportOptions.Pdf.DocumentOptions.Application = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Pdf.DocumentOptions.Appl" & _
                "ication")
        Me.ExportOptions.Pdf.DocumentOptions.Author = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Pdf.DocumentOptions.Auth" & _
                "or")
        Me.ExportOptions.Pdf.DocumentOptions.Keywords = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Pdf.DocumentOptions.Keyw" & _
                "ords")
        Me.ExportOptions.Pdf.DocumentOptions.Subject = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Pdf.DocumentOptions.Subj" & _
                "ect")
        Me.ExportOptions.Pdf.DocumentOptions.Title = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Pdf.DocumentOptions.Title" & _
                "")
        Me.ExportOptions.Text.EncodingType = CType(resources.GetObject("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Text.EncodingType"), DevExpress.XtraPrinting.EncodingType)
        Me.ExportOptions.Xls.SheetName = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Xls.SheetName")
        Me.ExportOptions.Xlsx.SheetName = resources.GetString("repAnalisisFicheroConductorJornadasTrabajadas.ExportOptions.Xlsx.SheetName")
        Me.Margins = New System.Drawing.Printing.Margins(0, 201, 0, 0)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.2"
        resources.ApplyResources(Me, "$this")
        CType(Me.ActivityMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ActivityMonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Day3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
End Class
