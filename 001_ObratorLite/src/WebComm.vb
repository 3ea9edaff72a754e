' Wraps calls to the tacograph web service. Most methods create a new service proxy, attach a
' session header whose ID comes from Encryption.GetMagicWord1, call one operation and dispose the
' proxy. Public methods wrap private p-workers and turn exceptions into fallback values: False,
' Nothing, Today or fRET_COMMERROR. The license calls and SendTransferCard also show a wait cursor
' through Utilities.SetCursor. Settings are kept in My.Settings.Info as bytes and travel as a
' semicolon-joined decimal list converted by ConvHex.Manager in both directions.
Imports Ixtavex.Security
Imports Ixtavex.Common
Imports System.Windows.Forms.Cursor

Public Class WebComm

	''' <summary>
	''' Passed as the first argument to the license, message, registration, version and status
	''' operations.
	''' </summary>
	Private Const fPasswordWeb As String = "YOUR_WEB_PASSWORD"
	''' <summary>
	''' Returned instead of a license or message when the call fails, so callers must test for it
	''' before using the result.
	''' </summary>
	Public Const fRET_COMMERROR As String = "$COMMERR$"

	Public Enum eWebResponse As Byte
		NO
		YES
		ERROR_COMMUNICATIONS = 9
	End Enum

#Region " Access Obrator Web "

	''' <summary>
	''' On failure returns Nothing, which for a Date is Date.MinValue.
	''' </summary>
	Public Shared Function GetLastFileSettingsDate() As Date
		Try
			Dim ws As New net.tacografo_digital.dt.DTService
               Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
			Dim ComputerID As String = Ixtavex.Security.HardwareID.GetComputerID("DTL")
			soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
			ws.SessionHeaderValue = soapSession
			Return ws.GetSettingsDate(ComputerID)
		Catch ex As Exception
			Return Nothing
		End Try
	End Function

	''' <summary>
	''' Has no error handling, so service or parse failures reach the caller. Example: "1;2;;3"
	''' gives bytes {1,2,3} because the empty piece is skipped, while "300" throws on Byte.Parse.
	''' Settings are assigned only after every piece parses, so a failure leaves them unchanged.
	''' </summary>
	Public Shared Sub UpdateLocalSettingsContent()
		Dim ws As New net.tacografo_digital.dt.DTService
           Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
		Dim mStream As New List(Of Byte)
		Dim ComputerID As String = Ixtavex.Security.HardwareID.GetComputerID("DTL")
		soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
		ws.SessionHeaderValue = soapSession
		Dim _StringSettings As String = ws.GetSettingsContent(ComputerID)
		Dim _DecryptedString As String = ConvHex.Manager.TornarHexAText(_StringSettings)
		Dim arrString() As String = _DecryptedString.Split(New Char() {";"c})
		For i As Integer = 0 To arrString.Length - 1
			If String.IsNullOrEmpty(arrString(i)) Then Continue For
			mStream.Add(Byte.Parse(arrString(i)))
		Next
		My.Settings.Info = mStream.ToArray
		My.Settings.Save()
	End Sub

	''' <summary>
	''' Inverse of UpdateLocalSettingsContent: bytes {1,2,3} become "1;2;3" before ConvHex
	''' conversion. A Nothing Info array throws on Length.
	''' </summary>
	Public Shared Sub UpdateServerSettingsContent()
		Dim StringInfo As String
		Dim ws As New net.tacografo_digital.dt.DTService
           Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
		Dim _HardwareId As String = Ixtavex.Security.HardwareID.GetComputerID("DTL")
		StringInfo = String.Empty
		For i As Integer = 0 To My.Settings.Info.Length - 1
			If i > 0 Then StringInfo += ";"
			StringInfo += My.Settings.Info(i).ToString
		Next
		StringInfo = ConvHex.Manager.ConvertirTextHexadecimal(StringInfo)
		soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
		ws.SessionHeaderValue = soapSession
		ws.UpdateSettings(_HardwareId, StringInfo)
	End Sub

	''' <summary>
	''' The exception is caught before the cursor is restored, so the wait cursor is reset on both
	''' outcomes.
	''' </summary>
	Public Shared Function GetLicenseNumber(ByVal _HardwareID As String) As String
		Dim oldCursor As Cursor = Utilities.SetCursor(Cursors.WaitCursor)
		Dim _Ret As String
		Try
			_Ret = pGetLicenseNumber(_HardwareID)
		Catch ex As Exception
			_Ret = fRET_COMMERROR
		End Try
		Utilities.SetCursor(oldCursor)
		Return _Ret
	End Function

	Public Shared Function GetLicenseNumberAuto(ByVal _HardwareID As String, _
								ByVal _HardwareIDNew As String) As String
		Dim oldCursor As Cursor = Utilities.SetCursor(Cursors.WaitCursor)
		Dim _Ret As String
		Try
			_Ret = pGetLicenseNumberAuto(_HardwareID, _HardwareIDNew)
		Catch ex As Exception
			_Ret = fRET_COMMERROR
		End Try
		Utilities.SetCursor(oldCursor)
		Return _Ret
	End Function

	''' <summary>
	''' A non-empty reply that fails License.IsValidate for this hardware ID becomes empty. So empty
	''' means no valid license, and fRET_COMMERROR means the call failed. A Nothing reply throws on
	''' Length and reaches the caller as fRET_COMMERROR.
	''' </summary>
	Private Shared Function pGetLicenseNumber(ByVal _HardwareID As String) As String
		Dim _WS As New net.tacografo_digital.dt.DTService
           Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
		soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
		_WS.SessionHeaderValue = soapSession
		Dim _License As String = _WS.GetLicense(fPasswordWeb, _HardwareID)
		If _License.Length > 0 Then
			Dim _LicenseObj As New License(_HardwareID, _License)
			If _LicenseObj.IsValidate = False Then _License = String.Empty
		End If
		_WS.Dispose()
		Return _License
	End Function

	Private Shared Function pGetLicenseNumberAuto(ByVal _HardwareID As String, _
										  ByVal _HardwareIDNew As String) As String
		Dim _WS As New net.tacografo_digital.dt.DTService
           Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
		soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
		_WS.SessionHeaderValue = soapSession
		Dim _License As String = _WS.GetLicenseAuto(fPasswordWeb, _HardwareID, _HardwareIDNew)
		If _License.Length > 0 Then
			' Validation uses the new hardware ID, because the returned license is checked against
			' that machine, not the old one.
			Dim _LicenseObj As New License(_HardwareIDNew, _License)
			If _LicenseObj.IsValidate = False Then _License = String.Empty
		End If
		_WS.Dispose()
		Return _License
	End Function

	''' <summary>
	''' Failures are silently ignored; the caller gets no indication whether the message was
	''' delivered.
	''' </summary>
	Public Shared Sub SendMessage(ByVal _HardwareID As String, ByVal _Message As String)
		Try
			pSendMessage(_HardwareID, _Message)
		Catch ex As Exception
		End Try
	End Sub

	Private Shared Sub pSendMessage(ByVal _HardwareID As String, ByVal _Message As String)
		Dim _WS As New net.tacografo_digital.dt.DTService
           Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
		soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
		_WS.SessionHeaderValue = soapSession
		' Enviar comunicación
		_WS.SendMessage(fPasswordWeb, _HardwareID, _Message)
		_WS.Dispose()
	End Sub

	Public Shared Function SendTransferCard(ByVal _Country2 As String, ByVal _Card14 As String, _
									 ByVal _NameHolder As String, _
									 ByVal _FileName As String) As Boolean
		Dim _Ret As Boolean
		Dim oldCursor As Cursor = Utilities.SetCursor(Cursors.WaitCursor)
		Try
			_Ret = pSendTransferCard(_Country2, _Card14, _NameHolder, _FileName)
		Catch ex As Exception
			_Ret = False
		End Try
		Utilities.SetCursor(oldCursor)
		Return _Ret
	End Function

	Private Shared Function pSendTransferCard(ByVal _Country2 As String, ByVal _Card14 As String, _
			   ByVal _NameHolder As String, _
			   ByVal _FileName As String) As Boolean
		Dim _Config As Config = Config.GetInstance
		Dim _WS As New net.tacografo_digital.dt.DTService
           Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
		Dim _Ret As Boolean
		soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
		_WS.SessionHeaderValue = soapSession
		' Only a SaveReg result of 1 counts as success; any other value makes
		' TransferCardsToCentral stop and keep the entry.
		_Ret = _WS.SaveReg(fPasswordWeb, _Config.FileHardwareID, _
			_Config.FileLicense, _Country2, _Card14, _NameHolder, _FileName) = 1
		_WS.Dispose()
		Return _Ret
	End Function

	Public Shared Sub SendVersion()
		Try
			pSendVersion()
		Catch ex As Exception
		End Try
	End Sub

	Private Shared Sub pSendVersion()
		Dim _Config As Config = Config.GetInstance
		Dim _WS As New net.tacografo_digital.dt.DTService
           Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
		soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
		_WS.SessionHeaderValue = soapSession
		' The timeout is in milliseconds. Each version part goes through CShort, so a part above
		' 32767 overflows, and SendVersion swallows that.
		_WS.Timeout = 3000
		_WS.SaveVersion(fPasswordWeb, _Config.FileHardwareID, _
									CShort(My.Application.Info.Version.Major), CShort(My.Application.Info.Version.Minor), _
									CShort(My.Application.Info.Version.Build), CShort(My.Application.Info.Version.Revision))
		_WS.Dispose()
	End Sub

	''' <summary>
	''' Uses no session header and a 2000 ms timeout. On any failure it falls back to the local
	''' Today, which callers cannot tell apart from a server date.
	''' </summary>
	Public Shared Function GetCurrentDate() As Date
		Try
			Dim _WS As New net.tacografo_digital.dt.DTService
			_WS.Timeout = 2000
			Return _WS.GetCurrentDate()
		Catch ex As Exception
			Return Today()
		End Try
	End Function

	Public Shared Function GetAdvertisementActive() As Boolean
		Try
			Return pGetActiveAdvertisement()
		Catch ex As Exception
			Return False
		End Try
	End Function

	Public Shared Function GetActiveHardware() As String
		Try
			Return pGetActiveHardware()
		Catch ex As Exception
			Return fRET_COMMERROR
		End Try
	End Function

	Private Shared Function pGetActiveHardware() As String
		Dim _Config As Config = Config.GetInstance
		Dim _WS As New net.tacografo_digital.dt.DTService
           Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
		soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
		_WS.SessionHeaderValue = soapSession
		_WS.Timeout = 3000
		Dim _Ret As String = _WS.isHardwareActive(fPasswordWeb, _Config.FileHardwareID)
		Dim _Msg As String = String.Empty
		' A reply starting with "NO" yields the rest of the text, so "NOexpired" gives "expired".
		' Any other non-empty reply yields an empty string, and an empty reply yields
		' fRET_COMMERROR.
		If _Ret.Length > 0 Then
			If _Ret.StartsWith("NO") Then _Msg = _Ret.Substring(2) Else _Msg = String.Empty
		Else : _Msg = fRET_COMMERROR
		End If
		_WS.Dispose()
		Return _Msg
	End Function

	Private Shared Function pGetActiveAdvertisement() As Boolean
		Dim _Config As Config = Config.GetInstance
		Dim _WS As New net.tacografo_digital.dt.DTService
           Dim soapSession = New net.tacografo_digital.dt.SessionHeader()
		soapSession.SessionID = Ixtavex.Security.Encryption.GetMagicWord1
		_WS.SessionHeaderValue = soapSession
		_WS.Timeout = 3000
		Dim _Ret As String = _WS.isAdvertismentActive(fPasswordWeb, _Config.FileHardwareID)
		' The proxy is disposed before the reply is checked. Only a reply starting with "SI"
		' counts as active; Nothing, empty or anything else gives False.
		_WS.Dispose()
		If String.IsNullOrEmpty(_Ret) = False AndAlso _Ret.StartsWith("SI") Then
			Return True
		Else : Return False
		End If
	End Function

#End Region


End Class
