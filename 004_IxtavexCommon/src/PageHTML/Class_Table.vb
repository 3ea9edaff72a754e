' Describes HTML tables as plain objects and turns them into System.Web.UI.HtmlControls. A Row
' holds Cells, and a Cell can hold nested tables. Each level's f_GetHtmlControl builds its own
' control and appends its children's, so rendering recurses from row to cell and into nested
' tables. f_CompletarStyles walks the same tree and gathers every style id into a StyleCollection
' with empty style text, one entry per id. Style ids are lowercased by their setters, and the cell
' and row collections are append-only arrays grown one slot per Add.
Imports System.Web.UI.HtmlControls

Namespace PageHTML

    ''' <summary>
    ''' Pairs a lowercased key with raw style text; the key matches the class attribute cells and
    ''' rows render.
    ''' </summary>
    Public Class Style
        Public Sub New()
        End Sub

        Private m_KeyId As String = String.Empty
        Public Property KeyId() As String
            Get
                Return m_KeyId
            End Get
            Set(ByVal Value As String)
                m_KeyId = Value.ToLower
            End Set
        End Property

        Private m_StringStyle As String = String.Empty
        Public Property StringStyle() As String
            Get
                Return m_StringStyle
            End Get
            Set(ByVal Value As String)
                m_StringStyle = Value
            End Set
        End Property
    End Class

    Public Class StyleCollection

        Private m_items As Style()
        Private m_MaxItems As Integer = 0

        Public Sub New()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return m_MaxItems
            End Get
        End Property

        Public Sub Clear()
            ReDim m_items(0)
            m_MaxItems = 0
        End Sub

        ''' <summary>
        ''' A key already present is ignored, so the first style text given for a key wins. The
        ''' comparison is exact, which matches ids coming from Cell.StyleId because both sides were
        ''' lowercased by their setters.
        ''' </summary>
        Friend Sub f_Add(ByVal _KeyId As String, ByVal _StringStyle As String)
            For nInd As Integer = 0 To m_MaxItems - 1
                If m_items(nInd).KeyId = _KeyId Then Exit Sub
            Next

            Dim st As New Style
            st.KeyId = _KeyId
            st.StringStyle = _StringStyle

            ReDim Preserve m_items(m_MaxItems)
            m_items(m_MaxItems) = st
            m_MaxItems += 1
        End Sub

        Default Public ReadOnly Property Item(ByVal nInd As Integer) As Style
            Get
                Return m_items(nInd)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Render reads the public fields only when f_GetHtmlControl runs, so they can be changed any
    ''' time before that.
    ''' </summary>
    Public Class Cell

#Region "public properties"
        Public Align As eAlign = eAlign.Left
        Public Bold As Boolean = False
        ''' <summary>
        ''' A value of 0 or 1 leaves the attribute off in the output.
        ''' </summary>
        Public ColSpan As Integer = 0
        Public RowSpan As Integer = 0
        Public Width As String = String.Empty
        Public VAlign As String = String.Empty
#End Region

#Region "private properties"
        Private m_Text As String = String.Empty
        Private m_StyleId As String = String.Empty
#End Region

#Region "public sub/function"
        Public Sub New()

        End Sub

#End Region

#Region "public properties"

        Public Property StyleId() As String
            Get
                Return m_StyleId
            End Get
            Set(ByVal Value As String)
                m_StyleId = Value.ToLower
            End Set
        End Property

        Public Property Text() As String
            Get
                Return m_Text
            End Get
            Set(ByVal value As String)
                ' Trimmed on set, so leading and trailing spaces never reach the output; Nothing
                ' throws.
                m_Text = value.Trim
            End Set
        End Property
#End Region

#Region "recordset operations"
        Private m_Tables As New TableCollection()
        Public ReadOnly Property Tables() As TableCollection
            Get
                Return m_Tables
            End Get
        End Property
#End Region

#Region "friend sub/function"
        ''' <summary>
        ''' Threads one collection through every nested table before adding this cell's own id, so
        ''' nested ids are collected first. The cell's id goes in with empty style text, and f_Add
        ''' ignores a repeat.
        ''' </summary>
        Friend Function f_CompletarStyles(ByVal m_Styles As StyleCollection) As StyleCollection
            For nInd As Integer = 0 To m_Tables.Count - 1
                m_Styles = m_Tables(nInd).f_CompletarStyles(m_Styles)
            Next

            If StyleId.Length > 0 Then m_Styles.f_Add(StyleId, String.Empty)

            Return m_Styles
        End Function

        ''' <summary>
        ''' InnerText is set before InnerHtml is touched. InnerText HTML-encodes the text, so the
        ''' user text stays escaped while the bold wrapper and br tags added afterwards stay real
        ''' markup. For example, text a CrLf b with Bold becomes a bold a, a line break, then b.
        ''' Alignment, bold and line breaks apply only when there is text, and Left, the default,
        ''' sets no align attribute.
        ''' </summary>
        Friend Function f_GetHtmlControl() As HtmlTableCell
            Dim cell As New HtmlTableCell

            If Not m_StyleId = String.Empty Then cell.Attributes.Add("class", m_StyleId)
            If Not Width = String.Empty Then cell.Width = Width
            If ColSpan > 1 Then cell.ColSpan = ColSpan
            If RowSpan > 1 Then cell.RowSpan = RowSpan
            If Not VAlign = String.Empty Then cell.VAlign = VAlign

            If Not m_Text = String.Empty Then
                Select Case Align
                    Case eAlign.Center
                        cell.Align = "Center"
                    Case eAlign.Right
                        cell.Align = "Right"
                End Select

                cell.InnerText = m_Text

                If Bold Then cell.InnerHtml = "<b>" + cell.InnerHtml + "</b>"

                If cell.InnerHtml.Contains(Common.Constants.CrLf) Then
                    cell.InnerHtml = cell.InnerHtml.Replace(Common.Constants.CrLf, "<br>")
                End If
            End If

            ' Nested tables render after the text, in the order they were added.
            For nInd As Integer = 0 To m_Tables.Count - 1
                cell.Controls.Add(m_Tables(nInd).f_GetHtmlControl())
            Next
            Return cell
        End Function

#End Region
    End Class

    ''' <summary>
    ''' Keeps cells in insertion order, with no duplicate check and no removal.
    ''' </summary>
    Public Class CellCollection

        Private m_items As Cell()
        Private m_MaxItems As Integer = 0

        Public Sub New()

        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return m_MaxItems
            End Get
        End Property

        Public Sub Add(ByVal _Cell As Cell)
            ReDim Preserve m_items(m_MaxItems)
            m_items(m_MaxItems) = _Cell
            m_MaxItems += 1
        End Sub

        Default Public ReadOnly Property Item(ByVal nInd As Integer) As Cell
            Get
                Return m_items(nInd)
            End Get
        End Property
    End Class

    Public Class Row

#Region "private properties"
        Private m_StyleId As String = String.Empty
#End Region

#Region "public properties"
        Public Height As String = String.Empty
        Public VAlign As String = String.Empty
#End Region

#Region "public properties"

        Private m_Cells As New CellCollection
        Public ReadOnly Property Cells() As CellCollection
            Get
                Return m_Cells
            End Get
        End Property

        Public Property StyleId() As String
            Get
                Return m_StyleId
            End Get
            Set(ByVal Value As String)
                m_StyleId = Value.ToLower
            End Set
        End Property
#End Region

#Region "public sub/function"
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Appends the new cell to this row and returns it, so the caller can set Bold, ColSpan or
        ''' Width on the same instance that will render.
        ''' </summary>
        Public Function GetNewCell(ByVal _Text As String, ByVal _Align As eAlign, ByVal _StyleId As String) As Cell
            Dim cell As New Cell

            cell.Text = _Text
            cell.Align = _Align
            cell.StyleId = _StyleId

            m_Cells.Add(cell)

            Return cell
        End Function
#End Region

#Region "friend sub/function"
        ''' <summary>
        ''' An empty StyleId, Height or VAlign leaves that attribute off. Cells render in insertion
        ''' order, each through Cell.f_GetHtmlControl.
        ''' </summary>
        Friend Function f_GetHtmlControl() As HtmlTableRow
            Dim r As New HtmlTableRow

            If Not m_StyleId = String.Empty Then r.Attributes.Add("class", m_StyleId)
            If Not Height = String.Empty Then r.Height = Height
            If Not VAlign = String.Empty Then r.VAlign = VAlign

            For nInd As Integer = 0 To m_Cells.Count - 1
                r.Cells.Add(m_Cells(nInd).f_GetHtmlControl())
            Next

            Return r
        End Function
#End Region
    End Class

    ''' <summary>
    ''' Keeps rows in insertion order, with no duplicate check and no removal; Count is the number
    ''' of rows added.
    ''' </summary>
    Public Class RowCollection

        Private m_items As Row()
        Private m_MaxItems As Integer = 0

        Public Sub New()

        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return m_MaxItems
            End Get
        End Property

        Public Sub Add(ByVal _Row As Row)
            ReDim Preserve m_items(m_MaxItems)
            m_items(m_MaxItems) = _Row
            m_MaxItems += 1
        End Sub

        Default Public ReadOnly Property Item(ByVal nInd As Integer) As Row
            Get
                Return m_items(nInd)
            End Get
        End Property
    End Class

End Namespace
