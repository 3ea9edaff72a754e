' Stand-in for the maker's DigitalTacho library (not to be had): a vehicle unit download file as the public
' tachograph regulation lays it out: TREP blocks, each 76 hex then the TREP (01 overview ... 05 technical data;
' Gen2 2x and 3x). Signatures and certificates are not verified.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.FileTGD

    Partial Public Class FileVU

        Friend Const CERTIFICATE_LENGTH As Integer = 194, SIGNATURE_LENGTH As Integer = 128

        ''' <summary>The whole file.</summary>
        Friend Data As Byte() = {}

        Public Property PathFileName As String = String.Empty
        Public Property Generation As eGenerationTacho = eGenerationTacho.G1
        Public ReadOnly Property Errors As New List(Of ErrorItem)
        ''' <summary>The overview block (TREP 01); Nothing when the file has none that can be read.</summary>
        Public Property vuResumHeader As vuResumHeader

        Public Function getResumHeader() As vuResumHeader
            Return vuResumHeader
        End Function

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

        Public Sub New(ByVal _pathFileName As String)
            DoRead(_pathFileName)
        End Sub

        Public Sub DoRead(ByVal _pathFileName As String)
            PathFileName = _pathFileName
            Data = IO.File.ReadAllBytes(_pathFileName)
            Errors.Clear()
            vuResumHeader = Nothing
            ' No download at all: the reader gives up; a damaged block of a real download is only an entry in Errors.
            If Not IsVUFile(Data) Then Throw New FormatException("The file is not a vehicle unit download (TREP blocks).")
            Generation = If(Data(1) >= &H21, eGenerationTacho.G2, eGenerationTacho.G1)
            If Data(1) <> &H1 Then Errors.Add(New ErrorItem("The file does not begin with a Gen1 overview block (76 01)."))
            ReadBlocks()
        End Sub

        ''' <summary>True when the file begins with a TREP block: 76 then 01 to 05 (Gen1), 21 to 25 or 31 to 35 (Gen2).</summary>
        Friend Shared Function IsVUFile(ByVal _bytes As Byte()) As Boolean
            If _bytes.Length < 2 OrElse _bytes(0) <> &H76 Then Return False
            Dim trep As Integer = _bytes(1) And &HF
            Return trep >= 1 AndAlso trep <= 5 AndAlso ((_bytes(1) >> 4) = 0 OrElse (_bytes(1) >> 4) = 2 OrElse (_bytes(1) >> 4) = 3)
        End Function

        ''' <summary>
        ''' Reads the Gen1 overview from _offset (just after 76 01): two certificates, VIN, registration, current
        ''' time, downloadable period, card slots, last download, company locks, controls, signature.
        ''' Returns the offset just past the block.
        ''' </summary>
        Friend Function ReadOverview(ByVal _offset As Integer) As Integer
            Dim p As Integer = _offset + 2 * CERTIFICATE_LENGTH
            Dim header As New vuResumHeader
            header.VehicleIdentificationNumber = IA5At(Data, p, 17)
            header.VehicleRegistration = VehicleRegistrationAt(Data, p + 17)
            header.CurrentDateTime = TimeRealAt(Data, p + 32)
            header.DownloadablePeriodBegin = TimeRealAt(Data, p + 36)
            header.DownloadablePeriodEnd = TimeRealAt(Data, p + 40)
            ' p + 44: CardSlotsStatus; then VuDownloadActivityData (58 bytes).
            header.DownloadActivityTime = TimeRealAt(Data, p + 45)
            header.DownloadActivityFullCardNumber = FullCardNumberAt(Data, p + 49)
            header.DownloadActivityCompany = NameAt(Data, p + 67, 36)
            p += 103
            Dim locks As List(Of vuCompanyLockRecord) = Records(p, 1, 98, AddressOf CompanyLockAt)
            Dim controls As List(Of vuControlActivityRecord) = Records(p, 1, 31, AddressOf ControlAt)
            p += SIGNATURE_LENGTH
            If p > Data.Length Then Throw New IndexOutOfRangeException()
            vuResumHeader = header
            m_Content.CompanyLocks.AddRange(locks)
            m_Content.Controls.AddRange(controls)
            Return p
        End Function

        ''' <summary>VehicleRegistrationIdentification: nation, then the number as a 14-byte Name.</summary>
        Friend Shared Function VehicleRegistrationAt(ByVal _data As Byte(), ByVal _offset As Integer) As VehicleRegistration
            Return New VehicleRegistration With {.Nation = Country.FromNumeric(_data(_offset)), .Matricula = NameAt(_data, _offset + 1, 14)}
        End Function

        ''' <summary>FullCardNumber: card type, issuing member state, 16-character card number.</summary>
        Friend Shared Function FullCardNumberAt(ByVal _data As Byte(), ByVal _offset As Integer) As FullCardNumber
            Dim full As New FullCardNumber With {.CardType = CType(_data(_offset), eEquipmentType)}
            full.CardNumber.IssuingMemberState = Country.FromNumeric(_data(_offset + 1))
            full.CardNumber.Number14 = Text.Encoding.ASCII.GetString(_data, _offset + 2, 14)
            full.CardNumber.ReplacementIndex = Text.Encoding.ASCII.GetString(_data, _offset + 16, 1)
            full.CardNumber.RenewalIndex = Text.Encoding.ASCII.GetString(_data, _offset + 17, 1)
            Return full
        End Function

    End Class

End Namespace
