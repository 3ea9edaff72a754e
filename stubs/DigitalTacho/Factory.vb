' Stand-in for the maker's DigitalTacho library (not to be had): opening a download file by its content,
' whatever its name, and naming it in each of the naming conventions.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.FileTGD

    Public Interface IFileInfo

        ''' <summary>
        ''' File naming conventions. NoDefined (0) is "not configured". The names the forms use for the three
        ''' conventions are aliases: Spanish, TGD, Tachograph_Spain; French, Tachograph_France; European, Generic,
        ''' Tachograph_RestEurope. XOF, M1 and V1 stand for the three families the import scans, and TachoRequest,
        ''' RorData and LinkRequest for the three the FTP upload sends: each trio is Spain, France, rest of Europe.
        ''' </summary>
        Enum eFormats
            NoDefined = 0
            Spanish = 1
            TGD = 1
            Tachograph_Spain = 1
            French = 2
            Tachograph_France = 2
            European = 3
            Generic = 3
            Tachograph_RestEurope = 3
            XOF = 4
            M1 = 5
            V1 = 6
            TachoRequest = 7
            RorData = 8
            LinkRequest = 9
        End Enum

        ReadOnly Property EquipmentType As eEquipmentType
        ReadOnly Property CreationDate As Date
        ReadOnly Property ContentDC As FileCard
        ReadOnly Property ContentVU As FileVU
        ''' <summary>The name in the convention of the file's own name, made from the content (rest of Europe when the name follows none).</summary>
        ReadOnly Property FileNameOfOriginalFormat As String
        Function FileNameOfSpainFormat() As String
        Function FileNameOfFranceFormat() As String
        Function FileNameOfRestOfEuropeFormat() As String

    End Interface

    Public Class Factory

        ''' <summary>Reads a driver card or vehicle unit download, told apart by content. Throws on a file of neither kind.</summary>
        Public Shared Function CreateNewInstance(ByVal _pathFileName As String) As IFileInfo
            Dim bytes As Byte() = IO.File.ReadAllBytes(_pathFileName)
            If FileVU.IsVUFile(bytes) Then
                Return New TachoFileInfo(_pathFileName, Nothing, New FileVU(_pathFileName))
            ElseIf FileCard.IsCardFile(bytes) Then
                Dim card As New FileCard
                card.DoRead(_pathFileName)
                Return New TachoFileInfo(_pathFileName, card, Nothing)
            End If
            Throw New FormatException("Not a tachograph download file (driver card or vehicle unit): " & IO.Path.GetFileName(_pathFileName))
        End Function

        ''' <summary>As CreateNewInstance(path); signatures are not verified either way.</summary>
        Public Shared Function CreateNewInstance(ByVal _pathFileName As String, ByVal _verifySignature As Boolean) As IFileInfo
            Return CreateNewInstance(_pathFileName)
        End Function

        ''' <summary>True when the name follows one of the naming conventions; _searchPattern gets that convention's pattern.</summary>
        Public Shared Function IsValidFileName(ByVal _fileName As String, ByRef _searchPattern As String) As Boolean
            Dim name As TachoFileName = TachoFileName.Parse(_fileName)
            If name Is Nothing Then Return False
            _searchPattern = Tools.GetSearchPattern(name.Format, name.EquipmentType)
            Return True
        End Function

    End Class

    Friend Class TachoFileInfo
        Implements IFileInfo

        Private ReadOnly m_PathFileName As String
        Private ReadOnly m_Card As FileCard
        Private ReadOnly m_VU As FileVU

        Friend Sub New(ByVal _pathFileName As String, ByVal _card As FileCard, ByVal _vu As FileVU)
            m_PathFileName = _pathFileName
            m_Card = _card
            m_VU = _vu
        End Sub

        Public ReadOnly Property EquipmentType As eEquipmentType Implements IFileInfo.EquipmentType
            Get
                Return If(m_Card Is Nothing, eEquipmentType.VU, eEquipmentType.Card)
            End Get
        End Property

        Public ReadOnly Property CreationDate As Date Implements IFileInfo.CreationDate
            Get
                If m_Card IsNot Nothing Then Return m_Card.CreationDate
                If m_VU.vuResumHeader Is Nothing Then Return Date.MinValue
                Return m_VU.vuResumHeader.CurrentDateTime
            End Get
        End Property

        Public ReadOnly Property ContentDC As FileCard Implements IFileInfo.ContentDC
            Get
                Return m_Card
            End Get
        End Property

        Public ReadOnly Property ContentVU As FileVU Implements IFileInfo.ContentVU
            Get
                Return m_VU
            End Get
        End Property

        Public ReadOnly Property FileNameOfOriginalFormat As String Implements IFileInfo.FileNameOfOriginalFormat
            Get
                Dim name As TachoFileName = TachoFileName.Parse(IO.Path.GetFileName(m_PathFileName))
                Return FileNameOf(If(name Is Nothing, IFileInfo.eFormats.European, name.Format))
            End Get
        End Property

        Public Function FileNameOfSpainFormat() As String Implements IFileInfo.FileNameOfSpainFormat
            Return FileNameOf(IFileInfo.eFormats.Spanish)
        End Function

        Public Function FileNameOfFranceFormat() As String Implements IFileInfo.FileNameOfFranceFormat
            Return FileNameOf(IFileInfo.eFormats.French)
        End Function

        Public Function FileNameOfRestOfEuropeFormat() As String Implements IFileInfo.FileNameOfRestOfEuropeFormat
            Return FileNameOf(IFileInfo.eFormats.European)
        End Function

        Private Function FileNameOf(ByVal _format As IFileInfo.eFormats) As String
            If m_Card IsNot Nothing Then Return FileNames.CardFileName(m_Card, _format)
            Return FileNames.VUFileName(m_VU, _format)
        End Function

    End Class

End Namespace
