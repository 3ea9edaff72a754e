''' <summary>
''' Keeps a growable array of card records, each identified by the pair of country code and card
''' number, together with a mail address and a last date. Add either appends a new record or updates
''' the matching one, so a pair never appears twice. GetIndexOf, Exist and Add all rely on the same
''' linear scan. The indexed read-only properties return fields by position, valid from 0 to Count -
''' 1.
''' </summary>
Public Class AcceptCardCollection
    Private Structure tCardsType
        Dim Country As String
        Dim Card14 As String
        Dim Mail As String
        Dim LastDate As Date
    End Structure
    ''' <summary>
    ''' Starts with one slot from ReDim m_Items(0) while m_MaxItems is 0, so the array can hold one
    ''' more slot than there are records; only the first m_MaxItems entries count.
    ''' </summary>
    Private m_Items() As tCardsType
    Private m_MaxItems As Integer = 0
    Public Sub New()
        ReDim m_Items(0)
        m_MaxItems = 0
    End Sub
    Public Function GetIndexOf(ByVal _Country2 As String, ByVal _Card14 As String) As Integer
        Return pGetIndexOf(_Country2, _Card14)
    End Function
    Public Function Exist(ByVal _Country2 As String, ByVal _Card14 As String) As Boolean
        Return (pGetIndexOf(_Country2, _Card14) >= 0)
    End Function

    ''' <summary>
    ''' Compares both fields exactly as passed, with no trimming. Returns the first match, or -1
    ''' when nothing in the first m_MaxItems entries matches.
    ''' </summary>
    Private Function pGetIndexOf(ByVal _Country2 As String, ByVal _Card14 As String) As Integer
        For iItem As Integer = 0 To m_MaxItems - 1
            If m_Items(iItem).Country = _Country2 AndAlso m_Items(iItem).Card14 = _Card14 Then
                Return iItem
            End If
        Next
        Return -1
    End Function
    Public Sub Add(ByVal _Country2 As String, ByVal _Card14 As String, ByVal _Mail As String, ByVal _LastDate As Date)
        ' A blank card number is ignored, but the lookup and the stored key use the untrimmed
        ' value.
        If _Card14.Trim.Length = 0 Then Exit Sub
        _Mail = _Mail.Trim

        Dim iItem As Integer = pGetIndexOf(_Country2, _Card14)
        If iItem = -1 Then
            iItem = m_MaxItems
            ' Grows the array to m_MaxItems + 1 slots. With 2 records, ReDim Preserve m_Items(2)
            ' gives 3 slots, the new record goes in index 2, and Count becomes 3.
            ReDim Preserve m_Items(m_MaxItems)
            m_Items(m_MaxItems).Country = _Country2
            m_Items(m_MaxItems).Card14 = _Card14
            m_Items(m_MaxItems).Mail = _Mail
            m_MaxItems += 1
        End If
        ' An empty mail never overwrites a stored one, and DateNull never overwrites LastDate, so
        ' a new record added with DateNull keeps the default Date.
        If _Mail.Length > 0 Then m_Items(iItem).Mail = _Mail
        If _LastDate <> Ixtavex.Common.Constants.DateNull Then m_Items(iItem).LastDate = _LastDate
    End Sub


    Public ReadOnly Property Count() As Integer
        Get
            Return m_MaxItems
        End Get
    End Property
    Default Public ReadOnly Property Country(ByVal index As Integer) As String
        Get
            Return m_Items(index).Country
        End Get
    End Property
    Public ReadOnly Property Card14(ByVal index As Integer) As String
        Get
            Return m_Items(index).Card14
        End Get
    End Property
    Public ReadOnly Property Mail(ByVal index As Integer) As String
        Get
            Return m_Items(index).Mail
        End Get
    End Property
    Public ReadOnly Property LastDate(ByVal index As Integer) As Date
        Get
            Return m_Items(index).LastDate
        End Get
    End Property
End Class
