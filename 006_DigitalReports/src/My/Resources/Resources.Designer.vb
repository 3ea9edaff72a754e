' The report preview's art. The original picture is not in the repository: the icon is a blank placeholder.
Namespace My.Resources

    Friend Class Resources

        Friend Shared ReadOnly Property Ficheros() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(16, 16)
            End Get
        End Property
    End Class
End Namespace
