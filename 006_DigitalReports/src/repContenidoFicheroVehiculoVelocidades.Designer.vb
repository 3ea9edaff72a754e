<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repContenidoFicheroVehiculoVelocidades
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
        Me.components = New System.ComponentModel.Container

        Dim GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(repContenidoFicheroVehiculoVelocidades))

        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.GridDetailedSpeed = New DevExpress.XtraGrid.GridControl
        Me.VuSpeedRecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSpeed_00 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_01 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_02 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_03 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_04 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_05 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_06 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_07 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_08 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_09 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_31 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_33 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_34 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_35 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_36 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_37 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_38 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_39 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_40 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_41 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_42 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_43 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_44 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_45 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_46 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_47 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_48 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_49 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_50 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_51 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_52 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_53 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_54 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_55 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_56 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_57 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_58 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSpeed_59 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.ResumHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.GridDetailedSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuSpeedRecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResumHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GridColumn1
        '
        GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 7.75!)
        GridColumn1.AppearanceCell.Options.UseFont = True
        GridColumn1.AppearanceCell.Options.UseTextOptions = True
        GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        resources.ApplyResources(GridColumn1, "colBeginTime")
        GridColumn1.DisplayFormat.FormatString = "dd/MM/yy HH:mm"
        GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        GridColumn1.FieldName = "BeginTime"
        GridColumn1.MinWidth = 33
        GridColumn1.Name = "colBeginTime"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.WinControlContainer1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 228
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'WinControlContainer1
        '
        resources.ApplyResources(Me.WinControlContainer1, "WinControlContainer1")
        Me.WinControlContainer1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WinControlContainer1.BorderWidth = 1
        Me.WinControlContainer1.Dpi = 254.0!
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.WinControl = Me.GridDetailedSpeed
        '
        'GridDetailedSpeed
        '
        Me.GridDetailedSpeed.DataSource = Me.VuSpeedRecordBindingSource
        resources.ApplyResources(Me.GridDetailedSpeed, "GridDetailedSpeed")
        Me.GridDetailedSpeed.MainView = Me.GridView1
        Me.GridDetailedSpeed.Name = "GridDetailedSpeed"
        Me.GridDetailedSpeed.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VuSpeedRecordBindingSource
        '
        Me.VuSpeedRecordBindingSource.DataSource = GetType(DigitalTacho.FileTGD.Dictionary.vuSpeedRecord)
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.AppearancePrint.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.FilterPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.FilterPanel.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.FilterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.LightBlue
        Me.GridView1.AppearancePrint.FooterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.AppearancePrint.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.GroupFooter.BorderColor = System.Drawing.Color.Red
        Me.GridView1.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.Gold
        Me.GridView1.AppearancePrint.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.GroupRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.GroupRow.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.AppearancePrint.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.Lines.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView1.AppearancePrint.OddRow.BackColor = System.Drawing.Color.AliceBlue
        Me.GridView1.AppearancePrint.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.OddRow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView1.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.AppearancePrint.Preview.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.Preview.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.Preview.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.BackColor = System.Drawing.Color.Red
        Me.GridView1.AppearancePrint.Row.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.Row.Options.UseBorderColor = True
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {GridColumn1, Me.colSpeed_00, Me.colSpeed_01, Me.colSpeed_02, Me.colSpeed_03, Me.colSpeed_04, Me.colSpeed_05, Me.colSpeed_06, Me.colSpeed_07, Me.colSpeed_08, Me.colSpeed_09, Me.colSpeed_10, Me.colSpeed_11, Me.colSpeed_12, Me.colSpeed_13, Me.colSpeed_14, Me.colSpeed_15, Me.colSpeed_16, Me.colSpeed_17, Me.colSpeed_18, Me.colSpeed_19, Me.colSpeed_20, Me.colSpeed_21, Me.colSpeed_22, Me.colSpeed_23, Me.colSpeed_24, Me.colSpeed_25, Me.colSpeed_26, Me.colSpeed_27, Me.colSpeed_28, Me.colSpeed_29, Me.colSpeed_30, Me.colSpeed_31, Me.colSpeed_32, Me.colSpeed_33, Me.colSpeed_34, Me.colSpeed_35, Me.colSpeed_36, Me.colSpeed_37, Me.colSpeed_38, Me.colSpeed_39, Me.colSpeed_40, Me.colSpeed_41, Me.colSpeed_42, Me.colSpeed_43, Me.colSpeed_44, Me.colSpeed_45, Me.colSpeed_46, Me.colSpeed_47, Me.colSpeed_48, Me.colSpeed_49, Me.colSpeed_50, Me.colSpeed_51, Me.colSpeed_52, Me.colSpeed_53, Me.colSpeed_54, Me.colSpeed_55, Me.colSpeed_56, Me.colSpeed_57, Me.colSpeed_58, Me.colSpeed_59})
        Me.GridView1.GridControl = Me.GridDetailedSpeed
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsPrint.PrintPreview = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSpeed_00
        '
        Me.colSpeed_00.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_00.AppearanceCell.Options.UseFont = True
        Me.colSpeed_00.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_00.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_00.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_00.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_00, "colSpeed_00")
        Me.colSpeed_00.FieldName = "Speed_00"
        Me.colSpeed_00.MinWidth = 17
        Me.colSpeed_00.Name = "colSpeed_00"
        '
        'colSpeed_01
        '
        Me.colSpeed_01.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_01.AppearanceCell.Options.UseFont = True
        Me.colSpeed_01.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_01.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_01.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_01.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_01, "colSpeed_01")
        Me.colSpeed_01.FieldName = "Speed_01"
        Me.colSpeed_01.MinWidth = 17
        Me.colSpeed_01.Name = "colSpeed_01"
        '
        'colSpeed_02
        '
        Me.colSpeed_02.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_02.AppearanceCell.Options.UseFont = True
        Me.colSpeed_02.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_02.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_02.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_02.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_02, "colSpeed_02")
        Me.colSpeed_02.FieldName = "Speed_02"
        Me.colSpeed_02.MinWidth = 17
        Me.colSpeed_02.Name = "colSpeed_02"
        '
        'colSpeed_03
        '
        Me.colSpeed_03.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_03.AppearanceCell.Options.UseFont = True
        Me.colSpeed_03.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_03.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_03.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_03.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_03, "colSpeed_03")
        Me.colSpeed_03.FieldName = "Speed_03"
        Me.colSpeed_03.MinWidth = 17
        Me.colSpeed_03.Name = "colSpeed_03"
        '
        'colSpeed_04
        '
        Me.colSpeed_04.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_04.AppearanceCell.Options.UseFont = True
        Me.colSpeed_04.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_04.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_04.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_04.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_04, "colSpeed_04")
        Me.colSpeed_04.FieldName = "Speed_04"
        Me.colSpeed_04.MinWidth = 17
        Me.colSpeed_04.Name = "colSpeed_04"
        '
        'colSpeed_05
        '
        Me.colSpeed_05.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_05.AppearanceCell.Options.UseFont = True
        Me.colSpeed_05.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_05.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_05.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_05.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_05, "colSpeed_05")
        Me.colSpeed_05.FieldName = "Speed_05"
        Me.colSpeed_05.MinWidth = 17
        Me.colSpeed_05.Name = "colSpeed_05"
        '
        'colSpeed_06
        '
        Me.colSpeed_06.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_06.AppearanceCell.Options.UseFont = True
        Me.colSpeed_06.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_06.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_06.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_06.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_06, "colSpeed_06")
        Me.colSpeed_06.FieldName = "Speed_06"
        Me.colSpeed_06.MinWidth = 17
        Me.colSpeed_06.Name = "colSpeed_06"
        '
        'colSpeed_07
        '
        Me.colSpeed_07.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_07.AppearanceCell.Options.UseFont = True
        Me.colSpeed_07.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_07.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_07.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_07.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_07, "colSpeed_07")
        Me.colSpeed_07.FieldName = "Speed_07"
        Me.colSpeed_07.MinWidth = 17
        Me.colSpeed_07.Name = "colSpeed_07"
        '
        'colSpeed_08
        '
        Me.colSpeed_08.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_08.AppearanceCell.Options.UseFont = True
        Me.colSpeed_08.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_08.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_08.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_08.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_08, "colSpeed_08")
        Me.colSpeed_08.FieldName = "Speed_08"
        Me.colSpeed_08.MinWidth = 17
        Me.colSpeed_08.Name = "colSpeed_08"
        '
        'colSpeed_09
        '
        Me.colSpeed_09.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_09.AppearanceCell.Options.UseFont = True
        Me.colSpeed_09.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_09.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_09.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_09.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_09, "colSpeed_09")
        Me.colSpeed_09.FieldName = "Speed_09"
        Me.colSpeed_09.MinWidth = 17
        Me.colSpeed_09.Name = "colSpeed_09"
        '
        'colSpeed_10
        '
        Me.colSpeed_10.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_10.AppearanceCell.Options.UseFont = True
        Me.colSpeed_10.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_10.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_10.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_10, "colSpeed_10")
        Me.colSpeed_10.FieldName = "Speed_10"
        Me.colSpeed_10.MinWidth = 17
        Me.colSpeed_10.Name = "colSpeed_10"
        '
        'colSpeed_11
        '
        Me.colSpeed_11.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_11.AppearanceCell.Options.UseFont = True
        Me.colSpeed_11.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_11.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_11.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_11, "colSpeed_11")
        Me.colSpeed_11.FieldName = "Speed_11"
        Me.colSpeed_11.MinWidth = 17
        Me.colSpeed_11.Name = "colSpeed_11"
        '
        'colSpeed_12
        '
        Me.colSpeed_12.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_12.AppearanceCell.Options.UseFont = True
        Me.colSpeed_12.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_12.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_12.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_12, "colSpeed_12")
        Me.colSpeed_12.FieldName = "Speed_12"
        Me.colSpeed_12.MinWidth = 17
        Me.colSpeed_12.Name = "colSpeed_12"
        '
        'colSpeed_13
        '
        Me.colSpeed_13.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_13.AppearanceCell.Options.UseFont = True
        Me.colSpeed_13.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_13.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_13.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_13, "colSpeed_13")
        Me.colSpeed_13.FieldName = "Speed_13"
        Me.colSpeed_13.MinWidth = 17
        Me.colSpeed_13.Name = "colSpeed_13"
        '
        'colSpeed_14
        '
        Me.colSpeed_14.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_14.AppearanceCell.Options.UseFont = True
        Me.colSpeed_14.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_14.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_14.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_14, "colSpeed_14")
        Me.colSpeed_14.FieldName = "Speed_14"
        Me.colSpeed_14.MinWidth = 17
        Me.colSpeed_14.Name = "colSpeed_14"
        '
        'colSpeed_15
        '
        Me.colSpeed_15.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_15.AppearanceCell.Options.UseFont = True
        Me.colSpeed_15.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_15.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_15.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_15, "colSpeed_15")
        Me.colSpeed_15.FieldName = "Speed_15"
        Me.colSpeed_15.MinWidth = 17
        Me.colSpeed_15.Name = "colSpeed_15"
        '
        'colSpeed_16
        '
        Me.colSpeed_16.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_16.AppearanceCell.Options.UseFont = True
        Me.colSpeed_16.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_16.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_16.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_16, "colSpeed_16")
        Me.colSpeed_16.FieldName = "Speed_16"
        Me.colSpeed_16.MinWidth = 17
        Me.colSpeed_16.Name = "colSpeed_16"
        '
        'colSpeed_17
        '
        Me.colSpeed_17.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_17.AppearanceCell.Options.UseFont = True
        Me.colSpeed_17.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_17.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_17.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_17, "colSpeed_17")
        Me.colSpeed_17.FieldName = "Speed_17"
        Me.colSpeed_17.MinWidth = 17
        Me.colSpeed_17.Name = "colSpeed_17"
        '
        'colSpeed_18
        '
        Me.colSpeed_18.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_18.AppearanceCell.Options.UseFont = True
        Me.colSpeed_18.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_18.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_18.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_18, "colSpeed_18")
        Me.colSpeed_18.FieldName = "Speed_18"
        Me.colSpeed_18.MinWidth = 17
        Me.colSpeed_18.Name = "colSpeed_18"
        '
        'colSpeed_19
        '
        Me.colSpeed_19.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_19.AppearanceCell.Options.UseFont = True
        Me.colSpeed_19.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_19.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_19.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_19, "colSpeed_19")
        Me.colSpeed_19.FieldName = "Speed_19"
        Me.colSpeed_19.MinWidth = 17
        Me.colSpeed_19.Name = "colSpeed_19"
        '
        'colSpeed_20
        '
        Me.colSpeed_20.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_20.AppearanceCell.Options.UseFont = True
        Me.colSpeed_20.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_20.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_20.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_20, "colSpeed_20")
        Me.colSpeed_20.FieldName = "Speed_20"
        Me.colSpeed_20.MinWidth = 17
        Me.colSpeed_20.Name = "colSpeed_20"
        '
        'colSpeed_21
        '
        Me.colSpeed_21.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_21.AppearanceCell.Options.UseFont = True
        Me.colSpeed_21.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_21.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_21.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_21, "colSpeed_21")
        Me.colSpeed_21.FieldName = "Speed_21"
        Me.colSpeed_21.MinWidth = 17
        Me.colSpeed_21.Name = "colSpeed_21"
        '
        'colSpeed_22
        '
        Me.colSpeed_22.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_22.AppearanceCell.Options.UseFont = True
        Me.colSpeed_22.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_22.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_22.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_22, "colSpeed_22")
        Me.colSpeed_22.FieldName = "Speed_22"
        Me.colSpeed_22.MinWidth = 17
        Me.colSpeed_22.Name = "colSpeed_22"
        '
        'colSpeed_23
        '
        Me.colSpeed_23.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_23.AppearanceCell.Options.UseFont = True
        Me.colSpeed_23.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_23.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_23.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_23, "colSpeed_23")
        Me.colSpeed_23.FieldName = "Speed_23"
        Me.colSpeed_23.MinWidth = 17
        Me.colSpeed_23.Name = "colSpeed_23"
        '
        'colSpeed_24
        '
        Me.colSpeed_24.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_24.AppearanceCell.Options.UseFont = True
        Me.colSpeed_24.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_24.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_24.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_24, "colSpeed_24")
        Me.colSpeed_24.FieldName = "Speed_24"
        Me.colSpeed_24.MinWidth = 17
        Me.colSpeed_24.Name = "colSpeed_24"
        '
        'colSpeed_25
        '
        Me.colSpeed_25.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_25.AppearanceCell.Options.UseFont = True
        Me.colSpeed_25.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_25.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_25.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_25, "colSpeed_25")
        Me.colSpeed_25.FieldName = "Speed_25"
        Me.colSpeed_25.MinWidth = 17
        Me.colSpeed_25.Name = "colSpeed_25"
        '
        'colSpeed_26
        '
        Me.colSpeed_26.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_26.AppearanceCell.Options.UseFont = True
        Me.colSpeed_26.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_26.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_26.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_26.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_26, "colSpeed_26")
        Me.colSpeed_26.FieldName = "Speed_26"
        Me.colSpeed_26.MinWidth = 17
        Me.colSpeed_26.Name = "colSpeed_26"
        '
        'colSpeed_27
        '
        Me.colSpeed_27.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_27.AppearanceCell.Options.UseFont = True
        Me.colSpeed_27.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_27.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_27.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_27, "colSpeed_27")
        Me.colSpeed_27.FieldName = "Speed_27"
        Me.colSpeed_27.MinWidth = 17
        Me.colSpeed_27.Name = "colSpeed_27"
        '
        'colSpeed_28
        '
        Me.colSpeed_28.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_28.AppearanceCell.Options.UseFont = True
        Me.colSpeed_28.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_28.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_28.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_28, "colSpeed_28")
        Me.colSpeed_28.FieldName = "Speed_28"
        Me.colSpeed_28.MinWidth = 17
        Me.colSpeed_28.Name = "colSpeed_28"
        '
        'colSpeed_29
        '
        Me.colSpeed_29.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_29.AppearanceCell.Options.UseFont = True
        Me.colSpeed_29.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_29.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_29.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_29.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_29, "colSpeed_29")
        Me.colSpeed_29.FieldName = "Speed_29"
        Me.colSpeed_29.MinWidth = 17
        Me.colSpeed_29.Name = "colSpeed_29"
        '
        'colSpeed_30
        '
        Me.colSpeed_30.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_30.AppearanceCell.Options.UseFont = True
        Me.colSpeed_30.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_30.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_30.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_30, "colSpeed_30")
        Me.colSpeed_30.FieldName = "Speed_30"
        Me.colSpeed_30.MinWidth = 17
        Me.colSpeed_30.Name = "colSpeed_30"
        '
        'colSpeed_31
        '
        Me.colSpeed_31.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_31.AppearanceCell.Options.UseFont = True
        Me.colSpeed_31.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_31.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_31.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_31.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_31, "colSpeed_31")
        Me.colSpeed_31.FieldName = "Speed_31"
        Me.colSpeed_31.MinWidth = 17
        Me.colSpeed_31.Name = "colSpeed_31"
        '
        'colSpeed_32
        '
        Me.colSpeed_32.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_32.AppearanceCell.Options.UseFont = True
        Me.colSpeed_32.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_32.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_32.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_32.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_32, "colSpeed_32")
        Me.colSpeed_32.FieldName = "Speed_32"
        Me.colSpeed_32.MinWidth = 17
        Me.colSpeed_32.Name = "colSpeed_32"
        '
        'colSpeed_33
        '
        Me.colSpeed_33.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_33.AppearanceCell.Options.UseFont = True
        Me.colSpeed_33.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_33.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_33.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_33.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_33, "colSpeed_33")
        Me.colSpeed_33.FieldName = "Speed_33"
        Me.colSpeed_33.MinWidth = 17
        Me.colSpeed_33.Name = "colSpeed_33"
        '
        'colSpeed_34
        '
        Me.colSpeed_34.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_34.AppearanceCell.Options.UseFont = True
        Me.colSpeed_34.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_34.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_34.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_34.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_34, "colSpeed_34")
        Me.colSpeed_34.FieldName = "Speed_34"
        Me.colSpeed_34.MinWidth = 17
        Me.colSpeed_34.Name = "colSpeed_34"
        '
        'colSpeed_35
        '
        Me.colSpeed_35.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_35.AppearanceCell.Options.UseFont = True
        Me.colSpeed_35.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_35.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_35.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_35.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_35, "colSpeed_35")
        Me.colSpeed_35.FieldName = "Speed_35"
        Me.colSpeed_35.MinWidth = 17
        Me.colSpeed_35.Name = "colSpeed_35"
        '
        'colSpeed_36
        '
        Me.colSpeed_36.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_36.AppearanceCell.Options.UseFont = True
        Me.colSpeed_36.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_36.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_36.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_36.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_36, "colSpeed_36")
        Me.colSpeed_36.FieldName = "Speed_36"
        Me.colSpeed_36.MinWidth = 17
        Me.colSpeed_36.Name = "colSpeed_36"
        '
        'colSpeed_37
        '
        Me.colSpeed_37.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_37.AppearanceCell.Options.UseFont = True
        Me.colSpeed_37.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_37.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_37.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_37.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_37, "colSpeed_37")
        Me.colSpeed_37.FieldName = "Speed_37"
        Me.colSpeed_37.MinWidth = 17
        Me.colSpeed_37.Name = "colSpeed_37"
        '
        'colSpeed_38
        '
        Me.colSpeed_38.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_38.AppearanceCell.Options.UseFont = True
        Me.colSpeed_38.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_38.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_38.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_38.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_38, "colSpeed_38")
        Me.colSpeed_38.FieldName = "Speed_38"
        Me.colSpeed_38.MinWidth = 17
        Me.colSpeed_38.Name = "colSpeed_38"
        '
        'colSpeed_39
        '
        Me.colSpeed_39.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_39.AppearanceCell.Options.UseFont = True
        Me.colSpeed_39.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_39.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_39.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_39.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_39, "colSpeed_39")
        Me.colSpeed_39.FieldName = "Speed_39"
        Me.colSpeed_39.MinWidth = 17
        Me.colSpeed_39.Name = "colSpeed_39"
        '
        'colSpeed_40
        '
        Me.colSpeed_40.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_40.AppearanceCell.Options.UseFont = True
        Me.colSpeed_40.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_40.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_40.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_40.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_40, "colSpeed_40")
        Me.colSpeed_40.FieldName = "Speed_40"
        Me.colSpeed_40.MinWidth = 17
        Me.colSpeed_40.Name = "colSpeed_40"
        '
        'colSpeed_41
        '
        Me.colSpeed_41.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_41.AppearanceCell.Options.UseFont = True
        Me.colSpeed_41.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_41.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_41.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_41.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_41, "colSpeed_41")
        Me.colSpeed_41.FieldName = "Speed_41"
        Me.colSpeed_41.MinWidth = 17
        Me.colSpeed_41.Name = "colSpeed_41"
        '
        'colSpeed_42
        '
        Me.colSpeed_42.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_42.AppearanceCell.Options.UseFont = True
        Me.colSpeed_42.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_42.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_42.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_42.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_42, "colSpeed_42")
        Me.colSpeed_42.FieldName = "Speed_42"
        Me.colSpeed_42.MinWidth = 17
        Me.colSpeed_42.Name = "colSpeed_42"
        '
        'colSpeed_43
        '
        Me.colSpeed_43.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_43.AppearanceCell.Options.UseFont = True
        Me.colSpeed_43.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_43.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_43.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_43.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_43, "colSpeed_43")
        Me.colSpeed_43.FieldName = "Speed_43"
        Me.colSpeed_43.MinWidth = 17
        Me.colSpeed_43.Name = "colSpeed_43"
        '
        'colSpeed_44
        '
        Me.colSpeed_44.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_44.AppearanceCell.Options.UseFont = True
        Me.colSpeed_44.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_44.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_44.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_44.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_44, "colSpeed_44")
        Me.colSpeed_44.FieldName = "Speed_44"
        Me.colSpeed_44.MinWidth = 17
        Me.colSpeed_44.Name = "colSpeed_44"
        '
        'colSpeed_45
        '
        Me.colSpeed_45.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_45.AppearanceCell.Options.UseFont = True
        Me.colSpeed_45.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_45.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_45.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_45.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_45, "colSpeed_45")
        Me.colSpeed_45.FieldName = "Speed_45"
        Me.colSpeed_45.MinWidth = 17
        Me.colSpeed_45.Name = "colSpeed_45"
        '
        'colSpeed_46
        '
        Me.colSpeed_46.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_46.AppearanceCell.Options.UseFont = True
        Me.colSpeed_46.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_46.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_46.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_46.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_46, "colSpeed_46")
        Me.colSpeed_46.FieldName = "Speed_46"
        Me.colSpeed_46.MinWidth = 17
        Me.colSpeed_46.Name = "colSpeed_46"
        '
        'colSpeed_47
        '
        Me.colSpeed_47.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_47.AppearanceCell.Options.UseFont = True
        Me.colSpeed_47.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_47.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_47.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_47.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_47, "colSpeed_47")
        Me.colSpeed_47.FieldName = "Speed_47"
        Me.colSpeed_47.MinWidth = 17
        Me.colSpeed_47.Name = "colSpeed_47"
        '
        'colSpeed_48
        '
        Me.colSpeed_48.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_48.AppearanceCell.Options.UseFont = True
        Me.colSpeed_48.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_48.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_48.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_48.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_48, "colSpeed_48")
        Me.colSpeed_48.FieldName = "Speed_48"
        Me.colSpeed_48.MinWidth = 17
        Me.colSpeed_48.Name = "colSpeed_48"
        '
        'colSpeed_49
        '
        Me.colSpeed_49.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_49.AppearanceCell.Options.UseFont = True
        Me.colSpeed_49.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_49.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_49.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_49.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_49, "colSpeed_49")
        Me.colSpeed_49.FieldName = "Speed_49"
        Me.colSpeed_49.MinWidth = 17
        Me.colSpeed_49.Name = "colSpeed_49"
        '
        'colSpeed_50
        '
        Me.colSpeed_50.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_50.AppearanceCell.Options.UseFont = True
        Me.colSpeed_50.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_50.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_50.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_50.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_50, "colSpeed_50")
        Me.colSpeed_50.FieldName = "Speed_50"
        Me.colSpeed_50.MinWidth = 17
        Me.colSpeed_50.Name = "colSpeed_50"
        '
        'colSpeed_51
        '
        Me.colSpeed_51.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_51.AppearanceCell.Options.UseFont = True
        Me.colSpeed_51.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_51.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_51.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_51.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_51, "colSpeed_51")
        Me.colSpeed_51.FieldName = "Speed_51"
        Me.colSpeed_51.MinWidth = 17
        Me.colSpeed_51.Name = "colSpeed_51"
        '
        'colSpeed_52
        '
        Me.colSpeed_52.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_52.AppearanceCell.Options.UseFont = True
        Me.colSpeed_52.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_52.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_52.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_52.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_52, "colSpeed_52")
        Me.colSpeed_52.FieldName = "Speed_52"
        Me.colSpeed_52.MinWidth = 17
        Me.colSpeed_52.Name = "colSpeed_52"
        '
        'colSpeed_53
        '
        Me.colSpeed_53.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_53.AppearanceCell.Options.UseFont = True
        Me.colSpeed_53.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_53.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_53.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_53.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_53, "colSpeed_53")
        Me.colSpeed_53.FieldName = "Speed_53"
        Me.colSpeed_53.MinWidth = 17
        Me.colSpeed_53.Name = "colSpeed_53"
        '
        'colSpeed_54
        '
        Me.colSpeed_54.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_54.AppearanceCell.Options.UseFont = True
        Me.colSpeed_54.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_54.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_54.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_54.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_54, "colSpeed_54")
        Me.colSpeed_54.FieldName = "Speed_54"
        Me.colSpeed_54.MinWidth = 17
        Me.colSpeed_54.Name = "colSpeed_54"
        '
        'colSpeed_55
        '
        Me.colSpeed_55.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_55.AppearanceCell.Options.UseFont = True
        Me.colSpeed_55.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_55.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_55.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_55.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_55, "colSpeed_55")
        Me.colSpeed_55.FieldName = "Speed_55"
        Me.colSpeed_55.MinWidth = 17
        Me.colSpeed_55.Name = "colSpeed_55"
        '
        'colSpeed_56
        '
        Me.colSpeed_56.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_56.AppearanceCell.Options.UseFont = True
        Me.colSpeed_56.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_56.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_56.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_56.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_56, "colSpeed_56")
        Me.colSpeed_56.FieldName = "Speed_56"
        Me.colSpeed_56.MinWidth = 17
        Me.colSpeed_56.Name = "colSpeed_56"
        '
        'colSpeed_57
        '
        Me.colSpeed_57.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_57.AppearanceCell.Options.UseFont = True
        Me.colSpeed_57.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_57.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_57.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_57.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_57, "colSpeed_57")
        Me.colSpeed_57.FieldName = "Speed_57"
        Me.colSpeed_57.MinWidth = 17
        Me.colSpeed_57.Name = "colSpeed_57"
        '
        'colSpeed_58
        '
        Me.colSpeed_58.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_58.AppearanceCell.Options.UseFont = True
        Me.colSpeed_58.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_58.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_58.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_58.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_58, "colSpeed_58")
        Me.colSpeed_58.FieldName = "Speed_58"
        Me.colSpeed_58.MinWidth = 17
        Me.colSpeed_58.Name = "colSpeed_58"
        '
        'colSpeed_59
        '
        Me.colSpeed_59.AppearanceCell.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSpeed_59.AppearanceCell.Options.UseFont = True
        Me.colSpeed_59.AppearanceCell.Options.UseTextOptions = True
        Me.colSpeed_59.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSpeed_59.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.colSpeed_59.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colSpeed_59, "colSpeed_59")
        Me.colSpeed_59.FieldName = "Speed_59"
        Me.colSpeed_59.MinWidth = 17
        Me.colSpeed_59.Name = "colSpeed_59"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 98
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
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'lblTitulo
        '
        resources.ApplyResources(Me.lblTitulo, "lblTitulo")
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.StylePriority.UseFont = False
        '
        'ResumHeaderBindingSource
        '
        Me.ResumHeaderBindingSource.DataSource = GetType(DigitalTacho.FileTGD.Dictionary.vuResumHeader)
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
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.XrPanel4.Dpi = 254.0!
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo2, "XrPageInfo2")
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        '
        'repContenidoFicheroVehiculoVelocidades
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.DataSource = Me.ResumHeaderBindingSource
        Me.DefaultPrinterSettingsUsing.UseLandscape = True
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(33, 33, 70, 70)
        Me.PageHeight = 2101
        Me.PageWidth = 2969
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.1"
        CType(Me.GridDetailedSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuSpeedRecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResumHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents GridDetailedSpeed As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents VuSpeedRecordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colSpeed_00 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed_59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel4 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents ResumHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
