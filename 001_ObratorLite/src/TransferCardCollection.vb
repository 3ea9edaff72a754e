''' <summary>
''' Keeps transfer card records (country, card key, holder name, file name) in a growable array
''' alongside a separate live count. Add appends at the end after trimming the card key. Exist finds
''' a card by comparing the trimmed key against each stored key in order. Delete shifts later
''' records down and leaves the array size unchanged. The getters read by position and do not check
''' the index against Count.
''' </summary>
Public Class TransferCardCollection

    
#Region "Declarations"

    Private Structure tTransferCardType
        Dim Country As String
        Dim Card14 As String
        Dim HolderName As String
        Dim FileName As String
    End Structure

    Private m_Items() As tTransferCardType
    Private m_MaxItems As Integer = 0

#End Region


#Region "Constructor"

    Public Sub New()
        ' Starts with one slot while Count is 0; slots at or past Count hold no live record.
        ReDim m_Items(0)
        m_MaxItems = 0
    End Sub

#End Region


#Region "Public"

    Public Function Exist(ByVal _Card14 As String) As Boolean
        Return (pGetIndexOf(_Card14) >= 0)
    End Function

    ''' <summary>
    ''' Returns the first match, because Add does not reject duplicate keys; for example, " 123 "
    ''' finds a stored "123".
    ''' </summary>
    Private Function pGetIndexOf(ByVal _Card14 As String) As Integer
        _Card14 = _Card14.Trim
        For i As Integer = 0 To m_MaxItems - 1
            If _Card14 = m_Items(i).Card14 Then
                Return i
            End If
        Next
        Return -1
    End Function

    Public Sub Add(ByVal _Country2 As String, ByVal _Card14 As String, _
                    ByVal _HolderName As String, ByVal _FileName As String)
        ' The upper bound equals the old count, so with 2 items the array gets slots 0..2 and the
        ' new record goes in slot 2.
        ReDim Preserve m_Items(m_MaxItems)
        m_Items(m_MaxItems).Country = _Country2
        m_Items(m_MaxItems).Card14 = _Card14.Trim
        m_Items(m_MaxItems).HolderName = _HolderName
        m_Items(m_MaxItems).FileName = _FileName
        m_MaxItems += 1
    End Sub

    Public Sub Delete(ByVal _Index As Integer)
        ' Deleting index 1 of 4 copies 2→1 and 3→2, and Count becomes 3; later indexes move down
        ' by one.
        For i As Integer = _Index To m_MaxItems - 2
            m_Items(i).Country = m_Items(i + 1).Country
            m_Items(i).Card14 = m_Items(i + 1).Card14
            m_Items(i).HolderName = m_Items(i + 1).HolderName
            m_Items(i).FileName = m_Items(i + 1).FileName
        Next
        m_MaxItems -= 1

        'Este método NO dimensiona el array m_Items, solo gestiona el número de elementos
    End Sub

    Public ReadOnly Property Count() As Integer
        Get
            Return m_MaxItems
        End Get
    End Property

    ''' <summary>
    ''' As the default property, obj(i) returns the country at position i.
    ''' </summary>
    Default Public ReadOnly Property Country(ByVal _Index As Integer) As String
        Get
            Return m_Items(_Index).Country
        End Get
    End Property

    Public ReadOnly Property Card14(ByVal _Index As Integer) As String
        Get
            Return m_Items(_Index).Card14
        End Get
    End Property

    Public ReadOnly Property HolderName(ByVal _Index As Integer) As String
        Get
            Return m_Items(_Index).HolderName
        End Get
    End Property

    Public ReadOnly Property FileName(ByVal _Index As Integer) As String
        Get
            Return m_Items(_Index).FileName
        End Get
    End Property

#End Region

    
End Class
