Namespace Idioma

    ''' <summary>
    ''' One translation file. Its name gives the application and both languages,
    ''' "&lt;appId&gt;.&lt;source&gt;-&lt;target&gt;.txt" (e.g. "DTL.es-en.txt"); each line holds a source
    ''' text, a tab and its translation, in UTF-8. "\n" in either text stands for a line break.
    ''' Lines without a tab are ignored.
    ''' </summary>
    Public Class FileTranslate

        Private m_LanguageSource As eLanguage = eLanguage.Undefined
        Private m_LanguageTarjet As eLanguage = eLanguage.Undefined
        Private m_Texts As New Dictionary(Of String, String)

        Friend Sub New(ByVal _Source As eLanguage, ByVal _Target As eLanguage, ByVal _Lines As String())
            m_LanguageSource = _Source
            m_LanguageTarjet = _Target

            For Each cLine As String In _Lines
                Dim i As Integer = cLine.IndexOf(vbTab)
                If i > 0 Then
                    m_Texts(pUnescape(cLine.Substring(0, i))) = pUnescape(cLine.Substring(i + 1))
                End If
            Next
        End Sub

        Private Shared Function pUnescape(ByVal _Text As String) As String
            Return _Text.Replace("\n", Common.Constants.CrLf)
        End Function

        Public ReadOnly Property LanguageSource() As eLanguage
            Get
                Return m_LanguageSource
            End Get
        End Property

        Public ReadOnly Property LanguageTarjet() As eLanguage
            Get
                Return m_LanguageTarjet
            End Get
        End Property

        ''' <summary>
        ''' The translation of the source text, matched exactly; "" when the file has none.
        ''' </summary>
        Public Function TranslateText(ByVal _Text As String) As String
            Dim cRet As String = Nothing
            If _Text Is Nothing OrElse Not m_Texts.TryGetValue(_Text, cRet) Then Return String.Empty
            Return cRet
        End Function
    End Class

    ''' <summary>
    ''' The translation files of one application found in a folder.
    ''' </summary>
    Public Class FileTranslateCollection

        Private m_items As New List(Of FileTranslate)

        Private Sub New()

        End Sub

        ''' <summary>
        ''' Never Nothing: a missing folder gives an empty collection. A file whose name names no
        ''' known language, or that cannot be read, is skipped.
        ''' </summary>
        Public Shared Function GetAllFiles(ByVal _Folder As String, ByVal _AppId As String) As FileTranslateCollection
            Dim col As New FileTranslateCollection
            Dim cFiles As String()

            Try
                cFiles = System.IO.Directory.GetFiles(_Folder, _AppId & ".*-*.txt")
            Catch ex As Exception
                Return col
            End Try

            Array.Sort(cFiles)
            For Each cFile As String In cFiles
                ' "DTL.es-en.txt" gives "es-en".
                Dim cLangs As String() = System.IO.Path.GetFileNameWithoutExtension(cFile).Substring(_AppId.Length + 1).Split("-"c)
                If cLangs.Length <> 2 Then Continue For

                Dim eSource As eLanguage = Languages.GetLanguage(cLangs(0))
                Dim eTarget As eLanguage = Languages.GetLanguage(cLangs(1))
                If eSource = eLanguage.Undefined Or eTarget = eLanguage.Undefined Then Continue For

                Try
                    col.m_items.Add(New FileTranslate(eSource, eTarget, System.IO.File.ReadAllLines(cFile, System.Text.Encoding.UTF8)))
                Catch ex As Exception
                End Try
            Next

            Return col
        End Function

        Public ReadOnly Property Count() As Integer
            Get
                Return m_items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal nInd As Integer) As FileTranslate
            Get
                Return m_items(nInd)
            End Get
        End Property

        ''' <summary>
        ''' The first file from source to target, or Nothing.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal _Source As eLanguage, ByVal _Target As eLanguage) As FileTranslate
            Get
                For Each ft As FileTranslate In m_items
                    If ft.LanguageSource = _Source AndAlso ft.LanguageTarjet = _Target Then Return ft
                Next
                Return Nothing
            End Get
        End Property

        Public Function Exist(ByVal _Source As eLanguage, ByVal _Target As eLanguage) As Boolean
            Return Item(_Source, _Target) IsNot Nothing
        End Function

        Public Function Exist(ByVal _Target As eLanguage) As Boolean
            For Each ft As FileTranslate In m_items
                If ft.LanguageTarjet = _Target Then Return True
            Next
            Return False
        End Function
    End Class

End Namespace
