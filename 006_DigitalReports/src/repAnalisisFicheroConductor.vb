' Declares the designer-managed parts of a DevExpress report class. These are grid views with
' their columns, Windows Forms grids hosted in report containers, binding sources, labels, page
' info fields, a picture box and a subreport. The grids reach the printed page through
' WinControlContainer controls, and their rows come through the BindingSource fields. Dispose
' releases the designer's component container before the base report cleans itself up. A private
' constant and a private flag are also available to the class's other partial declarations.
Imports DigitalTacho.Properties

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repAnalisisFicheroConductor
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Código generado por el Diseñador de informes "

    'XtraReport reemplaza al método Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, when disposing is
        ' True; on the finalizer path they may already be gone.
        If disposing Then
            ' The components field stays Nothing if nothing creates the container, so the check
            ' avoids a null reference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs in every case so the base XtraReport always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de informes
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this class attach with Handles clauses, and Friend opens these
    ''' controls to code in the same assembly.
    ''' </summary>
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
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
    ''' <summary>
    ''' A WinControlContainer places a Windows Forms control, such as a GridControl, into the report
    ''' so that it is drawn on the printed page.
    ''' </summary>
    Friend WithEvents WinControlContainer7 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents GridCondicionesEspecificas As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' A BindingSource sits between a data object and the controls bound to it, so a grid bound
    ''' here shows whatever list the source is given.
    ''' </summary>
    Friend WithEvents SpecificConditionPeriodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colStartTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colDuracion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSemanaDescanso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WinControlContainer8 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents GridConduccionBisemanal As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInicio5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFin5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalConduccion5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInfraccionDetalle5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colMaximoConduccion5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ActividadesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colSemanaDescanso1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents KmsVehicle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdSemana As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' An XRSubreport embeds a separate report whose output is inserted at this position.
    ''' </summary>
    Friend WithEvents subJornadas As DevExpress.XtraReports.UI.XRSubreport

#End Region


#Region " Private Members "

    ''' <summary>
    ''' Const fixes -1 at compile time, and Private limits reading it to this class's own code in
    ''' any of its partial parts.
    ''' </summary>
    Private Const INVALID_KMS As Integer = -1
    ''' <summary>
    ''' This Boolean is False until some code in the class sets it.
    ''' </summary>
    Private m_OmplirDiesDeDescansManual As Boolean

#End Region

End Class
