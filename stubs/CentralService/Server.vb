' Stand-in for the maker's central SOAP service (licences, version, settings, transfers), written from WebComm's calls.
' It answers SOAP 1.1 (document/literal, namespace http://tmp.net/) on 127.0.0.1 only. It always refuses a licence
' (empty licence, hardware not active) and serves no adverts. In its data folder it keeps settings\<hardware id>.txt
' (the settings text; the file's time is the date it was stored), and appends transfers.txt, versions.txt and
' messages.txt (one tab-separated line per call). Each call is logged to the console.
Public Class Server

	Public Const DefaultPort As Integer = 8731
	''' <summary>
	''' The text after "NO" in isHardwareActive's answer, which WebComm.GetActiveHardware returns.
	''' </summary>
	Public Const RefusalMessage As String = "This hardware is not active: the stand-in central service grants no licence."

	Private Const fNS As String = "http://tmp.net/"
	Private Const fSoapNS As String = "http://schemas.xmlsoap.org/soap/envelope/"

	Private ReadOnly fListener As New HttpListener
	Private ReadOnly fFolder As String

	Public Sub New(ByVal _Port As Integer, ByVal _Folder As String)
		fFolder = Path.GetFullPath(_Folder)
		Directory.CreateDirectory(Path.Combine(fFolder, "settings"))
		fListener.Prefixes.Add("http://127.0.0.1:" & _Port & "/")
	End Sub

	Public ReadOnly Property Folder As String
		Get
			Return fFolder
		End Get
	End Property

	Public Sub Start()
		fListener.Start()
		Dim _Thread As New Thread(AddressOf Serve)
		_Thread.IsBackground = True
		_Thread.Start()
	End Sub

	Public Sub [Stop]()
		fListener.Close()
	End Sub

	' One request at a time, so the files need no lock.
	Private Sub Serve()
		Do
			Dim _Context As HttpListenerContext
			Try
				_Context = fListener.GetContext()
			Catch ex As Exception
				Exit Do ' the listener was closed
			End Try
			Try
				Reply(_Context)
			Catch ex As Exception
				Log("lost reply: " & ex.Message)
			End Try
		Loop
	End Sub

	Private Sub Reply(ByVal _Context As HttpListenerContext)
		Dim _Body As String
		Dim _Status As Integer = 200
		Try
			Dim _Doc As New XmlDocument
			_Doc.Load(_Context.Request.InputStream)
			Dim _NsMgr As New XmlNamespaceManager(_Doc.NameTable)
			_NsMgr.AddNamespace("s", fSoapNS)
			Dim _Op As XmlElement = TryCast(_Doc.SelectSingleNode("/s:Envelope/s:Body/*", _NsMgr), XmlElement)
			If _Op Is Nothing OrElse _Op.NamespaceURI <> fNS Then Throw New InvalidDataException("The SOAP body holds no operation of " & fNS)
			Dim _Args As New Dictionary(Of String, String)
			For Each _Arg As XmlElement In _Op.ChildNodes.OfType(Of XmlElement)()
				_Args(_Arg.LocalName) = _Arg.InnerText
			Next
			Dim _Result As String = Answer(_Op.LocalName, _Args)
			_Body = "<" & _Op.LocalName & "Response xmlns=""" & fNS & """>"
			If _Result IsNot Nothing Then _Body += "<" & _Op.LocalName & "Result>" & Security.SecurityElement.Escape(_Result) & "</" & _Op.LocalName & "Result>"
			_Body += "</" & _Op.LocalName & "Response>"
		Catch ex As Exception
			Log("fault: " & ex.Message)
			_Status = 500
			_Body = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
		End Try
		Dim _Bytes As Byte() = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & fSoapNS & _
			"""><soap:Body>" & _Body & "</soap:Body></soap:Envelope>")
		_Context.Response.StatusCode = _Status
		_Context.Response.ContentType = "text/xml; charset=utf-8"
		_Context.Response.ContentLength64 = _Bytes.Length
		_Context.Response.OutputStream.Write(_Bytes, 0, _Bytes.Length)
		_Context.Response.Close()
	End Sub

	''' <summary>
	''' The result element's text, or Nothing for an operation without a result.
	''' </summary>
	Private Function Answer(ByVal _Op As String, ByVal _Args As Dictionary(Of String, String)) As String
		Dim _Hw As String = Arg(_Args, If(_Op.StartsWith("GetSettings"), "computerId", "hardwareId"))
		Select Case _Op
			Case "GetSettingsDate"
				Dim _File As String = SettingsFile(_Hw)
				Dim _Date As Date = If(File.Exists(_File), File.GetLastWriteTime(_File), Date.MinValue)
				Log(_Op & " " & _Hw & " -> " & If(File.Exists(_File), _Date.ToString("s"), "none"))
				Return XmlConvert.ToString(_Date, XmlDateTimeSerializationMode.RoundtripKind)
			Case "GetSettingsContent"
				Dim _File As String = SettingsFile(_Hw)
				Log(_Op & " " & _Hw & " -> " & If(File.Exists(_File), "stored text", "none"))
				Return If(File.Exists(_File), File.ReadAllText(_File), String.Empty)
			Case "UpdateSettings"
				File.WriteAllText(SettingsFile(_Hw), Arg(_Args, "content"))
				Log(_Op & " " & _Hw & " stored " & Arg(_Args, "content").Length & " chars")
				Return Nothing
			Case "GetLicense", "GetLicenseAuto"
				Log(_Op & " " & _Hw & " -> refused (empty licence)")
				Return String.Empty
			Case "isHardwareActive"
				Log(_Op & " " & _Hw & " -> NO")
				Return "NO" & RefusalMessage
			Case "isAdvertismentActive"
				Log(_Op & " " & _Hw & " -> NO")
				Return "NO"
			Case "SaveReg"
				Record("transfers.txt", _Hw, Arg(_Args, "license"), Arg(_Args, "country"), Arg(_Args, "card"), Arg(_Args, "holder"), Arg(_Args, "fileName"))
				Return "1"
			Case "SaveVersion"
				Record("versions.txt", _Hw, Arg(_Args, "major") & "." & Arg(_Args, "minor") & "." & Arg(_Args, "build") & "." & Arg(_Args, "revision"))
				Return "true"
			Case "SendMessage"
				Record("messages.txt", _Hw, Arg(_Args, "message"))
				Return "true"
			Case "GetCurrentDate"
				Log(_Op)
				Return XmlConvert.ToString(Now, XmlDateTimeSerializationMode.RoundtripKind)
		End Select
		Throw New NotSupportedException("The stand-in central service does not serve " & _Op)
	End Function

	' An element the client left out (a Nothing string) reads as empty.
	Private Shared Function Arg(ByVal _Args As Dictionary(Of String, String), ByVal _Name As String) As String
		Dim _Value As String = Nothing
		If _Args.TryGetValue(_Name, _Value) Then Return _Value Else Return String.Empty
	End Function

	' Characters other than letters, digits and "-" become "_" and their code, so any id gives its own file name.
	Private Function SettingsFile(ByVal _HardwareId As String) As String
		Dim _Name As New StringBuilder("_")
		For Each _Char As Char In _HardwareId
			If Char.IsLetterOrDigit(_Char) OrElse _Char = "-"c Then _Name.Append(_Char) Else _Name.Append("_" & AscW(_Char).ToString("X4"))
		Next
		Return Path.Combine(fFolder, "settings", _Name.ToString & ".txt")
	End Function

	Private Sub Record(ByVal _FileName As String, ByVal ParamArray _Values() As String)
		Dim _Line As String = Now.ToString("s") & vbTab & String.Join(vbTab, _Values.Select(Function(v) v.Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " ")))
		File.AppendAllText(Path.Combine(fFolder, _FileName), _Line & Environment.NewLine)
		Log(_FileName & " + " & _Line)
	End Sub

	Private Shared Sub Log(ByVal _Text As String)
		Console.WriteLine(Now.ToString("s") & " " & _Text)
	End Sub

End Class
