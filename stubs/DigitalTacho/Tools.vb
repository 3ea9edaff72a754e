' Stand-in for the maker's DigitalTacho library (not to be had): the file naming conventions the program offers,
' made by Builder and read back by Tools:
'   Spain            driver  C_<card number 16>_<initials 2>_<yyyyMMdd>_<HHmm>.TGD
'                    vehicle M_<yyyyMMdd>_<HHmm>_<plate>_<VIN>.TGD
'   France           driver  C_<yyyyMMdd>_<HHmm>_<initials 2>_<card number 16>.C1B
'                    vehicle V_<yyyyMMdd>_<HHmm>_<plate>_<VIN>.V1B
'   Rest of Europe   driver  C_<yyyyMMdd>_<HHmm>_<initials 2>_<nation>_<card number 16>.DDD
'                    vehicle V_<yyyyMMdd>_<HHmm>_<nation>_<plate>_<VIN>.DDD
' The card number is the 14-character driver identification, the replacement and the renewal index; the initials
' are those of the first names and the surname (a space when missing); the time is the download's.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.FileTGD

    Public Class Tools

        ''' <summary>The wildcard of a convention's driver or vehicle files; empty for NoDefined.</summary>
        Public Shared Function GetSearchPattern(ByVal _format As IFileInfo.eFormats, ByVal _type As eEquipmentType) As String
            Dim driver As Boolean = (_type = eEquipmentType.Driver)
            Select Case FileNames.Convention(_format)
                Case IFileInfo.eFormats.Spanish : Return If(driver, "C_*.TGD", "M_*.TGD")
                Case IFileInfo.eFormats.French : Return If(driver, "C_*.C1B", "V_*.V1B")
                Case IFileInfo.eFormats.European : Return If(driver, "C_*.DDD", "V_*.DDD")
            End Select
            Return String.Empty
        End Function

        Public Shared Function GetEquipmentTypeFromFile(ByVal _fileName As String) As eEquipmentType
            Dim name As TachoFileName = TachoFileName.Parse(_fileName)
            Return If(name Is Nothing, eEquipmentType.Unknown, name.EquipmentType)
        End Function

        ''' <summary>The 14-character driver identification in a driver file's name; empty for any other name.</summary>
        Public Shared Function GetCardNumberFromFileName(ByVal _fileName As String) As String
            Dim name As TachoFileName = TachoFileName.Parse(_fileName)
            If name Is Nothing OrElse name.EquipmentType <> eEquipmentType.DriverCard Then Return String.Empty
            Return name.CardNumber16.Substring(0, 14)
        End Function

        ''' <summary>The plate in a vehicle file's name; empty for any other name.</summary>
        Public Shared Function GetMatriculaFromFileName(ByVal _fileName As String) As String
            Dim name As TachoFileName = TachoFileName.Parse(_fileName)
            If name Is Nothing OrElse name.EquipmentType <> eEquipmentType.Vehicle Then Return String.Empty
            Return name.Plate
        End Function

        ''' <summary>The download date and time in the name; Date.MinValue when the name follows no convention.</summary>
        Public Shared Function GetCreationDateFromFile(ByVal _fileName As String) As Date
            Dim name As TachoFileName = TachoFileName.Parse(_fileName)
            Return If(name Is Nothing, Date.MinValue, name.CreationDate)
        End Function

        Public Shared Function HtmlFileFormatDescription() As String
            Dim rows As String() = {
                "Spain", "C_&lt;card number&gt;_&lt;initials&gt;_&lt;yyyyMMdd&gt;_&lt;HHmm&gt;.TGD", "M_&lt;yyyyMMdd&gt;_&lt;HHmm&gt;_&lt;plate&gt;_&lt;VIN&gt;.TGD",
                "France", "C_&lt;yyyyMMdd&gt;_&lt;HHmm&gt;_&lt;initials&gt;_&lt;card number&gt;.C1B", "V_&lt;yyyyMMdd&gt;_&lt;HHmm&gt;_&lt;plate&gt;_&lt;VIN&gt;.V1B",
                "Rest of Europe", "C_&lt;yyyyMMdd&gt;_&lt;HHmm&gt;_&lt;initials&gt;_&lt;nation&gt;_&lt;card number&gt;.DDD", "V_&lt;yyyyMMdd&gt;_&lt;HHmm&gt;_&lt;nation&gt;_&lt;plate&gt;_&lt;VIN&gt;.DDD"}
            Dim html As New Text.StringBuilder("<html><body><h3>Tachograph file names</h3><table border='1'><tr><th></th><th>Driver card</th><th>Vehicle unit</th></tr>")
            For i As Integer = 0 To rows.Length - 1 Step 3
                html.AppendFormat("<tr><td>{0}</td><td>{1}</td><td>{2}</td></tr>", rows(i), rows(i + 1), rows(i + 2))
            Next
            html.Append("</table><p>Card number: the 14 characters of the driver identification, then the replacement and renewal index. ")
            html.Append("Initials: of the first names and of the surname. Date and time: of the download. Nation: the regulation's letters (E, F, D ...).</p></body></html>")
            Return html.ToString
        End Function

    End Class

    Public Class Builder

        ''' <summary>The name of a driver card file in the given convention.</summary>
        Public Shared Function CreateDC(ByVal _format As IFileInfo.eFormats, ByVal _nation As String, ByVal _card14 As String,
                                        ByVal _replacementIndex As String, ByVal _renewalIndex As String,
                                        ByVal _initialFirstNames As String, ByVal _initialSurname As String, ByVal _date As Date) As String
            Dim card16 As String = _card14 & _replacementIndex & _renewalIndex
            Dim initials As String = FileNames.Initial(_initialFirstNames) & FileNames.Initial(_initialSurname)
            Dim stamp As String = _date.ToString("yyyyMMdd_HHmm", Globalization.CultureInfo.InvariantCulture)
            Select Case FileNames.Convention(_format)
                Case IFileInfo.eFormats.Spanish : Return String.Format("C_{0}_{1}_{2}.TGD", card16, initials, stamp)
                Case IFileInfo.eFormats.French : Return String.Format("C_{0}_{1}_{2}.C1B", stamp, initials, card16)
            End Select
            Return String.Format("C_{0}_{1}_{2}_{3}.DDD", stamp, initials, FileNames.Field(_nation), card16)
        End Function

        ''' <summary>The name of a vehicle unit file in the given convention.</summary>
        Public Shared Function CreateVU(ByVal _format As IFileInfo.eFormats, ByVal _nation As String, ByVal _vrn As String, ByVal _vin As String, ByVal _date As Date) As String
            Dim stamp As String = _date.ToString("yyyyMMdd_HHmm", Globalization.CultureInfo.InvariantCulture)
            Select Case FileNames.Convention(_format)
                Case IFileInfo.eFormats.Spanish : Return String.Format("M_{0}_{1}_{2}.TGD", stamp, FileNames.Field(_vrn), FileNames.Field(_vin))
                Case IFileInfo.eFormats.French : Return String.Format("V_{0}_{1}_{2}.V1B", stamp, FileNames.Field(_vrn), FileNames.Field(_vin))
            End Select
            Return String.Format("V_{0}_{1}_{2}_{3}.DDD", stamp, FileNames.Field(_nation), FileNames.Field(_vrn), FileNames.Field(_vin))
        End Function

    End Class

    Friend Module FileNames

        ''' <summary>The convention a format names files by: Spanish, French or European; NoDefined for the rest.</summary>
        Friend Function Convention(ByVal _format As IFileInfo.eFormats) As IFileInfo.eFormats
            Select Case _format
                Case IFileInfo.eFormats.Spanish, IFileInfo.eFormats.XOF, IFileInfo.eFormats.TachoRequest : Return IFileInfo.eFormats.Spanish
                Case IFileInfo.eFormats.French, IFileInfo.eFormats.M1, IFileInfo.eFormats.RorData : Return IFileInfo.eFormats.French
                Case IFileInfo.eFormats.European, IFileInfo.eFormats.V1, IFileInfo.eFormats.LinkRequest : Return IFileInfo.eFormats.European
            End Select
            Return IFileInfo.eFormats.NoDefined
        End Function

        ''' <summary>A name field: trimmed, with "_" and characters a file name cannot hold replaced by "-".</summary>
        Friend Function Field(ByVal _text As String) As String
            Dim chars As Char() = If(_text, String.Empty).Trim.ToCharArray
            For i As Integer = 0 To chars.Length - 1
                If chars(i) = "_"c OrElse IO.Path.GetInvalidFileNameChars.Contains(chars(i)) Then chars(i) = "-"c
            Next
            Return New String(chars)
        End Function

        ''' <summary>The first letter of a name, a space when there is none.</summary>
        Friend Function Initial(ByVal _name As String) As String
            Dim text As String = Field(_name).Replace("-", " ").Trim
            Return If(text.Length = 0, " ", text.Substring(0, 1))
        End Function

        Friend Function CardFileName(ByVal _card As FileCard, ByVal _format As IFileInfo.eFormats) As String
            If _card.Identification Is Nothing Then Throw New InvalidOperationException("The driver card file has no Identification block.")
            With _card.Identification
                Dim number As CardNumber = .FullCardNumber.CardNumber
                Return Builder.CreateDC(_format, number.IssuingMemberState.AlphaCode, number.Number14, number.ReplacementIndex,
                                        number.RenewalIndex, .Holder.FirstNames, .Holder.Surname, _card.CreationDate)
            End With
        End Function

        Friend Function VUFileName(ByVal _vu As FileVU, ByVal _format As IFileInfo.eFormats) As String
            If _vu.vuResumHeader Is Nothing Then Throw New InvalidOperationException("The vehicle unit file has no overview block.")
            With _vu.vuResumHeader
                Return Builder.CreateVU(_format, .VehicleRegistration.Nation.AlphaCode, .VehicleRegistration.Matricula,
                                        .VehicleIdentificationNumber, .CurrentDateTime)
            End With
        End Function

    End Module

    ''' <summary>What a file name in one of the conventions says.</summary>
    Friend Class TachoFileName
        Public Format As IFileInfo.eFormats
        Public EquipmentType As eEquipmentType
        Public CreationDate As Date
        Public CardNumber16 As String = String.Empty
        Public Plate As String = String.Empty

        ''' <summary>Nothing when the name follows none of the conventions or its date is not a date.</summary>
        Public Shared Function Parse(ByVal _fileName As String) As TachoFileName
            If String.IsNullOrEmpty(_fileName) Then Return Nothing
            Dim extension As String = IO.Path.GetExtension(_fileName).ToUpperInvariant
            Dim parts As String() = IO.Path.GetFileNameWithoutExtension(_fileName).Split("_"c)
            Dim result As New TachoFileName
            Dim stamp As String
            Dim kind As String = parts(0).ToUpperInvariant
            If extension = ".TGD" AndAlso kind = "C" AndAlso parts.Length = 5 AndAlso parts(1).Length = 16 AndAlso parts(2).Length = 2 Then
                result.Format = IFileInfo.eFormats.Spanish
                result.CardNumber16 = parts(1)
                stamp = parts(3) & "_" & parts(4)
            ElseIf extension = ".TGD" AndAlso kind = "M" AndAlso parts.Length >= 5 Then
                result.Format = IFileInfo.eFormats.Spanish
                result.Plate = String.Join("_", parts, 3, parts.Length - 4)
                stamp = parts(1) & "_" & parts(2)
            ElseIf extension = ".C1B" AndAlso kind = "C" AndAlso parts.Length = 5 AndAlso parts(3).Length = 2 AndAlso parts(4).Length = 16 Then
                result.Format = IFileInfo.eFormats.French
                result.CardNumber16 = parts(4)
                stamp = parts(1) & "_" & parts(2)
            ElseIf extension = ".V1B" AndAlso kind = "V" AndAlso parts.Length >= 5 Then
                result.Format = IFileInfo.eFormats.French
                result.Plate = String.Join("_", parts, 3, parts.Length - 4)
                stamp = parts(1) & "_" & parts(2)
            ElseIf extension = ".DDD" AndAlso kind = "C" AndAlso parts.Length = 6 AndAlso parts(3).Length = 2 AndAlso parts(5).Length = 16 Then
                result.Format = IFileInfo.eFormats.European
                result.CardNumber16 = parts(5)
                stamp = parts(1) & "_" & parts(2)
            ElseIf extension = ".DDD" AndAlso kind = "V" AndAlso parts.Length >= 6 Then
                result.Format = IFileInfo.eFormats.European
                result.Plate = String.Join("_", parts, 4, parts.Length - 5)
                stamp = parts(1) & "_" & parts(2)
            Else
                Return Nothing
            End If
            result.EquipmentType = If(kind = "C", eEquipmentType.DriverCard, eEquipmentType.Vehicle)
            If Not Date.TryParseExact(stamp, "yyyyMMdd_HHmm", Globalization.CultureInfo.InvariantCulture,
                                      Globalization.DateTimeStyles.None, result.CreationDate) Then Return Nothing
            Return result
        End Function
    End Class

End Namespace
