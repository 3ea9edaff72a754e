' Static helpers wrap System.IO file operations and report failure as False or 0 instead of
' throwing. Copy and Move do nothing when both paths match after trimming and lowercasing. Move
' checks existence and the overwrite flag itself. Write turns each character into one byte and
' hands it to pWrite, which appends or recreates the file; WriteLine appends text plus a newline.
Imports System.io

Namespace IO

	Public Class File

		Public Shared Function GetDirectoryName(ByVal _PathFileName As String) As String
			Return Path.GetDirectoryName(_PathFileName)
		End Function
		Public Shared Function GetShortFileName(ByVal _PathFileName As String) As String
			Return Path.GetFileName(_PathFileName)
		End Function
		Public Shared Function ChangeExtension(ByVal _FileName As String, _
												ByVal _Extension As String) As String
			Return Path.ChangeExtension(_FileName, _Extension)
		End Function
		''' <summary>
		''' Any error, such as a missing file, yields 0, so an absent file looks the same as an
		''' empty one.
		''' </summary>
		Public Shared Function GetFileLen(ByVal _PathFileName As String) As Long
			Try
				Return FileLen(_PathFileName)
			Catch ex As Exception
				Return 0
			End Try
		End Function

		Public Shared Function Exists(ByVal _PathFileName As String) As Boolean
			Try
				Return System.IO.File.Exists(_PathFileName)
			Catch ex As Exception
				Return False
			End Try
		End Function

		''' <summary>
		''' Returns True when the file is already absent, and False only when the check or the
		''' deletion throws.
		''' </summary>
		Public Shared Function Delete(ByVal _PathFileName As String) As Boolean
			Try
				If System.IO.File.Exists(_PathFileName) Then System.IO.File.Delete(_PathFileName)
				Return True
			Catch ex As Exception
				Return False
			End Try
		End Function


		Public Shared Function Copy(ByVal _SourceFileName As String, _
										 ByVal _DestFileName As String) As Boolean
			Return pCopy(_SourceFileName, _DestFileName, False)
		End Function
		Public Shared Function Copy(ByVal _SourceFileName As String, _
										 ByVal _DestFileName As String, _
										 ByVal _Overwrite As Boolean) As Boolean
			Return pCopy(_SourceFileName, _DestFileName, _Overwrite)
		End Function

		Private Shared Function pCopy(ByVal _SourceFileName As String, _
									ByVal _DestFileName As String, _
									ByVal _Overwrite As Boolean) As Boolean
			Try
				' Paths that are equal after trimming and lowercasing, e.g. "A.txt " and "a.TXT",
				' count as one file: nothing is copied and True is returned.
				If _SourceFileName.Trim.ToLower <> _DestFileName.Trim.ToLower Then
					System.IO.File.Copy(_SourceFileName, _DestFileName, _Overwrite)
				End If
				Return True
			Catch ex As Exception
				Return False
			End Try
		End Function

		Public Shared Function Move(ByVal _SourceFileName As String, _
								   ByVal _DestFileName As String, _
								   ByVal _Overwrite As Boolean) As Boolean
			Try
				If _SourceFileName.Trim.ToLower <> _DestFileName.Trim.ToLower Then
					' Returns False when the source is missing, or when the destination exists and
					' overwrite is off. Otherwise the destination is deleted first, because
					' File.Move is called without an overwrite flag.
					If Not Exists(_SourceFileName) Then Return False
					If Exists(_DestFileName) Then
						If Not _Overwrite Then
							Return False
						Else
							Delete(_DestFileName)
						End If
					End If
					System.IO.File.Move(_SourceFileName, _DestFileName)
				End If
				Return True
			Catch ex As Exception
				Return False
			End Try
		End Function


		Public Shared Function Write(ByVal _PathFileName As String, _
									 ByVal _String As String, _
									 ByVal _Append As Boolean) As Boolean
			Try
				Return pWrite(_PathFileName, _String, _Append)
			Catch ex As Exception
				Return False
			End Try
		End Function
		Private Shared Function pWrite(ByVal _PathFileName As String, _
									 ByVal _String As String, _
									 ByVal _Append As Boolean) As Boolean

			Dim xFileBuffer() As Byte
			Dim xOriginal() As Char = _String.ToCharArray
			ReDim xFileBuffer(xOriginal.Length - 1)
			For i As Integer = 0 To xOriginal.Length - 1
				' Each character becomes one byte; a character code above 255 makes CByte throw,
				' and Write turns that into False.
				xFileBuffer(i) = CByte(AscW(xOriginal(i)))
			Next

			Dim xFileMode As FileMode
			If _Append Then
				xFileMode = FileMode.Append
			Else
				' The file is deleted first because CreateNew fails on an existing file.
				Delete(_PathFileName)
				xFileMode = FileMode.CreateNew
			End If

			' In non-append mode, an empty string still returns False after the file has been
			' deleted.
			If xOriginal.Length = 0 Then Return False

			Dim xFileStream As New FileStream(_PathFileName, xFileMode, FileAccess.Write, FileShare.None)
			Try
				xFileStream.Write(xFileBuffer, 0, xFileBuffer.Length)
				xFileStream.Flush()
			Finally
				' Closing in Finally releases the FileShare.None lock even when the write throws.
				xFileStream.Close()
			End Try
			Return True

		End Function
		Public Shared Sub WriteLine(ByVal _PathFileName As String, _
									ByVal _String As String)
			'Compatibilidad hacia atrás.
			_String += vbNewLine
			Write(_PathFileName, _String, True)
		End Sub


	End Class

End Namespace
