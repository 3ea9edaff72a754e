Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports ObratorLite

''' <summary>Sending the pending mails and uploading by FTP (the FTP step of a read or an import, FrmConfig's
''' FTP test), against servers on 127.0.0.1 that the tests start.</summary>
Public Class MailFtpTests

    ''' <summary>A one-connection SMTP server on 127.0.0.1 that answers every command and gives all it was sent.</summary>
    Private Shared Function SmtpSink(ByVal listener As TcpListener) As Threading.Tasks.Task(Of String)
        listener.Start()
        Return Threading.Tasks.Task.Run(
            Function()
                Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                    Dim reader As New IO.StreamReader(stream, Text.Encoding.ASCII)
                    Dim writer As New IO.StreamWriter(stream, Text.Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
                    Dim all As New Text.StringBuilder, inData As Boolean = False
                    writer.WriteLine("220 localhost")
                    Do
                        Dim line As String = reader.ReadLine()
                        If line Is Nothing Then Exit Do
                        all.AppendLine(line)
                        If inData Then
                            If line = "." Then inData = False : writer.WriteLine("250 OK")
                        ElseIf line.ToUpperInvariant = "DATA" Then
                            inData = True : writer.WriteLine("354 go on")
                        ElseIf line.ToUpperInvariant = "QUIT" Then
                            writer.WriteLine("221 bye") : Exit Do
                        Else
                            writer.WriteLine("250 OK")
                        End If
                    Loop
                    listener.Stop()
                    Return all.ToString
                End Using
            End Function)
    End Function

    Private Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    ''' <summary>Debian's python3-pyftpdlib on 127.0.0.1 (a free port), serving root with write access to user
    ''' "obrator", password "secret"; the caller kills it.</summary>
    Private Shared Function StartFtpServer(ByVal root As String, ByRef port As Integer) As Process
        port = FreePort()
        Dim server As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3",
            String.Format("-m pyftpdlib -i 127.0.0.1 -p {0} -w -d ""{1}"" -u obrator -P secret", port, root)) With {.UseShellExecute = False})
        Dim deadline As Date = Now.AddSeconds(10)
        Do
            Assert.False(server.HasExited, "The FTP server did not start: is python3-pyftpdlib installed?")
            Try
                Using probe As New TcpClient("127.0.0.1", port)
                End Using
                Return server
            Catch ex As SocketException When Now < deadline
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Function

    ''' <summary>Runs the test with FTP on, to the host given, as user "obrator"; puts the old settings back after.</summary>
    Private Shared Sub WithFtp(ByVal host As String, ByVal test As Action)
        Dim c As Config = Config.GetInstance()
        Dim old As Object() = {c.FTPActive, c.FTPHostName, c.FTPUserName, c.FTPPassword}
        c.fSet_FTP(True, host, "obrator", "secret")
        Try
            test()
        Finally
            c.fSet_FTP(CBool(old(0)), CStr(old(1)), CStr(old(2)), CStr(old(3)))
        End Try
    End Sub

    ''' <summary>Queues a register with one attachment through MailTXT and opens FrmSendMailPdts as FrmMain's
    ''' button does, with the mail server set to 127.0.0.1:port; clicks Ok and gives the message boxes' texts.</summary>
    Private Shared Function SendPending(ByVal port As Integer) As List(Of String)
        Dim c As Config = Config.GetInstance()
        Dim old As Object() = {c.MailHostName, c.MailPortNumber, c.MailFrom, c.MailUserName, c.MailPassword, c.MailEnableSSL}
        If IO.Directory.Exists(Config.GetTemporalFolderMail) Then IO.Directory.Delete(Config.GetTemporalFolderMail, True)
        Dim attach As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".TGD")
        IO.File.WriteAllText(attach, "card download")
        c.fSet_MailCfg("127.0.0.1", port, "office@example.com", String.Empty, String.Empty, False)
        Try
            Assert.True(MailTXT.DoWriteMail("driver@example.com;fleet@example.com", String.Empty, "Obrator files", "<p>A card</p>", attach, String.Empty))
            Using form As New FrmSendMailPdts With {.Share_Automatic = False}
                form.Show()
                Return Click(form.btnOk, DialogResult.OK)
            End Using
        Finally
            c.fSet_MailCfg(CStr(old(0)), CInt(old(1)), CStr(old(2)), CStr(old(3)), CStr(old(4)), CBool(old(5)))
        End Try
    End Function

    ' The register is sent with its attachment to each address of its list through the configured server, then it and its attachment's copy go.
    <Fact>
    Public Sub PendingMailIsSentWithItsAttachmentAndThenDeleted()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        Dim received As Threading.Tasks.Task(Of String) = SmtpSink(listener)
        Assert.Contains(" 1 ", SendPending(CType(listener.LocalEndpoint, IPEndPoint).Port).Single)
        Assert.True(received.Wait(10000))
        Assert.Contains("RCPT TO:<driver@example.com>", received.Result)
        Assert.Contains("RCPT TO:<fleet@example.com>", received.Result)
        Assert.Contains("Subject: Obrator files", received.Result)
        Assert.Contains(Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("card download")), received.Result)
        Assert.Empty(IO.Directory.GetFiles(Config.GetTemporalFolderMail))
    End Sub

    ' With no server listening the error is shown, nothing counts as sent and the register stays for next time.
    <Fact>
    Public Sub WithTheMailServerDownTheRegisterStays()
        Dim texts As List(Of String) = SendPending(FreePort())
        Assert.StartsWith("ERROR:", texts.First)
        Assert.Contains(" 0 ", texts.Last)
        Assert.Equal(2, IO.Directory.GetFiles(Config.GetTemporalFolderMail).Length)
        IO.Directory.Delete(Config.GetTemporalFolderMail, True)
    End Sub

    ' The FTP step of an import (as of a read): the file is staged in FTPTemp and uploaded with its content to the
    ' configured server and folder; the staged copy goes and the FTP log says so.
    <Fact>
    Public Sub ImportedFileIsUploadedToTheConfiguredFtpFolder()
        Dim source As String = NewFolder(), archive As String = NewFolder(), root As String = NewFolder(), port As Integer
        Dim name As String = "C_E123456789012301_JG_20240305_1026.TGD", content As Byte() = DriverCardFile("GARCIA", "JUAN")
        IO.Directory.CreateDirectory(IO.Path.Combine(root, "in"))
        IO.File.WriteAllBytes(IO.Path.Combine(source, name), content)
        Using server As Process = StartFtpServer(root, port)
            Try
                WithFtp("127.0.0.1:" & port & "/in", Sub() WithPaths(archive, archive, String.Empty, source,
                    Sub()
                        Using form As New FrmImportFiles
                            form.Show()
                            Click(form.btnImport, DialogResult.OK)
                            Dim deadline As Date = Now.AddSeconds(30)
                            While form.bgrWorker.IsBusy AndAlso Now < deadline
                                Application.DoEvents()
                                Threading.Thread.Sleep(50)
                            End While
                        End Using
                    End Sub))
            Finally
                server.Kill()
            End Try
        End Using
        Assert.Equal(content, IO.File.ReadAllBytes(IO.Path.Combine(root, "in", name)))
        Assert.False(IO.File.Exists(Config.GetTemporalFolderFTP & "\" & name))
        Assert.Contains(FTPServer.GetLogLines, Function(line) line.EndsWith(name & ". Transfer OK."))
    End Sub

    ' With the FTP server down the staged file stays for the next run and the log shows the error.
    <Fact>
    Public Sub WithTheFtpServerDownTheStagedFileStays()
        Dim file As String = IO.Path.Combine(NewFolder(), "C_E123456789012301_JG_20240305_1026.TGD")
        IO.File.WriteAllBytes(file, DriverCardFile("GARCIA", "JUAN"))
        Dim ftp As New FTPServer("127.0.0.1:" & FreePort(), "obrator", "secret")
        Assert.True(ftp.SaveFTPTemp(file))
        ftp.SendPendingFiles(Config.GetTemporalFolderFTP)
        Dim staged As String = Config.GetTemporalFolderFTP & "\" & IO.Path.GetFileName(file)
        Assert.True(IO.File.Exists(staged))
        IO.File.Delete(staged)
        Assert.StartsWith("* ", FTPServer.GetLogLines.Last)
    End Sub

    ' FrmConfig's FTP test saves the dialog and uploads its test file to the server typed in.
    <Fact>
    Public Sub FtpTestButtonUploadsTheTestFile()
        Dim root As String = NewFolder(), paths As String = NewFolder(), port As Integer
        Using server As Process = StartFtpServer(root, port)
            Try
                WithFtp(String.Empty, Sub() WithPaths(paths, paths, String.Empty, String.Empty,
                    Sub()
                        Using form As New FrmConfig
                            form.Show()
                            form.chkComActive.Checked = False ' no mail settings to check
                            form.TabControlG.SelectTab(4)
                            form.chkFTPActive.Checked = True
                            form.iFTPServerIP.Text = "127.0.0.1:" & port
                            form.iFTPUser.Text = "obrator"
                            form.iFTPPassword.Text = "secret"
                            Assert.Contains("verificada", Click(form.btnTestFTP, DialogResult.OK).Single)
                        End Using
                    End Sub))
            Finally
                server.Kill()
            End Try
        End Using
        Assert.True(IO.File.Exists(IO.Path.Combine(root, "test.txt")))
    End Sub

End Class
