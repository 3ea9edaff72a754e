' Stand-in for DevExpress: how the report and grid stand-ins read data (properties by name through TypeDescriptor).
Namespace DevExpress
    Friend Module ReportData
        ''' <summary>The value of a property path ("A.B.C") on an object; Nothing when a step is missing.</summary>
        Public Function GetValue(ByVal obj As Object, ByVal path As String) As Object
            Dim found As Boolean
            Return Walk(obj, If(path, "").Split("."c), 0, found)
        End Function

        ''' <summary>Walks a path from its first step that the object has: a binding written from the master
        ''' source ("Master.Detail.Field") still reads "Field" on a detail row.</summary>
        Public Function Resolve(ByVal obj As Object, ByVal path As String, ByRef found As Boolean) As Object
            Dim parts As String() = If(path, "").Split("."c)
            For i As Integer = 0 To parts.Length - 1
                Dim v As Object = Walk(obj, parts, i, found)
                If found Then Return v
            Next
            Return Nothing
        End Function

        Private Function Walk(ByVal obj As Object, ByVal parts As String(), ByVal start As Integer, ByRef found As Boolean) As Object
            found = False
            For i As Integer = start To parts.Length - 1
                If obj Is Nothing OrElse parts(i) = "" Then Return Nothing
                Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(obj).Find(parts(i), True)
                If p Is Nothing Then Return Nothing
                obj = p.GetValue(obj)
            Next
            found = parts.Length > start
            Return obj
        End Function

        ''' <summary>The rows of a data source: a list, an IListSource or any enumerable; another object is one row;
        ''' Nothing gives no rows.</summary>
        Public Function Rows(ByVal source As Object, Optional ByVal member As String = "") As List(Of Object)
            Dim result As New List(Of Object)
            If source Is Nothing Then Return result
            Dim list As Object = ListBindingHelper.GetList(source, member)
            If TypeOf list Is String OrElse Not TypeOf list Is IEnumerable Then
                If list IsNot Nothing Then result.Add(list)
            Else
                For Each r As Object In DirectCast(list, IEnumerable)
                    result.Add(r)
                Next
            End If
            Return result
        End Function

        ''' <summary>A value as text through a format string ("n0" or "{0:n0}").</summary>
        Public Function FormatValue(ByVal value As Object, ByVal format As String) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If String.IsNullOrEmpty(format) Then Return value.ToString()
            If format.Contains("{") Then Return String.Format(format, value)
            Return String.Format("{0:" & format & "}", value)
        End Function
    End Module
End Namespace
