' Builds a DevExpress report that lists each vehicle registration with its start and end dates,
' start and end kilometre readings and a total travelled. The constructor sorts detail rows by
' Matricula and then runs pDefineScreen to lay the header columns side by side and align the
' detail labels under them. Read-only properties give callers the labels and the group header so
' they can bind or restyle them. As each data row is reached, two flags are read from the row by
' late binding to choose which warning image, if any, is shown.
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Public Class repKmsAnuales
    Inherits XtraReport
    Implements IPreviewRibbon

    Private m_cancel As Boolean = True
    Public Sub New(ByVal _DataBinding As Object)
        MyBase.New()
        InitializeComponent()
        Me.Name = "KmsVehiculoPorPeriodo"
        Me.PrinterName = "KmsVehiculoPorPeriodo"
        Me.bindReport.DataSource = _DataBinding
        ' Detail rows are sorted by the Matricula field, so they come out in registration order
        ' within their band.
        Me.Detail.SortFields.Add(New GroupField("Matricula"))
        ' This must follow InitializeComponent, because it moves and resizes controls that the
        ' designer code creates.
        Call pDefineScreen()
    End Sub

    Public ReadOnly Property Matricula() As DevExpress.XtraReports.UI.XRLabel
        Get
            Return iMatricula
        End Get
    End Property

    Public ReadOnly Property BeginKms() As DevExpress.XtraReports.UI.XRLabel
        Get
            Return iKmsIniciales
        End Get
    End Property

    Public ReadOnly Property EndKms() As DevExpress.XtraReports.UI.XRLabel
        Get
            Return iKmsFinales
        End Get
    End Property

    Public ReadOnly Property DataIni() As DevExpress.XtraReports.UI.XRLabel
        Get
            Return iFechaInicial
        End Get
    End Property
    Public ReadOnly Property DataFi() As DevExpress.XtraReports.UI.XRLabel
        Get
            Return iFechaFinal
        End Get
    End Property
    Public ReadOnly Property Total() As DevExpress.XtraReports.UI.XRLabel
        Get
            Return iTotalRecorrido
        End Get
    End Property
    ''' <summary>
    ''' Returns the same label as LabelGrupFlota.
    ''' </summary>
    Public ReadOnly Property Flota() As DevExpress.XtraReports.UI.XRLabel
        Get
            Return lblFlota
        End Get
    End Property
    Public ReadOnly Property Grup() As DevExpress.XtraReports.UI.GroupHeaderBand
        Get
            Return GroupHeader1
        End Get
    End Property
    Public ReadOnly Property LabelGrupAny() As DevExpress.XtraReports.UI.XRLabel
        Get
            Return lblAny
        End Get
    End Property
    Public ReadOnly Property LabelGrupFlota() As DevExpress.XtraReports.UI.XRLabel
        Get
            Return lblFlota
        End Get
    End Property
    ''' <summary>
    ''' x accumulates the column widths, so the headers sit at X = 0, 300, 650, 900, 1250 and 1500,
    ''' and the last one ends at 1900. All headers sit at Y = 64 with a height of 64. Each detail
    ''' label is placed at Y = 0 and takes its header's X and width. iTotalRecorrido keeps its
    ''' designer position and only gets the bold font.
    ''' </summary>
    Private Sub pDefineScreen()
        Dim x As Integer = 0
        Dim bold As Font
        Dim flo As Font
        'Default grid
        colMatricula.Location = New Point(x, 64) : colMatricula.Size = New Size(300, 64) : x += colMatricula.Width
        colFechaInicial.Location = New Point(x, 64) : colFechaInicial.Size = New Size(350, 64) : x += colFechaInicial.Width
        colKmsIniciales.Location = New Point(x, 64) : colKmsIniciales.Size = New Size(250, 64) : x += colKmsIniciales.Width
        colFechaFinal.Location = New Point(x, 64) : colFechaFinal.Size = New Size(350, 64) : x += colFechaFinal.Width
        colKmsFinales.Location = New Point(x, 64) : colKmsFinales.Size = New Size(250, 64) : x += colKmsFinales.Width
        colTotalRecorrido.Location = New Point(x, 64) : colTotalRecorrido.Size = New Size(400, 64) : x += colTotalRecorrido.Width

        iMatricula.Location = New Point(colMatricula.Location.X, 0) : iMatricula.Width = colMatricula.Width
        iFechaInicial.Location = New Point(colFechaInicial.Location.X, 0) : iFechaInicial.Width = colFechaInicial.Width
        iKmsIniciales.Location = New Point(colKmsIniciales.Location.X, 0) : iKmsIniciales.Width = colKmsIniciales.Width
        iFechaFinal.Location = New Point(colFechaFinal.Location.X, 0) : iFechaFinal.Width = colFechaFinal.Width
        iKmsFinales.Location = New Point(colKmsFinales.Location.X, 0) : iKmsFinales.Width = colKmsFinales.Width
        flo = New System.Drawing.Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point, CType(1, Byte))
        bold = New System.Drawing.Font("Arial", 8, FontStyle.Bold, GraphicsUnit.Point, CType(1, Byte))


        Me.iMatricula.Font = flo
        Me.iKmsIniciales.Font = flo
        Me.iKmsFinales.Font = flo
        Me.iFechaInicial.Font = flo
        Me.iFechaFinal.Font = flo
        Me.iTotalRecorrido.Font = bold

    End Sub

    Public Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon
        ' Hands this report instance to Util.PreviewReport for display.
        Util.PreviewReport(Me)
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    End Sub

    Private Sub repKmsAnuales_DataSourceRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.DataSourceRowEventArgs) Handles Me.DataSourceRowChanged
        Dim result As Object = Nothing

        ' Calls the Item property of Me.DataSource with the current row index, so the data source
        ' type must expose an indexed Item property.
        result = Me.DataSource.GetType().InvokeMember( _
            "Item", Reflection.BindingFlags.GetProperty, Nothing, Me.DataSource, New Object() {e.CurrentRow})
        Dim b As Boolean, allVehiclesVeident As Boolean

        ' Both images are hidden first on every row, so a flag from the previous row never stays
        ' visible.
        imgIncoherent.Visible = False
        imgAllVeh.Visible = False
        ' The row object must expose OnlyVehicle and AlgunaIncoherencia properties, and their
        ' values are converted to Boolean on assignment.
        allVehiclesVeident = result.GetType().InvokeMember("OnlyVehicle", System.Reflection.BindingFlags.GetProperty, Nothing, result, Nothing)
        b = result.GetType().InvokeMember("AlgunaIncoherencia", System.Reflection.BindingFlags.GetProperty, Nothing, result, Nothing)
        ' If OnlyVehicle is False, neither image is shown. If it is True, imgIncoherent is shown
        ' when AlgunaIncoherencia is True, and imgAllVeh is shown otherwise.
        If allVehiclesVeident Then
            If b Then
                imgIncoherent.Visible = True
            Else
                imgAllVeh.Visible = True
            End If
        End If

    End Sub
End Class
