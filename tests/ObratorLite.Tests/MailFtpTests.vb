Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports ObratorLite

''' <summary>Sending the pending mails (J7) and uploading by FTP (the FTP step of a read or an import, FrmConfig's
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
            Assert.True(MailTXT.DoWriteMail("driver@example.com", String.Empty, "Obrator files", "<p>A card</p>", attach, String.Empty))
            Using form As New FrmSendMailPdts With {.Share_Automatic = False}
                form.Show()
                Return Click(form.btnOk, DialogResult.OK)
            End Using
        Finally
            c.fSet_MailCfg(CStr(old(0)), CInt(old(1)), CStr(old(2)), CStr(old(3)), CStr(old(4)), CBool(old(5)))
        End Try
    End Function

    ' J7: the register is sent with its attachment to the configured server, then it and its attachment's copy go.
    <Fact>
    Public Sub PendingMailIsSentWithItsAttachmentAndThenDeleted()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        Dim received As Threading.Tasks.Task(Of String) = SmtpSink(listener)
        Assert.Contains(" 1 ", SendPending(CType(listener.LocalEndpoint, IPEndPoint).Port).Single)
        Assert.True(received.Wait(10000))
        Assert.Contains("RCPT TO:<driver@example.com>", received.Result)
        Assert.Contains("Subject: Obrator files", received.Result)
        Assert.Contains(Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("card download")), received.Result)
        Assert.Empty(IO.Directory.GetFiles(Config.GetTemporalFolderMail))
    End Sub

    ' J7: with no server listening the error is shown, nothing counts as sent and the register stays for next time.
    <Fact>
    Public Sub WithTheMailServerDownTheRegisterStays()
        Dim texts As List(Of String) = SendPending(FreePort())
        Assert.StartsWith("ERROR:", texts.First)
        Assert.Contains(" 0 ", texts.Last)
        Assert.Equal(2, IO.Directory.GetFiles(Config.GetTemporalFolderMail).Length)
        IO.Directory.Delete(Config.GetTemporalFolderMail, True)
    End Sub

End Class
