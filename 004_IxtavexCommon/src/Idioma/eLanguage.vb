Namespace Idioma

	''' <summary>
	''' Values are Windows locale IDs; Undefined (-1) is not one.
	''' </summary>
	Public Enum eLanguage As Integer

		Undefined = -1

		English = 2057
		Spanish = 3082
		German = 2055
		French = 1036
		Italian = 1040
		Portuguese = 2070
		Romanian = 1048
		Catala = 1027
		Basque = 1069
		Galician = 1110

		' Other names of Spanish (Castilian) and Catalan.
		CAS = Spanish
		Castellano = Spanish
		CAT = Catala

	End Enum

End Namespace
