' Builds a report whose header row of column labels and matching detail fields show a content
' object's data for a date range. The constructor creates the designer controls, lays them out
' with pDefine, appends the period to the title and binds the content as the data source. The
' nested style class supplies fixed widths, a shared height and title and column colours and fonts
' taken from commonStyle. DisplayPreview hands the finished report to Util.PreviewReport.
Imports DigitalRules.Interfaces

Public Class repResumenInfraccionesPorGravedad
    Implements IReport

    ''' <summary>
    ''' pDefine must run after InitializeComponent, because it sizes and moves controls that
    ''' InitializeComponent creates.
    ''' </summary>
    Sub New(ByVal content As DigitalReports.ResumenInfraccionesPorGravedad.IReport)
        Me.InitializeComponent()
        Me.pDefine()

        ' The title keeps its designer text and gets both content dates added in parentheses, each
        ' as day/month/four-digit year.
        Me.lblTitulo.Text = Me.lblTitulo.Text + String.Format(" ({0:dd/MM/yyyy} - {1:dd/MM/yyyy})", content.FechaInicial, content.FechaFinal)

        Me.bindReport.DataSource = content

    End Sub

    ''' <summary>
    ''' Every header label and detail field gets its size, position or colour from the style class
    ''' rather than from designer values.
    ''' </summary>
    Private Sub pDefine()

        ' lblFlota is coloured here but keeps its designer size and position, and its height sets
        ' the header row's top.
        Me.lblConductor.BackColor = style.label.backgroundColor.column
        Me.lblFechaFin.BackColor = style.label.backgroundColor.column
        Me.lblFechaInicio.BackColor = style.label.backgroundColor.column
        Me.lblFlota.BackColor = style.label.backgroundColor.column
        Me.lblImporte.BackColor = style.label.backgroundColor.column
        Me.lblInfraccion.BackColor = style.label.backgroundColor.column
        Me.lblLimite.BackColor = style.label.backgroundColor.column
        Me.lblTiempo.BackColor = style.label.backgroundColor.column
        Me.lblTitulo.BackColor = style.label.backgroundColor.titol
        Me.lblTitulo.Font = style.label.font.titol

        Me.lblConductor.Size = New Size(style.label.width.conductor, style.label.height)
        Me.lblFechaInicio.Size = New Size(style.label.width.fechaInicio, style.label.height)
        Me.lblFechaFin.Size = New Size(style.label.width.fechaFin, style.label.height)
        Me.lblImporte.Size = New Size(style.label.width.importe, style.label.height)
        Me.lblInfraccion.Size = New Size(style.label.width.infraccion, style.label.height)
        Me.lblLimite.Size = New Size(style.label.width.limite, style.label.height)
        Me.lblTiempo.Size = New Size(style.label.width.tiempo, style.label.height)

        ' Columns are packed left to right with no gaps. With the current widths, the left edges
        ' are 0, 656, 931, 1206, 1522, 2522 and 2646.
        Dim left As Integer = 0
        Dim top As Integer = Me.lblFlota.Height

        Me.lblConductor.Location = New Point(left, top)

        left += Me.lblConductor.Width

        Me.lblFechaInicio.Location = New Point(left, top)

        left += Me.lblFechaInicio.Width

        Me.lblFechaFin.Location = New Point(left, top)

        left += Me.lblFechaFin.Width

        Me.lblImporte.Location = New Point(left, top)

        left += Me.lblImporte.Width

        Me.lblInfraccion.Location = New Point(left, top)

        left += Me.lblInfraccion.Width

        Me.lblLimite.Location = New Point(left, top)

        left += Me.lblLimite.Width

        Me.lblTiempo.Location = New Point(left, top)

        left += Me.lblTiempo.Width

        ' Each detail field copies its header's size, so values sit exactly under their column
        ' titles.
        Me.iConductor.Size = Me.lblConductor.Size
        Me.iFechaFinal.Size = Me.lblFechaFin.Size
        Me.iFechaInicial.Size = Me.lblFechaInicio.Size
        Me.iImporte.Size = Me.lblImporte.Size
        Me.iInfraccion.Size = Me.lblInfraccion.Size
        Me.iLimite.Size = Me.lblLimite.Size
        Me.iTiempo.Size = Me.lblTiempo.Size


        ' Detail fields sit at the top of their own band and share their header's Left edge.
        top = 0

        Me.iConductor.Location = New Point(Me.lblConductor.Left, top)
        Me.iFechaFinal.Location = New Point(Me.lblFechaFin.Left, top)
        Me.iFechaInicial.Location = New Point(Me.lblFechaInicio.Left, top)
        Me.iImporte.Location = New Point(Me.lblImporte.Left, top)
        Me.iInfraccion.Location = New Point(Me.lblInfraccion.Left, top)
        Me.iLimite.Location = New Point(Me.lblLimite.Left, top)
        Me.iTiempo.Location = New Point(Me.lblTiempo.Left, top)


    End Sub


    Public Sub DisplayPreview() Implements IReport.DisplayPreview
        Try
            ' Any exception from the preview is rethrown unchanged, keeping its original stack
            ' trace.
            Util.PreviewReport(Me, String.Empty, True)
        Catch ex As Exception
            Throw
        End Try
    End Sub


    Private Class style
        Class label

            ''' <summary>
            ''' All header labels share this height of 61, and the detail fields inherit it through
            ''' the copied sizes.
            ''' </summary>
            Public Shared ReadOnly height As Integer = 61

            Class font
                Public Shared titol As System.Drawing.Font = commonStyle.font.titol
            End Class

            Class backgroundColor
                Public Shared titol As Color = commonStyle.backgroundColor.titol
                Public Shared column As Color = commonStyle.backgroundColor.columne
            End Class

            Class width
                Public Shared ReadOnly conductor As Integer = 656
                Public Shared ReadOnly fechaInicio As Integer = 275
                ''' <summary>
                ''' fechaFin reuses fechaInicio's width (275) and tiempo reuses limite's width
                ''' (124), so changing either base width changes both columns.
                ''' </summary>
                Public Shared ReadOnly fechaFin As Integer = fechaInicio
                Public Shared ReadOnly importe As Integer = 316
                Public Shared ReadOnly infraccion As Integer = 1000
                Public Shared ReadOnly limite As Integer = 124
                Public Shared ReadOnly tiempo As Integer = limite
            End Class
        End Class
    End Class

End Class
