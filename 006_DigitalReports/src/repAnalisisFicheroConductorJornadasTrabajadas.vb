' Draws a one-month calendar strip for each detail row of the report. Before the detail band
' prints, the current data row is read as an ActivityMonth. Each of the 31 day labels is then
' found by its number and given a text mark and a background colour that match that day's activity
' state.
Imports DigitalTacho.FileTGD

Public Class repAnalisisFicheroConductorJornadasTrabajadas


    Private Sub Detail_BeforePrint(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

        ' CType lets Nothing through, and SetValueAndFormat then blanks the cell. A row of any
        ' other type raises an exception here.
        Dim mes As ActivityMonth = CType(GetCurrentRow(), ActivityMonth)

        For i As Integer = 1 To 31
            SetValueAndFormat(i, mes)
        Next

    End Sub


    Private Sub SetValueAndFormat(ByVal i As Integer, ByVal mes As ActivityMonth)
        Dim lbl As DevExpress.XtraReports.UI.XRLabel = getLabel(i)
        If Not lbl Is Nothing AndAlso Not mes Is Nothing Then
            ' A day value that matches none of these three cases leaves the label as the previous
            ' row set it.
            Select Case ActivityMonth.getActivityDay(mes, i)
                Case ActivityMonth.eActivityMonth.Off
                    lbl.Text = String.Empty
                    lbl.BackColor = Color.WhiteSmoke
                Case ActivityMonth.eActivityMonth.[On]
                    lbl.Text = "x"
                    ' An alpha of 120 out of 255 makes the colour about 47% opaque, while the Gold
                    ' below at 70 is about 27%.
                    lbl.BackColor = Color.FromArgb(120, Color.DarkSeaGreen)
                Case ActivityMonth.eActivityMonth.Work
                    lbl.Text = String.Empty
                    lbl.BackColor = Color.FromArgb(70, Color.Gold)
            End Select
        Else
            lbl.Text = String.Empty
            lbl.BackColor = Color.WhiteSmoke
        End If
    End Sub

    ''' <summary>
    ''' Maps a day number to its designer label. Any number outside 1 to 31 gives Nothing.
    ''' </summary>
    Private Function getLabel(ByVal numDia As Integer) As DevExpress.XtraReports.UI.XRLabel
        Select Case numDia
            Case 1 : Return Day1
            Case 2 : Return Day2
            Case 3 : Return Day3
            Case 4 : Return Day4
            Case 5 : Return Day5
            Case 6 : Return Day6
            Case 7 : Return Day7
            Case 8 : Return Day8
            Case 9 : Return Day9
            Case 10 : Return Day10
            Case 11 : Return Day11
            Case 12 : Return Day12
            Case 13 : Return Day13
            Case 14 : Return Day14
            Case 15 : Return Day15
            Case 16 : Return Day16
            Case 17 : Return Day17
            Case 18 : Return Day18
            Case 19 : Return Day19
            Case 20 : Return Day20
            Case 21 : Return Day21
            Case 22 : Return Day22
            Case 23 : Return Day23
            Case 24 : Return Day24
            Case 25 : Return Day25
            Case 26 : Return Day26
            Case 27 : Return Day27
            Case 28 : Return Day28
            Case 29 : Return Day29
            Case 30 : Return Day30
            Case 31 : Return Day31
        End Select
        Return Nothing
    End Function
End Class
