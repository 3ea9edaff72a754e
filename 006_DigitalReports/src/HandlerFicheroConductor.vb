' Wraps one driver-card tachograph file, held as a FileCard, and builds DevExpress reports from
' it: a contents report of the raw records, an infractions report and a multi-section analysis
' report. The constructors build the FileCard once, either from a path or from a byte array, and
' the report methods all read that same object, so every report from one handler describes the
' same card data. The infractions and analysis paths both load time activities, discs, places and
' specific-condition periods from the card and pass them to GestorInfracciones, whose period lists
' and infraction list fill grids and subreports. The public color fields are copied into the
' infractions subreport while a report is built, so they must be set before that. Each Run method
' only previews what its matching get method returns.
#Region "Imports"

Imports DigitalTacho.FileTGD
Imports DigitalRules
Imports DigitalTacho.Dictionary
Imports DigitalTacho.FileTGD.Dictionary
Imports DevExpress.XtraReports.UI
Imports Ixtavex.Common.Licensing
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Design
Imports System.Reflection
Imports Ixtavex.Common

#End Region

''' <summary>
''' Clase Handler
''' </summary>
''' <remarks></remarks>
Public Class HandlerFicheroConductor
    Implements IFileReport

#Region "CLASS - Subdisc"

    ''' <summary>
    ''' Clase local para tratar la información de SubDisco y poder comparar el Equals
    ''' </summary>
    Private Class Subdisc

        ''' <summary>
        ''' Start of the subdisc; Equals compares only the calendar day of this value, so it decides
        ''' equality on its own.
        ''' </summary>
        Private _beginDate As Date
        ''' <summary>
        ''' Odometer reading and location at the start of the subdisc, stored separately from the
        ''' end values further down.
        ''' </summary>
        Private _beginKms As Integer
        Private _beginNation As Country
        Private _beginRegion As Region
        ''' <summary>
        ''' Slot number and registration are copied as given; Equals ignores them.
        ''' </summary>
        Private _cardSlotNumber As Integer
        Private _matricula As String
        Private _endDate As Date
        ''' <summary>
        ''' Minute totals per activity type, stored as passed with no check that they add up to the
        ''' span between begin and end.
        ''' </summary>
        Private _minutesWork As Integer
        Private _minutesPause As Integer
        Private _minutesDrive As Integer
        Private _minutesAvailable As Integer

        ''' <summary>
        ''' End-of-activity location fields, filled from the constructor's end parameters and kept
        ''' apart from the begin fields.
        ''' </summary>
        Private _endRegion As Region
        Private _endNation As Country
        Private _endKms As Integer

        ''' <summary>
        ''' Two subdiscs are equal when their BeginDate values fall on the same calendar day,
        ''' whatever their times and other fields; for example, starts at 08:00 and 22:30 on the
        ''' same day compare equal, while 23:59 and 00:01 on the next day do not.
        ''' </summary>
        Public Overrides Function Equals(ByVal value As Object) As Boolean
            Dim object2 As HandlerFicheroConductor.Subdisc = CType(value, HandlerFicheroConductor.Subdisc)
            Try
                ' Taking .Date truncates both values to midnight, which is what makes different
                ' start times on one day count as the same subdisc.
                If BeginDate.Date = object2.BeginDate.Date Then
                    Return True
                Else
                    Return False
                End If

            Catch ex As Exception
                ' Passing Nothing makes the BeginDate read above throw inside the Try, so the
                ' result for Nothing is False.
                Return False

            End Try

        End Function

        ''' <summary>
        ''' Copies all fourteen arguments straight into fields without validation; the parameter
        ''' order differs from the field order, with endDate, endRegion, endNation and endKms coming
        ''' before matricula and the minute totals, so callers must pass arguments positionally in
        ''' exactly this order.
        ''' </summary>
        Public Sub New(ByVal beginDate As Date, ByVal beginKms As Integer, ByVal beginNation As Country, ByVal beginRegion As Region, ByVal cardSlotNumber As Integer, ByVal endDate As Date, ByVal endRegion As Region, ByVal endNation As Country, ByVal endKms As Integer, ByVal matricula As String, ByVal minutesWork As Integer, ByVal minutesPause As Integer, ByVal minutesDrive As Integer, ByVal minutesAvailable As Integer)
            _beginDate = beginDate
            _beginKms = beginKms
            _beginNation = beginNation
            _beginRegion = beginRegion
            _cardSlotNumber = cardSlotNumber
            _endDate = endDate
            _matricula = matricula
            _minutesWork = minutesWork
            _minutesPause = minutesPause
            _minutesDrive = minutesDrive
            _minutesAvailable = minutesAvailable


            ' Final de la actividad
            _endRegion = endRegion
            _endNation = endNation
            _endKms = endKms


        End Sub

        ''' <summary>
        ''' Changing BeginDate after construction changes how Equals matches this subdisc, since it
        ''' is the only field compared.
        ''' </summary>
        Public Property BeginDate() As Date
            Get
                Return _beginDate
            End Get
            Set(ByVal Value As Date)
                _beginDate = Value
            End Set
        End Property

        Public Property BeginKms() As Integer
            Get
                Return _beginKms
            End Get
            Set(ByVal Value As Integer)
                _beginKms = Value
            End Set
        End Property

        Public Property BeginNation() As Country
            Get
                Return _beginNation
            End Get
            Set(ByVal Value As Country)
                _beginNation = Value
            End Set
        End Property

        Public Property BeginRegion() As Region
            Get
                Return _beginRegion
            End Get
            Set(ByVal Value As Region)
                _beginRegion = Value
            End Set
        End Property

        Public Property CardSlotNumber() As Integer
            Get
                Return _cardSlotNumber
            End Get
            Set(ByVal Value As Integer)
                _cardSlotNumber = Value
            End Set
        End Property

        Public Property EndDate() As Date
            Get
                Return _endDate
            End Get
            Set(ByVal Value As Date)
                _endDate = Value
            End Set
        End Property

        Public Property Matricula() As String
            Get
                Return _matricula
            End Get
            Set(ByVal Value As String)
                _matricula = Value
            End Set
        End Property

        Public Property MinutesWork() As Integer
            Get
                Return _minutesWork
            End Get
            Set(ByVal Value As Integer)
                _minutesWork = Value
            End Set
        End Property

        Public Property MinutesPause() As Integer
            Get
                Return _minutesPause
            End Get
            Set(ByVal Value As Integer)
                _minutesPause = Value
            End Set
        End Property

        Public Property MinutesDrive() As Integer
            Get
                Return _minutesDrive
            End Get
            Set(ByVal Value As Integer)
                _minutesDrive = Value
            End Set
        End Property

        ''' <summary>
        ''' VB identifiers are case-insensitive, so _MinutesAvailable here is the same field as
        ''' _minutesAvailable declared above.
        ''' </summary>
        Public Property MinutesAvailable() As Integer
            Get
                Return _MinutesAvailable
            End Get
            Set(ByVal Value As Integer)
                _MinutesAvailable = Value
            End Set
        End Property

        Public Property EndRegion() As Region
            Get
                Return _endRegion
            End Get
            Set(ByVal Value As Region)
                _endRegion = Value
            End Set
        End Property

        Public Property EndNation() As Country
            Get
                Return _endNation
            End Get
            Set(ByVal Value As Country)
                _endNation = Value
            End Set
        End Property

        Public Property EndKms() As Integer
            Get
                Return _endKms
            End Get
            Set(ByVal Value As Integer)
                _endKms = Value
            End Set
        End Property



    End Class

#End Region

#Region "CLASS - EventFault"

    ''' <summary>
    ''' Holds one event or fault record: its time span, a one-byte type code, the registration text
    ''' and the nation tied to it.
    ''' </summary>
    Private Class EventFault

        ''' <summary>
        ''' Fecha/Hora inicio del evento
        ''' </summary>
        ''' <remarks></remarks>
        Private _beginTime As DateTime


        ''' <summary>
        ''' Fecha/Hora fin del evento
        ''' </summary>
        ''' <remarks></remarks>
        Private _endTime As DateTime

        ''' <summary>
        ''' Código del evento/error
        ''' </summary>
        ''' <remarks></remarks>
        Private _type As Byte

        ''' <summary>
        ''' Matrícula generada concatenando el country code, NationNumberCode, VehicleRegistrationNumber y VehicleIdentificationNumber
        ''' </summary>
        ''' <remarks></remarks>
        Private _matricula As String

        ''' <summary>
        ''' Código de nación vinculada con la matrícula
        ''' </summary>
        ''' <remarks></remarks>
        Private _nationCode As Country


        ''' <summary>
        ''' The type arrives as Int32 but is stored in a Byte field; under VB's default integer
        ''' overflow checking a value outside 0 to 255 raises OverflowException here instead of
        ''' being truncated.
        ''' </summary>
        Public Sub New(ByVal beginTime As DateTime, ByVal endTime As DateTime, ByVal type As Int32, ByVal matricula As String, ByVal nationCode As Country)
            _beginTime = beginTime
            _endTime = endTime
            _type = type
            _matricula = matricula
            _nationCode = nationCode
        End Sub


        Public Property EndTime() As DateTime
            Get
                Return _endTime
            End Get
            Set(ByVal Value As DateTime)
                _endTime = Value
            End Set
        End Property

        Public Property Matricula() As String
            Get
                Return _matricula
            End Get
            Set(ByVal Value As String)
                _matricula = Value
            End Set
        End Property

        Public Property NationCode() As Country
            Get
                Return _nationCode
            End Get
            Set(ByVal Value As Country)
                _nationCode = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the stored code as a Byte, so callers see the narrowed value, not the Int32
        ''' passed to the constructor.
        ''' </summary>
        Public Property Type() As Byte
            Get
                Return _type
            End Get
            Set(ByVal Value As Byte)
                _type = Value
            End Set
        End Property

        Public Property BeginTime() As DateTime
            Get
                Return _beginTime
            End Get
            Set(ByVal Value As DateTime)
                _beginTime = Value
            End Set
        End Property
    End Class

#End Region

#Region "CLASS - Place"

    ''' <summary>
    ''' One recorded position: odometer kilometres, timestamp, nation and region.
    ''' </summary>
    Private Class Place
        Private _kms As Integer
        Private _time As Date
        Private _nationCode As Country
        Private _regionCode As Region

        Public Sub New(ByVal kms As Integer, ByVal time As Date, ByVal nationCode As Country, ByVal regionCode As Region)
            _kms = kms
            _time = time
            _nationCode = nationCode
            _regionCode = regionCode
        End Sub


        Public Property Kms() As Integer
            Get
                Return _kms
            End Get
            Set(ByVal Value As Integer)
                _kms = Value
            End Set

        End Property


        Public Property Time() As Date
            Get
                Return _Time
            End Get
            Set(ByVal Value As Date)
                ' The setter returns early when the new time equals the stored one, so reassigning
                ' the same value leaves the field untouched.
                If _time = Value Then Exit Property

                _Time = Value
            End Set

        End Property


        Public Property NationCode() As Country
            Get
                Return _NationCode
            End Get
            Set(ByVal Value As Country)
                _NationCode = Value
            End Set
        End Property

        Public Property RegionCode() As Region
            Get
                Return _RegionCode
            End Get
            Set(ByVal Value As Region)
                _RegionCode = Value
            End Set
        End Property
    End Class

#End Region

#Region "CLASS - Activity"

    ''' <summary>
    ''' One activity point with its distance, absolute time, activity code and card slot.
    ''' </summary>
    Private Class Activity
        Private _distanceKm As Integer
        Private _time As Date
        Private _activitat As String
        Private _cardSlotNumber As Integer

        ''' <summary>
        ''' The absolute time is the base time plus a minute offset; for a base of midnight and
        ''' minuts = 450 the stored Time is 07:30 of that day. The activity enum is converted to
        ''' Byte and then stored in a String field, so it holds the numeric code as text; an enum
        ''' value of 2 is stored as "2".
        ''' </summary>
        Public Sub New(ByVal distanceKm As Integer, ByVal time As Date, ByVal minuts As Integer, ByVal activitat As eActivitatInfo, ByVal cardSlotNumber As Integer)
            _distanceKm = distanceKm
            _time = time.AddMinutes(minuts)
            _activitat = CType(activitat, Byte)
            _cardSlotNumber = cardSlotNumber
        End Sub

        Public Property DistanceKm() As Integer
            Get
                Return _distanceKm
            End Get
            Set(ByVal Value As Integer)
                _distanceKm = Value
            End Set
        End Property


        Public Property Time() As Date
            Get
                Return _time
            End Get
            Set(ByVal Value As Date)
                ' Same early exit as in Place.Time: assigning an equal value does nothing.
                If _time = Value Then Exit Property

                _time = Value
            End Set
        End Property

        Public Property Activitat() As String
            Get
                Return _activitat
            End Get
            Set(ByVal Value As String)
                _activitat = Value
            End Set
        End Property


        Public Property CardSlotNumber() As Integer
            Get
                Return _cardSlotNumber
            End Get
            Set(ByVal Value As Integer)
                _cardSlotNumber = Value
            End Set
        End Property
    End Class

#End Region

#Region "CLASS - VehiclesUsed"

    ''' <summary>
    ''' One vehicle usage span with odometer and time at both ends, the registration text and a
    ''' second code string.
    ''' </summary>
    Private Class VehiclesUsed

        Private _beginKm As Integer
        Private _beginTime As Date

        Private _endKm As Integer
        Private _endTime As Date

        Private _matricula As String

        Private _code2 As String


        ''' <summary>
        ''' Assigns through the properties instead of the fields, so the equal-value checks in the
        ''' BeginTime and EndTime setters run; since the fields start at their default values, the
        ''' stored result matches a direct field assignment.
        ''' </summary>
        Public Sub New(ByVal myBeginKm As Integer, ByVal myBeginTime As Date, ByVal myEndKm As Integer, ByVal myEndTime As Date, ByVal myMatricula As String, ByVal myCode2 As String)
            Me.BeginKm = myBeginKm
            Me.BeginTime = myBeginTime

            Me.EndKm = myEndKm
            Me.EndTime = myEndTime

            Me.Matricula = myMatricula

            Me.Code2 = myCode2
        End Sub

        Public Property BeginKm() As Integer
            Get
                Return _beginKm
            End Get
            Set(ByVal Value As Integer)
                _beginKm = Value
            End Set
        End Property


        Public Property BeginTime() As Date
            Get
                Return _beginTime
            End Get
            Set(ByVal Value As Date)
                ' A new value equal to the current one is ignored; because the field starts at the
                ' default Date, passing that default to the constructor leaves it unchanged.
                If _beginTime = Value Then Exit Property

                _beginTime = Value
            End Set
        End Property


        Public Property EndKm() As Integer
            Get
                Return _endKm
            End Get
            Set(ByVal Value As Integer)
                _endKm = Value
            End Set
        End Property

        Public Property EndTime() As Date
            Get
                Return _endTime
            End Get
            Set(ByVal Value As Date)
                If _endTime = Value Then Exit Property
                _endTime = Value
            End Set
        End Property


        Public Property Matricula() As String
            Get
                Return _matricula
            End Get
            Set(ByVal Value As String)
                _matricula = Value
            End Set
        End Property

        Public Property Code2() As String
            Get
                Return _code2
            End Get
            Set(ByVal Value As String)
                _code2 = Value
            End Set
        End Property



    End Class

#End Region

#Region "CLASS - DriverData"
    ''' <summary>
    ''' Clase que agrupa los datos del Conductor (nombre, carnet, etc.).
    ''' </summary>
    ''' <remarks></remarks>
    Private Class ReportDriverData

        ''' <summary>
        ''' Created empty with each instance and exposed only through a read-only property, so
        ''' callers can add and remove items but cannot replace the list itself.
        ''' </summary>
        Private _vehiclesUsedCollection As New ArrayList


        ''' <summary>
        ''' Driver header fields copied once from the FileCard in the constructor; later changes to
        ''' this object do not reach the card.
        ''' </summary>
        Private _pathFileName As String

        Private _largeName As String
        Private _birthDate As Date
        Private _number14 As String
        Private _issueDate As Date
        Private _expireDate As Date
        Private _issuingAuthorityName As String
        Private _number As String
        Private _lastCardDownload As Date


        ''' <summary>
        ''' Reads holder, card-number and licence data from the FileCard; only the LastCardDownload
        ''' read is guarded, so an exception from any of the other reads propagates out of the
        ''' constructor.
        ''' </summary>
        Sub New(ByVal fileDriver As FileCard)
            ' Stores the file name in the form returned by IO.File.GetShortFileName, the same form
            ' the report headers show.
            Me.PathFileName = IO.File.GetShortFileName(fileDriver.PathFileName)
            Me.LargeName = fileDriver.Identification.Holder.LargeName
            Me.BirthDate = fileDriver.Identification.Holder.BirthDate
            Me.Number14 = fileDriver.Identification.FullCardNumber.CardNumber.Number14
            Me.IssueDate = fileDriver.Identification.IssueDate
            Me.ExpireDate = fileDriver.Identification.ExpireDate

            Me.IssuingAuthorityName = fileDriver.DrivingLicenseInfo.IssuingAuthorityName
            Me.Number = fileDriver.DrivingLicenseInfo.Number

            ' Wrapped so a card whose CardDownload read fails still builds; LastCardDownload then
            ' keeps the default Date value of January 1 of year 1.
            Try
                Me.LastCardDownload = fileDriver.CardDownload.LastCardDownload
            Catch ex As Exception
            End Try


        End Sub

        ''' <summary>
        ''' No setter: items are added to the returned list directly.
        ''' </summary>
        Public ReadOnly Property VehiclesUsedCollection() As ArrayList
            Get
                Return _vehiclesUsedCollection
            End Get
        End Property


        Public Property PathFileName() As String
            Get
                Return _pathFileName
            End Get
            Set(ByVal Value As String)
                _pathFileName = Value
            End Set
        End Property


        Public Property LargeName() As String
            Get
                Return _largeName
            End Get
            Set(ByVal Value As String)
                _largeName = Value
            End Set
        End Property

        Public Property BirthDate() As Date
            Get
                Return _birthDate
            End Get
            Set(ByVal Value As Date)
                ' Assigning an equal date is ignored, so setting BirthDate to its current value
                ' has no effect.
                If _birthDate = Value Then Exit Property

                _birthDate = Value

            End Set
        End Property


        Public Property Number14() As String
            Get
                Return _number14
            End Get
            Set(ByVal Value As String)
                _number14 = Value
            End Set
        End Property

        Public Property IssueDate() As Date
            Get
                Return _issueDate
            End Get
            Set(ByVal Value As Date)
                If _issueDate = Value Then Exit Property

                _issueDate = Value

            End Set
        End Property

        Public Property ExpireDate() As Date
            Get
                Return _expireDate
            End Get
            Set(ByVal Value As Date)
                If _expireDate = Value Then Exit Property

                _expireDate = Value
            End Set
        End Property

        Public Property IssuingAuthorityName() As String
            Get
                Return _issuingAuthorityName
            End Get
            Set(ByVal Value As String)
                _issuingAuthorityName = Value
            End Set
        End Property


        Public Property Number() As String
            Get
                Return _number
            End Get
            Set(ByVal Value As String)
                _number = Value
            End Set
        End Property

        Public Property LastCardDownload() As Date
            Get
                Return _lastCardDownload
            End Get
            Set(ByVal Value As Date)
                ' Same early exit as the other date setters; the constructor's guarded assignment
                ' is the only place it is set here.
                If _lastCardDownload = Value Then Exit Property

                _lastCardDownload = Value
            End Set
        End Property

    End Class

#End Region

#Region "Properties & Variables"

    ''' <summary>
    ''' Default colors for the four activity types; they are copied into the infractions subreport
    ''' each time a report is built, so changing them on the handler affects every report built
    ''' afterwards.
    ''' </summary>
    Public color_Drive As Color = Color.Firebrick
    Public color_Available As Color = Color.SteelBlue
    Public color_Pause As Color = Color.YellowGreen
    Public color_Work As Color = Color.Gold

#End Region

#Region "Variables - Readonly"


    ''<summary>
    ''    Objeto FileCard correspondiente al Fichero Conductor
    ''</summary>
    Private ficheroConductor As FileTGD.FileCard
    ''' <summary>
    ''' Rest-period unification flag, stored by both constructors that build the FileCard and
    ''' defaulting to True; the report methods each take their own unificarDescansos argument.
    ''' </summary>
    Private m_UnificarDescansos As Boolean = True

    ''' <summary>
    ''' Reads through to the wrapped FileCard on every access; the handler keeps no copy of this
    ''' flag.
    ''' </summary>
    Public ReadOnly Property HasMajorErrors() As Boolean
        Get
            Return ficheroConductor.HasMajorErrors
        End Get
    End Property

    ''' <summary>
    ''' Indica si existen todos los bloques
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ExistAllBlocks() As Boolean
        Get
            ' Shown as a Yes/No label in the contents report together with the certificate and
            ' signature checks below.
            Return ficheroConductor.ExistAllBlocks
        End Get
    End Property

    ''' <summary>
    ''' Indica si los Certificados de las claves publicas son válidas
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsCertificateValid() As Boolean
        Get
            ' Passed straight from the FileCard, like the other validation properties of this
            ' region.
            Return ficheroConductor.IsCertificateValid
        End Get
    End Property

    ''' <summary>
    ''' Indica si las firmas son validas
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsSignatureValid() As Boolean
        Get
            ' Filled from the FileCard and read by getReportContents for its signatures label.
            Return ficheroConductor.IsSignatureValid

        End Get
    End Property

#End Region

#Region "Constructors"

    ''' <summary>
    '''   Constructor del Handler.
    ''' </summary>
    Public Sub New(ByVal _fileName As String, ByVal _unifyRestPeriods As Boolean, ByVal _allowMinorErrors As Boolean, ByVal _allowMultipleUnknownActivities As Boolean)
        ' Chains to the main path constructor with web-service signature verification turned on.
        Me.New(True, _fileName, _unifyRestPeriods, _allowMinorErrors, _allowMultipleUnknownActivities)
    End Sub

    ''' <summary>
    ''' Every path-based constructor ends here; note that FileCard takes allowMinorErrors before the
    ''' verification flag, so the arguments are reordered when passed on.
    ''' </summary>
    Public Sub New(ByVal _VerifySignatureWebService As Boolean, ByVal _fileName As String, ByVal _unifyRestPeriods As Boolean, ByVal _allowMinorErrors As Boolean, ByVal _allowMultipleUnknownActivities As Boolean)
        ' The only place a path-based FileCard is built, so parsing and verification of the file
        ' happen once, inside this constructor.
        ficheroConductor = New FileTGD.FileCard(_fileName, _allowMinorErrors, _VerifySignatureWebService, _allowMultipleUnknownActivities)
        m_UnificarDescansos = _unifyRestPeriods
    End Sub

    ''' <summary>
    '''   Constructor para LICENCIA
    ''' </summary>
    Public Sub New(ByVal fileName As String, ByVal unificarDescansos As Boolean, ByVal allowMinorErrors As Boolean)
        ' The leading True makes this call resolve to the Boolean-first overload below, which then
        ' reaches the main constructor, so this path verifies signatures and passes False for
        ' multiple unknown activities.
        Me.New(True, fileName, unificarDescansos, allowMinorErrors)
    End Sub

    ''' <summary>
    '''   Constructor para LICENCIA
    ''' </summary>
    Public Sub New(ByVal _VerifySignatureWebService As Boolean, ByVal fileName As String, ByVal unificarDescansos As Boolean, ByVal allowMinorErrors As Boolean)
        ' Fills in False for the multiple-unknown-activities option and forwards everything else
        ' unchanged.
        Me.New(_VerifySignatureWebService, fileName, unificarDescansos, allowMinorErrors, False)
    End Sub

    ''' <summary>
    ''' Constructor a partir de un array de bytes y una nación de conductor
    ''' </summary>
    Public Sub New(ByVal _vBytes() As Byte, ByVal _eCountryDefine As IFileInfo.eFormats, ByVal _transferDate As Date, ByVal _unifyRestPeriods As Boolean, ByVal _allowMinorErrors As Boolean, ByVal _fixMultipleUnknownActivities As Boolean)
        ' Builds the card from raw bytes plus a format and transfer date; this overload passes no
        ' signature-verification flag.
        ficheroConductor = New DigitalTacho.FileTGD.FileCard(_vBytes, _eCountryDefine, _transferDate, _allowMinorErrors, _fixMultipleUnknownActivities)
        ' Stores the unification flag the same way as the path-based constructor.
        Me.m_UnificarDescansos = _unifyRestPeriods
    End Sub

#End Region

#Region "Reports - Infractions"

    ''' <summary>
    ''' Muestra el informe de infracciones del conductor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RunReportInfractions(ByVal baremo As eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _CountryCompany As Country, ByVal _FechaMaxima As Date) Implements IFileReport.RunReportInfractions
        ' Only previews; all building and data loading happens in getReportInfractions.
        Util.PreviewReport(getReportInfractions(baremo, unificarDescansos, _IslasInferior2300M2, _CountryCompany, _FechaMaxima))
    End Sub

    ''' <summary>
    ''' Devuelve el informe con el listado de infracciones
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function getReportInfractions(ByVal baremo As eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _CountryCompany As Country, ByVal _FechaMaxima As Date) As XtraReport Implements IFileReport.getReportInfractions
        ' Header labels are filled first: file name, holder name, card number, and a title made of
        ' the resource text plus the holder name.
        Dim _report As New repAnalisisFicheroInfracciones()
        _report.iPathFileName.Text = IO.File.GetShortFileName(ficheroConductor.PathFileName)
        _report.iLargeName.Text = ficheroConductor.Identification.Holder.LargeName
        _report.iNumber14.Text = ficheroConductor.Identification.FullCardNumber.CardNumber.Number14
        _report.lblTitulo.Text = My.Resources.DigitalReports.Infracciones & " " & ficheroConductor.Identification.Holder.LargeName

        ' A card without licence info leaves the issuing-authority label empty instead of failing.
        If ficheroConductor.DrivingLicenseInfo Is Nothing Then
            _report.iIssuingAuthorityName.Text = String.Empty
        Else
            _report.iIssuingAuthorityName.Text = ficheroConductor.DrivingLicenseInfo.IssuingAuthorityName
        End If

        If ficheroConductor.Identification Is Nothing Then
            _report.iValidez.Text = String.Empty
        Else
            ' Validity is shown as "begin - expiry", with both dates turned to text by the default
            ' Date-to-String conversion of the current culture.
            _report.iValidez.Text = ficheroConductor.Identification.ValidityBegin & " - " & ficheroConductor.Identification.ExpireDate
        End If


        Dim NomFitxer As String = IO.File.GetShortFileName(ficheroConductor.PathFileName)
        ' The "d" format gives the short date pattern of the current culture.
        _report.iCreationDate.Text = ficheroConductor.CreationDate.ToString("d")
        _report.iBirthDate.Text = ficheroConductor.Identification.Holder.BirthDate.ToString("d")
        _report.iIssueDate.Text = ficheroConductor.Identification.IssueDate.ToString("d")

        ' A card without download data leaves the last-download label empty.
        If ficheroConductor.CardDownload Is Nothing Then
            _report.iLastCardDownload.Text = String.Empty
        Else
            _report.iLastCardDownload.Text = ficheroConductor.CardDownload.LastCardDownload.ToString("d")
        End If

        Dim periodos As List(Of Periodo) = Nothing
        Dim specificConditionsPeriods As List(Of SpecificConditionPeriod) = Nothing
        Dim GestorInfracciones As GestorInfracciones = Nothing

        GestorInfracciones = Nothing

        ' Time activities are loaded once and passed into GestorInfracciones together with discs,
        ' places and specific-condition periods read from the same card.
        Dim arrActividades As TimeActivityCollection = DigitalTacho.CreateCommon.LoadTimeActivities(ficheroConductor)

        specificConditionsPeriods = ficheroConductor.SpecificConditionsPeriods

        ' Argument order matters: activities, discs, unificarDescansos, islands flag, company
        ' country, specific periods, places, baremo and maximum date, the same order used in
        ' LoadReportAnalysis.
        GestorInfracciones = New GestorInfracciones(arrActividades, DigitalTacho.Dictionary.DiscCollection.GetDiscs(ficheroConductor.GetDiscs), unificarDescansos, _IslasInferior2300M2, _CountryCompany, specificConditionsPeriods, DigitalTacho.Dictionary.PlaceCollection.GetPlaces(ficheroConductor.GetPlaces), baremo, _FechaMaxima)

        ' The nine period lists are joined in a fixed order, which is the row order in the grid:
        ' unknown activity, uninterrupted driving, daily driving, daily rest, weekly driving,
        ' fortnightly driving, weekly rest, then missing manual entries at start and at end.
        periodos = New List(Of Periodo)
        periodos.AddRange(GestorInfracciones.PeriodosActividadDesconocida)
        periodos.AddRange(GestorInfracciones.PeriodosConduccionIninterrumpida)
        periodos.AddRange(GestorInfracciones.PeriodosConduccionDiaria)
        periodos.AddRange(GestorInfracciones.PeriodosDescansoDiario)
        periodos.AddRange(GestorInfracciones.PeriodosConduccionSemanal)
        periodos.AddRange(GestorInfracciones.PeriodosConduccionBisemanal)
        periodos.AddRange(GestorInfracciones.PeriodosDescansoSemanal)
        periodos.AddRange(GestorInfracciones.PeriodosFaltaAnotacionManualInicial)
        periodos.AddRange(GestorInfracciones.PeriodosFaltaAnotacionManualFinal)

        ' RemoveAll drops every period for which PeriodoSinInfracciones returns True; for example,
        ' if daily driving gives 5 periods and only 2 have an InfraccionDetalle, only those 2 stay
        ' in the grid.
        Dim Predicado As Predicate(Of Periodo)
        Predicado = AddressOf PeriodoSinInfracciones

        '09/10/2007. Borramos lo periodos que no tienen infraccion detectada.
        periodos.RemoveAll(Predicado)


        ' Bound after filtering, so the grid lists only periods with a detected infraction.
        _report.gridInfracciones.DataSource = periodos


        If GestorInfracciones Is Nothing Then
            GestorInfracciones = New GestorInfracciones(DigitalTacho.CreateCommon.LoadTimeActivities(ficheroConductor), DiscCollection.GetDiscs(ficheroConductor.GetDiscs), unificarDescansos, _IslasInferior2300M2, _CountryCompany, ficheroConductor.SpecificConditionsPeriods, DigitalTacho.Dictionary.PlaceCollection.GetPlaces(ficheroConductor.GetPlaces), baremo, _FechaMaxima)
        End If
        ' The infraction list is taken separately from the periods and feeds the master subreport,
        ' not the grid.
        Dim infr As List(Of Infraccion) = GestorInfracciones.getInfracciones()
        CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).DataSource = infr
        ' The subreport title gets the count, for example the DetalleDeInfracciones text followed
        ' by " (Total: 3)" for three infractions; includeDetails and the handler's four colors are
        ' then copied so the subreport draws activities in the same colors as the analysis report.
        If Not CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).DataSource Is Nothing Then

            CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).tituloInfracciones.Text = My.Resources.DigitalReports.DetalleDeInfracciones & " (" & My.Resources.DigitalReports.Total & ": " & infr.Count & ")"
            CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).includeDetails = True
            CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).color_Available = color_Available
            CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).color_Drive = color_Drive
            CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).color_Pause = color_Pause
            CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).color_Work = color_Work
        End If


        ' Returned unpreviewed, so callers can export or print it instead of calling
        ' RunReportInfractions.
        Return _report

    End Function

    ''' <summary>
    ''' Metodo para comprobar que en el Periodo hay infracciones asociadas
    ''' </summary>
    ''' <param name="per"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function PeriodoSinInfracciones(ByVal per As Periodo) As Boolean
        ' Predicate for RemoveAll: True means the period has no infraction detail and must be
        ' removed.
        Return per.InfraccionDetalle Is Nothing
    End Function

#End Region

#Region "Reports - Contents"

    ''' <summary>
    ''' Only previews the report built by getReportContents.
    ''' </summary>
    Public Sub RunReportContents() Implements IFileReport.RunReportContents
        Util.PreviewReport(getReportContents())
    End Sub

    ''' <summary>
    ''' Obtiene el informe de CONTENT del conductor
    ''' </summary>
    ''' <remarks></remarks>
    Public Function getReportContents() As XtraReport Implements IFileReport.getReportContents

        ' Contents report listing the raw card records without any infraction analysis.
        Dim reportContent As New repContenidoFicheroConductor


        ' Each header label is filled in its own Try, so a failure leaves only that label blank
        ' and the rest of the report is still built.
        Try
            reportContent.labelNomFitxer.Text = IO.File.GetShortFileName(ficheroConductor.PathFileName)

            If Not ficheroConductor.ApplicationIdentification Is Nothing Then
                'Quito el Application ID del driver ya que desde las topo 79 de Rumania ha cambiado lo de las IDs (2.0c)
                'de todas formas, en el FileCard no se muestra este campo 
                With reportContent.labelNomFitxer
                    ' Appends the card type and generation in parentheses after the file name.
                    .Text &= " (" & ficheroConductor.ApplicationIdentification.TypeOfTachographCardId.ToString() & " " & ficheroConductor.Generation.ToString() & ")"
                End With

            End If

        Catch ex As Exception
            ' Any exception in this block, including one from the append, clears the whole label,
            ' the file name included.
            reportContent.labelNomFitxer.Text = String.Empty
        End Try

        Try
            ' Shown as "Surname, FirstNames".
            reportContent.labelNomConductor.Text = ficheroConductor.Identification.Holder.Surname & ", " & ficheroConductor.Identification.Holder.FirstNames

        Catch ex As Exception
            reportContent.labelNomConductor.Text = String.Empty
        End Try


        Try
            reportContent.lblDataCreacio.Text = ficheroConductor.CreationDate.ToString("d")

        Catch ex As Exception
            reportContent.lblDataCreacio.Text = String.Empty
        End Try

        ' The three validation results come from the pass-through properties and are drawn by
        ' Util.ColorLabelYesNo.
        Util.ColorLabelYesNo(reportContent.iBlocks, ExistAllBlocks)
        Util.ColorLabelYesNo(reportContent.iCertificates, IsCertificateValid)
        Util.ColorLabelYesNo(reportContent.iSignatures, IsSignatureValid)

        ' All six grids share one Try, so an exception from one getter leaves that grid and the
        ' ones after it unbound while earlier grids keep their data; if GetPlaces throws, the
        ' activity and vehicles grids are filled but places, events, geolocation and border
        ' crossings stay empty.
        Try
            reportContent.gridActivity.DataSource = ficheroConductor.getActivitiesComplete
            reportContent.gridVehiclesUsed.DataSource = ficheroConductor.GetVehiclesUsed
            reportContent.GridPlaces.DataSource = ficheroConductor.GetPlaces
            reportContent.gridEvents.DataSource = ficheroConductor.GetEvents
            reportContent.GridGeolocation.DataSource = ficheroConductor.GetGNSS
            reportContent.gridBorderCrossings.DataSource = ficheroConductor.GetBorderCrossings

        Catch ex As Exception

        End Try

        ' Bound outside the Try above, so the error list shows even when grid bindings failed.
        reportContent.ErrorItemBindingSource.DataSource = ficheroConductor.Errors

        ' Returned unpreviewed; RunReportContents is the previewing wrapper.
        Return reportContent

    End Function

#End Region

#Region "Reports - Analysis"

    ''' <summary>
    ''' Obtiene la carga del informe del conductor
    ''' </summary>
    Public Function LoadReportAnalysis(ByVal baremo As eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _CountryCompany As Country, ByVal _FechaMaxima As Date) As repAnalisisFicheroConductor

        'Laboramos Report
        Dim _report As New repAnalisisFicheroConductor(_OmplirDiesDeDescansManual)

        'Loads Data
        Try
            ' The whole load runs inside one Try; on any exception a message box shows the method
            ' tag and the message, and the partly filled report is still returned, so callers
            ' always get a report object.
            Dim GestorInfracciones As GestorInfracciones = Nothing
            _report.iPathFileName.Text = IO.File.GetShortFileName(ficheroConductor.PathFileName)
            ' Same card-type and generation suffix as in the contents report, only added when
            ' ApplicationIdentification exists.
            If Not ficheroConductor.ApplicationIdentification Is Nothing Then
                'Quito el Application ID del driver ya que desde las topo 79 de Rumania ha cambiado lo de las IDs (2.0c)
                'de todas formas, en el FileCard no se muestra este campo 
                With _report.iPathFileName
                    .Text &= " (" & ficheroConductor.ApplicationIdentification.TypeOfTachographCardId.ToString() & " " & ficheroConductor.Generation.ToString() & ")"
                End With
            End If
            _report.iLargeName.Text = ficheroConductor.Identification.Holder.LargeName
            _report.iNumber14.Text = ficheroConductor.Identification.FullCardNumber.CardNumber.Number14
            _report.lblTitulo.Text = ficheroConductor.Identification.Holder.LargeName

            ' Missing licence info leaves the label empty, as in the infractions report.
            If ficheroConductor.DrivingLicenseInfo Is Nothing Then
                _report.iIssuingAuthorityName.Text = String.Empty
            Else
                _report.iIssuingAuthorityName.Text = ficheroConductor.DrivingLicenseInfo.IssuingAuthorityName
            End If

            ' Validity label uses the same "begin - expiry" text as the infractions report.
            If ficheroConductor.Identification Is Nothing Then
                _report.iValidez.Text = String.Empty
            Else
                _report.iValidez.Text = ficheroConductor.Identification.ValidityBegin & " - " & ficheroConductor.Identification.ExpireDate
            End If

            _report.iCreationDate.Text = ficheroConductor.CreationDate.ToString("d")
            _report.iBirthDate.Text = ficheroConductor.Identification.Holder.BirthDate.ToString("d")
            _report.iIssueDate.Text = ficheroConductor.Identification.IssueDate.ToString("d")
            If ficheroConductor.CardDownload Is Nothing Then
                _report.iLastCardDownload.Text = String.Empty
            Else
                _report.iLastCardDownload.Text = ficheroConductor.CardDownload.LastCardDownload.ToString("d")
            End If


            'Jornadas de conduccion
            Dim workingDayCollection As List(Of WorkingDay) = ficheroConductor.GetWorkingDays(_OmplirDiesDeDescansManual)
            ' The working-day list is built once and bound both here and to the daily detail
            ' subreport below, so both sections show the same days; _OmplirDiesDeDescansManual is
            ' passed to the card when building it.
            _report.gridJornadasDeConduccion.DataSource = workingDayCollection

            ' Flattening turns years into months: two ActivityPerMonth entries holding 12 and 3
            ' months give 15 calendar rows.
            Dim activitiesPerMonth As List(Of ActivityPerMonth) = ficheroConductor.GetActividadPorMeses(_OmplirDiesDeDescansManual)
            ' The calendar subreport prints one row per month (ActivityMonth); each ActivityPerMonth holds a year's months.
            CType(_report.subJornadas.ReportSource, repAnalisisFicheroConductorJornadasTrabajadas).DataSource = activitiesPerMonth.SelectMany(Function(year) year.Months).ToList()

            GestorInfracciones = Nothing
            ' A new GestorInfracciones per call, built with the same argument order as in
            ' getReportInfractions; its period lists fill the separate grids below.
            GestorInfracciones = New GestorInfracciones(DigitalTacho.CreateCommon.LoadTimeActivities(ficheroConductor), DiscCollection.GetDiscs(ficheroConductor.GetDiscs), unificarDescansos, _IslasInferior2300M2, _CountryCompany, ficheroConductor.SpecificConditionsPeriods, DigitalTacho.Dictionary.PlaceCollection.GetPlaces(ficheroConductor.GetPlaces), baremo, _FechaMaxima)

            ' Muestro los períodos

            ' Condución Ininterrumpida
            _report.gridConduccionIninterrumpida.DataSource = GestorInfracciones.PeriodosConduccionIninterrumpida

            ' Conducion Diaria y Semanal
            _report.GridConduccionDiaria.DataSource = GestorInfracciones.PeriodosConduccionDiaria

            ' Descanso Diario y Semanal
            _report.GridDescansoDiario.DataSource = GestorInfracciones.PeriodosDescansoDiario

            ' Weekly, fortnightly and weekly-rest grids get their lists unfiltered, so periods
            ' without infractions are shown too, unlike the infractions report.
            _report.GridConduccionSemanal.DataSource = GestorInfracciones.PeriodosConduccionSemanal
            _report.GridConduccionBisemanal.DataSource = GestorInfracciones.PeriodosConduccionBisemanal
            _report.GridDescansoSemanal.DataSource = GestorInfracciones.PeriodosDescansoSemanal

            'Specificas
            _report.GridCondicionesEspecificas.DataSource = GestorInfracciones.SpecificConditionPeriods

            If GestorInfracciones Is Nothing Then
                GestorInfracciones = New GestorInfracciones(DigitalTacho.CreateCommon.LoadTimeActivities(ficheroConductor), DiscCollection.GetDiscs(ficheroConductor.GetDiscs), unificarDescansos, _IslasInferior2300M2, _CountryCompany, ficheroConductor.SpecificConditionsPeriods, DigitalTacho.Dictionary.PlaceCollection.GetPlaces(ficheroConductor.GetPlaces), baremo, _FechaMaxima)
            End If
            ' getInfracciones is called separately for the data source, the count check and the
            ' title.
            CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).DataSource = GestorInfracciones.getInfracciones
            ' With zero infractions the subreport and its page break are hidden, so the report
            ' neither shows an empty infractions section nor forces a page break before it.
            If GestorInfracciones.getInfracciones.Count = 0 Then
                _report.subInfracciones.Visible = False
                _report.PageBreakInfracciones.Visible = False
            End If
            If Not CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).DataSource Is Nothing Then
                ' Unlike getReportInfractions, includeDetails is not set here; only the title and
                ' colors are copied.
                CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).tituloInfracciones.Text = My.Resources.DigitalReports.DetalleDeInfracciones & " (" & My.Resources.DigitalReports.Total & ": " & GestorInfracciones.getInfracciones.Count & ")"
                CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).color_Available = color_Available
                CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).color_Drive = color_Drive
                CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).color_Pause = color_Pause
                CType(_report.subInfracciones.ReportSource, repAnalisisFicheroConductorInfraccionesMaster).color_Work = color_Work
            End If

            '27/01/2009
            '
            '   DETALLE DIARIO
            '
            CType(_report.subDetalleDiario.ReportSource, repAnalisisFicheroConductorDetalleDiario).DataSource = workingDayCollection
            ' The daily detail subreport gets the working-day list, the same fill flag used to
            ' build it, and a reference to the same FileCard.
            If Not CType(_report.subDetalleDiario.ReportSource, repAnalisisFicheroConductorDetalleDiario).DataSource Is Nothing Then
                Dim rep As repAnalisisFicheroConductorDetalleDiario = CType(_report.subDetalleDiario.ReportSource, repAnalisisFicheroConductorDetalleDiario)
                rep.OmplirDiesDescansManual = _OmplirDiesDeDescansManual

                rep.fileDriver = ficheroConductor
            End If


            'ESTABLECEMOS EL FORMATO DEL TEXTO DEL FOOTER
            _report.pageFoot1.Format = My.Resources.DigitalReports.ReportFooterFecha
            ' Footer formats come from resource strings for the date and page number.
            _report.pageFoot2.Format = My.Resources.DigitalReports.ReportFooterPagina

        Catch ex As Exception
            ' Shows the error to the user instead of rethrowing, so getReportAnalysis never sees
            ' the exception.
            MsgBox("[LoadReportAnalysis] " & My.Resources.FileReports.ProducidoSiguienteError & " " & vbNewLine & ex.Message)
        End Try

        Return _report

    End Function

    ''' <summary>
    ''' Obtiene/Carga el informe de ANALYSIS del conductor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RunReportAnalysis(ByVal baremo As eBaremoSancionador, ByVal ColorDrive As Color, ByVal ColorPause As Color, ByVal ColorWork As Color, ByVal ColorAvailable As Color, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _CountryCompany As Country, ByVal _FechaMaxima As Date) Implements IFileReport.RunReportAnalysis

        ' Overwrites the handler's color fields, so the chosen colors also stay in effect for any
        ' later report from this handler, including getReportInfractions.
        color_Drive = ColorDrive
        color_Pause = ColorPause
        color_Work = ColorWork
        color_Available = ColorAvailable

        ' Delegates to the colorless overload, which reads the fields just set.
        RunReportAnalysis(baremo, unificarDescansos, _IslasInferior2300M2, _OmplirDiesDeDescansManual, _CountryCompany, _FechaMaxima)

    End Sub

    Public Sub RunReportAnalysis(ByVal baremo As eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _CountryCompany As Country, ByVal _FechaMaxima As Date) Implements IFileReport.RunReportAnalysis
        ' Only previews what getReportAnalysis returns.
        Util.PreviewReport(getReportAnalysis(baremo, unificarDescansos, _IslasInferior2300M2, _OmplirDiesDeDescansManual, _CountryCompany, _FechaMaxima))
    End Sub

    ''' <summary>
    ''' Obtiene el informe de ANALYSIS del conductor
    ''' </summary>
    ''' <remarks></remarks>
    Public Function getReportAnalysis(ByVal baremo As eBaremoSancionador, ByVal unificarDescansos As Boolean, ByVal _IslasInferior2300M2 As Boolean, ByVal _OmplirDiesDeDescansManual As Boolean, ByVal _CountryCompany As Country, ByVal _FechaMaxima As Date) As XtraReport Implements IFileReport.getReportAnalysis

        ' Returns the LoadReportAnalysis result typed as XtraReport; load errors were already
        ' handled inside it.
        Dim _report As repAnalisisFicheroConductor = LoadReportAnalysis(baremo, unificarDescansos, _IslasInferior2300M2, _OmplirDiesDeDescansManual, _CountryCompany, _FechaMaxima)

        'Returns
        Return _report

    End Function

#End Region

#Region "Reports - Speed"

    ''' <summary>
    ''' Define (añade) una fila a un GridView
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DefineRowGrid(ByVal myView As GridView, ByVal caption As String, ByVal fieldName As String)
        ' Adds a column, not a row: Caption is the header text and FieldName binds it to the
        ' data-source property of that name.
        Dim colDate1 As New GridColumn()
        colDate1.Caption = caption
        colDate1.FieldName = fieldName
        myView.Columns.Add(colDate1)
    End Sub

    ''' <summary>
    ''' Define el estilo (colores) de los grids
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DefineEstilGrids(ByVal driver As repAnalisisFicheroConductor)
        Try

            ' The path is the system folder followed by the appearances file name.
            Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.System)
            path += "\DevExpress.XtraGrid.Appearances.xml"

            ' Any exception, such as a missing file, is swallowed so the caller carries on without
            ' styling.
            Dim appearances As XAppearances = New XAppearances(path)
        Catch ex As Exception
            'No se han encontrado las apariencias.
        End Try

    End Sub

    ''' <summary>
    ''' Obtiene el informe detallado de velocidad por días del FileCard
    ''' </summary>
    ''' <remarks></remarks>
    Public Function getReportContentsDetailedSpeed() As XtraReport Implements IFileReport.getReportContentsDetailedSpeed
        Return Nothing
    End Function

    Public Sub RunReportcontentsDetailedSpeed() Implements IFileReport.RunReportcontentsDetailedSpeed

    End Sub

#End Region

End Class
