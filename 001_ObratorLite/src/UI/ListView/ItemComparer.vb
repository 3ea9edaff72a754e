Imports System.Windows.Forms
Imports System.Collections

Namespace UI.ListView
''' <summary>
''' Compares two ListViewItems on one subitem column, as a string, date or number.
''' </summary>
Public Class ItemComparer
    Implements IComparer

    Private m_columnIdx As Integer
    Private m_sortOrder As SortOrder     ' The order in which to sort the list
    Private m_compareType As String      ' The type specifying how to compare items - possible values: string, number, date

    Public Sub New()
        ' Set up the constructor ItemComparer to sort in the 
        ' default descending order by the first column.
        Me.New(0, "string", SortOrder.Descending)
    End Sub

    Public Sub New(ByVal _columnIdx As Integer, ByVal _compareType As String, ByVal _sortOrder As SortOrder)
        ' The type is trimmed and lowered first. Any unrecognised type falls back to "string".
        _compareType = ToCmp(_compareType)
        m_sortOrder = _sortOrder
        m_compareType = CStr(IIf(pCheckCompareType(_compareType), _compareType, "string"))
        m_columnIdx = _columnIdx
    End Sub

    Private Shared Function pCheckCompareType(ByVal _value As String) As Boolean
        If String.IsNullOrEmpty(_value) Then
            Return False
        End If
        Select Case _value
            Case "string", "date", "number"
                Return True
        End Select
        Return False
    End Function

    Private Shared Function ToCmp(ByVal _value As String) As String
        If String.IsNullOrEmpty(_value) Then
            Return String.Empty
        End If
        Return _value.Trim.ToLower
    End Function

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
        ' Define the return variables upfront.
        Dim strX As String, strY As String, dateX As Date, dateY As Date, dblX As Double, dblY As Double

        ' Define sort order.
        Dim res As Integer
        ' A factor of -1 flips every comparison result for descending order.
        If Me.m_sortOrder = SortOrder.Ascending Then
            res = 1
        Else
            res = -1
        End If

        ' Select the type of comparison the user wants to perform
        Select Case Me.m_compareType.ToLower
            Case "date"
                ' The user wants to sort by date. Convert the strings to Date.
                dateX = Date.Parse(CType(x, ListViewItem).SubItems(Me.m_columnIdx).Text)
                dateY = Date.Parse(CType(y, ListViewItem).SubItems(Me.m_columnIdx).Text)

                ' Return the result of Date.Compare (a numeric value).
                Return res * Date.Compare(dateX, dateY)

            Case "number"
                ' The user wants to sort by numeric value. Convert the strings to Double.
                dblX = Double.Parse(CType(x, ListViewItem).SubItems(Me.m_columnIdx).Text)
                dblY = Double.Parse(CType(y, ListViewItem).SubItems(Me.m_columnIdx).Text)

                ' Return the result of the comparison.
                Return res * dblX.CompareTo(dblY)

            Case Else
                ' The user wants to sort by string. Leave the strings as they are.
                strX = CType(x, ListViewItem).SubItems(Me.m_columnIdx).Text
                strY = CType(y, ListViewItem).SubItems(Me.m_columnIdx).Text

                ' Return the result of String.Compare (a numeric value).
                Return res * String.Compare(strX, strY)
        End Select
    End Function
End Class
End Namespace
