Imports Ixtavex.Common.PageHTML

Public Class PageHTMLTests
    ' Utilities.DoWriteNameHTML restyles a document by its style keys and writes it.
    <Fact>
    Public Sub DocumentWithTableAndStylesWritesCellsAndRules()
        Dim doc As New Document
        Dim t As New Table("FileInfo_Table")
        ' An empty style for the row adds no style key; only the table and the two cells
        ' contribute keys.
        Dim r As Row = t.GetNewRow("")
        r.GetNewCell("Driver", eAlign.Left, "FileInfo_Labels")
        r.GetNewCell("Smith & Co", eAlign.Right, "FileInfo_Values").Bold = True
        doc.Tables.Add(t)

        ' Style keys are stored lower-cased, so the loop looks for "fileinfo_table" and replaces
        ' that key's rule in place.
        For i As Integer = 0 To doc.Styles.Count - 1
            If doc.Styles(i).KeyId = "fileinfo_table" Then
                ' GetStringStyle writes colour, background and font declarations, each ending in
                ' "; ", and the border is appended after them. The expected CSS shows black as
                ' #000000, PowderBlue as #B0E0E6, and the font as a Verdana family at 12pt, bold.
                doc.Styles(i).StringStyle = Document.GetStringStyle(Color.Black, Color.PowderBlue, New Font("Verdana", 12, FontStyle.Bold, GraphicsUnit.Point)) & "border: 1px solid black"
            End If
        Next

        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".html")
        doc.DoWriteHTML(path)
        Dim html As String = IO.File.ReadAllText(path)
        IO.File.Delete(path)

        ' Keys are expected in order of first appearance, the table first and then the cells from
        ' left to right, all lower-cased.
        Assert.Equal(New String() {"fileinfo_table", "fileinfo_labels", "fileinfo_values"}, Enumerable.Range(0, doc.Styles.Count).Select(Function(i) doc.Styles(i).KeyId).ToArray())
        Assert.Contains(".fileinfo_table { color: #000000; background-color: #B0E0E6; font-family: Verdana; font-size: 12pt; font-weight: bold; border: 1px solid black }", html)
        Assert.Contains("<table class=""fileinfo_table"">", html)
        Assert.Contains(">Driver</td>", html)
        ' The cell text is HTML-escaped, so "&" becomes "&amp;", and Bold wraps the text in b
        ' tags.
        Assert.Contains("<b>Smith &amp; Co</b>", html)
    End Sub

    <Fact>
    Public Sub GetStringStyleWritesNothingForEmptyColoursAndFont()
        ' Only the parts given are written: no colours and no font give an empty string, and a
        ' background alone gives a single declaration.
        Assert.Equal("", Document.GetStringStyle(Nothing, Nothing, Nothing))
        Assert.Equal("background-color: #FF0000; ", Document.GetStringStyle(Nothing, Color.Red, Nothing))
    End Sub

    ' A nested table's style ids reach the document, and a restyled key keeps its rule.
    <Fact>
    Public Sub NestedTableStylesAreCollectedOnceAndKeepTheirRule()
        Dim doc As New Document
        Dim outer As New Table("outer")
        ' A cell with an empty style adds no key. The cell is also where the inner table is
        ' attached.
        Dim cell As Cell = outer.GetNewRow("").GetNewCell("", eAlign.Left, "")
        Dim inner As New Table("inner")
        ' This cell reuses the key "outer", so it must not add a third entry. The count of 2
        ' covers only "outer" and "inner", in the order the tables were nested.
        inner.GetNewRow("").GetNewCell("x", eAlign.Left, "outer")
        cell.Tables.Add(inner)
        doc.Tables.Add(outer)

        doc.Styles(0).StringStyle = "color: red"
        Assert.Equal(2, doc.Styles.Count)
        Assert.Equal("outer", doc.Styles(0).KeyId)
        Assert.Equal("color: red", doc.Styles(0).StringStyle)
        Assert.Equal("inner", doc.Styles(1).KeyId)
    End Sub
End Class
