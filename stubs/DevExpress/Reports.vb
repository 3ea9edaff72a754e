' Stand-in for DevExpress XtraReports: report parts are Components; CreateDocument walks the bands over the
' DataSource rows, fills bound controls, raises the events the code handles and keeps the printed texts in the
' PrintingSystem. No layout engine, no painting, no export.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        CSharp
        VisualBasic
        JScript
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum ColumnDirection
        DownThenAcross
        AcrossThenDown
    End Enum
    Public Enum GroupUnion
        None
        WholePage
        WithFirstDetail
    End Enum
    Public Enum MultiColumnMode
        None
        UseColumnCount
        UseColumnWidth
    End Enum
    Public Enum PageBreak
        None
        BeforeBand
        AfterBand
    End Enum
    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
        Pixels
    End Enum
    Public Enum SummaryFunc
        Sum
        Avg
        Count
        Min
        Max
        Custom
    End Enum
    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum
    <Flags>
    Public Enum VerticalAnchorStyles
        None = 0
        Top = 1
        Bottom = 2
        Both = 3
    End Enum
    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Class StylePriority
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class StyleUsing
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
    End Class

    Public Class MultiColumn
        Public Property ColumnCount As Integer = 1
        Public Property ColumnWidth As Single
        Public Property Direction As ColumnDirection
        Public Property Mode As MultiColumnMode
    End Class

    Public Class PrinterSettingsUsing
        Public Property UseLandscape As Boolean
        Public Property UseMargins As Boolean
        Public Property UsePaperKind As Boolean
    End Class

    Public Class TextFormatEventArgs
        Inherits EventArgs
        Public Sub New(ByVal text As String, ByVal value As Object)
            Me.Text = text
            Me.Value = value
        End Sub
        Public Property Text As String
        Public Property Value As Object
    End Class

    Public Class DataSourceRowEventArgs
        Inherits EventArgs
        Public Sub New(ByVal currentRow As Integer, ByVal rowCount As Integer)
            Me.CurrentRow = currentRow
            Me.RowCount = rowCount
        End Sub
        Public ReadOnly Property CurrentRow As Integer
        Public ReadOnly Property RowCount As Integer
    End Class

    ''' <summary>Binds a control's property to a data member, with an optional format string.</summary>
    Public Class XRBinding
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
    End Class

    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property FormatString As String = ""
    End Class

    Public Class XRControlStyle
        Inherits Component
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Single
        Public Property Borders As BorderSide
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
    End Class

    Public Class XRControlStyleSheet
        Inherits List(Of XRControlStyle)
    End Class

    Public Class FormattingRule
        Inherits Component
        Public Property Name As String
        Public Property DataSource As Object
    End Class

    Public Class FormattingRuleSheet
        Inherits List(Of FormattingRule)
    End Class

    Public Class GroupField
        Public Sub New(ByVal fieldName As String)
            Me.New(fieldName, XRColumnSortOrder.Ascending)
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder
    End Class

    Public Class GroupFieldCollection
        Inherits List(Of GroupField)
    End Class

    Public Class XRControlCollection
        Inherits List(Of XRControl)
    End Class

    ''' <summary>A report part: its settings, its bindings and children, and BeforePrint.</summary>
    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Dpi As Single = 100
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Width As Integer
        Public Property Height As Integer
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property Borders As BorderSide
        Public Property BorderWidth As Integer
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property WordWrap As Boolean = True
        Public Property Multiline As Boolean
        Public Property KeepTogether As Boolean
        Public Property AnchorVertical As VerticalAnchorStyles
        Public Property EvenStyleName As String = ""
        Public Property OddStyleName As String = ""
        Public Property BookmarkParent As XRControl
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property ParentStyleUsing As New StyleUsing
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property Controls As New XRControlCollection

        Public Event BeforePrint As PrintEventHandler

        Public Property Location As Point
            Get
                Return New Point(Left, Top)
            End Get
            Set(ByVal value As Point)
                Left = value.X
                Top = value.Y
            End Set
        End Property

        Public Property Size As Size
            Get
                Return New Size(Width, Height)
            End Get
            Set(ByVal value As Size)
                Width = value.Width
                Height = value.Height
            End Set
        End Property

        ''' <summary>Raises BeforePrint; False when a handler cancels the print.</summary>
        Friend Function RaiseBeforePrint() As Boolean
            Dim e As New PrintEventArgs()
            RaiseEvent BeforePrint(Me, e)
            Return Not e.Cancel
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Summary As New XRSummary
        Public Event SummaryCalculated As EventHandler(Of TextFormatEventArgs)

        ''' <summary>Sets the text from the summary of the bound values and lets SummaryCalculated reformat it.</summary>
        Friend Sub Summarize(ByVal values As List(Of Object), ByVal format As String)
            Dim result As Object = Nothing
            Dim numbers As List(Of Double) = values.Where(Function(v) v IsNot Nothing AndAlso IsNumeric(v)).Select(Function(v) Convert.ToDouble(v)).ToList()
            ' Custom leaves the result Nothing, so the text is empty unless a SummaryCalculated
            ' handler sets it. DevExpress computes a custom summary through its SummaryReset,
            ' SummaryRowChanged and SummaryGetResult events and offers more functions than the six
            ' listed here.
            Select Case Summary.Func
                Case SummaryFunc.Count : result = values.Count
                Case SummaryFunc.Sum : result = numbers.Sum()
                Case SummaryFunc.Avg : If numbers.Count > 0 Then result = numbers.Average()
                Case SummaryFunc.Min : If numbers.Count > 0 Then result = numbers.Min()
                Case SummaryFunc.Max : If numbers.Count > 0 Then result = numbers.Max()
            End Select
            Dim e As New TextFormatEventArgs(ReportData.FormatValue(result, If(Summary.FormatString <> "", Summary.FormatString, format)), result)
            RaiseEvent SummaryCalculated(Me, e)
            Text = e.Text
        End Sub
    End Class

    Public Class XRCheckBox
        Inherits XRControl
        Public Property Checked As Boolean
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property Format As String = ""
        Public Property PageInfo As PageInfo = PageInfo.PageNumberOfTotal
    End Class

    Public Class XRRichText
        Inherits XRControl
        Public Property SerializableRtfString As String
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Integer = 1
    End Class

    Public Class XRShape
        Inherits XRControl
        Public Property FillColor As Color
        Public Property Shape As Global.DevExpress.XtraPrinting.Shape.ShapeBase
    End Class

    Public Class XRPageBreak
        Inherits XRControl
    End Class

    Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
    End Class

    Public Class WinControlContainer
        Inherits XRControl
        Public Property WinControl As System.Windows.Forms.Control
    End Class

    Public Class Band
        Inherits XRControl
        Public Property PageBreak As PageBreak
        Public Property Level As Integer
    End Class

    Public Class BandCollection
        Inherits List(Of Band)
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property MultiColumn As New MultiColumn
        Public ReadOnly Property SortFields As New GroupFieldCollection
        Public Property PrintOnEmptyDataSource As Boolean = True
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New GroupFieldCollection
        Public Property GroupUnion As GroupUnion
        ''' <summary>
        ''' GroupUnion and RepeatEveryPage are only stored and nothing reads them, so a group header
        ''' never repeats after a page break here, as RepeatEveryPage makes it do in DevExpress.
        ''' </summary>
        Public Property RepeatEveryPage As Boolean
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class
End Namespace
