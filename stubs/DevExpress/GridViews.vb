' Stand-in for DevExpress XtraGrid views (GridView, CardView): options and appearances are kept; printing a
' GridView raises RowStyle and RowCellStyle per row and cell, and groups rows with their group summaries.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridOptionsBehavior
        Public Property AutoExpandAllGroups As Boolean
    End Class
    Public Class GridOptionsCustomization
        Public Property AllowGroup As Boolean = True
    End Class
    Public Class GridOptionsPrint
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property ExpandAllDetails As Boolean
        Public Property ExpandAllGroups As Boolean = True
        Public Property PrintDetails As Boolean
        Public Property PrintFilterInfo As Boolean
        Public Property PrintFooter As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
        Public Property PrintHorzLines As Boolean = True
        Public Property PrintPreview As Boolean
        Public Property PrintVertLines As Boolean = True
        Public Property UsePrintStyles As Boolean
    End Class
    Public Class GridOptionsView
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property RowAutoHeight As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowGroupedColumns As Boolean
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject
        Public ReadOnly Property DetailTip As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FilterCloseButton As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupButton As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property TopNewRow As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
    End Class

    Public Class GridViewPrintAppearances
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Lines As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
    End Class

    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Class ColumnHeaderCustomDrawEventArgs
        Inherits EventArgs
        Public Sub New(ByVal column As GridColumn, ByVal appearance As AppearanceObject)
            Me.Column = column
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property Handled As Boolean
    End Class

    Public Class GridView
        Inherits ColumnView

        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewPrintAppearances
        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public Property CustomizationFormBounds As Rectangle
        Public Property PaintStyleName As String
        Public Property RowHeight As Integer
        ''' <summary>The first GroupCount entries of SortInfo group the rows.</summary>
        Public Property GroupCount As Integer

        Public Event CustomDrawColumnHeader As EventHandler(Of ColumnHeaderCustomDrawEventArgs)
        Public Event CustomSummaryCalculate As EventHandler(Of CustomSummaryEventArgs)
        Public Event RowCellStyle As EventHandler(Of RowCellStyleEventArgs)
        Public Event RowStyle As EventHandler(Of RowStyleEventArgs)

        ''' <summary>Header, then the rows; each group starts with a line "caption: value" and its summaries.</summary>
        Public Overrides Function PrintLines() As List(Of String)
            LoadRows()
            Dim groups As List(Of GridColumn) = SortInfo.Take(GroupCount).Select(Function(s) s.Column).ToList()
            Dim cols As List(Of GridColumn) = PrintedColumns().Where(Function(c) OptionsView.ShowGroupedColumns OrElse Not groups.Contains(c)).ToList()
            For Each c As GridColumn In cols
                RaiseEvent CustomDrawColumnHeader(Me, New ColumnHeaderCustomDrawEventArgs(c, New AppearanceObject))
            Next
            Dim lines As New List(Of String) From {String.Join(vbTab, cols.Select(Function(c) If(c.Caption <> "", c.Caption, c.FieldName)))}
            PrintGroup(Enumerable.Range(0, RowCount).ToList(), groups, 0, cols, lines)
            Return lines
        End Function

        Private Sub PrintGroup(ByVal rowHandles As List(Of Integer), ByVal groups As List(Of GridColumn), ByVal level As Integer, ByVal cols As List(Of GridColumn), ByVal lines As List(Of String))
            If level >= groups.Count Then
                For Each h As Integer In rowHandles
                    RaiseEvent RowStyle(Me, New RowStyleEventArgs(h, New AppearanceObject))
                    lines.Add(RowLine(h, cols))
                Next
                Return
            End If
            Dim column As GridColumn = groups(level)
            Dim i As Integer = 0
            While i < rowHandles.Count
                Dim key As Object = GroupKey(column, GetRow(rowHandles(i)))
                Dim run As New List(Of Integer)
                While i < rowHandles.Count AndAlso Object.Equals(GroupKey(column, GetRow(rowHandles(i))), key)
                    run.Add(rowHandles(i))
                    i += 1
                End While
                Dim title As String = If(column.Caption <> "", column.Caption, column.FieldName) & ": " & column.DisplayFormat.GetDisplayText(key)
                lines.Add(String.Join("  ", {title}.Concat(GroupSummary.Select(Function(s) SummaryText(s, run)))))
                PrintGroup(run, groups, level + 1, cols, lines)
            End While
        End Sub

        ''' <summary>A group summary over the group's rows; Custom ones are left to CustomSummaryCalculate.</summary>
        Private Function SummaryText(ByVal item As GridSummaryItem, ByVal run As List(Of Integer)) As String
            Dim total As Object = Nothing
            Select Case item.SummaryType
                Case SummaryItemType.Custom
                    Dim e As New CustomSummaryEventArgs With {.Item = item, .SummaryProcess = CustomSummaryProcess.Start}
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    For Each h As Integer In run
                        e.RowHandle = h
                        e.SummaryProcess = CustomSummaryProcess.Calculate
                        RaiseEvent CustomSummaryCalculate(Me, e)
                    Next
                    e.SummaryProcess = CustomSummaryProcess.Finalize
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    total = e.TotalValue
                Case SummaryItemType.Count
                    total = run.Count
                Case SummaryItemType.None
                    Return ""
                Case Else
                    Dim values As List(Of Double) = run.Select(Function(h) Convert.ToDouble(If(GetRowCellValue(h, item.FieldName), 0))).ToList()
                    If values.Count = 0 Then values.Add(0)
                    Select Case item.SummaryType
                        Case SummaryItemType.Sum : total = values.Sum()
                        Case SummaryItemType.Average : total = values.Average()
                        Case SummaryItemType.Min : total = values.Min()
                        Case SummaryItemType.Max : total = values.Max()
                    End Select
            End Select
            If String.IsNullOrEmpty(item.DisplayFormat) Then Return If(total Is Nothing, "", total.ToString())
            Return String.Format(item.DisplayFormat, total)
        End Function

        Protected Overrides Function RowLine(ByVal rowHandle As Integer, ByVal cols As List(Of GridColumn)) As String
            For Each c As GridColumn In cols
                RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, c, New AppearanceObject))
            Next
            Return MyBase.RowLine(rowHandle, cols)
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Card
    Public Class CardOptionsBehavior
        Public Property AutoHorzWidth As Boolean
        Public Property FieldAutoHeight As Boolean
    End Class
    Public Class CardOptionsPrint
        Public Property AutoHorzWidth As Boolean
        Public Property PrintEmptyFields As Boolean = True
        Public Property UsePrintStyles As Boolean
    End Class
    Public Class CardViewPrintAppearances
        Public ReadOnly Property Card As New AppearanceObject
        Public ReadOnly Property CardCaption As New AppearanceObject
        Public ReadOnly Property FieldCaption As New AppearanceObject
        Public ReadOnly Property FieldValue As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
    End Class

    ''' <summary>Prints like the base view: a line per card.</summary>
    Public Class CardView
        Inherits ColumnView
        Public ReadOnly Property AppearancePrint As New CardViewPrintAppearances
        Public ReadOnly Property OptionsBehavior As New CardOptionsBehavior
        Public ReadOnly Property OptionsPrint As New CardOptionsPrint
        Public Property FocusedCardTopFieldIndex As Integer
        Public Property MaximumCardColumns As Integer
        Public Property PrintMaximumCardColumns As Integer
        Public Property VertScrollVisibility As ScrollVisibility
    End Class
End Namespace
