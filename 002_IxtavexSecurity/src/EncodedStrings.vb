' Written for this build: HardwareID.vb calls it and no file defined it.
''' <summary>
''' The names HardwareID hands to the hardware reading stay encoded. Decode does not reveal them:
''' it hands the literal through unchanged, and the reading uses it as an opaque key.
''' </summary>
Friend NotInheritable Class EncodedStrings
    Private Sub New()
    End Sub

    Friend Shared Function Decode(ByVal value As String) As String
        Return value
    End Function
End Class
