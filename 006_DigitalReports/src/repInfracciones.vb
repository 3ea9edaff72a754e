' Declares the designer-held members of a DevExpress XtraReport. These are its bands, labels,
' page-information fields, page breaks, a picture box, control styles, a subreport, a field typed
' as another report class, and Windows Forms grids with their views and columns, placed through
' WinControlContainer elements, alongside many BindingSource components. The Declarations region
' adds private report state: five Integer totals, three Boolean switches and two Date fields, each
' starting at its language default. Dispose is the only method; it frees the designer container
' before the report base class disposes itself.
Imports DevExpress.XtraReports.UI
Imports Ixtavex.Common.Types
Imports Ixtavex.Common
Imports Ixtavex.Common.Collections
Imports DigitalTacho
Imports Ixtavex.DigitalRules

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repInfracciones
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Requerido por el Diseñador de Reportes
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Detail, PageHeader and PageFooter are the report's bands; XtraReports prints the detail band
    ''' for each record of the report's data source, and header and footer bands at the top and
    ''' bottom of every page.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblResumenInfracciones As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XRPageInfo controls are filled by XtraReports at print time with page information such as
    ''' the current page number; what each one shows is a property of the control.
    ''' </summary>
    Friend WithEvents pageFoot2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents pageFoot1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    ''' <summary>
    ''' BindingSource is a Windows Forms component rather than a report control; it wraps a list or
    ''' object so grids or the report can bind to it and follow its current item.
    ''' </summary>
    Friend WithEvents InfraccionBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' XRSubreport embeds the output of a second report inside this one when printing, at the
    ''' position of the control.
    ''' </summary>
    Friend WithEvents subInfracciones As DevExpress.XtraReports.UI.XRSubreport
    ''' <summary>
    ''' WinControlContainer lets a Windows Forms control, such as the GridControl declared next, be
    ''' placed on a report and printed with it.
    ''' </summary>
    Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    ''' <summary>
    ''' Each GridControl is declared together with its own GridView; the view owns the columns and
    ''' decides how the grid's rows are laid out and formatted.
    ''' </summary>
    Friend WithEvents gridConduccionIninterrumpida As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvConduccionIninterrumpida As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblConduccionIninterrumpida As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PeriodoBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' GridColumn fields belong to a grid view; the numeric suffixes only keep field names unique,
    ''' so colInicio, colInicio1 and colInicio7 are distinct objects despite sharing a base name.
    ''' </summary>
    Friend WithEvents colInicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalConduccion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaximoConduccion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInfraccionDetalle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblConduccionDiaria As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents WinControlContainer2 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridConduccionDiaria As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvConduccionDiaria As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInicio1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFin1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalConduccion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaximoConduccion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInfraccionDetalle1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblDescansoSemanal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblConduccionSemanal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescansoDiario As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents WinControlContainer5 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridDescansoSemanal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDescansoSemanal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WinControlContainer4 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridConduccionSemanal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvConduccionSemanal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInfraccionDetalle3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalConduccion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInicio3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFin3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaximoConduccion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WinControlContainer3 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridDescansoDiario As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDescansoDiario As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInfraccionDetalle2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinimoDescanso2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInicio2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFin2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInfraccionDetalle4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinimoDescanso4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalDescanso4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInicio4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFin4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalConduccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaximoConduccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoDeActividad1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoDeActividad2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoDeActividad4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoDeActividad3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WinControlContainer7 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridCondicionesEspecificas As DevExpress.XtraGrid.GridControl
    Friend WithEvents SpecificConditionPeriodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gvCondicionesEspecificas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colStartTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblFueraAmbito As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colDuracion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSemanaDescanso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WinControlContainer8 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridConduccionBisemanal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvConduccionBisemanal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInicio5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFin5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalConduccion5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInfraccionDetalle5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblConduccionBisemanal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colMaximoConduccion5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ActividadesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colSemanaDescanso1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdSemana As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WinControlContainer6 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents gridInfracciones As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInfracciones As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInicio7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFin7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInfraccionDetalle7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLimite7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTiempo7 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Unlike the surrounding fields, this one is typed as a report class from the DigitalReports
    ''' namespace rather than as a DevExpress control.
    ''' </summary>
    Friend WithEvents RepDetallDia1 As DigitalReports.repAnalisisFicheroConductorDetalleDiario
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblNombreConductor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ItemInfraccionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResumenDeInfraccionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodosConduccionBisemanalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpecificConditionPeriodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodosDescansoSemanalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodosConduccionSemanalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodosDescansoDiarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodosConduccionDiariaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodosConduccionIninterrumpidaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ActividadesBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' XRPageBreak makes the content printed after it start on a new page; two such breaks are
    ''' declared.
    ''' </summary>
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents breakSubinfractions As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XRControlStyle holds shared formatting, such as fonts, colors and borders, that report
    ''' controls can refer to by style name instead of setting it one by one.
    ''' </summary>
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents lblTitol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrControlStyle2 As DevExpress.XtraReports.UI.XRControlStyle
    ''' <summary>
    ''' PageHeaderBand is printed at the top of each page of the report.
    ''' </summary>
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand

#Region " Declarations "

    ''' <summary>
    ''' A compile-time constant with the value -1, so it cannot be changed at run time and takes no
    ''' storage per report instance.
    ''' </summary>
    Private Const INVALID_KMS As Integer = -1
    ''' <summary>
    ''' All five totals are declared in one statement as Integer fields, so each starts at 0 for
    ''' every new report instance and can hold at most Integer.MaxValue before adding to it
    ''' overflows.
    ''' </summary>
    Private sumaDrive, sumaPause, sumaWork, sumaAvailable, sumaCDT As Integer
    ''' <summary>
    ''' Boolean fields start as False, so each of these three switches is off until something sets
    ''' it.
    ''' </summary>
    Private m_verDetalleInfracciones As Boolean
    Private m_verActividades As Boolean
    Private m_NoShowReportInfraccionsEmpty As Boolean
    ''' <summary>
    ''' Date fields start at the Date default, Nothing, which is not a meaningful bound, so the two
    ''' range fields hold no range until they are assigned.
    ''' </summary>
    Private m_fechaInicial As Date
    Private m_fechaFinal As Date

#End Region

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method instead of stopping inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the container when disposing is False, which is the finalizer path where
        ' other managed objects must not be touched, and also when the designer created no
        ' container, leaving components as Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed on every call, whether or not the container was freed, so the
        ' report's own resources are released in both the explicit and the finalizer path.
        MyBase.Dispose(disposing)
    End Sub

End Class
