' Stand-in for DevExpress XtraReports: XtraReport and DetailReportBand, and the text-only report run.
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing

Namespace DevExpress.XtraReports.UI
    ''' <summary>Bands over data rows: a report or a detail report.</summary>
    Public Class XtraReportBase
        Inherits Band

        Private _rows As New List(Of Object)
        Private _index As Integer = -1
        Private _parent As XtraReportBase
        Friend _root As XtraReport

        Public ReadOnly Property Bands As New BandCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""

        ''' <summary>The number of rows the data source gives now.</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                Return SourceRows().Count
            End Get
        End Property

        Public Function GetCurrentRow() As Object
            If _index < 0 OrElse _index >= _rows.Count Then Return Nothing
            Return _rows(_index)
        End Function

        Public Function GetCurrentColumnValue(ByVal columnName As String) As Object
            Return ReportData.GetValue(GetCurrentRow(), columnName)
        End Function

        ''' <summary>Own data source with its member; else (no data source, or the master's) the member read on the
        ''' master's current row: "Flotas.Conductores" under "Flotas" reads Conductores on the current Flota.</summary>
        Private Function SourceRows() As List(Of Object)
            If _parent Is Nothing OrElse (DataSource IsNot Nothing AndAlso DataSource IsNot _parent.DataSource) Then Return ReportData.Rows(DataSource, DataMember)
            Dim found As Boolean
            Dim p As XtraReportBase = _parent
            While p IsNot Nothing
                Dim v As Object = ReportData.Resolve(p.GetCurrentRow(), DataMember, found)
                If found Then Return ReportData.Rows(v)
                p = p._parent
            End While
            Return New List(Of Object)
        End Function

        Protected Overridable Sub OnRowChanged(ByVal index As Integer, ByVal count As Integer)
        End Sub

        Private Sub MoveTo(ByVal row As Object)
            ' IndexOf gives the first equal row, so duplicate rows (or several Nothing rows)
            ' report the first one's index. The event is also raised on every move, even to the
            ' row already current: a group header and then its first detail row each raise it for
            ' the same row. DevExpress raises DataSourceRowChanged as the current row changes.
            _index = _rows.IndexOf(row)
            OnRowChanged(_index, _rows.Count)
        End Sub

        ''' <summary>Prints the bands: report header, groups with their headers and footers, detail rows (with
        ''' detail reports), report footer. Rows are sorted by group fields, outer group first, then detail sort fields.</summary>
        Friend Sub Run(ByVal root As XtraReport, ByVal parent As XtraReportBase)
            _root = root
            _parent = parent
            Dim headers As List(Of GroupHeaderBand) = Bands.OfType(Of GroupHeaderBand).OrderByDescending(Function(b) b.Level).ToList()
            Dim detail As DetailBand = Bands.OfType(Of DetailBand).FirstOrDefault()
            _rows = SourceRows()
            ' A report without rows prints its detail once: always without a data source, else as its Detail says.
            If _rows.Count = 0 AndAlso parent Is Nothing AndAlso (DataSource Is Nothing OrElse (detail IsNot Nothing AndAlso detail.PrintOnEmptyDataSource)) Then _rows.Add(Nothing)
            Dim keys As New List(Of GroupField)
            For Each h As GroupHeaderBand In headers
                keys.AddRange(h.GroupFields)
            Next
            If detail IsNot Nothing Then keys.AddRange(detail.SortFields)
            _rows = Sort(_rows, keys)
            If _rows.Count = 0 AndAlso parent IsNot Nothing Then Return
            If parent IsNot Nothing AndAlso PageBreak = PageBreak.BeforeBand Then root.NewPage()
            If _rows.Count > 0 Then MoveTo(_rows(0))
            If root Is Me Then root.PrintPageHeaders()
            For Each b As ReportHeaderBand In Bands.OfType(Of ReportHeaderBand)
                PrintBand(b, _rows)
            Next
            PrintGroups(_rows, headers, 0, detail)
            If _rows.Count > 0 Then MoveTo(_rows(_rows.Count - 1))
            For Each b As ReportFooterBand In Bands.OfType(Of ReportFooterBand)
                PrintBand(b, _rows)
            Next
            If parent IsNot Nothing AndAlso PageBreak = PageBreak.AfterBand Then root.NewPage()
        End Sub

        Private Shared Function Sort(ByVal rows As List(Of Object), ByVal keys As List(Of GroupField)) As List(Of Object)
            If keys.Count = 0 Then Return rows
            Dim indexed = rows.Select(Function(r, i) New With {.Row = r, .I = i}).ToList()
            indexed.Sort(Function(a, b)
                             For Each k As GroupField In keys
                                 Dim c As Integer = Comparer.Default.Compare(ReportData.GetValue(a.Row, k.FieldName), ReportData.GetValue(b.Row, k.FieldName))
                                 If k.SortOrder = XRColumnSortOrder.Descending Then c = -c
                                 If c <> 0 AndAlso k.SortOrder <> XRColumnSortOrder.None Then Return c
                             Next
                             Return a.I.CompareTo(b.I)
                         End Function)
            Return indexed.Select(Function(x) x.Row).ToList()
        End Function

        Private Sub PrintGroups(ByVal rows As List(Of Object), ByVal headers As List(Of GroupHeaderBand), ByVal level As Integer, ByVal detail As DetailBand)
            If level >= headers.Count Then
                For Each r As Object In rows
                    MoveTo(r)
                    If detail IsNot Nothing Then PrintBand(detail, rows)
                    For Each sub_ As DetailReportBand In Bands.OfType(Of DetailReportBand).OrderBy(Function(b) b.Level)
                        ' A detail report runs again for each master row and takes its rows from
                        ' that row. A DetailReportBand never raises DataSourceRowChanged here,
                        ' because only XtraReport overrides OnRowChanged.
                        If sub_.Visible Then sub_.Run(_root, Me)
                    Next
                Next
                Return
            End If
            Dim header As GroupHeaderBand = headers(level)
            Dim footer As GroupFooterBand = Bands.OfType(Of GroupFooterBand).FirstOrDefault(Function(f) f.Level = header.Level)
            Dim i As Integer = 0
            While i < rows.Count
                Dim first As Object = rows(i)
                Dim run As New List(Of Object)
                While i < rows.Count AndAlso SameGroup(header, first, rows(i))
                    run.Add(rows(i))
                    i += 1
                End While
                MoveTo(run(0))
                PrintBand(header, run)
                PrintGroups(run, headers, level + 1, detail)
                MoveTo(run(run.Count - 1))
                If footer IsNot Nothing Then PrintBand(footer, run)
            End While
        End Sub

        Private Shared Function SameGroup(ByVal header As GroupHeaderBand, ByVal a As Object, ByVal b As Object) As Boolean
            Return header.GroupFields.All(Function(f) Object.Equals(ReportData.GetValue(a, f.FieldName), ReportData.GetValue(b, f.FieldName)))
        End Function

        ''' <summary>Prints a band unless BeforePrint cancels it or leaves it hidden; scope is the rows its summaries cover.
        ''' Its controls' bindings are all applied before their BeforePrint, which may read a sibling's text.</summary>
        Friend Sub PrintBand(ByVal band As Band, ByVal scope As List(Of Object))
            If Not band.RaiseBeforePrint() OrElse Not band.Visible Then Return
            If band.PageBreak = PageBreak.BeforeBand Then _root.NewPage()
            For Each c As XRControl In band.Controls.ToList()
                Bind(c, scope)
            Next
            For Each c As XRControl In band.Controls.ToList()
                PrintControl(c, scope)
            Next
            If band.PageBreak = PageBreak.AfterBand Then _root.NewPage()
        End Sub

        Private Sub Bind(ByVal c As XRControl, ByVal scope As List(Of Object))
            Dim textBinding As XRBinding = Nothing
            For Each b As XRBinding In c.DataBindings
                Dim value As Object = BoundValue(GetCurrentRow(), b)
                If b.PropertyName = "Text" Then
                    textBinding = b
                    c.Text = ReportData.FormatValue(value, b.FormatString)
                Else
                    Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(c).Find(b.PropertyName, False)
                    If p IsNot Nothing AndAlso (value Is Nothing OrElse p.PropertyType.IsInstanceOfType(value)) Then p.SetValue(c, value)
                End If
            Next
            Dim label As XRLabel = TryCast(c, XRLabel)
            ' The scope decides what is summarized, whatever Group, Page or Report is set: a group
            ' band gets its group's rows, the report header and footer get all rows, and each
            ' detail line gets the whole run it belongs to. In DevExpress a Report summary covers
            ' the whole report and a Page summary one printed page.
            If label IsNot Nothing AndAlso label.Summary.Running <> SummaryRunning.None AndAlso textBinding IsNot Nothing Then
                label.Summarize(scope.Select(Function(r) BoundValue(r, textBinding)).ToList(), textBinding.FormatString)
            End If
            For Each child As XRControl In c.Controls.ToList()
                Bind(child, scope)
            Next
        End Sub

        Private Sub PrintControl(ByVal c As XRControl, ByVal scope As List(Of Object))
            If Not c.RaiseBeforePrint() OrElse Not c.Visible Then Return
            Dim ps As PrintingSystem = _root.PrintingSystem
            If TypeOf c Is XRPageBreak Then
                _root.NewPage()
            ElseIf TypeOf c Is XRSubreport Then
                Dim source As XtraReport = DirectCast(c, XRSubreport).ReportSource
                ' The source report's own BeforePrint is not raised, since only CreateDocument
                ' raises it, and its bands print into the root's PrintingSystem. In DevExpress the
                ' subreport raises its own BeforePrint as it is built.
                If source IsNot Nothing Then source.Run(_root, Nothing)
            ElseIf TypeOf c Is WinControlContainer Then
                Dim w As System.Windows.Forms.Control = DirectCast(c, WinControlContainer).WinControl
                If TypeOf w Is GridControl Then
                    DirectCast(w, GridControl).PrintLines().ForEach(AddressOf ps.AddText)
                ElseIf w IsNot Nothing AndAlso w.Text <> "" Then
                    ps.AddText(w.Text)
                End If
            ElseIf TypeOf c Is XRPageInfo Then
                ps.AddText(PageInfoText(DirectCast(c, XRPageInfo)))
            ElseIf TypeOf c Is XRCheckBox Then
                ps.AddText(If(DirectCast(c, XRCheckBox).Checked, "[X] ", "[ ] ") & c.Text)
            ElseIf (TypeOf c Is XRLabel OrElse TypeOf c Is XRRichText) AndAlso c.Text <> "" Then
                ps.AddText(c.Text)
            End If
            For Each child As XRControl In c.Controls.ToList()
                PrintControl(child, scope)
            Next
        End Sub

        Private Function PageInfoText(ByVal info As XRPageInfo) As String
            Dim value As Object
            Select Case info.PageInfo
                Case PageInfo.None : Return info.Text
                Case PageInfo.DateTime : value = Date.Now
                Case PageInfo.UserName : value = Environment.UserName
                Case PageInfo.PageNumberOfTotal : Return String.Format(If(info.Format <> "", info.Format, "{0} / {1}"), PageNumber(), XtraReport.TotalMark)
                Case Else : value = PageNumber()
            End Select
            Return ReportData.FormatValue(value, info.Format)
        End Function

        Private Function PageNumber() As Integer
            Return Math.Max(1, _root.PrintingSystem.Pages.Count)
        End Function

        ''' <summary>A binding's value on a row; a binding with its own data source reads that source's first row. A path
        ''' that begins with the DataMember of this band or a master ("Flotas.Nombre" under "Flotas") is read on that
        ''' band's current row.</summary>
        Private Function BoundValue(ByVal row As Object, ByVal b As XRBinding) As Object
            Dim found As Boolean
            If b.DataSource IsNot Nothing Then row = ReportData.Rows(b.DataSource).FirstOrDefault()
            Dim m As XtraReportBase = Me
            While m IsNot Nothing AndAlso b.DataSource Is Nothing
                If m.DataMember <> "" AndAlso If(b.DataMember, "").StartsWith(m.DataMember & ".") Then Return ReportData.GetValue(If(m Is Me, row, m.GetCurrentRow()), b.DataMember.Substring(m.DataMember.Length + 1))
                m = m._parent
            End While
            Dim p As XtraReportBase = Me
            While True
                Dim v As Object = ReportData.Resolve(If(p Is Me, row, p.GetCurrentRow()), b.DataMember, found)
                If found OrElse p._parent Is Nothing OrElse b.DataSource IsNot Nothing Then Return v
                p = p._parent
            End While
            Return Nothing
        End Function
    End Class

    ''' <summary>Bands printed for each row of its DataMember under the master's current row.</summary>
    Public Class DetailReportBand
        Inherits XtraReportBase
    End Class

    Public Class XtraReport
        Inherits XtraReportBase

        Public ReadOnly Property PrintingSystem As New PrintingSystem
        Public ReadOnly Property ExportOptions As New ExportOptions
        Public ReadOnly Property DefaultPrinterSettingsUsing As New PrinterSettingsUsing
        Public ReadOnly Property FormattingRuleSheet As New FormattingRuleSheet
        Public ReadOnly Property StyleSheet As New XRControlStyleSheet
        Public Property Watermark As New PageWatermark
        Public Property Landscape As Boolean
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageHeight As Integer = 1100
        Public Property PageWidth As Integer = 850
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property PrinterName As String = ""
        Public Property ReportUnit As ReportUnit
        Public Property ScriptLanguage As ScriptLanguage
        Public Property Version As String = ""
        Public Property GridSize As Size

        Public Event DataSourceRowChanged As EventHandler(Of DataSourceRowEventArgs)

        Public ReadOnly Property Pages As PageList
            Get
                Return PrintingSystem.Pages
            End Get
        End Property

        ''' <summary>Prints the report into its PrintingSystem, once its own BeforePrint has run: page header, the bands over
        ''' the rows, page footer.</summary>
        Public Sub CreateDocument()
            RaiseBeforePrint()
            PrintingSystem.ClearContent()
            PrintingSystem.PageSettings.Landscape = Landscape
            Run(Me, Nothing)
            PrintPageFooters()
            If Pages.Count = 0 Then Pages.Add(New List(Of String))
            For Each page As List(Of String) In Pages
                For i As Integer = 0 To page.Count - 1
                    page(i) = page(i).Replace(TotalMark, Pages.Count.ToString())
                Next
            Next
        End Sub

        ''' <summary>Stands for the page total until the document is complete.</summary>
        Friend Const TotalMark As String = ChrW(&HE000)

        ''' <summary>Closes the page with its footer and opens the next with its header.</summary>
        Friend Sub NewPage()
            PrintPageFooters()
            PrintingSystem.NewPage()
            PrintPageHeaders()
        End Sub

        Friend Sub PrintPageHeaders()
            For Each b As PageHeaderBand In Bands.OfType(Of PageHeaderBand)
                ' Page header and footer bands get an empty scope. A summary there gives 0 for Sum
                ' and Count and an empty text for Avg, Min and Max. In DevExpress a Page summary
                ' covers the rows printed on that page.
                PrintBand(b, New List(Of Object))
            Next
        End Sub

        Private Sub PrintPageFooters()
            For Each b As PageFooterBand In Bands.OfType(Of PageFooterBand)
                PrintBand(b, New List(Of Object))
            Next
        End Sub

        Protected Overrides Sub OnRowChanged(ByVal index As Integer, ByVal count As Integer)
            RaiseEvent DataSourceRowChanged(Me, New DataSourceRowEventArgs(index, count))
        End Sub
    End Class
End Namespace
