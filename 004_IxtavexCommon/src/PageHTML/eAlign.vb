' Left, right and centre alignment, numbered zero to two.
Namespace PageHTML

	Public Enum eAlign
		Left = 0
		Right = 1
		Center = 2
	End Enum

End Namespace
