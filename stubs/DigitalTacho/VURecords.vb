' Stand-in for the maker's DigitalTacho library (not to be had): the records of a vehicle unit download,
' with the property names the program reads and the reports bind.
Namespace DigitalTacho.FileTGD.Dictionary

    Public Class VehicleRegistration
        Public Property Nation As Country
        Public Property Matricula As String = String.Empty

        Public Overrides Function ToString() As String
            If Nation Is Nothing Then Return Matricula
            Return Nation.AlphaCode & " " & Matricula
        End Function
    End Class

    ''' <summary>The overview block (TREP 01) of a vehicle unit download.</summary>
    Public Class vuResumHeader
        Public Property VehicleIdentificationNumber As String = String.Empty
        Public Property VehicleRegistration As New VehicleRegistration
        Public Property CurrentDateTime As Date
        Public Property DownloadablePeriodBegin As Date
        Public Property DownloadablePeriodEnd As Date
        Public Property DownloadActivityTime As Date
        Public Property DownloadActivityFullCardNumber As New FullCardNumber
        Public Property DownloadActivityCompany As String = String.Empty
    End Class

    Public Class vuEventRecord
        Public Property Type As Byte
        Public Property BeginTime As Date
        Public Property EndTime As Date

        Public ReadOnly Property TypeDescription As String
            Get
                Return Common.getEventDescription(Type)
            End Get
        End Property
    End Class

    Public Class vuFaultRecord
        Inherits vuEventRecord
    End Class

    Public Class vuOverSpeedingEventRecord
        Inherits vuEventRecord
        Public Property MaxSpeedValue As Integer
        Public Property AverageSpeedValue As Integer
    End Class

    Public Class CardIwComplete
        Public Property FullCardNumber As FullCardNumber
        Public Property HolderCompleteName As String = String.Empty
        Public Property CardSlotNumber As Integer
        Public Property CardInsertionTime As Date
        Public Property CardWithdrawalTime As Date
        Public Property VehicleKmsValueAtInsertion As Integer
        Public Property VehicleKmsWithdrawal As Integer

        Public ReadOnly Property TotalTimeInUse As TimeSpan
            Get
                Return CardWithdrawalTime - CardInsertionTime
            End Get
        End Property
        Public ReadOnly Property TotalKms As Integer
            Get
                Return VehicleKmsWithdrawal - VehicleKmsValueAtInsertion
            End Get
        End Property
    End Class

    Public Class vuCompanyLockRecord
        Public Property Number14 As String = String.Empty
        Public Property CompanyName As String = String.Empty
        Public Property InTime As Date
        Public Property OutTime As Date
    End Class

    Public Class ControlType
        Public Property TransferDriverCard As Boolean
        Public Property TransferVehicleUnit As Boolean
        Public Property DataPrinted As Boolean
        Public Property DataViewed As Boolean
    End Class

    Public Class vuControlActivityRecord
        Public Property Control_Type As New ControlType
        Public Property Time As Date
        Public Property FullCardNumber As FullCardNumber
        Public Property DownloadPeriodBeginTime As Date
        Public Property DownloadPeriodEndTime As Date

        Public ReadOnly Property TransferDataCard As Boolean
            Get
                Return Control_Type.TransferDriverCard
            End Get
        End Property
        Public ReadOnly Property TransferVU As Boolean
            Get
                Return Control_Type.TransferVehicleUnit
            End Get
        End Property
        Public ReadOnly Property PrintData As Boolean
            Get
                Return Control_Type.DataPrinted
            End Get
        End Property
        Public ReadOnly Property ViewData As Boolean
            Get
                Return Control_Type.DataViewed
            End Get
        End Property
    End Class

    Public Class vuCalibrationRecord
        Public Property CalibrationPurposeDescription As String = String.Empty
        Public Property workshopName As String = String.Empty
        Public Property workshopAddress As String = String.Empty
        Public Property workshopFullCardnumber As FullCardNumber
        Public Property workshopExpiryDate As Date
        Public Property VehicleIdentificationNumber As String = String.Empty
        Public Property VehicleRegistration As VehicleRegistration
        Public Property VehicleCharacteristicConstant As Integer
        Public Property ConstantOfRecordingEquipment As Integer
        Public Property Tyrecircumference As Integer
        Public Property TyreSize As String = String.Empty
        Public Property authorisedSpeed As Integer
        Public Property oldKmsValue As Integer
        Public Property newKmsValue As Integer
        Public Property oldTimeValue As Date
        Public Property newTimeValue As Date
        Public Property nextCalibrationDate As Date
    End Class

    Public Class vuBorderCrossingRecord
        Public Property VisualData As String = String.Empty
        Public Property VisualCardNumberDriver As String = String.Empty
        Public Property VisualCardNumberCoDriver As String = String.Empty
        Public Property VisualLatitude As String = String.Empty
        Public Property VisualLongitude As String = String.Empty
        Public Property VisualCountryLeft As String = String.Empty
        Public Property VisualCountryEntered As String = String.Empty
        Public Property Kms As Integer
    End Class

    ''' <summary>One minute of detailed speed (TREP 04): its begin time and the speed of each second.</summary>
    Public Class vuSpeedRecord
        Public Property BeginTime As Date
        Public Property Speed_00 As Integer
        Public Property Speed_01 As Integer
        Public Property Speed_02 As Integer
        Public Property Speed_03 As Integer
        Public Property Speed_04 As Integer
        Public Property Speed_05 As Integer
        Public Property Speed_06 As Integer
        Public Property Speed_07 As Integer
        Public Property Speed_08 As Integer
        Public Property Speed_09 As Integer
        Public Property Speed_10 As Integer
        Public Property Speed_11 As Integer
        Public Property Speed_12 As Integer
        Public Property Speed_13 As Integer
        Public Property Speed_14 As Integer
        Public Property Speed_15 As Integer
        Public Property Speed_16 As Integer
        Public Property Speed_17 As Integer
        Public Property Speed_18 As Integer
        Public Property Speed_19 As Integer
        Public Property Speed_20 As Integer
        Public Property Speed_21 As Integer
        Public Property Speed_22 As Integer
        Public Property Speed_23 As Integer
        Public Property Speed_24 As Integer
        Public Property Speed_25 As Integer
        Public Property Speed_26 As Integer
        Public Property Speed_27 As Integer
        Public Property Speed_28 As Integer
        Public Property Speed_29 As Integer
        Public Property Speed_30 As Integer
        Public Property Speed_31 As Integer
        Public Property Speed_32 As Integer
        Public Property Speed_33 As Integer
        Public Property Speed_34 As Integer
        Public Property Speed_35 As Integer
        Public Property Speed_36 As Integer
        Public Property Speed_37 As Integer
        Public Property Speed_38 As Integer
        Public Property Speed_39 As Integer
        Public Property Speed_40 As Integer
        Public Property Speed_41 As Integer
        Public Property Speed_42 As Integer
        Public Property Speed_43 As Integer
        Public Property Speed_44 As Integer
        Public Property Speed_45 As Integer
        Public Property Speed_46 As Integer
        Public Property Speed_47 As Integer
        Public Property Speed_48 As Integer
        Public Property Speed_49 As Integer
        Public Property Speed_50 As Integer
        Public Property Speed_51 As Integer
        Public Property Speed_52 As Integer
        Public Property Speed_53 As Integer
        Public Property Speed_54 As Integer
        Public Property Speed_55 As Integer
        Public Property Speed_56 As Integer
        Public Property Speed_57 As Integer
        Public Property Speed_58 As Integer
        Public Property Speed_59 As Integer
    End Class

End Namespace
