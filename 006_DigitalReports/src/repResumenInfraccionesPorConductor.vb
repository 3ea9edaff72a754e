' Builds a DevExpress report of infractions grouped by fleet and driver over a date range, taken
' from a ResumenInfraccionesPorConductor.IReport content object. The constructor runs the designer
' setup, then pDefine applies colors, fonts and a computed column layout, then the title, data
' source and page-break option are set from the content. Two BeforePrint handlers share
' isFirstBand so that, when breaks per driver are on, each driver band after the first starts a
' new page.
Imports DevExpress.XtraReports.UI

Public Class repResumenInfraccionesPorConductor
    Implements Global.DigitalReports.IReport
    ''' <summary>
    ''' Layout constants for the labels; the title, fleet and driver headers all reuse the common
    ''' title background color.
    ''' </summary>
    Private Class style
        Public Class label
            Public Shared ReadOnly height As Integer = 61
            Public Class backColor
                Public Shared ReadOnly titol As Color = commonStyle.backgroundColor.titol
                Public Shared ReadOnly flota As Color = commonStyle.backgroundColor.titol
                Public Shared ReadOnly conductor As Color = commonStyle.backgroundColor.titol
                Public Shared ReadOnly columne As Color = commonStyle.backgroundColor.columne
            End Class
            Public Class font
                Public Shared ReadOnly titol As System.Drawing.Font = commonStyle.font.titol
            End Class
            Public Class width
                Public Shared ReadOnly lblInicio As Integer = 280
                ''' <summary>
                ''' The end column matches the start column (280), and the time column matches the
                ''' limit column (120).
                ''' </summary>
                Public Shared ReadOnly lblFin As Integer = lblInicio
                Public Shared ReadOnly lblInfraccion As Integer = 850
                Public Shared ReadOnly lblLimite As Integer = 120
                Public Shared ReadOnly lblTiempo As Integer = lblLimite
                Public Shared ReadOnly lblImporte As Integer = 250
            End Class
        End Class
    End Class

    ''' <summary>
    ''' InitializeComponent must run before pDefine, because pDefine sets properties on the
    ''' designer-created controls.
    ''' </summary>
    Friend Sub New(ByVal _content As ResumenInfraccionesPorConductor.IReport)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        pDefine()
        ' Appends the start and end dates in day/month/year form inside parentheses to whatever
        ' title text the designer set.
        lblTitulo.Text &= String.Format(" ({0:dd/MM/yyyy} - {1:dd/MM/yyyy})", _content.FechaInicio, _content.FechaFin)
        bindReport.DataSource = _content
        m_saltoDePaginaPorConductor = _content.SaltoDePaginaPorConductor
    End Sub

    Private Sub pDefine()
        lblTitulo.Font = style.label.font.titol
        lblTitulo.BackColor = style.label.backColor.titol
        lblTitolFlota.BackColor = style.label.backColor.flota
        lblTitolConductor.BackColor = style.label.backColor.conductor
        lblInicio.BackColor = style.label.backColor.columne
        lblFin.BackColor = style.label.backColor.columne
        lblInfraccion.BackColor = style.label.backColor.columne
        lblLimite.BackColor = style.label.backColor.columne
        lblTiempo.BackColor = style.label.backColor.columne
        lblImporte.BackColor = style.label.backColor.columne
        lblInicio.Size = New Size(style.label.width.lblInicio, style.label.height)
        lblFin.Size = New Size(style.label.width.lblFin, style.label.height)
        lblInfraccion.Size = New Size(style.label.width.lblInfraccion, style.label.height)
        lblLimite.Size = New Size(style.label.width.lblLimite, style.label.height)
        lblTiempo.Size = New Size(style.label.width.lblTiempo, style.label.height)
        lblImporte.Size = New Size(style.label.width.lblImporte, style.label.height)

        ' Header columns are placed left to right just below lblTitolFlota, each starting where
        ' the previous one ends: lefts 0, 280, 560, 1410, 1530 and 1650, for a total width of
        ' 1900.
        Dim posLeft As Integer = 0
        Dim posTop As Integer = lblTitolFlota.Height
        lblInicio.Location = New Point(posLeft, posTop)
        posLeft += lblInicio.Width
        lblFin.Location = New Point(posLeft, posTop)
        posLeft += lblFin.Width
        lblInfraccion.Location = New Point(posLeft, posTop)
        posLeft += lblInfraccion.Width
        lblLimite.Location = New Point(posLeft, posTop)
        posLeft += lblLimite.Width
        lblTiempo.Location = New Point(posLeft, posTop)
        posLeft += lblTiempo.Width
        lblImporte.Location = New Point(posLeft, posTop)

        ' Detail cells copy the header sizes after those are set, so each value lines up under its
        ' header.
        iFechaInicio.Size = lblInicio.Size
        iFechaFin.Size = lblFin.Size
        iInfraccion.Size = lblInfraccion.Size
        iLimite.Size = lblLimite.Size
        iTiempo.Size = lblTiempo.Size
        iImporte.Size = lblImporte.Size

        ' Cells sit at the top of their own band, aligned to the Left of the matching header.
        posTop = 0
        iFechaInicio.Location = New Point(lblInicio.Left, posTop)
        iFechaFin.Location = New Point(lblFin.Left, posTop)
        iInfraccion.Location = New Point(lblInfraccion.Left, posTop)
        iLimite.Location = New Point(lblLimite.Left, posTop)
        iTiempo.Location = New Point(lblTiempo.Left, posTop)
        iImporte.Location = New Point(lblImporte.Left, posTop)

    End Sub

    Dim m_saltoDePaginaPorConductor As Boolean
    Public Sub DisplayPreview() Implements IReport.DisplayPreview
        Util.PreviewReport(Me)
    End Sub

    ''' <summary>
    ''' Shared by both BeforePrint handlers; it is reset per document and cleared after the first
    ''' driver band.
    ''' </summary>
    Private isFirstBand As Boolean = True

    Private Sub repResumenInfraccionesPorConductor_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Each new document starts again from the first driver.
        isFirstBand = True
    End Sub

    ''' <summary>
    ''' Without the option, no band breaks. With it, only the first driver band skips the break,
    ''' which avoids an empty leading page, and every later driver starts on a new page.
    ''' </summary>
    Private Sub DetailBandConductor_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles DetailBandConductor.BeforePrint
        If Not m_saltoDePaginaPorConductor Then
            DetailBandConductor.PageBreak = PageBreak.None
            Return
        End If
        If isFirstBand Then
            DetailBandConductor.PageBreak = PageBreak.None
            isFirstBand = False
        Else
            DetailBandConductor.PageBreak = PageBreak.BeforeBand
        End If
    End Sub
End Class
