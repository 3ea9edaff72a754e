Imports System.Drawing
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace PageHTML

    ''' <summary>
    ''' An HTML page made of tables, with one CSS class rule per style id the tables use.
    ''' </summary>
    Public Class Document

        Private m_Tables As New TableCollection
        Private m_Styles As New StyleCollection

        Public Sub New()

        End Sub

        Public ReadOnly Property Tables() As TableCollection
            Get
                Return m_Tables
            End Get
        End Property

        ''' <summary>
        ''' Every read registers the style ids of the tables added so far. Keys already present keep
        ''' the StringStyle given to them.
        ''' </summary>
        Public ReadOnly Property Styles() As StyleCollection
            Get
                For nInd As Integer = 0 To m_Tables.Count - 1
                    m_Styles = m_Tables(nInd).f_CompletarStyles(m_Styles)
                Next
                Return m_Styles
            End Get
        End Property

        ''' <summary>
        ''' CSS declarations, each ended by "; " so more can be appended. An empty colour (Nothing)
        ''' or a font of Nothing writes no declaration.
        ''' </summary>
        Public Shared Function GetStringStyle(ByVal _ForeColor As Color, ByVal _BackColor As Color, ByVal _Font As Font) As String
            Dim cRet As String = String.Empty

            If Not _ForeColor.IsEmpty Then cRet += "color: " & pHtmlColor(_ForeColor) & "; "
            If Not _BackColor.IsEmpty Then cRet += "background-color: " & pHtmlColor(_BackColor) & "; "
            If _Font IsNot Nothing Then
                ' The family asked for, not the one this machine substitutes for it.
                cRet += "font-family: " & If(_Font.OriginalFontName, _Font.Name) & "; "
                cRet += "font-size: " & _Font.SizeInPoints.ToString(Globalization.CultureInfo.InvariantCulture) & "pt; "
                If _Font.Bold Then cRet += "font-weight: bold; "
                If _Font.Italic Then cRet += "font-style: italic; "
            End If

            Return cRet
        End Function

        Private Shared Function pHtmlColor(ByVal _Color As Color) As String
            Return String.Format("#{0:X2}{1:X2}{2:X2}", _Color.R, _Color.G, _Color.B)
        End Function

        ''' <summary>
        ''' Writes the page in UTF-8, replacing any file at the path. Errors are thrown to the
        ''' caller.
        ''' </summary>
        Public Sub DoWriteHTML(ByVal _PathFileName As String)
            Dim sw As New System.IO.StringWriter
            Dim hw As New HtmlTextWriter(sw)
            Dim st As StyleCollection = Me.Styles

            sw.WriteLine("<html>")
            sw.WriteLine("<head>")
            sw.WriteLine("<meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"">")
            sw.WriteLine("<style type=""text/css"">")
            For nInd As Integer = 0 To st.Count - 1
                sw.WriteLine("." & st(nInd).KeyId & " { " & st(nInd).StringStyle & " }")
            Next
            sw.WriteLine("</style>")
            sw.WriteLine("</head>")
            sw.WriteLine("<body>")
            For nInd As Integer = 0 To m_Tables.Count - 1
                m_Tables(nInd).f_GetHtmlControl().RenderControl(hw)
                hw.WriteLine()
            Next
            hw.Flush()
            sw.WriteLine("</body>")
            sw.WriteLine("</html>")

            System.IO.File.WriteAllText(_PathFileName, sw.ToString(), System.Text.Encoding.UTF8)
        End Sub
    End Class

End Namespace
