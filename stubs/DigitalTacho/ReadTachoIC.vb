' Stand-in for the maker's DigitalTacho library (not to be had): reading a tachograph card in a smart-card reader
' and writing its download file, as the public regulation's card download procedure does (Annex 1B, Appendix 7 and
' the commands of Appendix 2): SELECT FILE by AID or FID, READ BINARY in pieces, PERFORM HASH OF FILE and
' PSO: COMPUTE DIGITAL SIGNATURE for the signed EFs, UPDATE BINARY of EF Card_Download with the download date.
Imports DigitalTacho.FileTGD.Dictionary
Imports Ixtavex.SmartCardAdapter

Namespace DigitalTacho.FileTGD

    ''' <summary>What DoReaderIDE reads from the card in the reader.</summary>
    Public Class CardIdeInfo
        Public Property CardNumber As New CardNumber
        Public Property Name As String = String.Empty
        Public Property LastDownload As Date
        Public Property EquipmentType As eEquipmentType = eEquipmentType.Unknown
    End Class

    Public Class ReadTachoIC

        Public Event OnStartCaptureProcess(ByVal _message As String)
        Public Event OnReceiveBytes(ByVal _bytes As Integer)
        Public Event OnDetectSmartCardG2()

        Private Shared ReadOnly TachographAid As Byte() = {&HFF, &H54, &H41, &H43, &H48, &H4F}
        Private Shared ReadOnly TachographG2Aid As Byte() = {&HFF, &H53, &H4D, &H52, &H44, &H54}
        Private Const FID_MF As Integer = &H3F00
        Private Const SIGNATURE_LENGTH As Integer = 128

        Private ReadOnly m_Reader As ISmartCardReader
        Private m_Apdu As APDU
        ''' <summary>EF Application_Identification as read by DoReaderIDE or DoReadAll; it gives the sizes of the other EFs.</summary>
        Private m_ApplicationId As Byte()

        Public Property CardIde As New CardIdeInfo
        Public Property LastMessageCode As Integer
        Public Property LastMessageStr As String = String.Empty
        ''' <summary>The download file DoReadAll wrote.</summary>
        Public Property FileName As String = String.Empty

        Public Sub New(ByVal _reader As ISmartCardReader)
            m_Reader = _reader
        End Sub

        ''' <summary>Reads the identity of the card in the reader; False when there is none or it is not a tachograph card.</summary>
        Public Function DoReaderIDE() As Boolean
            Try
                Dim identification As Byte() = Nothing, download As Byte() = Nothing
                ' The card type and structure version (5 bytes on every card type), then a driver card's sizes.
                If Not pConnect() OrElse Not pReadEF(FileCard.EF_APPLICATION_IDENTIFICATION, False, m_ApplicationId, 5) Then Return False
                Dim driver As Boolean = (m_ApplicationId(0) = eEquipmentType.DriverCard)
                If driver AndAlso Not pReadEF(FileCard.EF_APPLICATION_IDENTIFICATION, False, m_ApplicationId) Then Return False
                ' CardIdentification (65 bytes); on a driver card DriverCardHolderIdentification's names follow.
                If Not pReadEF(FileCard.EF_IDENTIFICATION, False, identification, If(driver, 137, 65)) Then Return False
                If driver AndAlso Not pReadEF(FileCard.EF_CARD_DOWNLOAD, False, download) Then Return False

                Dim ide As New CardIdeInfo With {.EquipmentType = CType(m_ApplicationId(0), eEquipmentType)}
                ide.CardNumber.IssuingMemberState = Country.FromNumeric(identification(0))
                ide.CardNumber.Number14 = Text.Encoding.ASCII.GetString(identification, 1, 14)
                ide.CardNumber.ReplacementIndex = Text.Encoding.ASCII.GetString(identification, 15, 1)
                ide.CardNumber.RenewalIndex = Text.Encoding.ASCII.GetString(identification, 16, 1)
                If driver Then
                    ide.Name = New Holder With {.Surname = NameAt(identification, 65, 36), .FirstNames = NameAt(identification, 101, 36)}.LargeName
                    ide.LastDownload = TimeRealAt(download, 0)
                End If
                CardIde = ide
                Return pSucceed()
            Finally
                m_Reader.Close()
            End Try
        End Function

        Public Function TotalBytesToRead(ByVal _type As eEquipmentType) As Integer
            Return TotalBytesToRead(_type, eGenerationTacho.G1)
        End Function

        ''' <summary>The bytes DoReadAll receives from a driver card: its EFs and their signatures. Only the Gen1 application
        ''' is downloaded, so a Gen2 card gives the same count. Sizes from the card's application identification once read,
        ''' else the largest a Gen1 driver card has.</summary>
        Public Function TotalBytesToRead(ByVal _type As eEquipmentType, ByVal _generation As eGenerationTacho) As Integer
            If _type <> eEquipmentType.CardTacho Then Return 0
            Return FileCard.DriverCardEFs.Sum(Function(ef) pSize(ef) + If(pIsSigned(ef), SIGNATURE_LENGTH, 0))
        End Function

        ''' <summary>
        ''' Reads the whole driver card and writes the download file (EF id, type, length, data for each EF and each
        ''' signature) named by the configured convention into _destinationPath, with a copy into _professionalPath
        ''' when given. With _updateLastDownload, EF Card_Download gets _dateInit first, so the file carries it.
        ''' _omitIccIcG2 concerns the Gen2 application, which is not downloaded.
        ''' </summary>
        Public Function DoReadAll(ByVal _type As eEquipmentType, ByVal _destinationPath As String, ByVal _professionalPath As String,
                                  ByVal _updateLastDownload As Boolean, ByVal _format As IFileInfo.eFormats, ByVal _dateInit As Date,
                                  ByVal _omitIccIcG2 As Boolean) As Boolean
            Dim download As New IO.MemoryStream
            Try
                RaiseEvent OnStartCaptureProcess("Connecting to the card")
                If Not pConnect() Then Return False
                If pSend(0, &HA4, 4, &HC, TachographG2Aid, 0, Nothing) Then RaiseEvent OnDetectSmartCardG2()
                ' EF ICC and EF IC sit in the MF; the other EFs in DF Tachograph.
                If Not pSelect(FID_MF) Then Return False
                For Each ef As Integer In FileCard.DriverCardEFs
                    If ef = FileCard.EF_CARD_CERTIFICATE AndAlso Not pSend(0, &HA4, 4, &HC, TachographAid, 0, Nothing) Then Return False
                    If ef = FileCard.EF_CARD_DOWNLOAD AndAlso _updateLastDownload Then
                        If Not pSelect(ef) OrElse Not pSend(0, &HD6, 0, 0, TimeRealBytes(_dateInit.ToUniversalTime), 0, Nothing) Then Return False
                    End If
                    RaiseEvent OnStartCaptureProcess("Reading EF " & ef.ToString("X4"))
                    Dim data As Byte() = Nothing, signature As Byte() = Nothing
                    If Not pReadEF(ef, pIsSigned(ef), data) Then Return False
                    If ef = FileCard.EF_APPLICATION_IDENTIFICATION Then
                        m_ApplicationId = data
                        If data(0) <> eEquipmentType.DriverCard Then Return pFail(0, "The card is not a driver card.")
                    End If
                    pWriteRecord(download, ef, 0, data)
                    If pIsSigned(ef) Then
                        If Not pSend(0, &H2A, &H9E, &H9A, Nothing, SIGNATURE_LENGTH, signature) Then Return False
                        pWriteRecord(download, ef, 1, signature)
                    End If
                Next
            Finally
                m_Reader.Close()
            End Try

            Dim bytes As Byte() = download.ToArray
            Dim name As String = New FileCard(bytes, _format, _dateInit, False, False).PathFileName
            FileName = IO.Path.Combine(_destinationPath, name)
            IO.File.WriteAllBytes(FileName, bytes)
            If Not String.IsNullOrEmpty(_professionalPath) Then IO.File.WriteAllBytes(IO.Path.Combine(_professionalPath, name), bytes)
            Return pSucceed()
        End Function

        ''' <summary>Opens the reader and connects to the first card that answers the selection of the tachograph application.</summary>
        Private Function pConnect() As Boolean
            If Not m_Reader.Open(CardScopes.User) Then Return pFail(m_Reader.LastErrorCode, "The smart card service cannot be opened.")
            If m_Reader.CardReaders.Count = 0 Then Return pFail(m_Reader.LastErrorCode, "No smart card reader.")
            Call pFail(m_Reader.LastErrorCode, "No card in the reader.")
            For Each readerName As String In m_Reader.CardReaders
                If m_Reader.Connect(readerName) Then
                    m_Apdu = New APDU(m_Reader)
                    AddHandler m_Apdu.OnReceiveBytes, Sub(n) RaiseEvent OnReceiveBytes(n)
                    If pSend(0, &HA4, 4, &HC, TachographAid, 0, Nothing) Then Return True
                    m_Reader.Disconnect()
                Else
                    Call pFail(m_Reader.LastErrorCode, "No card in the reader.")
                End If
            Next
            Return False
        End Function

        ''' <summary>Selects the EF, reads _length bytes of it (its whole size when not given); with _hash the card hashes it first.</summary>
        Private Function pReadEF(ByVal _fid As Integer, ByVal _hash As Boolean, ByRef _data As Byte(), Optional ByVal _length As Integer = 0) As Boolean
            If Not pSelect(_fid) Then Return False
            If _hash AndAlso Not pSend(&H80, &H2A, &H90, 0, Nothing, 0, Nothing) Then Return False
            Return pSend(0, &HB0, 0, 0, Nothing, If(_length > 0, _length, pSize(_fid)), _data)
        End Function

        Private Function pSelect(ByVal _fid As Integer) As Boolean
            Return pSend(0, &HA4, 2, &HC, {CByte(_fid >> 8), CByte(_fid And &HFF)}, 0, Nothing)
        End Function

        ''' <summary>Sends a command with _data, or one that expects _le bytes back (into _response).</summary>
        Private Function pSend(ByVal _cla As Byte, ByVal _ins As Byte, ByVal _p1 As Byte, ByVal _p2 As Byte, ByVal _data As Byte(),
                               ByVal _le As Integer, ByRef _response As Byte()) As Boolean
            Dim command As New APDU.APDUCommand With {.CLA = _cla, .INS = _ins, .P1 = _p1, .P2 = _p2, .bSendData = _data IsNot Nothing,
                                                     .LenDataIO = If(_data Is Nothing, _le, _data.Length), .vDataIO = _data}
            If m_Apdu.SendData(command) Then
                _response = command.vDataIO
                Return True
            End If
            If m_Apdu.LastErrorCode = APDU.ErrorCodes.ErrorAPDU Then
                ' The message carries the status word as "&H<SW1> <SW2>" (hex, not padded).
                Dim sw As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(m_Apdu.LastErrorMessage, "&H([0-9A-F]+) ([0-9A-F]+)")
                Return pFail(Convert.ToInt32(sw.Groups(1).Value, 16) << 8 Or Convert.ToInt32(sw.Groups(2).Value, 16), m_Apdu.LastErrorMessage)
            End If
            Return pFail(If(m_Apdu.LastErrorCode = APDU.ErrorCodes.ReaderCardError, m_Reader.LastErrorCode, CInt(m_Apdu.LastErrorCode)), m_Apdu.LastErrorMessage)
        End Function

        Private Function pFail(ByVal _code As Integer, ByVal _message As String) As Boolean
            LastMessageCode = _code
            LastMessageStr = _message
            Return False
        End Function

        ''' <summary>Clears what a step that may fail (a reader without card, the Gen2 application) left.</summary>
        Private Function pSucceed() As Boolean
            LastMessageCode = 0
            LastMessageStr = String.Empty
            Return True
        End Function

        Private Shared Function pIsSigned(ByVal _fid As Integer) As Boolean
            Return _fid > &HFF AndAlso _fid < FileCard.EF_CARD_CERTIFICATE
        End Function

        ''' <summary>The size of a Gen1 driver card's EF; the cyclic ones as EF Application_Identification sets them.</summary>
        Private Function pSize(ByVal _fid As Integer) As Integer
            ' Events, faults, activity structure length, vehicle and place records; without it the Gen1 maxima.
            Dim app As Byte() = If(m_ApplicationId, New Byte() {1, 0, 0, 12, 24, &H35, &HD0, 0, 200, 112})
            Select Case _fid
                Case FileCard.EF_ICC : Return 25
                Case FileCard.EF_IC : Return 8
                Case FileCard.EF_CARD_CERTIFICATE, FileCard.EF_CA_CERTIFICATE : Return 194
                Case FileCard.EF_APPLICATION_IDENTIFICATION : Return 10
                Case FileCard.EF_IDENTIFICATION : Return 143
                Case FileCard.EF_CARD_DOWNLOAD : Return 4
                Case FileCard.EF_DRIVING_LICENCE_INFO : Return 53
                Case FileCard.EF_EVENTS_DATA : Return 6 * app(3) * 24
                Case FileCard.EF_FAULTS_DATA : Return 2 * app(4) * 24
                Case FileCard.EF_DRIVER_ACTIVITY_DATA : Return 4 + UInt16At(app, 5)
                Case FileCard.EF_VEHICLES_USED : Return 2 + UInt16At(app, 7) * 31
                Case FileCard.EF_PLACES : Return 1 + app(9) * 10
                Case FileCard.EF_CURRENT_USAGE : Return 19
                Case FileCard.EF_CONTROL_ACTIVITY_DATA : Return 46
                Case FileCard.EF_SPECIFIC_CONDITIONS : Return 280
            End Select
            Return 0
        End Function

        Private Shared Sub pWriteRecord(ByVal _file As IO.Stream, ByVal _fid As Integer, ByVal _type As Byte, ByVal _data As Byte())
            _file.Write({CByte(_fid >> 8), CByte(_fid And &HFF), _type, CByte(_data.Length >> 8), CByte(_data.Length And &HFF)}, 0, 5)
            _file.Write(_data, 0, _data.Length)
        End Sub

    End Class

End Namespace
