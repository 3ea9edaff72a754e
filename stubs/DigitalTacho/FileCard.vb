' Stand-in for the maker's DigitalTacho library (not to be had): a driver card download file as the public
' tachograph regulation lays it out: for each elementary file a record of EF id (2 bytes), type (1 byte:
' 0 data, 1 its signature; Gen2 2 and 3), length (2 bytes) and data. Signatures and certificates are not verified.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.FileTGD

    Partial Public Class FileCard

        Friend Const EF_ICC As Integer = &H2, EF_IC As Integer = &H5
        Friend Const EF_APPLICATION_IDENTIFICATION As Integer = &H501, EF_IDENTIFICATION As Integer = &H520
        Friend Const EF_CARD_DOWNLOAD As Integer = &H50E, EF_DRIVING_LICENCE_INFO As Integer = &H521
        Friend Const EF_EVENTS_DATA As Integer = &H502, EF_FAULTS_DATA As Integer = &H503
        Friend Const EF_DRIVER_ACTIVITY_DATA As Integer = &H504, EF_VEHICLES_USED As Integer = &H505
        Friend Const EF_PLACES As Integer = &H506, EF_CURRENT_USAGE As Integer = &H507
        Friend Const EF_CONTROL_ACTIVITY_DATA As Integer = &H508, EF_SPECIFIC_CONDITIONS As Integer = &H522
        Friend Const EF_CARD_CERTIFICATE As Integer = &HC100, EF_CA_CERTIFICATE As Integer = &HC108

        ''' <summary>The elementary files a Gen1 driver card download holds.</summary>
        Friend Shared ReadOnly DriverCardEFs As Integer() = {EF_ICC, EF_IC, EF_CARD_CERTIFICATE, EF_CA_CERTIFICATE,
            EF_APPLICATION_IDENTIFICATION, EF_IDENTIFICATION, EF_CARD_DOWNLOAD, EF_DRIVING_LICENCE_INFO, EF_EVENTS_DATA,
            EF_FAULTS_DATA, EF_DRIVER_ACTIVITY_DATA, EF_VEHICLES_USED, EF_PLACES, EF_CURRENT_USAGE,
            EF_CONTROL_ACTIVITY_DATA, EF_SPECIFIC_CONDITIONS}

        ''' <summary>The data of each elementary file by EF id (signature records left out).</summary>
        Friend ReadOnly Blocks As New System.Collections.Generic.Dictionary(Of Integer, Byte())

        Public Property PathFileName As String = String.Empty
        Public Property CreationDate As Date
        Public Property Generation As eGenerationTacho = eGenerationTacho.G1
        Public Property Identification As Identification
        Public Property DrivingLicenseInfo As DrivingLicenseInfo
        Public Property CardDownload As CardDownload
        Public Property ApplicationIdentification As ApplicationIdentification
        Public ReadOnly Property Errors As New List(Of ErrorItem)
        Public Property HasMajorErrors As Boolean

        Public ReadOnly Property ExistAllBlocks As Boolean
            Get
                Return DriverCardEFs.All(Function(ef) Blocks.ContainsKey(ef))
            End Get
        End Property

        ''' <summary>Certificates are not verified: always False.</summary>
        Public ReadOnly Property IsCertificateValid As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Signatures are not verified: always False.</summary>
        Public ReadOnly Property IsSignatureValid As Boolean
            Get
                Return False
            End Get
        End Property

        Public Sub New()
        End Sub

        Public Sub New(ByVal _pathFileName As String, ByVal _allowMinorErrors As Boolean, ByVal _verifySignatureWS As Boolean, ByVal _allowMultipleUnknown As Boolean)
            DoRead(_pathFileName)
        End Sub

        ''' <summary>Reads a download held in memory; its name is made in the given convention from the content and the transfer date.</summary>
        Public Sub New(ByVal _bytes As Byte(), ByVal _format As IFileInfo.eFormats, ByVal _transferDate As Date, ByVal _allowMinorErrors As Boolean, ByVal _fixMultipleUnknown As Boolean)
            Parse(_bytes)
            If _transferDate > Date.MinValue Then CreationDate = _transferDate
            If Identification IsNot Nothing Then PathFileName = FileNames.CardFileName(Me, _format)
        End Sub

        Public Sub DoRead(ByVal _pathFileName As String)
            PathFileName = _pathFileName
            Parse(IO.File.ReadAllBytes(_pathFileName))
            If CreationDate = Date.MinValue Then CreationDate = Tools.GetCreationDateFromFile(IO.Path.GetFileName(_pathFileName))
            If CreationDate = Date.MinValue Then CreationDate = IO.File.GetLastWriteTime(_pathFileName)
        End Sub

        ''' <summary>
        ''' Splits the file into its EF records. Nothing when the bytes are not such records throughout
        ''' (a record running past the end, or a type other than 0 to 3).
        ''' </summary>
        Friend Shared Function ReadRecords(ByVal _bytes As Byte()) As List(Of KeyValuePair(Of Integer, Byte()))
            Dim records As New List(Of KeyValuePair(Of Integer, Byte()))
            Dim pos As Integer = 0
            While pos < _bytes.Length
                If pos + 5 > _bytes.Length OrElse _bytes(pos + 2) > 3 Then Return Nothing
                Dim length As Integer = UInt16At(_bytes, pos + 3)
                If pos + 5 + length > _bytes.Length Then Return Nothing
                Dim data(length - 1) As Byte
                Array.Copy(_bytes, pos + 5, data, 0, length)
                ' The key carries the type byte: EF id * 256 + type.
                records.Add(New KeyValuePair(Of Integer, Byte())((UInt16At(_bytes, pos) << 8) Or _bytes(pos + 2), data))
                pos += 5 + length
            End While
            Return records
        End Function

        ''' <summary>True when the bytes are EF records throughout and hold a driver card's identification.</summary>
        Friend Shared Function IsCardFile(ByVal _bytes As Byte()) As Boolean
            Dim records = ReadRecords(_bytes)
            Return records IsNot Nothing AndAlso records.Any(Function(r) r.Key >> 8 = EF_IDENTIFICATION)
        End Function

        Private Sub Parse(ByVal _bytes As Byte())
            Blocks.Clear()
            Errors.Clear()
            Dim records = ReadRecords(_bytes)
            ' No download at all: the reader gives up; a damaged block of a real download is only an entry in Errors.
            If records Is Nothing OrElse records.Count = 0 Then Throw New FormatException("The file is not a driver card download (EF records).")
            For Each record In records
                Dim type As Integer = record.Key And &HFF
                If type >= 2 Then Generation = eGenerationTacho.G2
                If type Mod 2 = 0 AndAlso Not Blocks.ContainsKey(record.Key >> 8) Then Blocks.Add(record.Key >> 8, record.Value)
            Next
            Try
                ReadHeaderBlocks()
            Catch ex As IndexOutOfRangeException
                Errors.Add(New ErrorItem("A block is shorter than the regulation's size: " & ex.Message))
            End Try
            If Identification Is Nothing Then
                HasMajorErrors = True
                Errors.Add(New ErrorItem("The Identification block is missing."))
            End If
            If Not ExistAllBlocks Then
                Errors.Add(New ErrorItem("Blocks missing: " & String.Join(", ", DriverCardEFs.Where(Function(ef) Not Blocks.ContainsKey(ef)).Select(Function(ef) ef.ToString("X4")))))
            End If
        End Sub

        Private Sub ReadHeaderBlocks()
            Dim data As Byte() = Nothing
            If Blocks.TryGetValue(EF_APPLICATION_IDENTIFICATION, data) Then
                ApplicationIdentification = New ApplicationIdentification With {
                    .TypeOfTachographCardId = CType(data(0), eEquipmentType), .CardStructureVersion = UInt16At(data, 1),
                    .NoOfEventsPerType = data(3), .NoOfFaultsPerType = data(4), .ActivityStructureLength = UInt16At(data, 5),
                    .NoOfCardVehicleRecords = UInt16At(data, 7), .NoOfCardPlaceRecords = data(9)}
            End If
            If Blocks.TryGetValue(EF_IDENTIFICATION, data) Then
                ' CardIdentification (65 bytes), then DriverCardHolderIdentification (78 bytes).
                Dim id As New Identification
                id.FullCardNumber.CardType = If(ApplicationIdentification Is Nothing, eEquipmentType.DriverCard, ApplicationIdentification.TypeOfTachographCardId)
                With id.FullCardNumber.CardNumber
                    .IssuingMemberState = Country.FromNumeric(data(0))
                    .Number14 = Text.Encoding.ASCII.GetString(data, 1, 14)
                    .ReplacementIndex = Text.Encoding.ASCII.GetString(data, 15, 1)
                    .RenewalIndex = Text.Encoding.ASCII.GetString(data, 16, 1)
                End With
                id.IssuingAuthorityName = NameAt(data, 17, 36)
                id.IssueDate = TimeRealAt(data, 53)
                id.ValidityBegin = TimeRealAt(data, 57)
                id.ExpireDate = TimeRealAt(data, 61)
                id.Holder.Surname = NameAt(data, 65, 36)
                id.Holder.FirstNames = NameAt(data, 101, 36)
                id.Holder.BirthDate = DatefAt(data, 137)
                id.Holder.PreferredLanguage = IA5At(data, 141, 2)
                Identification = id
            End If
            If Blocks.TryGetValue(EF_CARD_DOWNLOAD, data) Then
                CardDownload = New CardDownload With {.LastCardDownload = TimeRealAt(data, 0)}
                CreationDate = CardDownload.LastCardDownload
            End If
            If Blocks.TryGetValue(EF_DRIVING_LICENCE_INFO, data) Then
                DrivingLicenseInfo = New DrivingLicenseInfo With {.IssuingAuthorityName = NameAt(data, 0, 36),
                    .IssuingAuthorityNation = Country.FromNumeric(data(36)), .Number = IA5At(data, 37, 16)}
            End If
        End Sub

    End Class

End Namespace
