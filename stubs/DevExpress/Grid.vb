' Stand-in for DevExpress XtraGrid: a grid is a plain control holding its views; a view reads its rows from the
' grid's DataSource and prints them as text (no painting). Events the code handles are raised while printing.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid
    Public Enum ColumnGroupInterval
        [Default]
        Value
        [Date]
        DateMonth
        DateYear
        DateRange
        Alphabetical
    End Enum
    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property MainView As BaseView
        Public ReadOnly Property EmbeddedNavigator As New XtraEditors.ControlNavigator
        Public ReadOnly Property RepositoryItems As New XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection
        ''' <summary>True while a report prints the grid.</summary>
        Public Property IsPrinting As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The main view's rows as text, one entry per line.</summary>
        Public Function PrintLines() As List(Of String)
            Dim view As ColumnView = TryCast(MainView, ColumnView)
            If view Is Nothing Then Return New List(Of String)
            IsPrinting = True
            Try
                Return view.PrintLines()
            Finally
                IsPrinting = False
            End Try
        End Function
    End Class

    Public Class ViewRepositoryCollection
        Inherits List(Of BaseView)
    End Class

    Public Class GridSummaryItem
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property Tag As Object
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal showInGroupColumnFooter As GridColumn, ByVal displayFormat As String, ByVal tag As Object)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
            Me.DisplayFormat = displayFormat
            Me.Tag = tag
        End Sub
        Public Property ShowInGroupColumnFooter As GridColumn
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits List(Of GridSummaryItem)
    End Class

    ''' <summary>A conditional style: kept, never painted.</summary>
    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object
        Public Property Value2 As Object
    End Class

    Public Class StyleFormatConditionCollection
        Inherits List(Of StyleFormatCondition)
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Design
    ''' <summary>Appearance scheme file: the stand-in keeps only its path.</summary>
    Public Class XAppearances
        Public Sub New(ByVal path As String)
            Me.Path = path
        End Sub
        Public ReadOnly Property Path As String
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridColumn
        Inherits Component
        Private _visibleIndex As Integer = -1
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        ''' <summary>
        ''' Visible is a plain flag here: setting it leaves VisibleIndex as it is, whereas the
        ''' suite's Visible setter moves the column into or out of the visible order; PrintedColumns
        ''' puts a visible column whose index is still -1 after all indexed ones, in collection
        ''' order.
        ''' </summary>
        Public Property Visible As Boolean = True
        Public Property Width As Integer
        Public Property MinWidth As Integer
        Public Property ColumnEdit As XtraEditors.Repository.RepositoryItem
        Public Property GroupInterval As ColumnGroupInterval
        Public Property UnboundType As UnboundColumnType = UnboundColumnType.Bound
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        ''' <summary>
        ''' Kept only: no summary is ever calculated here, whereas the suite computes column
        ''' summaries for the view's footer.
        ''' </summary>
        Public ReadOnly Property SummaryItem As New GridColumnSummaryItem

        ''' <summary>Print order; below 0 hides the column.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(ByVal value As Integer)
                _visibleIndex = value
                Visible = value >= 0
            End Set
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)

        ''' <summary>The column with this field name, else with this name; Nothing when none.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Dim c As GridColumn = Find(Function(x) x.FieldName = fieldName)
                Return If(c, Find(Function(x) x.Name = fieldName))
            End Get
        End Property
    End Class

    Public Class GridColumnSortInfo
        Public Sub New()
        End Sub
        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits List(Of GridColumnSortInfo)
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public Sub New(ByVal column As GridColumn, ByVal rowHandle As Integer, ByVal row As Object, ByVal isGetData As Boolean)
            Me.Column = column
            Me.RowHandle = rowHandle
            Me.Row = row
            Me.IsGetData = isGetData
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
        Public Property Value As Object
    End Class

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String = ""
        Public Property GridControl As GridControl
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A view of columns over the grid's rows; row handles are indexes in the sorted rows.</summary>
    Public Class ColumnView
        Inherits BaseView
        Private _rows As List(Of Object)

        Public ReadOnly Property Columns As New GridColumnCollection
        Public ReadOnly Property SortInfo As New GridColumnSortInfoCollection
        Public Event CustomUnboundColumnData As EventHandler(Of CustomColumnDataEventArgs)

        Public ReadOnly Property RowCount As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Protected ReadOnly Property Rows As List(Of Object)
            Get
                ' The rows are read once and cached; changes to the data source, DataMember or
                ' SortInfo show only after LoadRows runs again, as PrintLines does first, while
                ' the suite's view follows its data source's change notifications.
                If _rows Is Nothing Then LoadRows()
                Return _rows
            End Get
        End Property

        ''' <summary>Reads the rows from the grid's data source again, sorted by SortInfo.</summary>
        Public Sub LoadRows()
            _rows = New List(Of Object)
            If GridControl Is Nothing OrElse GridControl.DataSource Is Nothing Then Return
            For Each r As Object In ReportData.Rows(GridControl.DataSource, GridControl.DataMember)
                _rows.Add(r)
            Next
            If SortInfo.Count = 0 Then Return
            Dim keyed = _rows.Select(Function(r, i) New With {.Row = r, .Index = i}).ToList()
            keyed.Sort(Function(a, b)
                           For Each s As GridColumnSortInfo In SortInfo
                               Dim c As Integer = Compare(GroupKey(s.Column, a.Row), GroupKey(s.Column, b.Row))
                               If s.SortOrder = ColumnSortOrder.Descending Then c = -c
                               If c <> 0 Then Return c
                           Next
                           Return a.Index.CompareTo(b.Index)
                       End Function)
            _rows = keyed.Select(Function(k) k.Row).ToList()
        End Sub

        Private Shared Function Compare(ByVal a As Object, ByVal b As Object) As Integer
            If a Is Nothing Then Return If(b Is Nothing, 0, -1)
            If b Is Nothing Then Return 1
            If TypeOf a Is IComparable AndAlso a.GetType() Is b.GetType() Then Return DirectCast(a, IComparable).CompareTo(b)
            Return String.CompareOrdinal(a.ToString(), b.ToString())
        End Function

        ''' <summary>The value a column groups and sorts by (its date alone with a Date interval).</summary>
        Protected Function GroupKey(ByVal column As GridColumn, ByVal row As Object) As Object
            ' While LoadRows sorts, Rows is still the unsorted list, so an unbound column asked
            ' here gets the row's position in the data source, the first match for equal rows;
            ' afterwards GetRowCellValue passes the sorted index, whereas the suite's event gives
            ' the data-source index, ListSourceRowIndex, in every case.
            Dim v As Object = CellValue(column, Rows.IndexOf(row), row)
            If column.GroupInterval = ColumnGroupInterval.Date AndAlso TypeOf v Is Date Then Return CDate(v).Date
            Return v
        End Function

        Public Function GetRow(ByVal rowHandle As Integer) As Object
            If rowHandle < 0 OrElse rowHandle >= Rows.Count Then Return Nothing
            Return Rows(rowHandle)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim column As GridColumn = Columns(fieldName)
            If column Is Nothing Then Return ReportData.GetValue(GetRow(rowHandle), fieldName)
            Return GetRowCellValue(rowHandle, column)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            Return CellValue(column, rowHandle, GetRow(rowHandle))
        End Function

        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return column.DisplayFormat.GetDisplayText(GetRowCellValue(rowHandle, column))
        End Function

        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal fieldName As String) As String
            Dim column As GridColumn = Columns(fieldName)
            If column Is Nothing Then
                Dim v As Object = ReportData.GetValue(GetRow(rowHandle), fieldName)
                Return If(v Is Nothing, "", v.ToString())
            End If
            Return GetRowCellDisplayText(rowHandle, column)
        End Function

        ''' <summary>A bound column reads the row's property; an unbound one asks CustomUnboundColumnData.</summary>
        Private Function CellValue(ByVal column As GridColumn, ByVal rowHandle As Integer, ByVal row As Object) As Object
            If row Is Nothing Then Return Nothing
            If column.UnboundType = UnboundColumnType.Bound Then Return ReportData.GetValue(row, column.FieldName)
            Dim e As New CustomColumnDataEventArgs(column, rowHandle, row, True)
            RaiseEvent CustomUnboundColumnData(Me, e)
            Return e.Value
        End Function

        ''' <summary>The printed columns, in order.</summary>
        Protected Function PrintedColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).Select(Function(c, i) New With {.C = c, .I = i}) _
                .OrderBy(Function(x) If(x.C.VisibleIndex >= 0, x.C.VisibleIndex, Integer.MaxValue)).ThenBy(Function(x) x.I) _
                .Select(Function(x) x.C).ToList()
        End Function

        ''' <summary>A header line of captions, then a line per row of its cells' display texts (tab between).</summary>
        Public Overridable Function PrintLines() As List(Of String)
            LoadRows()
            Dim cols As List(Of GridColumn) = PrintedColumns()
            Dim lines As New List(Of String) From {String.Join(vbTab, cols.Select(Function(c) If(c.Caption <> "", c.Caption, c.FieldName)))}
            For h As Integer = 0 To Rows.Count - 1
                lines.Add(RowLine(h, cols))
            Next
            Return lines
        End Function

        Protected Overridable Function RowLine(ByVal rowHandle As Integer, ByVal cols As List(Of GridColumn)) As String
            Return String.Join(vbTab, cols.Select(Function(c) GetRowCellDisplayText(rowHandle, c)))
        End Function
    End Class
End Namespace
