Imports Ixtavex.Common.Idioma

Public Class LanguageTests
    ' Config and FrmConfig use CAS/Castellano and CAT; LanguageCollection stores them as ids.
    <Fact>
    Public Sub LanguageIdsRoundTripIncludingAliases()
        ' The list holds both Castilian aliases alongside Catalan, English and Galician. Each
        ' value must come back equal after it is turned into its string id and read back, so an
        ' alias must map to an id that decodes to the same enum value.
        For Each lang As eLanguage In New eLanguage() {eLanguage.CAS, eLanguage.Castellano, eLanguage.CAT, eLanguage.English, eLanguage.Galician}
            Assert.Equal(lang, Languages.GetLanguage(Languages.GetStringId(lang)))
        Next
        Assert.Equal("es", Languages.GetStringId(eLanguage.Castellano))
        ' The test expects id lookup to ignore case, so "CA" gives CAT. A region-qualified tag
        ' such as "es-ES" is expected not to be recognised and to give Undefined.
        Assert.Equal(eLanguage.CAT, Languages.GetLanguage("CA"))
        Assert.Equal(eLanguage.Undefined, Languages.GetLanguage("es-ES"))
    End Sub

    ' Config.GetIDI translates the Castilian text through the file loaded for the language.
    <Fact>
    Public Sub TranslationFileTranslatesAndGivesEmptyForUnknownText()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        ' The first file mixes a plain pair, a pair whose texts contain the two literal characters
        ' backslash and n, and a line with no tab. The other two files have another prefix or an
        ' unknown target code, so only the first one may be loaded.
        IO.File.WriteAllText(IO.Path.Combine(folder, "DTL.es-en.txt"), "Hola" & vbTab & "Hello" & vbLf & "Dos\nlineas" & vbTab & "Two\nlines" & vbLf & "no tab" & vbLf, Text.Encoding.UTF8)
        IO.File.WriteAllText(IO.Path.Combine(folder, "XYZ.es-fr.txt"), "Hola" & vbTab & "Salut", Text.Encoding.UTF8)
        IO.File.WriteAllText(IO.Path.Combine(folder, "DTL.es-xx.txt"), "Hola" & vbTab & "?", Text.Encoding.UTF8)

        Dim files As FileTranslateCollection = FileTranslateCollection.GetAllFiles(folder, "DTL")
        ' The folder is gone before any assertion runs, so the checks below only pass if
        ' GetAllFiles has already read the translations into memory.
        IO.Directory.Delete(folder, True)

        Assert.Equal(1, files.Count)
        Assert.True(files.Exist(eLanguage.CAS, eLanguage.English))
        Assert.False(files.Exist(eLanguage.CAT, eLanguage.English))
        Assert.False(files.Exist(eLanguage.French))
        Dim ft As FileTranslate = files(eLanguage.CAS, eLanguage.English)
        Assert.Equal(eLanguage.English, files(0).LanguageTarjet)
        Assert.Equal("Hello", ft.TranslateText("Hola"))
        ' The backslash-n written in the file must stand for a line break: the key given with CRLF
        ' is expected to match, and the translation is expected to come back with CRLF.
        Assert.Equal("Two" & vbCrLf & "lines", ft.TranslateText("Dos" & vbCrLf & "lineas"))
        Assert.Equal("", ft.TranslateText("Adios"))
        ' The line without a tab adds no entry, so its text gives an empty string, just as an
        ' unknown text does, rather than the source text.
        Assert.Equal("", ft.TranslateText("no tab"))
    End Sub

    <Fact>
    Public Sub MissingLanguageFolderGivesEmptyCollection()
        ' The folder is named by a fresh GUID and never created. GetAllFiles is expected to return
        ' an empty collection rather than throw.
        Dim files As FileTranslateCollection = FileTranslateCollection.GetAllFiles(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N")), "DTL")
        Assert.Equal(0, files.Count)
        Assert.False(files.Exist(eLanguage.English))
    End Sub
End Class
