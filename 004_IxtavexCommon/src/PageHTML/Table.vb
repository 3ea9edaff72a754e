Imports System.Web.UI.HtmlControls

Namespace PageHTML

    ''' <summary>
    ''' A table of rows. Its own StyleId, then those of its rows and cells, are registered in a
    ''' document's styles; it renders as an HtmlTable, which a cell can also hold.
    ''' </summary>
    Public Class Table

        ''' <summary>
        ''' Stays empty unless a non-empty id is set; an empty id gets no class attribute and no
        ''' style entry.
        ''' </summary>
        Private m_StyleId As String = String.Empty
        Private m_Rows As New RowCollection

        Public Sub New(ByVal _StyleId As String)
            StyleId = _StyleId
        End Sub

        Public Property StyleId() As String
            Get
                Return m_StyleId
            End Get
            Set(ByVal Value As String)
                ' Ids are lower-cased, so ids differing only in case share one class; a value of
                ' Nothing throws here.
                m_StyleId = Value.ToLower
            End Set
        End Property

        Public ReadOnly Property Rows() As RowCollection
            Get
                Return m_Rows
            End Get
        End Property

        ''' <summary>
        ''' Creates the row, appends it to this table and returns it, as Row.GetNewCell does.
        ''' </summary>
        Public Function GetNewRow(ByVal _StyleId As String) As Row
            Dim r As New Row
            r.StyleId = _StyleId
            m_Rows.Add(r)
            Return r
        End Function

        ''' <summary>
        ''' Registers the table's id first, then each row's id followed by that row's cells, which
        ''' may add ids of nested tables.
        ''' </summary>
        Friend Function f_CompletarStyles(ByVal m_Styles As StyleCollection) As StyleCollection
            If m_StyleId.Length > 0 Then m_Styles.f_Add(m_StyleId, String.Empty)

            For nRow As Integer = 0 To m_Rows.Count - 1
                If m_Rows(nRow).StyleId.Length > 0 Then m_Styles.f_Add(m_Rows(nRow).StyleId, String.Empty)
                For nCell As Integer = 0 To m_Rows(nRow).Cells.Count - 1
                    m_Styles = m_Rows(nRow).Cells(nCell).f_CompletarStyles(m_Styles)
                Next
            Next

            Return m_Styles
        End Function

        Friend Function f_GetHtmlControl() As HtmlTable
            Dim t As New HtmlTable

            ' The class attribute is written under the same non-empty rule as the registration
            ' above, so every class used has a style entry.
            If Not m_StyleId = String.Empty Then t.Attributes.Add("class", m_StyleId)

            For nInd As Integer = 0 To m_Rows.Count - 1
                t.Rows.Add(m_Rows(nInd).f_GetHtmlControl())
            Next

            Return t
        End Function
    End Class

    Public Class TableCollection

        Private m_items As Table()
        Private m_MaxItems As Integer = 0

        Public Sub New()

        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return m_MaxItems
            End Get
        End Property

        Public Sub Add(ByVal _Table As Table)
            ' Grows the array by one slot per Add: with two tables it resizes to three slots,
            ' stores at index 2 and Count becomes 3.
            ReDim Preserve m_items(m_MaxItems)
            m_items(m_MaxItems) = _Table
            m_MaxItems += 1
        End Sub

        Default Public ReadOnly Property Item(ByVal nInd As Integer) As Table
            Get
                ' Before the first Add the array is Nothing, so any read throws; an index at or
                ' past Count also throws.
                Return m_items(nInd)
            End Get
        End Property
    End Class

End Namespace
