' Holds one record of start and end kilometre counts over a date range, with its fleet and
' Matricula, behind the KmsInicioFinPeriodo.IKilometraje interface. Every value is fixed at
' construction and read back unchanged, except Total, which is computed from the two counts on
' each read.
Namespace SampleData
Public Class itemReportKmsInicioFinPeriodo
    Implements KmsInicioFinPeriodo.IKilometraje


    Private m_flota As String
    Private m_matricula As String
    Private m_fechaInicial As Date
    Private m_fechaFinal As Date
    Private m_kmsIniciales As Integer
    Private m_kmsFinales As Integer

    ''' <summary>
    ''' Stores values as given. Nothing checks that the final date follows the initial one or that
    ''' the final count is at least the initial one.
    ''' </summary>
    Public Sub New(ByVal _flota As String, _
                   ByVal _matricula As String, _
                   ByVal _fechaIncial As Date, _
                   ByVal _fechaFInal As Date, _
                   ByVal _kmsINiciales As Integer, _
                   ByVal _kmsFinales As Integer)

        m_flota = _flota
        m_matricula = _matricula
        m_fechaInicial = _fechaIncial
        m_fechaFinal = _fechaFInal
        m_kmsIniciales = _kmsINiciales
        m_kmsFinales = _kmsFinales

    End Sub

    Public ReadOnly Property Flota() As String Implements KmsInicioFinPeriodo.IKilometraje.Flota
        Get
            Return Me.m_flota
        End Get
    End Property

    Public ReadOnly Property KmsFinales() As Integer Implements KmsInicioFinPeriodo.IKilometraje.KmsFinales
        Get
            Return Me.m_kmsFinales
        End Get
    End Property

    Public ReadOnly Property KmsIniciales() As Integer Implements KmsInicioFinPeriodo.IKilometraje.KmsIniciales
        Get
            Return Me.m_kmsIniciales
        End Get
    End Property

    Public ReadOnly Property Matricula() As String Implements KmsInicioFinPeriodo.IKilometraje.Matricula
        Get
            Return Me.m_matricula
        End Get
    End Property

    Public ReadOnly Property FechaFinal() As Date Implements KmsInicioFinPeriodo.IKilometraje.FechaFinal
        Get
            Return Me.m_fechaFinal
        End Get
    End Property

    Public ReadOnly Property FechaInicial() As Date Implements KmsInicioFinPeriodo.IKilometraje.FechaInicial
        Get
            Return Me.m_fechaInicial
        End Get
    End Property

    ''' <summary>
    ''' Not stored: KmsIniciales 1200 and KmsFinales 1500 give 300. A final count below the initial
    ''' one gives a negative total, and the two dates play no part.
    ''' </summary>
    Public ReadOnly Property Total() As Integer Implements KmsInicioFinPeriodo.IKilometraje.Total
        Get
            Return Me.KmsFinales - Me.KmsIniciales
        End Get
    End Property

End Class
End Namespace
