Namespace UI.ListView
Public Class SortColumn
    Public Sub New()
        'public constructor provides empty sort order / column
    End Sub

    ''' <summary>
    ''' None with index -1 means no column is sorted yet.
    ''' </summary>
    Public Order As SortOrder = SortOrder.None
    Public ColumnIdx As Integer = -1
End Class
End Namespace
