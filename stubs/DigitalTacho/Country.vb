' Stand-in for the maker's DigitalTacho library (not to be had): nations and regions as the public
' tachograph regulation numbers them (NationNumeric, NationAlpha, RegionNumeric, RegionAlpha), with ISO codes.
Namespace DigitalTacho.FileTGD

    Public Class Country
        Public ReadOnly Property Numeric As Byte
        Public ReadOnly Property AlphaCode As String
        Public ReadOnly Property Code2 As String
        Public ReadOnly Property Description As String

        Friend Sub New(ByVal _numeric As Byte, ByVal _alpha As String, ByVal _code2 As String, ByVal _description As String)
            Numeric = _numeric
            AlphaCode = _alpha
            Code2 = _code2
            Description = _description
        End Sub

        ''' <summary>The country of a NationNumeric byte; a code the table lacks gives an undefined country with that number.</summary>
        Public Shared Function FromNumeric(ByVal _numeric As Byte) As Country
            For Each c As Country In CountryCollection.Table
                If c.Numeric = _numeric Then Return c
            Next
            Return New Country(_numeric, String.Empty, String.Empty, "Undefined")
        End Function

        ''' <summary>The country of an ISO two-letter code (case ignored), Nothing when none has it.</summary>
        Public Shared Function GetCountry(ByVal _code2 As String) As Country
            If String.IsNullOrEmpty(_code2) Then Return Nothing
            For Each c As Country In CountryCollection.Table
                If String.Equals(c.Code2, _code2.Trim, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        ''' <summary>"[15,E,ES,Spain]"; without an ISO code "[0,,Undefined]".</summary>
        Public Overrides Function ToString() As String
            If Code2.Length = 0 Then Return String.Format("[{0},{1},{2}]", Numeric, AlphaCode, Description)
            Return String.Format("[{0},{1},{2},{3}]", Numeric, AlphaCode, Code2, Description)
        End Function
    End Class

    Public Class CountryCollection
        Friend Shared ReadOnly Table As Country() = {
            New Country(&H0, "", "", "Undefined"),
            New Country(&H1, "A", "AT", "Austria"), New Country(&H2, "AL", "AL", "Albania"),
            New Country(&H3, "AND", "AD", "Andorra"), New Country(&H4, "ARM", "AM", "Armenia"),
            New Country(&H5, "AZ", "AZ", "Azerbaijan"), New Country(&H6, "B", "BE", "Belgium"),
            New Country(&H7, "BG", "BG", "Bulgaria"), New Country(&H8, "BIH", "BA", "Bosnia and Herzegovina"),
            New Country(&H9, "BY", "BY", "Belarus"), New Country(&HA, "CH", "CH", "Switzerland"),
            New Country(&HB, "CY", "CY", "Cyprus"), New Country(&HC, "CZ", "CZ", "Czech Republic"),
            New Country(&HD, "D", "DE", "Germany"), New Country(&HE, "DK", "DK", "Denmark"),
            New Country(&HF, "E", "ES", "Spain"), New Country(&H10, "EST", "EE", "Estonia"),
            New Country(&H11, "F", "FR", "France"), New Country(&H12, "FIN", "FI", "Finland"),
            New Country(&H13, "FL", "LI", "Liechtenstein"), New Country(&H14, "FR", "FO", "Faroe Islands"),
            New Country(&H15, "UK", "GB", "United Kingdom"), New Country(&H16, "GE", "GE", "Georgia"),
            New Country(&H17, "GR", "GR", "Greece"), New Country(&H18, "H", "HU", "Hungary"),
            New Country(&H19, "HR", "HR", "Croatia"), New Country(&H1A, "I", "IT", "Italy"),
            New Country(&H1B, "IRL", "IE", "Ireland"), New Country(&H1C, "IS", "IS", "Iceland"),
            New Country(&H1D, "KZ", "KZ", "Kazakhstan"), New Country(&H1E, "L", "LU", "Luxembourg"),
            New Country(&H1F, "LT", "LT", "Lithuania"), New Country(&H20, "LV", "LV", "Latvia"),
            New Country(&H21, "M", "MT", "Malta"), New Country(&H22, "MC", "MC", "Monaco"),
            New Country(&H23, "MD", "MD", "Moldova"), New Country(&H24, "MK", "MK", "North Macedonia"),
            New Country(&H25, "N", "NO", "Norway"), New Country(&H26, "NL", "NL", "Netherlands"),
            New Country(&H27, "P", "PT", "Portugal"), New Country(&H28, "PL", "PL", "Poland"),
            New Country(&H29, "RO", "RO", "Romania"), New Country(&H2A, "RSM", "SM", "San Marino"),
            New Country(&H2B, "RUS", "RU", "Russia"), New Country(&H2C, "S", "SE", "Sweden"),
            New Country(&H2D, "SK", "SK", "Slovakia"), New Country(&H2E, "SLO", "SI", "Slovenia"),
            New Country(&H2F, "TM", "TM", "Turkmenistan"), New Country(&H30, "TR", "TR", "Turkey"),
            New Country(&H31, "UA", "UA", "Ukraine"), New Country(&H32, "V", "VA", "Vatican City"),
            New Country(&H33, "YU", "YU", "Yugoslavia"), New Country(&H34, "MNE", "ME", "Montenegro"),
            New Country(&H35, "SRB", "RS", "Serbia"), New Country(&H36, "UZ", "UZ", "Uzbekistan"),
            New Country(&H37, "TJ", "TJ", "Tajikistan"),
            New Country(&HFD, "EC", "", "European Community"), New Country(&HFE, "EUR", "", "Rest of Europe"),
            New Country(&HFF, "WLD", "", "Rest of the world")}

        ''' <summary>Every nation that has an ISO code, in the regulation's order.</summary>
        Public Shared ReadOnly Property All As List(Of Country)
            Get
                Return Table.Where(Function(c) c.Code2.Length > 0).ToList()
            End Get
        End Property
    End Class

    ''' <summary>A region of Spain (the only nation the regulation divides), "[0,,Undefined]" when none.</summary>
    Public Class Region
        Public ReadOnly Property Numeric As Byte
        Public ReadOnly Property AlphaCode As String
        Public ReadOnly Property Description As String

        Private Shared ReadOnly Table As String() = {"", "Undefined", "AN", "Andalucía", "AR", "Aragón", "AST", "Asturias",
            "C", "Cantabria", "CAT", "Cataluña", "CL", "Castilla-León", "CM", "Castilla-La-Mancha", "CV", "Valencia",
            "EXT", "Extremadura", "G", "Galicia", "IB", "Baleares", "IC", "Canarias", "LR", "La Rioja", "M", "Madrid",
            "MU", "Murcia", "NA", "Navarra", "PV", "País Vasco"}

        Public Sub New(ByVal _numeric As Byte)
            Numeric = _numeric
            If 2 * _numeric + 1 < Table.Length Then
                AlphaCode = Table(2 * _numeric)
                Description = Table(2 * _numeric + 1)
            Else
                AlphaCode = String.Empty
                Description = "Undefined"
            End If
        End Sub

        Public Overrides Function ToString() As String
            Return String.Format("[{0},{1},{2}]", Numeric, AlphaCode, Description)
        End Function
    End Class

End Namespace
