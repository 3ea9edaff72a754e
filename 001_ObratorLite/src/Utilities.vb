' Provides shared helpers for the forms: an etched separator line, late-bound enabling, cursor
' swapping, modal dialog display, and mapping between file formats and country letters. The main
' path turns a tachograph file into a styled HTML report. DoInformeHTML and DoWriteNameHTML wrap
' private workers and turn any exception into False. pDoWriteNameHTML gets the page from
' ViewFileAnalisis, sets a CSS string for each style key and writes the file. CreateMailRegister
' reads a card or VU file, builds an HTML summary body, can write the report into the mail folder,
' and passes everything to MailTXT.DoWriteMail; TransferCardsToCentral drains the configured
' transfer-card queue through WebComm.
Imports DigitalTacho
Imports DigitalTacho.FileTGD
Imports Ixtavex.Common.PageHTML
Imports Ixtavex.Common.Constants
Imports System.IO

Friend Class Utilities

	''' <summary>
	''' Draws a dark line at y and a light line at y+1 from x1 to x2, so the pair looks like a
	''' groove; DebuggerStepThrough keeps the debugger out of this paint-time call.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Shared Sub DrawLineMenu(ByVal e As System.Windows.Forms.PaintEventArgs, _
				ByVal x1 As Integer, ByVal x2 As Integer, ByVal y As Integer)
		e.Graphics.DrawLine(SystemPens.ControlDark, x1, y, x2, y)
		e.Graphics.DrawLine(SystemPens.ControlLightLight, x1, y + 1, x2, y + 1)
	End Sub

	''' <summary>
	''' Late-bound: _Object must expose an Enabled property or this fails at run time; it writes
	''' only when the value actually differs.
	''' </summary>
	Public Shared Sub SetEnabled(ByVal _Object As Object, ByVal _Enabled As Boolean)
		If _Object.Enabled <> _Enabled Then _Object.Enabled = _Enabled
	End Sub

	Public Shared Function GetAppVersion() As String
		Return My.Application.Info.Version.ToString
	End Function

	Public Shared Function GetAppPath() As String
		Return My.Application.Info.DirectoryPath
	End Function

	''' <summary>
	''' Returns the cursor that was current so the caller can restore it; WebComm pairs oldCursor =
	''' SetCursor(WaitCursor) with SetCursor(oldCursor).
	''' </summary>
	Public Shared Function SetCursor(ByVal _Cursor As Cursor) As Cursor
		Dim _Ret As Cursor = Cursor.Current
		Cursor.Current = _Cursor
		Return _Ret
	End Function

	''' <summary>
	''' Shows the form modally and then disposes it, so the caller must not use oForm after this
	''' returns; a FixedDialog form loses its maximize box, while a Sizable one keeps it.
	''' </summary>
	Public Shared Sub FormShowDialog(ByVal oForm As System.Windows.Forms.Form)
		oForm.MinimizeBox = False
		If oForm.FormBorderStyle <> FormBorderStyle.Sizable _
					AndAlso oForm.FormBorderStyle <> FormBorderStyle.SizableToolWindow Then
			oForm.MaximizeBox = False
		End If
		oForm.StartPosition = FormStartPosition.CenterScreen
		oForm.ShowInTaskbar = False
		oForm.ShowDialog()
		oForm.Dispose()
	End Sub

	''' <summary>
	''' Any format not listed, NoDefined included, maps to "X", which GetCodeCountryDefine turns
	''' back into NoDefined.
	''' </summary>
	Public Shared Function GetStrCountryDefine(ByVal _Value As IFileInfo.eFormats) As String
		Select Case _Value
			Case IFileInfo.eFormats.Spanish
				Return "E"
			Case IFileInfo.eFormats.French : Return "F"
			Case IFileInfo.eFormats.European : Return "EU"
			Case Else : Return "X"
		End Select
	End Function

	Public Shared Function GetCodeCountryDefine(ByVal _String As String) As IFileInfo.eFormats
		' Trimming and upper-casing make " eu " map to European; a Nothing argument throws here.
		Select Case _String.Trim.ToUpper
			Case "E"
				Return IFileInfo.eFormats.Spanish
			Case "F"
				Return IFileInfo.eFormats.French
			Case "EU"
				Return IFileInfo.eFormats.European
			Case Else
				Return IFileInfo.eFormats.NoDefined
		End Select
	End Function

	''' <summary>
	''' Any exception from building or opening the report is reported as False.
	''' </summary>
	Public Shared Function DoInformeHTML(ByVal _PathFileName As String) As Boolean
		Try
			Return pDoInformeHTML(_PathFileName)
		Catch ex As Exception
			Return False
		End Try
	End Function

	Private Shared Function pDoInformeHTML(ByVal _PathFileTGD As String) As Boolean
		' GetTempFileName creates an empty file; deleting it and appending ".html" gives a fresh
		' path whose extension lets Process.Start open it with the associated program.
		Dim _PathFileTemp As String = Path.GetTempFileName
		System.IO.File.Delete(_PathFileTemp)
		Dim _PathFileHTML As String = _PathFileTemp & ".html"
		If pDoWriteNameHTML(_PathFileTGD, _PathFileHTML) = False Then Return False
		System.Diagnostics.Process.Start(_PathFileHTML)
		Return True
	End Function

	Public Shared Function DoWriteNameHTML(ByVal _PathFileTGD As String, _
				ByVal _PathFileOutputHTML As String) As Boolean
		Try
			Return pDoWriteNameHTML(_PathFileTGD, _PathFileOutputHTML)
		Catch ex As Exception
			Return False
		End Try
	End Function

	Private Shared Function pDoWriteNameHTML(ByVal _PathFileTGD As String, _
				ByVal _PathFileOutputHTML As String) As Boolean
		' A missing TGD file returns False before anything is built; success is judged by whether
		' the output file exists after writing.
		If Ixtavex.Common.IO.File.Exists(_PathFileTGD) = False Then Return False
		Dim _Config As Config = Config.GetInstance
		' The new Document is replaced at once by the page built for the configured
		' ActualLanguage.
		Dim _Document As New Document, _fontTitle, _fontNormal, _fontSmall As Font
		_Document = DigitalTacho.FileTGD.ViewFileAnalisis.GetPageHTML(_Config.ActualLanguage, _PathFileTGD)
		_fontTitle = New Font("Verdana", 12, FontStyle.Regular, GraphicsUnit.Point)
		_fontNormal = New Font("Verdana", 10, FontStyle.Regular, GraphicsUnit.Point)
		_fontSmall = New Font("Verdana", 8, FontStyle.Regular, GraphicsUnit.Point)
		' Every style in the page is overwritten by KeyId: table headers get the title font plus a
		' border, value cells the normal font on WhiteSmoke, label cells the title font on
		' AliceBlue, titles only a bottom border, and any other key the normal font with no
		' colors.
		For i As Integer = 0 To _Document.Styles.Count - 1
			Dim _StringStyle As String
			Select Case _Document.Styles(i).KeyId
				Case "fileinfo_table"
					_StringStyle = Document.GetStringStyle(Color.Black, _
								Color.PowderBlue, _fontTitle)
					_StringStyle += "border: 1px solid black"
				Case "identification_table", "vehiclesused_table"
					_StringStyle = Document.GetStringStyle(Color.Black, _
								Color.WhiteSmoke, _fontTitle)
					_StringStyle += "border: 1px solid black"
				Case "eventsfaults_table"
					_StringStyle = Document.GetStringStyle(Color.Black, _
								Color.WhiteSmoke, _fontTitle)
					_StringStyle += "border: 1px solid black"
				Case "warningred"
					_StringStyle = Document.GetStringStyle(Nothing, _
								Color.Red, _fontSmall)
				Case "fileinfo_values", "identification_values", "vehiclesused_values"
					_StringStyle = Document.GetStringStyle(Nothing, _
								Color.WhiteSmoke, _fontNormal)
				Case "vehiclesused_labels", "identification_labels", "fileinfo_labels"
					_StringStyle = Document.GetStringStyle(Color.Black, _
								Color.AliceBlue, _fontTitle)
				Case "identification_title"
					_StringStyle = "border-bottom: 1px solid black"
				Case "vehiclesused_title"
					_StringStyle = "border-bottom: 1px solid black"
				Case "eventsfaults_title"
					_StringStyle = "border-bottom: 1px solid black"
				Case Else
					_StringStyle = Document.GetStringStyle(Nothing, _
								Nothing, _fontNormal)
			End Select
			_Document.Styles(i).StringStyle = _StringStyle
		Next
		' The fonts are only needed to build the style strings, so they are released before the
		' page is written.
		_fontTitle.Dispose()
		_fontNormal.Dispose()
		_fontSmall.Dispose()
		_Document.DoWriteHTML(_PathFileOutputHTML)
		Return Ixtavex.Common.IO.File.Exists(_PathFileOutputHTML)
	End Function

	''' <summary>
	''' Works head-first: entry 0 is sent with its matching Card14, HolderName and FileName; on
	''' success it is deleted and the config saved at once, so it is not sent again; the first
	''' failure stops the loop and leaves the remaining entries for a later call.
	''' </summary>
	Public Shared Sub TransferCardsToCentral()
		Dim _Config As Config = Config.GetInstance
		While _Config.TransferCards.Count > 0
			If WebComm.SendTransferCard(_Config.TransferCards(0), _
				_Config.TransferCards.Card14(0), _Config.TransferCards.HolderName(0), _
				_Config.TransferCards.FileName(0)) = False Then
				Exit Sub
			Else
				_Config.TransferCards.Delete(0)
				_Config.DoSaveFile()
			End If
		End While
	End Sub

	''' <summary>
	''' Returns False for equipment other than Card and VU, when the card identification or VU
	''' header is missing, or when the report cannot be written. Only the first cnt of the ten label
	''' and value slots are used: 4 for a card, 3 for a VU.
	''' </summary>
	Public Shared Function CreateMailRegister(ByVal mailTo As String, ByVal pathFileTGD As String, _
			ByVal resumHTML As Boolean) As Boolean
		Dim _Config As Config = Config.GetInstance
		Dim FileInfo As FileTGD.IFileInfo = FileTGD.Factory.CreateNewInstance(pathFileTGD)
		Dim cnt As Integer, bodyMail As String, arrLabels(9) As String, arrValues(9) As String
		Select Case FileInfo.EquipmentType
			Case FileTGD.Dictionary.eEquipmentType.Card
				' Formatear mail contenido del fichero
				Dim _FileCard As New FileTGD.FileCard
				_FileCard.DoRead(pathFileTGD)
				If _FileCard.Identification Is Nothing Then Return False
				arrLabels(0) = _Config.GetIDI("Tarjeta", "Targeta")
				arrLabels(1) = _Config.GetIDI("Nombre conductor", "Nom conductor")
				arrLabels(2) = _Config.GetIDI("Fecha descarga", "Data descàrrega")
				arrLabels(3) = _Config.GetIDI("Autoridad", "Autoritat")
				' Produces the card's issuing state code in brackets followed by its 14-character
				' number.
				arrValues(0) = "[" & _FileCard.Identification.FullCardNumber.CardNumber.IssuingMemberState.AlphaCode & "] " _
										 & _FileCard.Identification.FullCardNumber.CardNumber.Number14
				arrValues(1) = _FileCard.Identification.Holder.LargeName
				arrValues(2) = String.Format("{0:dd/MM/yy HH:mm}", _FileCard.CreationDate)
				arrValues(3) = _FileCard.Identification.IssuingAuthorityName
				cnt = 4
			Case FileTGD.Dictionary.eEquipmentType.VU
				' Formatear mail contenido del fichero
				Dim _FileVU As New FileTGD.FileVU
				_FileVU.DoRead(pathFileTGD)
				If _FileVU.vuResumHeader Is Nothing Then Return False
				arrLabels(0) = _Config.GetIDI("Matrícula", "Vehicle")
				arrLabels(1) = _Config.GetIDI("Bastidor", "Bastidor")
				arrLabels(2) = _Config.GetIDI("Fecha descarga", "Data descàrrega")
				arrValues(0) = "[" & _FileVU.vuResumHeader.VehicleRegistration.Nation.AlphaCode & "] " _
                            & _FileVU.vuResumHeader.VehicleRegistration.Matricula
				arrValues(1) = _FileVU.vuResumHeader.VehicleIdentificationNumber
				' The VU date comes from the factory's FileInfo, while the card date comes from
				' the FileCard itself.
				arrValues(2) = String.Format("{0:dd/MM/yy HH:mm}", FileInfo.CreationDate)
				cnt = 3
			Case Else
				Return False
		End Select
		' Formatear mail cuerpo del mail
		bodyMail = "<TABLE STYLE='font-family: Arial,Tahoma'>"
		bodyMail += "<TR><TD>"
		bodyMail += _Config.GetIDI("Adjunto a este correo-e fichero de tacógrafo digital con las siguientes características", _
																		"S'adjunta a aquest correu-e fitxer de tacògraf digital amb les següents característiques") & ":"
		bodyMail += "</TD></TR>"
		bodyMail += CrLf
		bodyMail += "<table STYLE='font-family: Arial,Tahoma'>" + CrLf
		bodyMail += "<tr><td><br /></td></tr>"
		' One row per used slot, with the label followed by a colon and the value in bold.
		For x As Integer = 0 To cnt - 1
			bodyMail += "<tr>"
            bodyMail += "<td>" + arrLabels(x) + ":</td><td><B>" + arrValues(x) + "</B></td>" + CrLf
			bodyMail += "</tr>"
		Next
		bodyMail += "</table>" + CrLf
		' Nombre del fichero html de informe
		Dim pathFileHTML As String = String.Empty, nameFileHTML As String, _
					configTO As String, configCC As String
		' Without resumHTML, pathFileHTML stays empty, and that empty path is what DoWriteMail
		' receives as the attachment.
		If resumHTML Then
			nameFileHTML = Ixtavex.Common.IO.File.GetShortFileName(pathFileTGD)
			nameFileHTML = Ixtavex.Common.IO.File.ChangeExtension(nameFileHTML, "html")
			' The mail folder is made here too: MailTXT makes it only after this report is written into it.
			Ixtavex.Common.IO.Directory.Exists(Config.GetTemporalFolderMail, True)
			pathFileHTML = Config.GetTemporalFolderMail & "\" & nameFileHTML
			If (DoWriteNameHTML(pathFileTGD, pathFileHTML) = False) Then Return False
		End If
        ' A Fixe account type takes the address from the config. Otherwise TO uses the mailTo
        ' argument and CC is left empty.
        If (_Config.MailTypeTO = eMailAccountType.Fixe) Then
            configTO = _Config.MailTO
        Else : configTO = mailTo
        End If
        If (_Config.MailTypeCC = eMailAccountType.Fixe) Then
            configCC = _Config.MailCC
        Else : configCC = String.Empty
        End If
		Return MailTXT.DoWriteMail(configTO, configCC, "Obrator files", bodyMail, _
										pathFileTGD, pathFileHTML)
	End Function

End Class
