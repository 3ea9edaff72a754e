''' <summary>
''' Describes tachograph download files from their paths. DriverFileInfo and VehicleFileInfo take
''' the name and creation date from the file name through DigitalTacho tools, and VehicleFileInfo
''' also takes the matricula from it. DriverFileInfo resolves its Driver lazily through the private
''' DriverCollection. That collection keeps a Shared dictionary keyed by card number, so drivers are
''' remembered for the whole process and a file is opened and parsed only when its card number is
''' not yet cached. Driver.Empty is the sentinel for "not found".
''' </summary>
Public Class Cache
    Private Class DriverCollection
        ''' <summary>
        ''' Shared by every caller in the process and never cleared, so entries accumulate for the
        ''' life of the application.
        ''' </summary>
        Private Shared m_items As Dictionary(Of String, Driver) = New Dictionary(Of String, Driver)
        Public Shared Function CreateNew(ByVal _pathFileName As String) As Driver
            ' Opens and parses the whole file to read the holder name and the 14-character card
            ' number from its contents.
            Dim tgdfile As DigitalTacho.FileTGD.IFileInfo = DigitalTacho.FileTGD.Factory.CreateNewInstance(_pathFileName, False)

            CreateNew = New Driver(tgdfile.ContentDC.Identification.Holder.LargeName, tgdfile.ContentDC.Identification.FullCardNumber.CardNumber.Number14)
            ' The key is the card number read from the file contents, while GetDriver looks up the
            ' number parsed from the file name. Dictionary.Add raises ArgumentException if that
            ' key is already stored.
            m_items.Add(CreateNew.CardNumber, CreateNew)
        End Function
        Public Shared Function GetDriver(ByVal _pathFileName As String) As Driver
            ' Takes the card number from the file name alone, so a cached driver is found without
            ' opening the file.
            Dim _cardNumber As String = DigitalTacho.FileTGD.Tools.GetCardNumberFromFileName(IO.Path.GetFileName(_pathFileName))
            GetDriver = FindByCardNumber(_cardNumber)
            ' The Empty sentinel means no cached driver, so the file is parsed and its driver is
            ' added.
            If GetDriver.IsEmpty Then
                Return CreateNew(_pathFileName)
            End If
        End Function
        Private Shared Function FindByCardNumber(ByVal _value As String) As Driver
            ' The key is trimmed before the lookup, but keys stored by CreateNew are not trimmed.
            _value = _value.Trim
            If m_items.ContainsKey(_value) Then
                FindByCardNumber = m_items(_value)
            Else
                Return Driver.Empty
            End If
        End Function
    End Class
    '-------------------------------------------------------------------
    Public Class Driver
        Private m_name As String
        Private m_card As String
        ''' <summary>
        ''' Shared sentinel returned by FindByCardNumber when a card number is not in the
        ''' dictionary.
        ''' </summary>
        Public Shared Empty As New Driver("<empty>", "<empty>")
        Public Sub New(ByVal _name As String, ByVal _card As String)
            m_name = _name
            m_card = _card
        End Sub
        Public ReadOnly Property Name As String
            Get
                Return m_name
            End Get
        End Property
        Public ReadOnly Property CardNumber As String
            Get
                Return m_card
            End Get
        End Property

        Public ReadOnly Property IsEmpty As Boolean
            Get
                ' Only the name is compared, so any driver whose name is "<empty>" also reports
                ' IsEmpty.
                Return m_name = Empty.Name
            End Get
        End Property
    End Class
    '-------------------------------------------------------------------
    Public Class DriverFileInfo
        ''' <summary>
        ''' Stays Nothing until FileDriver is first read.
        ''' </summary>
        Private m_driver As Driver = Nothing
        Private m_pathFileName As String
        Private m_fileName As String
        Private m_fileDate As Date
        Public Sub New(ByVal _pathFileName As String)
            m_pathFileName = _pathFileName
            m_fileName = IO.Path.GetFileName(_pathFileName)
            m_fileDate = DigitalTacho.FileTGD.Tools.GetCreationDateFromFile(m_fileName)
        End Sub
        Public ReadOnly Property FileName As String
            Get
                Return m_fileName
            End Get
        End Property

        Public ReadOnly Property FileDate As Date
            Get
                Return m_fileDate
            End Get
        End Property
        Public ReadOnly Property FileDriver As Driver
            Get
                ' The first access may open and parse the file through DriverCollection, and later
                ' accesses reuse the stored Driver.
                If m_driver Is Nothing Then
                    m_driver = DriverCollection.GetDriver(m_pathFileName)
                End If
                Return m_driver
            End Get
        End Property
    End Class
    '-------------------------------------------------------------------
    Public Class VehicleFileInfo
        Private m_pathFileName As String
        Private m_fileName As String
        Private m_fileDate As Date
        Private m_matricula As String
        Public Sub New(ByVal _pathFileName As String)
            ' The matricula comes from the file name only, and the file itself is not opened.
            m_matricula = DigitalTacho.FileTGD.Tools.GetMatriculaFromFileName(IO.Path.GetFileName(_pathFileName))
            m_pathFileName = _pathFileName
            m_fileName = IO.Path.GetFileName(_pathFileName)
            m_fileDate = DigitalTacho.FileTGD.Tools.GetCreationDateFromFile(m_fileName)
        End Sub
        Public ReadOnly Property FileName As String
            Get
                Return m_fileName
            End Get
        End Property

        Public ReadOnly Property FileDate As Date
            Get
                Return m_fileDate
            End Get
        End Property
        Public ReadOnly Property FileMatricula As String
            Get
                Return m_matricula
            End Get
        End Property

    End Class
    '-------------------------------------------------------------------
End Class
