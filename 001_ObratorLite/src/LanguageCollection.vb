' Holds an ordered list of eLanguage values without duplicates. It can be built from a
' comma-separated id string and turned back into one by GetStringLanguages. Languages.GetLanguage
' and Languages.GetStringId convert between the text ids and the enum values.
Imports Ixtavex.Common.Idioma
Public Class LanguageCollection
    Private m_items() As eLanguage
    Private m_MaxItems As Integer = 0

    Friend Sub New()
        pClear()
    End Sub
    Friend Sub New(ByVal _languages As String)
        pClear()
        If _languages.Trim <> String.Empty Then
            ' Items are split on commas and passed to GetLanguage without trimming each one.
            ' Repeated ids are dropped by Add.
            Dim _items() As String = _languages.Trim.Split(CChar(","))
            For nInd As Integer = 0 To _items.Length - 1
                Me.Add(Languages.GetLanguage(_items(nInd)))
            Next
        End If
    End Sub
    Private Sub pClear()
        ReDim m_items(0)
        m_MaxItems = 0
    End Sub
    Public Sub Add(ByVal language As eLanguage)
        If Exist(language) Then Exit Sub
        ReDim Preserve m_items(m_MaxItems)
        m_items(m_MaxItems) = language
        m_MaxItems += 1
    End Sub
    ''' <summary>
    ''' Removes only the first match by shifting later items one place left. The array is not
    ''' shrunk: removing B from [A,B,C] leaves [A,C,C] with Count 2.
    ''' </summary>
    Public Sub Clear(ByVal language As eLanguage)
        For iColaborador As Integer = 0 To m_MaxItems - 1
            If m_items(iColaborador) = language Then
                For iOrderCol As Integer = iColaborador To m_MaxItems - 2
                    m_items(iOrderCol) = m_items(iOrderCol + 1)
                Next
                m_MaxItems -= 1
                Exit For
            End If
        Next
    End Sub
    Public ReadOnly Property Count() As Integer
        Get
            Return m_MaxItems
        End Get
    End Property
    Default Public ReadOnly Property Item(ByVal nInd As Integer) As eLanguage
        Get
            Return m_items(nInd)
        End Get
    End Property

    Public Function Exist(ByVal _Language As eLanguage) As Boolean
        For nColab As Integer = 0 To m_MaxItems - 1
            If m_items(nColab) = _Language Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Two items give "id1,id2", and an empty collection gives String.Empty.
    ''' </summary>
    Public Function GetStringLanguages() As String
        Dim _strings As String = String.Empty
        If m_MaxItems > 0 Then
            _strings = Languages.GetStringId(m_items(0))
            For i As Integer = 1 To m_MaxItems - 1
                _strings &= "," & Languages.GetStringId(m_items(i))
            Next
        End If
        Return _strings
    End Function

End Class
