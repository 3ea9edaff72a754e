''' <summary>
''' Builds a machine-bound serial from a three-character application key and hardware property
''' values, and checks such serials. GetComputerID goes through GetID to BuildComputerID, which
''' reads two properties from the first object of each of two HardwareSource queries via
''' ReadWmiProperties, encodes both results with the key through SerialCodec, joins scrambled and
''' shuffled pieces, and appends a checksum. IsValidate checks that a 20-character serial's last two
''' characters equal the checksum of its first 18. IsValidateInThisComputer also rebuilds the serial
''' on this machine and compares it, and GetVisualHardwareID splits a valid serial into
''' hyphen-separated groups.
''' </summary>
Public Class HardwareID

#Region " Methods "
    ''' <summary>
    ''' Get Computer Hardware ID And Generator
    ''' </summary>
    ''' <param name="_AppID">Aplication ID Key</param>
    ''' <returns>Return Computer HardwareID</returns>
    ''' <remarks>
    ''' Require Key For Unique Generated Serial Number
    ''' </remarks>
    Public Shared Function GetComputerID(ByVal _AppID As String) As String
        ' An empty result means the trimmed key was not three characters long, or neither hardware
        ' source returned any value.
        Return CStr(GetID(_AppID))
    End Function

    Private Shared Function BuildComputerID(ByVal appKey As String) As String
        Dim machine, result, primary, secondary, primaryCode, secondaryCode As String

        ' Keys whose trimmed length is not exactly 3, such as "AB" or "ABCD", give an empty
        ' result. The untrimmed key is what later starts the serial.
        If TextLength(TrimText(appKey)) <> 3 Then
            Return String.Empty
        End If

        ' ReadWmiProperties joins the two named property values of the first object found, and
        ' returns an empty string if the query fails or finds nothing.
        primary = CStr(ReadWmi(HardwareSource.Primary, EncodedStrings.Decode("TQBBAE4AVQBGAEEAQwBUAFUAUgBFAFIA"), EncodedStrings.Decode("UwBFAFIASQBBAEwATgBVAE0AQgBFAFIA")))
        secondary = CStr(ReadWmi(HardwareSource.Secondary, EncodedStrings.Decode("SQBOAFMAVABBAEwATABEAEEAVABFAA=="), EncodedStrings.Decode("UwBFAFIASQBBAEwATgBVAE0AQgBFAFIA")))

        ' The method stops only when both reads are empty. If just one source is empty, the serial
        ' is still built from whatever was read. StrComp treats Nothing as equal to an empty
        ' string.
        If CompareText(primary, String.Empty, False) = 0 AndAlso CompareText(secondary, String.Empty, False) = 0 Then
            Return String.Empty
        End If

        primaryCode = CStr(EncodeWithKey(primary, appKey))
        secondaryCode = CStr(EncodeWithKey(secondary, appKey))
        ' Appending 14 spaces lets the 14-character Substring succeed even when secondaryCode is
        ' short, provided Normalize does not shorten the text. The 14 characters are then used as
        ' two 7-character halves below.
        machine = CStr(SubText(NormalizeText(JoinText(secondaryCode, New String(" "c, 14))), 0, 14))

        ' The key leads the serial, so serials built with different keys differ from their first
        ' characters.
        result = appKey
        result = CStr(JoinText(result, ScrambleText(primaryCode)))
        result = CStr(JoinText(result, ScrambleText(secondaryCode)))
        result = CStr(JoinText(result, ScrambleText(SubText(machine, 0, 7))))
        result = CStr(JoinText(result, ShuffleText(SubText(machine, 7, 7))))
        ' The checksum covers everything assembled so far. IsValidate recomputes it over the first
        ' 18 characters and compares it with the next two, so the two agree when this prefix is 18
        ' characters and the checksum is two.
        result = CStr(JoinText(result, ChecksumText(result)))
        Return result
    End Function

    Private Shared Function ReadWmiProperties(ByVal source As HardwareSource, _
                           ByVal firstProperty As String, ByVal secondProperty As String) As String
        Dim result As String = String.Empty
        Dim objects As HardwareObjectCollection
        ' Any exception while creating or reading the collection gives an empty string, which
        ' BuildComputerID treats as an unread source.
        Try
            objects = New HardwareObjectCollection(source)
            If ItemCount(objects) > 0 Then
                ' Only the first object is read, and its two values are joined in the order the
                ' properties were named.
                result = CStr(JoinText(result, PropertyValue(ItemAt(objects, 0), firstProperty)))
                result = CStr(JoinText(result, PropertyValue(ItemAt(objects, 0), secondProperty)))
            End If
        Catch ex As Exception
            result = String.Empty
        End Try
        Return result
    End Function
#End Region

#Region " Functions "
    ''' <summary>
    ''' Check Computer ID in This Computer
    ''' </summary>
    ''' <param name="_AppID">Aplication ID Key</param>
    ''' <param name="_HardwareNumber">Hardware ID Number For check</param>
    ''' <returns>Return True or False</returns>
    ''' <remarks>
    ''' Use For Software Protectors
    ''' </remarks>
    Public Shared Function IsValidateInThisComputer(ByVal _AppID As String, ByVal _HardwareNumber As String) As Boolean
        ' The format-and-checksum test runs first and short-circuits, so malformed input returns
        ' False without querying hardware. The comparison is binary, so case must match exactly.
        If IsValidHardwareID(_HardwareNumber) AndAlso CompareText(GetID(_AppID), _HardwareNumber, False) = 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Check Machine Serial (Hardware ID)
    ''' </summary>
    ''' <param name="_HardwareNumber">Machine Serial Number</param>
    ''' <returns>Return True or False</returns>
    ''' <remarks>
    ''' Use For All Needs (Validation & Generations)
    ''' </remarks>
    Public Shared Function IsValidate(ByVal _HardwareNumber As String) As Boolean
        Dim _str0 As String
        ' Length is checked on the trimmed value but the slices come from the original. That
        ' guarantees at least 20 characters, so the Substring calls cannot go out of range.
        If TextLength(TrimText(_HardwareNumber)) <> 20 Then
            Return False
        End If
        _str0 = CStr(SubText(_HardwareNumber, 0, 18))
        ' For a 20-character serial, characters 0–17 are checksummed and the result is compared
        ' with characters 18–19.
        If CompareText(ChecksumText(_str0), SubText(_HardwareNumber, 18, 2), False) = 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Change Number e.g 0000000000111100000000000000 to 00000-11110-00000-00000
    ''' </summary>
    ''' <param name="_HardwareNumber">Machine Serial Number</param>
    ''' <returns>Return Correct ID Number</returns>
    ''' <remarks>
    ''' Show Valid Machine Serial Numbers to Customer
    ''' </remarks>
    Public Shared Function GetVisualHardwareID(ByVal _HardwareNumber As String) As String
        Dim result As String
        If Not IsValidHardwareID(_HardwareNumber) Then
            Return String.Empty
        End If
        ' Example: ABCDEFGHIJKLMNOPQRST becomes ABCDE-FGHIJ-KLMNO-PQRST, since ChrW(45) is the
        ' hyphen. Invalid input returns empty before any slicing.
        result = CStr(SubText(_HardwareNumber, 0, 5))
        result = CStr(JoinText3(result, ChrW(45), SubText(_HardwareNumber, 5, 5)))
        result = CStr(JoinText3(result, ChrW(45), SubText(_HardwareNumber, 10, 5)))
        result = CStr(JoinText3(result, ChrW(45), SubText(_HardwareNumber, 15, 5)))
        Return result
    End Function
#End Region

#Region " Reflections "
    ''' <summary>
    ''' The wrappers below take Object and convert with CStr, so a value that cannot convert to
    ''' String throws InvalidCastException.
    ''' </summary>
    Friend Shared Function GetID(ByVal appKey As Object) As Object
        Return BuildComputerID(CStr(appKey))
    End Function

    Friend Shared Function TrimText(ByVal value As Object) As Object
        Return CStr(value).Trim()
    End Function

    Friend Shared Function TextLength(ByVal value As Object) As Integer
        Return CStr(value).Length
    End Function

    Friend Shared Function ReadWmi(ByVal source As HardwareSource, ByVal firstProperty As Object, ByVal secondProperty As Object) As Object
        Return ReadWmiProperties(source, CStr(firstProperty), CStr(secondProperty))
    End Function

    Friend Shared Function CompareText(ByVal first As Object, ByVal second As Object, ByVal textCompare As Boolean) As Integer
        ' Returns 0 when the strings are equal. With textCompare False the comparison is binary,
        ' by character code, and therefore case-sensitive.
        Return StrComp(CStr(first), CStr(second), If(textCompare, CompareMethod.Text, CompareMethod.Binary))
    End Function

    Friend Shared Function EncodeWithKey(ByVal value As Object, ByVal key As Object) As Object
        Return SerialCodec.Encode(CStr(value), CStr(key))
    End Function

    Friend Shared Function JoinText(ByVal first As Object, ByVal second As Object) As Object
        Return String.Concat(CStr(first), CStr(second))
    End Function

    Friend Shared Function NormalizeText(ByVal value As Object) As Object
        Return SerialCodec.Normalize(CStr(value))
    End Function

    Friend Shared Function SubText(ByVal value As Object, ByVal startIndex As Integer, ByVal length As Integer) As Object
        ' Throws ArgumentOutOfRangeException when startIndex plus length passes the end of the
        ' text, which is why callers pad or check the length first.
        Return CStr(value).Substring(startIndex, length)
    End Function

    Friend Shared Function ScrambleText(ByVal value As Object) As Object
        Return SerialCodec.Scramble(CStr(value))
    End Function

    Friend Shared Function ShuffleText(ByVal value As Object) As Object
        Return SerialCodec.Shuffle(CStr(value))
    End Function

    Friend Shared Function ChecksumText(ByVal value As Object) As Object
        Return SerialCodec.Checksum(CStr(value))
    End Function

    Friend Shared Function ItemCount(ByVal objects As Object) As Integer
        ' DirectCast needs an actual HardwareObjectCollection, and any other object throws
        ' InvalidCastException.
        Return DirectCast(objects, HardwareObjectCollection).Count()
    End Function

    Friend Shared Function ItemAt(ByVal objects As Object, ByVal index As Integer) As Object
        Return DirectCast(objects, HardwareObjectCollection).Item(index)
    End Function

    Friend Shared Function PropertyValue(ByVal item As Object, ByVal propertyName As Object) As Object
        Return DirectCast(item, HardwareObject).GetValue(CStr(propertyName))
    End Function

    Friend Shared Function IsValidHardwareID(ByVal value As Object) As Boolean
        Return IsValidate(CStr(value))
    End Function

    Friend Shared Function JoinText3(ByVal first As Object, ByVal second As Object, ByVal third As Object) As Object
        Return String.Concat(CStr(first), CStr(second), CStr(third))
    End Function
#End Region

End Class
