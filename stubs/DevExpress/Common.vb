' Stand-in for DevExpress (Data, Utils, LookAndFeel): plain types with the members the project's files use.
Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum
    Public Enum CustomSummaryProcess
        Start
        Calculate
        Finalize
    End Enum
    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum
    Public Enum UnboundColumnType
        Bound
        [Integer]
        [Decimal]
        [DateTime]
        [String]
        [Boolean]
        [Object]
    End Enum

    ''' <summary>Raised once per summary pass: Start, Calculate for each row, Finalize.</summary>
    Public Class CustomSummaryEventArgs
        Inherits EventArgs
        Public Property Item As Object
        Public Property RowHandle As Integer
        Public Property SummaryProcess As CustomSummaryProcess
        Public Property TotalValue As Object
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum
    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum
    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum
    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum
    Public Enum ToolTipIconType
        None
        Application
        Asterisk
        [Error]
        Exclamation
        Hand
        Information
        Question
        Warning
        WindLogo
    End Enum

    Public Class AppearanceOptions
        Public Property HighPriority As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property Trimming As Trimming
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Colours and font of a grid part or label; kept, never painted.</summary>
    Public Class AppearanceObject
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property Font As Font
        Public Property Image As Image
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType

        ''' <summary>The value as text, through the format string ("n0" or "{0:n0}").</summary>
        Public Function GetDisplayText(ByVal value As Object) As String
            Return ReportData.FormatValue(value, If(FormatType = FormatType.None, "", FormatString))
        End Function
    End Class

    Public Class ToolTipItemCollection
        Inherits List(Of ToolTipItem)
    End Class

    Public Class ToolTipItem
        Public Property Text As String
        Public Property Image As Image
        Public Property LeftIndent As Integer
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class SuperToolTip
        Public Property FixedTooltipWidth As Boolean
        Public Property MaxWidth As Integer
        Public ReadOnly Property Items As New ToolTipItemCollection
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    ''' <summary>Skin settings: kept, they change nothing.</summary>
    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class
End Namespace
