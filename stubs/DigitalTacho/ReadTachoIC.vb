' Stand-in for the maker's DigitalTacho library (not to be had): reading a tachograph card in a smart-card reader
' and writing its download file. Declared with its real types; the card reading work fills it in.
Imports DigitalTacho.FileTGD.Dictionary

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

        Private ReadOnly m_Reader As Ixtavex.SmartCardAdapter.ISmartCardReader

        Public Property CardIde As New CardIdeInfo
        Public Property LastMessageCode As Integer
        Public Property LastMessageStr As String = String.Empty
        ''' <summary>The download file DoReadAll wrote.</summary>
        Public Property FileName As String = String.Empty

        Public Sub New(ByVal _reader As Ixtavex.SmartCardAdapter.ISmartCardReader)
            m_Reader = _reader
        End Sub

        ''' <summary>Reads the identity of the card in the reader; False when there is none or it is not a tachograph card.</summary>
        Public Function DoReaderIDE() As Boolean
            Return False
        End Function

        Public Function TotalBytesToRead(ByVal _type As eEquipmentType) As Integer
            Return TotalBytesToRead(_type, eGenerationTacho.G1)
        End Function

        Public Function TotalBytesToRead(ByVal _type As eEquipmentType, ByVal _generation As eGenerationTacho) As Integer
            Return 0
        End Function

        ''' <summary>Reads the whole card and writes the download file into _destinationPath (and a copy into _professionalPath when given).</summary>
        Public Function DoReadAll(ByVal _type As eEquipmentType, ByVal _destinationPath As String, ByVal _professionalPath As String,
                                  ByVal _updateLastDownload As Boolean, ByVal _format As IFileInfo.eFormats, ByVal _dateInit As Date,
                                  ByVal _omitIccIcG2 As Boolean) As Boolean
            Return False
        End Function

    End Class

End Namespace
