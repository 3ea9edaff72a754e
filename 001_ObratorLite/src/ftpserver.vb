' Uploads files over FTP to the root of a configured host using FtpWebRequest and user
' credentials. SaveFTPTemp stages a file in the temporary FTP folder. SendPendingFiles uploads the
' matching files of a given folder with SendFile, which deletes each local file after a completed
' transfer. Every attempt adds a line to the FTP log, which GetLogLines reads back.
Imports System.IO
Imports System.Net

Public Class FTPServer
    Private _hostName As String
    Public Property HostName() As String
        Get
            Return _hostName
        End Get
        Set(ByVal value As String)
            _hostName = value
        End Set
    End Property

    Private _userName As String
    Public Property UserName() As String
        Get
            Return _userName
        End Get
        Set(ByVal value As String)
            _userName = value
        End Set
    End Property

    Private _password As String
    Public Property Password() As String
        Get
            Return _password
        End Get
        Set(ByVal value As String)
            _password = value
        End Set
    End Property


    Public Sub New(ByVal hostName As String, ByVal userName As String, ByVal password As String)
        _hostName = hostName
        _userName = userName
        _password = password
    End Sub

    ''' <summary>
    ''' Opens an upload stream for test.txt and closes it without writing. Success returns True,
    ''' while a refusal, a bad login or the 8-second timeout surfaces as an exception rather than
    ''' False.
    ''' </summary>
    Public Function IsFTPConnectionOk() As Boolean
        Dim strFullPathFileName As String = ("ftp://" + (Me.HostName + "/test.txt"))
        Dim ftpRequest As FtpWebRequest = CType(WebRequest.Create(strFullPathFileName), FtpWebRequest)
        ftpRequest.Timeout = 8000
        ftpRequest.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        ftpRequest.Credentials = New NetworkCredential(Me.UserName, Me.Password)

        ftpRequest.ContentLength = 100

        Dim dumStream As Stream = ftpRequest.GetRequestStream
        dumStream.Close()

        Return True
    End Function

    Public Sub SendFile(ByVal pathFileName As String)
        Dim reader As FileStream
        Dim ftpRequest As FtpWebRequest
        Dim ftpStream As Stream
        Dim fileBuffer As Byte()
        Dim strFullPathFileName As String
        Dim newCredential As ICredentials = New NetworkCredential(Me.UserName, Me.Password)

        ' The remote name is only the local file name at the host root, so equal names from
        ' different folders map to one remote path.
        strFullPathFileName = "ftp://" + Me.HostName + "/" + Path.GetFileName(pathFileName)
        ftpRequest = CType(WebRequest.Create(strFullPathFileName), FtpWebRequest)
        ftpRequest.Timeout = 30000
        ftpRequest.Method = WebRequestMethods.Ftp.UploadFile
        ftpRequest.Credentials = newCredential

        reader = New FileStream(pathFileName, FileMode.Open)
        ' The whole file is read into memory. An upper bound of Length - 1 gives exactly Length
        ' bytes, and a file beyond Int32 range makes Convert.ToInt32 throw.
        ReDim fileBuffer(Convert.ToInt32(reader.Length - 1))
        reader.Read(fileBuffer, 0, fileBuffer.Length)
        reader.Close()

        ftpRequest.ContentLength = fileBuffer.Length
        ftpStream = ftpRequest.GetRequestStream()
        Try
            ftpStream.Write(fileBuffer, 0, fileBuffer.Length)
        Finally
            ftpStream.Close()
        End Try

        ' GetResponse waits for the server to finish the transfer. Any exception before the delete
        ' leaves the local file in place, so a later SendPendingFiles run tries it again.
        Dim respon As FtpWebResponse = CType(ftpRequest.GetResponse, FtpWebResponse)
        respon.Close()

        Ixtavex.Common.IO.File.Delete(pathFileName)
    End Sub

    Public Function SaveFTPTemp(ByVal sourceFile As String) As Boolean
        Dim oConfig As Config = Config.GetInstance
        Dim strCarpetaTemporal As String = Config.GetTemporalFolderFTP
        If Ixtavex.Common.IO.Directory.Exists(strCarpetaTemporal, True) = False Then
            Dim strError As String = oConfig.GetIDI("No se ha podido crear la carpeta temporal para los ficheros FTP: '{0}'", _
                                     "No s'ha pogut crear la carpeta temporal pels fitxers FTP: '{0}'")
            MsgBox(String.Format(strError, strCarpetaTemporal), MsgBoxStyle.Critical)
            Return False
        End If

        Dim targetFile As String = strCarpetaTemporal + "\" + Ixtavex.Common.IO.File.GetShortFileName(sourceFile)

        ' The source is already the staged file, so there is nothing to copy.
        If sourceFile.ToLower.Trim = targetFile.ToLower.Trim Then
            Return True
        End If

        ' A False result is shown to the user with the source path, and nothing is staged.
        If Ixtavex.Common.IO.File.Copy(sourceFile, targetFile, True) = False Then
            Dim strError As String = oConfig.GetIDI("Se ha producido un error durante la copia del fichero: '{0}'", _
                                     "S'ha produït un error durant la copia del fitxer: '{0}'")
            MsgBox(String.Format(strError, sourceFile), MsgBoxStyle.Critical)
            Return False
        End If

        Return True
    End Function

    Public Sub SendPendingFiles(ByVal path As String)
        Dim listFiles As List(Of String) = New List(Of String)
        listFiles = New List(Of String)
        Dim oConfig As Config = Config.GetInstance
        ' Six patterns: driver and vehicle files for each of the TachoRequest, RorData and
        ' LinkRequest formats. They are searched in the top folder only and sent in that order.
        listFiles.AddRange(Ixtavex.Common.IO.Directory.GetFiles(path, oConfig.SearchPattern_DriverFile(DigitalTacho.FileTGD.IFileInfo.eFormats.TachoRequest), System.IO.SearchOption.TopDirectoryOnly))
        listFiles.AddRange(Ixtavex.Common.IO.Directory.GetFiles(path, oConfig.SearchPattern_VehicleFile(DigitalTacho.FileTGD.IFileInfo.eFormats.TachoRequest), System.IO.SearchOption.TopDirectoryOnly))
        listFiles.AddRange(Ixtavex.Common.IO.Directory.GetFiles(path, oConfig.SearchPattern_DriverFile(DigitalTacho.FileTGD.IFileInfo.eFormats.RorData), System.IO.SearchOption.TopDirectoryOnly))
        listFiles.AddRange(Ixtavex.Common.IO.Directory.GetFiles(path, oConfig.SearchPattern_VehicleFile(DigitalTacho.FileTGD.IFileInfo.eFormats.RorData), System.IO.SearchOption.TopDirectoryOnly))
        listFiles.AddRange(Ixtavex.Common.IO.Directory.GetFiles(path, oConfig.SearchPattern_DriverFile(DigitalTacho.FileTGD.IFileInfo.eFormats.LinkRequest), System.IO.SearchOption.TopDirectoryOnly))
        listFiles.AddRange(Ixtavex.Common.IO.Directory.GetFiles(path, oConfig.SearchPattern_VehicleFile(DigitalTacho.FileTGD.IFileInfo.eFormats.LinkRequest), System.IO.SearchOption.TopDirectoryOnly))
        For Each fileName As String In listFiles
            ' Each file is tried on its own: a failure is logged with its message and the loop
            ' continues. DoEvents after each success lets the window repaint during a long batch.
            Try
                SendFile(fileName)
                Dim msg As String = String.Format("File: {0}. Transfer OK.", System.IO.Path.GetFileName(fileName))
                LogTransfer(msg, path, False)
                My.Application.DoEvents()
            Catch ex As Exception
                Dim msg As String = String.Format("File: {0}. {1}", System.IO.Path.GetFileName(fileName), ex.Message)
                LogTransfer(msg, path, True)
            End Try
        Next

    End Sub

    Private Sub LogTransfer(ByVal message As String, ByVal logPath As String, ByVal isError As Boolean)
        ' Each entry is one appended line, timestamp then message, with errors prefixed by an
        ' asterisk.
        message = Now.ToString() + " " + message + vbCrLf
        If isError Then
            message = "* " + message
        End If
        My.Computer.FileSystem.WriteAllText(Config.GetFTPLogFileName, message, True)
    End Sub

    Public Shared Function GetLogLines() As String()
        ' Starts as a one-slot array, so a missing or empty log yields a single Nothing entry
        ' rather than an empty array. Each line read grows the array by one.
        Dim salida(0) As String
        Dim iLines As Integer
        Dim rline As IO.StreamReader
        Dim strLine As String
        iLines = 0
        ' Read errors are swallowed, and the lines read so far are returned.
        Try
            rline = New IO.StreamReader(Config.GetFTPLogFileName)
            Do While Not rline.EndOfStream
                ReDim Preserve salida(iLines)
                strLine = rline.ReadLine()
                salida(iLines) = strLine
                iLines = iLines + 1
            Loop
            rline.Close()
        Catch ex As Exception

        End Try
        Return salida
    End Function
End Class
