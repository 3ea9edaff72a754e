Public Class Manager
    Shared Function TornarHexAText(ByVal HexSeparatAmbGuions As String) As String
        ' #### ( EL GUION ES OBLIGATORI PER SEPARAR LES PARELLES DE CARACTERS HEXADECIMAL ) 
        Dim TextSortidaString As String = ""
        Dim DarreraPosCarDetectatString As Integer
        Dim PosActualCar As Integer
        If String.IsNullOrEmpty(HexSeparatAmbGuions) Then
            TextSortidaString = ""
        Else
            ' Starts one before the end to skip the trailing dash that ConvertirTextHexadecimal
            ' appends, then walks backward, prepending each decoded character.
            PosActualCar = HexSeparatAmbGuions.Length - 2
            While PosActualCar >= 0
                DarreraPosCarDetectatString = HexSeparatAmbGuions.LastIndexOf("-", PosActualCar)
                ' Takes the digits after the previous dash, or from the start when there is none
                ' (-1); for "48-69-" this is "69" ("i"), then "48" ("H").
                TextSortidaString = ChrW(CInt("&H" & HexSeparatAmbGuions.Substring(DarreraPosCarDetectatString + 1, PosActualCar - DarreraPosCarDetectatString))) & TextSortidaString
                PosActualCar = DarreraPosCarDetectatString
                ' Moves before the dash; after the first group this gives -2 and ends the loop.
                PosActualCar -= 1
            End While
        End If
        Return TextSortidaString
    End Function

    Shared Function ConvInt2Hex(ByVal Dec As Long) As String
        Dim Convertida As String = Hex(Dec)
        Return Convertida.ToLower
    End Function

    Shared Function ConvertirTextHexadecimal(ByVal Text As String) As String
        Dim Convertida As String = ""
        Dim Desplas As Integer
        For Desplas = 0 To Text.Length - 1
            ' Each UTF-16 code unit becomes lowercase hex plus "-", so "Hi" gives "48-69-".
            Convertida = Convertida & Manager.ConvInt2Hex(AscW(Text.Substring(Desplas, 1))) & "-"
        Next Desplas
        Return Convertida
    End Function
End Class
