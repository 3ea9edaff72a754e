Imports System.Globalization

Namespace Idioma

    ''' <summary>
    ''' Idiomas habilitados por el conjunto de productos
    ''' </summary>
    Public Class Languages

        '------------------------------------------------------------------------------
        '*** Español
        'SELECT CULTURE = 'es-ES' or 'es-MX'
        '*** Català
        'SELECT CULTURE = 'ca-ES'
        '*** Aussie/Kiwi
        'SELECT CULTURE = 'en-US' or 'en-GB' or 'en-AU' or 'en-NZ'
        '------------------------------------------------------------------------------

        '********************************************
        '* Constantes (Identificadores por defecto) *
        '********************************************
        Private Const fStr_English As String = "en"
        ''' <summary>
        ''' The ten code constants drive both directions of the mapping. GetLanguage compares
        ''' against them and GetStringId returns them, so changing one value changes both at once.
        ''' Each must stay lowercase and unpadded, because GetLanguage lowercases and trims its
        ''' input before comparing. An upper-case or padded constant could never match.
        ''' </summary>
        Private Const fStr_Spanish As String = "es"
        Private Const fStr_German As String = "de"
        Private Const fStr_French As String = "fr"
        Private Const fStr_Italian As String = "it"
        Private Const fStr_Portuguese As String = "pt"
        Private Const fStr_Romanian As String = "ro"
        ''' <summary>
        ''' Catalan, Basque and Galician are, with Spanish, the codes that GetCompleteStringId joins
        ''' to the "-ES" region. A new co-official language would need adding to that Case as well
        ''' as here.
        ''' </summary>
        Private Const fStr_Catala As String = "ca"
        Private Const fStr_Basque As String = "eu"
        Private Const fStr_Galician As String = "gl"

        '========================================
        ' Invertimos los Identificadores
        '========================================
        Public Shared Function GetLanguage(ByVal _Id As String) As eLanguage

            ' Only the bare two-letter code matches, after lowercasing and trimming: " ES " gives
            ' Spanish, but "es-ES" gives Undefined. A Nothing id throws instead of returning
            ' Undefined.
            Select Case _Id.ToLower().Trim()
                ' Each Case is a distinct constant, so case order does not change the result, and
                ' the first match returns at once. For example, "  Ca" becomes "ca", matches
                ' fStr_Catala and gives Catala.
                Case fStr_English
                    Return eLanguage.English
                Case fStr_Spanish
                    Return eLanguage.Spanish
                Case fStr_German
                    Return eLanguage.German
                Case fStr_French
                    Return eLanguage.French
                Case fStr_Italian
                    Return eLanguage.Italian
                Case fStr_Portuguese
                    Return eLanguage.Portuguese
                Case fStr_Romanian
                    Return eLanguage.Romanian
                    'Lenguas Cooficiales de España
                Case fStr_Catala
                    Return eLanguage.Catala
                Case fStr_Basque
                    Return eLanguage.Basque
                Case fStr_Galician
                    Return eLanguage.Galician

                ' Any unknown code maps to Undefined rather than throwing, so callers must check
                ' for it.
                Case Else
                    ' Empty or all-space input also ends up here, since trimming leaves a string
                    ' that matches no constant. For any of the ten codes,
                    ' GetStringId(GetLanguage(s)) gives back the lowercase, trimmed code. Any
                    ' other input gives an empty string.
                    Return eLanguage.Undefined

            End Select

        End Function

        '========================================
        ' Invertimos los Identificadores
        '========================================
        Public Shared Function GetStringId(ByVal lang As eLanguage) As String

            ' This is the inverse of GetLanguage for the ten languages. The cases come in a
            ' different order from GetLanguage, but each value appears once, so the mapping stays
            ' one to one. A new language needs a case both here and in GetLanguage, or it maps in
            ' only one direction.
            Select Case lang
                Case eLanguage.Spanish
                    Return Languages.fStr_Spanish
                Case eLanguage.Catala
                    Return Languages.fStr_Catala
                Case eLanguage.Basque
                    Return Languages.fStr_Basque
                Case eLanguage.Galician
                    Return Languages.fStr_Galician
                Case eLanguage.English
                    Return Languages.fStr_English
                Case eLanguage.German
                    Return Languages.fStr_German
                Case eLanguage.French
                    Return Languages.fStr_French
                Case eLanguage.Italian
                    Return Languages.fStr_Italian
                Case eLanguage.Portuguese
                    Return Languages.fStr_Portuguese
                Case eLanguage.Romanian
                    Return Languages.fStr_Romanian
                ' Undefined and any other unlisted value give an empty string, which the methods
                ' that build on this one pass along.
                Case Else
                    Return String.Empty
            End Select

        End Function

        '========================================
        ' Nos genera el idioma el "es-ES","ca-ES", "eu-ES", "gl-ES","en-US"
        '========================================
        Public Shared Function GetCompleteStringId(ByVal lang As eLanguage) As String
            ' Spain's co-official languages all take the "-ES" region and English takes "-US".
            ' Every other language repeats its own code in upper case as the region.
            Select Case lang
                ' The region is appended to the two-letter code, so Spanish gives "es-ES" and
                ' Catala, Basque and Galician give "ca-ES", "eu-ES" and "gl-ES". GetLanguage
                ' accepts only the part before the hyphen. Cut this result at "-" before mapping
                ' it back to an eLanguage.
                Case eLanguage.Spanish, eLanguage.Catala, eLanguage.Basque, eLanguage.Galician
                    Return Languages.GetStringId(lang) + "-ES"
                Case eLanguage.English
                    ' English always becomes "en-US". Nothing here reads the current culture, so a
                    ' machine set to another English region still gets "en-US".
                    Return Languages.GetStringId(lang) + "-US"
                ' Examples: French gives "fr-FR", German "de-DE", Portuguese "pt-PT". Undefined
                ' gives just "-", because GetStringId returns an empty string.
                Case Else
                    ' The code comes from GetStringId twice, once as it is and once in upper case.
                    ' Italian gives "it-IT" and Romanian "ro-RO". A language added to GetStringId
                    ' but not to the cases above gets this pattern automatically. That fits only
                    ' languages whose region code is their own code in upper case.
                    Return Languages.GetStringId(lang) + "-" + Languages.GetStringId(lang).ToUpper()
            End Select
        End Function

        ''' <summary>
        ''' Returns the English name of the language. Undefined gives an empty string.
        ''' </summary>
        Public Shared Function GetEnglishName(ByVal _Language As eLanguage) As String

            ' The names are fixed literals, not read from CultureInfo, so the result is the same
            ' whatever culture the machine or thread is set to.
            Select Case _Language
                Case eLanguage.Spanish
                    Return "Spanish"
                Case eLanguage.Catala
                    Return "Catalan"
                Case eLanguage.Basque
                    Return "Basque"
                Case eLanguage.Galician
                    Return "Galician"
                Case eLanguage.English
                    Return "English"
                Case eLanguage.German
                    Return "German"
                Case eLanguage.French
                    Return "French"
                Case eLanguage.Italian
                    Return "Italian"
                Case eLanguage.Portuguese
                    Return "Portuguese"
                Case eLanguage.Romanian
                    Return "Romanian"
                Case Else
                    Return String.Empty
            End Select

        End Function

        ''' <summary>
        ''' Returns the name of the language as shown to users. Undefined gives an empty string.
        ''' </summary>
        Public Shared Function GetLocalizedName(ByVal _Language As eLanguage) As String

            ' Each language gets a fixed literal chosen here, and nothing reads the current
            ' culture. Several entries are the language's name for itself: Catala gives "Català"
            ' and German gives "Deutsch".
            Select Case _Language
                    'Lenguas Cooficiales de España
                Case eLanguage.Spanish
                    Return "Castellano"
                Case eLanguage.Catala
                    Return "Català"
                Case eLanguage.Basque
                    Return "Euskera"
                Case eLanguage.Galician
                    Return "Galego"

                ' English has the same spelling here as in GetEnglishName, so both lookups return
                ' the same string for English.
                Case eLanguage.English
                    Return "English"
                Case eLanguage.German
                    Return "Deutsch"
                Case eLanguage.French
                    Return "Francaise"
                Case eLanguage.Italian
                    Return "Italiano"
                Case eLanguage.Portuguese
                    Return "Portugués"
                Case eLanguage.Romanian
                    Return "Rumano"

                ' Callers can test the result against String.Empty to tell an unlisted language
                ' apart from a real name.
                Case Else
                    Return String.Empty
            End Select

        End Function

        ''' <summary>
        ''' Obtiene un literal del mes seleccionado
        ''' </summary>
        ''' <param name="_Mes">Mes a seleccionar</param>
        ''' <param name="_Language">Idoina a utilizar</param>
        ''' <returns>String con el nombre del mes</returns>
        Public Shared Function GetStringMonth(ByVal _Mes As Integer, ByVal _Language As eLanguage) As String

            ' Stays empty when the month is outside 1 to 12, whatever the language.
            Dim _RET As String = String.Empty

            ' The outer Select picks the language and each inner Select picks the month. Months
            ' are numbered from 1, as Date.Month is, so a date's Month can be passed straight in.
            ' For example, 3 with Catala gives "Març". The names are fixed literals with an
            ' initial capital, not taken from CultureInfo.
            Select Case _Language

                ' The order of the language branches has no effect, since each language appears
                ' once. For example, Catala with 7 gives "Juliol" and Spanish with 7 gives
                ' "Julio".
                Case eLanguage.Catala
                    Select Case _Mes
                        Case 1 : _RET = "Gener"
                        Case 2 : _RET = "Febrer"
                        Case 3 : _RET = "Març"
                        Case 4 : _RET = "Abril"
                        Case 5 : _RET = "Maig"
                        Case 6 : _RET = "Juny"
                        Case 7 : _RET = "Juliol"
                        Case 8 : _RET = "Agost"
                        Case 9 : _RET = "Setembre"
                        Case 10 : _RET = "Octubre"
                        Case 11 : _RET = "Novembre"
                        Case 12 : _RET = "Desembre"
                    End Select

                Case eLanguage.Spanish
                    Select Case _Mes
                        Case 1 : _RET = "Enero"
                        Case 2 : _RET = "Febrero"
                        Case 3 : _RET = "Marzo"
                        Case 4 : _RET = "Abril"
                        Case 5 : _RET = "Mayo"
                        Case 6 : _RET = "Junio"
                        Case 7 : _RET = "Julio"
                        Case 8 : _RET = "Agosto"
                        Case 9 : _RET = "Septiembre"
                        Case 10 : _RET = "Octubre"
                        Case 11 : _RET = "Noviembre"
                        Case 12 : _RET = "Diciembre"
                    End Select

                Case eLanguage.French
                    Select Case _Mes
                        Case 1 : _RET = "Janvier"
                        Case 2 : _RET = "Février"
                        Case 3 : _RET = "Mars"
                        Case 4 : _RET = "Avril"
                        Case 5 : _RET = "Mai"
                        Case 6 : _RET = "Juin"
                        Case 7 : _RET = "Juillet"
                        Case 8 : _RET = "Août"
                        Case 9 : _RET = "Septembre"
                        Case 10 : _RET = "Octobre"
                        Case 11 : _RET = "Novembre"
                        Case 12 : _RET = "Décembre"
                    End Select

                Case eLanguage.Portuguese
                    Select Case _Mes
                        Case 1 : _RET = "Janeiro"
                        Case 2 : _RET = "Fevereiro"
                        Case 3 : _RET = "Março"
                        Case 4 : _RET = "Abril"
                        Case 5 : _RET = "Maio"
                        Case 6 : _RET = "Junho"
                        Case 7 : _RET = "Julho"
                        Case 8 : _RET = "Agôsto"
                        Case 9 : _RET = "Setembro"
                        Case 10 : _RET = "Outubro"
                        Case 11 : _RET = "Novembro"
                        Case 12 : _RET = "Dezembro"
                    End Select

                Case eLanguage.German
                    Select Case _Mes
                        Case 1 : _RET = "Januar"
                        Case 2 : _RET = "Februar"
                        Case 3 : _RET = "März"
                        Case 4 : _RET = "April"
                        Case 5 : _RET = "Mai"
                        Case 6 : _RET = "Juni"
                        Case 7 : _RET = "Juli"
                        Case 8 : _RET = "August"
                        Case 9 : _RET = "September"
                        Case 10 : _RET = "Oktober"
                        Case 11 : _RET = "November"
                        Case 12 : _RET = "Dezember"
                    End Select

                Case eLanguage.Italian
                    Select Case _Mes
                        Case 1 : _RET = "Gennaio"
                        Case 2 : _RET = "Febbraio"
                        Case 3 : _RET = "Marzo"
                        Case 4 : _RET = "Aprile"
                        Case 5 : _RET = "Maggio"
                        Case 6 : _RET = "Giugno"
                        Case 7 : _RET = "Luglio"
                        Case 8 : _RET = "Agosto"
                        Case 9 : _RET = "Settembre"
                        Case 10 : _RET = "Ottobre"
                        Case 11 : _RET = "Novembre"
                        Case 12 : _RET = "Dicembre"
                    End Select

                    'Lenguas Cooficiales de España
                Case eLanguage.Galician
                    Select Case _Mes
                        Case 1 : _RET = "Xaneiro"
                        Case 2 : _RET = "Febreiro"
                        Case 3 : _RET = "Marzo"
                        Case 4 : _RET = "Abril"
                        Case 5 : _RET = "Maio"
                        Case 6 : _RET = "Xuño"
                        Case 7 : _RET = "Xullo"
                        Case 8 : _RET = "Agosto"
                        Case 9 : _RET = "Setembro"
                        Case 10 : _RET = "Outubro"
                        Case 11 : _RET = "Novembro"
                        Case 12 : _RET = "Decembro"
                    End Select

                Case eLanguage.Basque
                    Select Case _Mes
                        Case 1 : _RET = "Urtarrilla"
                        Case 2 : _RET = "Otsaila"
                        Case 3 : _RET = "Martzoa"
                        Case 4 : _RET = "Apirila"
                        Case 5 : _RET = "Maiatza"
                        Case 6 : _RET = "Ekaina"
                        Case 7 : _RET = "Uztaila"
                        Case 8 : _RET = "Abuztua"
                        Case 9 : _RET = "Iraila"
                        Case 10 : _RET = "Urria"
                        Case 11 : _RET = "Azaroa"
                        Case 12 : _RET = "Abendua"
                    End Select

                Case eLanguage.Romanian
                    Select Case _Mes
                        Case 1 : _RET = "Ianuarie"
                        Case 2 : _RET = "Februarie"
                        Case 3 : _RET = "Martie"
                        Case 4 : _RET = "Aprilie"
                        Case 5 : _RET = "Mai"
                        Case 6 : _RET = "Iunie"
                        Case 7 : _RET = "Iulie"
                        Case 8 : _RET = "August"
                        Case 9 : _RET = "Septembrie"
                        Case 10 : _RET = "Octombrie"
                        Case 11 : _RET = "Noiembrie"
                        Case 12 : _RET = "Decembrie"
                    End Select

                ' Undefined and any unlisted language fall back to English names, unlike
                ' GetEnglishName, which returns an empty string for them.
                Case Else ' eLanguate.English : Por defecto Ingles
                    ' A new language needs its own Case in this method. Without one, it silently
                    ' gets these English month names instead of an empty string.
                    Select Case _Mes
                        Case 1 : _RET = "January"
                        Case 2 : _RET = "February"
                        Case 3 : _RET = "March"
                        Case 4 : _RET = "April"
                        Case 5 : _RET = "May"
                        Case 6 : _RET = "June"
                        Case 7 : _RET = "July"
                        Case 8 : _RET = "August"
                        Case 9 : _RET = "September"
                        Case 10 : _RET = "October"
                        Case 11 : _RET = "November"
                        Case 12 : _RET = "December"
                    End Select
            End Select

            ' _RET starts as String.Empty and only ever receives literals, so it is never Nothing.
            ' Callers can use the result without a null check.
            Return _RET

        End Function

        ''' <summary>
        ''' Obtiene un literal del dia seleccionado
        ''' </summary>
        ''' <param name="_DayOfWeek">Dia de la semana</param>
        ''' <param name="_Language">Idoina a utilizar</param>
        ''' <returns>String con el nombre del dia</returns>
        Public Shared Function GetStringDay(ByVal _DayOfWeek As DayOfWeek, ByVal _Language As eLanguage) As String

            ' Every branch below assigns a value, so this initial value is never returned.
            Dim _RET As String = String.Empty

            ' Date.DayOfWeek can be passed straight in. The .NET DayOfWeek enumeration numbers
            ' Sunday as 0 through Saturday as 6. Each inner Select lists Monday to Saturday by
            ' name and leaves Sunday to Case Else. For example, Wednesday with German gives
            ' "Mittwoch".
            Select Case _Language

                Case eLanguage.Catala
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Dilluns"
                        Case DayOfWeek.Tuesday
                            _RET = "Dimarts"
                        Case DayOfWeek.Wednesday
                            _RET = "Dimecres"
                        Case DayOfWeek.Thursday
                            _RET = "Dijous"
                        Case DayOfWeek.Friday
                            _RET = "Divendres"
                        Case DayOfWeek.Saturday
                            _RET = "Dissabte"
                        ' Case Else covers Sunday and also any value outside Monday to Saturday,
                        ' so an invalid DayOfWeek still yields the Sunday name. The same applies
                        ' in every language below.
                        Case Else
                            _RET = "Diumenge"
                    End Select

                Case eLanguage.Spanish
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Lunes"
                        Case DayOfWeek.Tuesday
                            _RET = "Martes"
                        Case DayOfWeek.Wednesday
                            _RET = "Miércoles"
                        Case DayOfWeek.Thursday
                            _RET = "Jueves"
                        Case DayOfWeek.Friday
                            _RET = "Viernes"
                        Case DayOfWeek.Saturday
                            _RET = "Sábado"
                        Case Else
                            _RET = "Domingo"
                    End Select

                Case eLanguage.French
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Lundi"
                        Case DayOfWeek.Tuesday
                            _RET = "Mardi"
                        Case DayOfWeek.Wednesday
                            _RET = "Mercredi"
                        Case DayOfWeek.Thursday
                            _RET = "Jeudi"
                        Case DayOfWeek.Friday
                            _RET = "Vendredi"
                        Case DayOfWeek.Saturday
                            _RET = "Samedi"
                        Case Else
                            _RET = "Dimanche"
                    End Select

                ' The Portuguese entries are the single-word forms, so Monday gives "Segunda" and
                ' Tuesday gives "Terça".
                Case eLanguage.Portuguese
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Segunda"
                        Case DayOfWeek.Tuesday
                            _RET = "Terça"
                        Case DayOfWeek.Wednesday
                            _RET = "Quarta"
                        Case DayOfWeek.Thursday
                            _RET = "Quinta"
                        Case DayOfWeek.Friday
                            _RET = "Sexta"
                        Case DayOfWeek.Saturday
                            _RET = "Sábado"
                        Case Else
                            _RET = "Domingo"
                    End Select

                Case eLanguage.German
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Montag"
                        Case DayOfWeek.Tuesday
                            _RET = "Dienstag"
                        Case DayOfWeek.Wednesday
                            _RET = "Mittwoch"
                        Case DayOfWeek.Thursday
                            _RET = "Donnerstag"
                        Case DayOfWeek.Friday
                            _RET = "Freitag"
                        Case DayOfWeek.Saturday
                            _RET = "Samstag"
                        Case Else
                            _RET = "Sonntag"
                    End Select

                Case eLanguage.Italian
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Lunedì"
                        Case DayOfWeek.Tuesday
                            _RET = "Martedì"
                        Case DayOfWeek.Wednesday
                            _RET = "Mercoledì"
                        Case DayOfWeek.Thursday
                            _RET = "Giovedì"
                        Case DayOfWeek.Friday
                            _RET = "Venerdì"
                        Case DayOfWeek.Saturday
                            _RET = "Sabato"
                        Case Else
                            _RET = "Domenica"
                    End Select

                Case eLanguage.Basque
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Astelehena"
                        Case DayOfWeek.Tuesday
                            _RET = "Asteartea"
                        Case DayOfWeek.Wednesday
                            _RET = "Asteazkena"
                        Case DayOfWeek.Thursday
                            _RET = "Osteguna"
                        Case DayOfWeek.Friday
                            _RET = "Ostirala"
                        Case DayOfWeek.Saturday
                            _RET = "Larunbata"
                        Case Else
                            _RET = "Igandea"
                    End Select

                Case eLanguage.Galician
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Luns"
                        Case DayOfWeek.Tuesday
                            _RET = "Martes"
                        Case DayOfWeek.Wednesday
                            _RET = "Mércores"
                        Case DayOfWeek.Thursday
                            _RET = "Xoves"
                        Case DayOfWeek.Friday
                            _RET = "Venres"
                        Case DayOfWeek.Saturday
                            _RET = "Sábado"
                        Case Else
                            _RET = "Domingo"
                    End Select

                Case eLanguage.Romanian
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Luni"
                        Case DayOfWeek.Tuesday
                            _RET = "Marti"
                        Case DayOfWeek.Wednesday
                            _RET = "Miercuri"
                        Case DayOfWeek.Thursday
                            _RET = "Joi"
                        Case DayOfWeek.Friday
                            _RET = "Vineri"
                        Case DayOfWeek.Saturday
                            _RET = "Sambata"
                        Case Else
                            _RET = "Duminica"
                    End Select

                ' Undefined and any unlisted language fall back to English names.
                Case Else ' eLanguage.English : Por defecto Ingles
                    ' Unlike GetEnglishName and GetLocalizedName, this fallback never yields an
                    ' empty string. Undefined with Saturday gives "Saturday".
                    Select Case _DayOfWeek
                        Case DayOfWeek.Monday
                            _RET = "Monday"
                        Case DayOfWeek.Tuesday
                            _RET = "Tuesday"
                        Case DayOfWeek.Wednesday
                            _RET = "Wednesday"
                        Case DayOfWeek.Thursday
                            _RET = "Thursday"
                        Case DayOfWeek.Friday
                            _RET = "Friday"
                        Case DayOfWeek.Saturday
                            _RET = "Saturday"
                        Case Else
                            _RET = "Sunday"
                    End Select
            End Select

            ' The result is never empty. Every language branch assigns a literal for every day
            ' value, Case Else included.
            Return _RET

        End Function

        ''' <summary>
        ''' Both the week rule and the first day of the week come from the culture, so the same date
        ''' can get a different week number in each language.
        ''' </summary>
        Public Shared Function GetWeekOfYear(ByVal _Data As Date, ByVal _Language As eLanguage) As Integer

            ' _RET holds 0 only until Calendar.GetWeekOfYear assigns it. The 0 is never returned,
            ' because that call either sets a value or throws.
            Dim _RET As Integer

            ' The enum value is handed straight to GetCultureInfo. Its numeric value therefore
            ' decides which culture is loaded, and an unknown culture makes this call throw.
            Dim x As CultureInfo = CultureInfo.GetCultureInfo(_Language)

            ' The culture's own calendar counts the weeks, using the culture's week rule and first
            ' day. GetCultureInfo returns a cached read-only culture, so repeated calls do not
            ' rebuild it. Under the FirstDay rule, 1 January is always week 1. Under
            ' FirstFourDayWeek or FirstFullWeek, the first days of January can fall in the
            ' previous year's last week, numbered 52 or 53.
            _RET = x.Calendar.GetWeekOfYear(_Data, x.DateTimeFormat.CalendarWeekRule, x.DateTimeFormat.FirstDayOfWeek)

            ' The week number can go past 52. Under the FirstDay rule with Sunday as the first
            ' day, 31 December 2000 falls in week 54. The year 2000 began on a Saturday and was a
            ' leap year, so it spans 54 Sunday-start weeks.
            Return _RET

        End Function

    End Class

End Namespace
