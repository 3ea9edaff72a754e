' Shared helpers for presenting reports: formatting minutes and long dates, opening report
' previews, fixed colour palettes and a yes/no label painter. The XtraReport PreviewReport
' overloads all funnel into the three-argument version. That version resets the orientation,
' optionally stamps a fleet watermark, and shows the report through ShowPreviewDialog on a
' RibbonFormReport, logging any exception instead of throwing it. The PrintingSystem overloads
' instead open a ribbon preview form with Show, after hiding direct printing.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.Utils
Imports System.Drawing

''' <summary>
''' Clase de snippets de código útiles  
''' </summary>
Public Class Util

    ''' <summary>
    ''' Formatea el tiempo dado en minutos en formato hh:mm
    ''' </summary>
    ''' <param name="minutes">Tiempo en minutos</param>
    ''' <returns>Tiempo en formato hh:mm</returns>
    Public Shared Function Format_hhmm(ByVal minutes As Double) As String
        ' CInt rounds fractional minutes with ties to even, so 90.4 and 90.5 both become 90 and
        ' 91.5 becomes 92 before conversion. Values beyond the Integer range throw
        ' OverflowException.
        Return DigitalTacho.Util.GethhmmFromMinutes(CInt(minutes))
    End Function


    ''' <summary>
    ''' Both the weekday name and the short date are formatted by the current thread culture, so the
    ''' output language and the date order follow that culture.
    ''' </summary>
    Public Shared Function LongDate(ByVal data As DateTime) As String
        Dim FechaCabecera As String
        '' OJO!! ToString("dddd") da los dias de la semana enteros y en Español
        FechaCabecera = data.ToString("dddd") & ", " & data.ToShortDateString
        Return FechaCabecera
    End Function

    Public Shared Sub Main()

    End Sub

    ''' <summary>
    ''' Visualizar los Informes y añadirles filigrama 
    ''' </summary>
    ''' <param name="rep">Informe a visualizar</param>
    Public Overloads Shared Sub PreviewReport(ByVal rep As XtraReport)
        ' An empty fleet name applies no watermark, and the orientation defaults to portrait.
        PreviewReport(rep, String.Empty)
    End Sub

    ''' <summary>
    ''' Visualizar los Informes y añadirles filigrama 
    ''' </summary>
    ''' <param name="rep">Informe a visualizar</param>
    ''' <param name="_FlotaNom">Parámetro Flota </param>
    ''' <remarks>
    ''' Cuando hay nombre de flote(Cuando sea necesario sacar la marca de la flota en el informe), muestra una filificrama con el nombre de la flota 
    ''' </remarks>
    Public Overloads Shared Sub PreviewReport(ByVal rep As XtraReport, ByVal _FlotaNom As String)
        ' Portrait is passed on, while the fleet name still decides whether a watermark is drawn.
        PreviewReport(rep, _FlotaNom, False)
    End Sub

    Public Overloads Shared Sub PreviewReport(ByVal rep As XtraReport, ByVal _Landscape As Boolean)
        ' Only the orientation is chosen here; the empty fleet name suppresses the watermark.
        PreviewReport(rep, String.Empty, _Landscape)
    End Sub

    Public Overloads Shared Sub PreviewReport(ByVal rep As XtraReport, ByVal _FlotaNom As String, ByVal _Landscape As Boolean)
        Try
            ' Sacamos la opcion de paisaje que estuviera configurada en la impresora. 
            rep.DefaultPrinterSettingsUsing.UseLandscape = False
            ' This is set after the printer default is switched off, so the flag passed in decides
            ' the page orientation.
            rep.Landscape = _Landscape

            ' Null and empty names both skip the watermark. Any other text, even whitespace,
            ' triggers it.
            If Not String.IsNullOrEmpty(_FlotaNom) Then
                ' The format resource receives the current time, the fleet name and a newline as
                ' arguments 0, 1 and 2. The casts require Watermark to be a PageWatermark;
                ' otherwise they throw and the catch below logs the error.
                CType(rep.Watermark, PageWatermark).Text = String.Format(My.Resources.DigitalReports.CeritifacoPorObratorFormat, Now, _FlotaNom, vbNewLine)
                CType(rep.Watermark, PageWatermark).TextDirection = DirectionMode.ForwardDiagonal
                ' Keeps the watermark's existing font family but forces 35-point bold.
                CType(rep.Watermark, PageWatermark).Font = New Font(CType(rep.Watermark, PageWatermark).Font.FontFamily, 35, FontStyle.Bold)
                CType(rep.Watermark, PageWatermark).ForeColor = Color.DodgerBlue
                ' TextTransparency ranges from 0 to 255, so 150 leaves the text partly
                ' see-through. ShowBehind False draws it over the page content.
                CType(rep.Watermark, PageWatermark).TextTransparency = 150
                CType(rep.Watermark, PageWatermark).ShowBehind = False
            End If
            ' A new preview form is created for each call and disposed once ShowPreviewDialog
            ' returns.
            Dim preview As New RibbonFormReport
            preview.ShowPreviewDialog(rep)
            preview.Dispose()
        Catch ex As Exception
            ' Failures are logged as Critical with a resource message and are not rethrown, so
            ' callers never see the exception.
            My.Application.Log.WriteException(ex, TraceEventType.Critical, My.Resources.DigitalReports.ErrorVisualizacionReport)
        End Try
    End Sub


    Public Overloads Shared Sub PreviewReport(ByVal printingSystem As PrintingSystem)
        ' Defaults to portrait orientation.
        PreviewReport(printingSystem, False)
    End Sub

    Public Overloads Shared Sub PreviewReport(ByVal printingSystem As PrintingSystem, ByVal _landscape As Boolean)

        ' Orientation is set on the printing system's page settings, since there is no report
        ' object here.
        printingSystem.PageSettings.Landscape = _landscape

        Dim pp As New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonFormEx
        ' Hides the direct print command if it is visible, so the preview offers no one-click
        ' print.
        If printingSystem.GetCommandVisibility(PrintingSystemCommand.PrintDirect) <> CommandVisibility.None Then
            printingSystem.SetCommandVisibility(PrintingSystemCommand.PrintDirect, DevExpress.XtraPrinting.CommandVisibility.None)
        End If
        pp.PrintingSystem = printingSystem

        ' Hides the quick access toolbar and the first group of the first ribbon page. This needs
        ' the ribbon to have at least one page containing one group, or the indexing throws.
        pp.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        pp.RibbonControl.Pages(0).Groups(0).Visible = False

        ' Show does not block, so this method returns at once and does not dispose the form.
        pp.Show()
        pp.BringToFront()
    End Sub

    ''' <summary>
    ''' Each palette property builds a fully opaque colour from RGB values on every read.
    ''' </summary>
    Public Shared ReadOnly Property ColorBase() As Color
        Get
            Return System.Drawing.Color.FromArgb(214, 223, 247)
        End Get
    End Property
    Public Shared ReadOnly Property ColorBaseLight() As Color
        Get
            Return System.Drawing.Color.FromArgb(254, 254, 255)
        End Get
    End Property

    ''' <summary>
    ''' ColorHigh, ColorMedium and ColorLow form one three-step set, and the Blue properties form a
    ''' second one.
    ''' </summary>
    Public Shared ReadOnly Property ColorHigh() As Color
        Get
            Return System.Drawing.Color.FromArgb(251, 179, 198)
        End Get
    End Property

    Public Shared ReadOnly Property ColorMedium() As Color
        Get
            Return System.Drawing.Color.FromArgb(255, 255, 192)
        End Get
    End Property

    Public Shared ReadOnly Property ColorLow() As Color
        Get
            Return System.Drawing.Color.FromArgb(196, 244, 175)
        End Get
    End Property

    ''' <summary>
    ''' By their RGB values, the blue set runs from the darkest, ColorBlueHigh, to the lightest,
    ''' ColorBlueLow.
    ''' </summary>
    Public Shared ReadOnly Property ColorBlueHigh() As Color
        Get
            Return System.Drawing.Color.FromArgb(85, 126, 180)
        End Get
    End Property

    Public Shared ReadOnly Property ColorBlueMiddle() As Color
        Get
            Return System.Drawing.Color.FromArgb(136, 166, 206)
        End Get
    End Property

    Public Shared ReadOnly Property ColorBlueLow() As Color
        Get
            Return System.Drawing.Color.FromArgb(197, 212, 233)
        End Get
    End Property

    ''' <summary>
    ''' True puts the Yes resource text on yellow-green, and False puts the No text on light pink.
    ''' Text and background always change together from the one flag.
    ''' </summary>
    Public Shared Sub ColorLabelYesNo(ByRef lab As DevExpress.XtraReports.UI.XRLabel, ByVal IsValueYes As Boolean)
        If IsValueYes Then
            lab.Text = My.Resources.DigitalReports.Yes
            lab.BackColor = System.Drawing.Color.YellowGreen
        Else
            lab.Text = My.Resources.DigitalReports.No
            lab.BackColor = System.Drawing.Color.LightPink
        End If
    End Sub
End Class
