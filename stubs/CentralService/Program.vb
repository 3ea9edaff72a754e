' Stand-in for the maker's central SOAP service: starts Server on 127.0.0.1 and runs until the process is ended.
' Usage: mono CentralService.exe [port] [data folder]   (defaults: 8731 and ./CentralServiceData)
Public Module Program

	Public Sub Main(ByVal args() As String)
		Dim _Port As Integer = If(args.Length > 0, Integer.Parse(args(0)), Server.DefaultPort)
		Dim _Folder As String = If(args.Length > 1, args(1), "CentralServiceData")
		Dim _Server As New Server(_Port, _Folder)
		_Server.Start()
		Console.WriteLine("Stand-in central service on http://127.0.0.1:{0}/ (any path), data in {1}", _Port, _Server.Folder)
		Thread.Sleep(Timeout.Infinite)
	End Sub

End Module
