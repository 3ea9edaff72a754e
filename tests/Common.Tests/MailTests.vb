Imports System.Net
Imports System.Net.Sockets
Imports Ixtavex.Common.Mail

' The SMTP instance is a shared singleton: its tests live in one class, so they run one at a time.
Public Class MailTests

    ' A one-connection SMTP server on 127.0.0.1 that keeps the envelope and the data it gets.
    Private Class SmtpSink
        ''' <summary>
        ''' Port 0 lets the operating system choose a free port, and Port reads the real one back
        ''' after Start, so parallel runs never clash on a fixed port.
        ''' </summary>
        Public ReadOnly Listener As New TcpListener(IPAddress.Loopback, 0)
        Public ReadOnly Recipients As New List(Of String)
        Public Data As String = ""
        Public ReadOnly Done As Threading.Tasks.Task

        Public Sub New()
            Listener.Start()
            ' Serve runs on a thread-pool task and fills Recipients and Data there. Tests wait on
            ' Done before reading them, so the reads come after the server's writes.
            Done = Threading.Tasks.Task.Run(AddressOf Serve)
        End Sub

        Public ReadOnly Property Port As Integer
            Get
                Return CType(Listener.LocalEndpoint, IPEndPoint).Port
            End Get
        End Property

        Private Sub Serve()
            ' Only one connection is accepted. After it closes, the listener stops, so a second
            ' connection from the client would be refused.
            Using client As TcpClient = Listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New IO.StreamReader(stream, Text.Encoding.ASCII)
                Dim writer As New IO.StreamWriter(stream, Text.Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
                writer.WriteLine("220 localhost")
                Do
                    Dim line As String = reader.ReadLine()
                    If line Is Nothing Then Exit Do
                    ' Only the first word counts, in upper case. MAIL FROM and any other verb fall
                    ' to Case Else and get 250, so any sender is accepted, and the EHLO reply
                    ' never offers STARTTLS.
                    Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                    Select Case verb
                        Case "EHLO", "HELO"
                            writer.WriteLine("250 localhost")
                        Case "RCPT"
                            ' Everything after the colon is kept, so "RCPT TO:<x>" is stored as
                            ' "<x>". This is why the expected recipients keep their angle
                            ' brackets.
                            Recipients.Add(line.Substring(line.IndexOf(":"c) + 1).Trim())
                            writer.WriteLine("250 OK")
                        Case "DATA"
                            writer.WriteLine("354 go on")
                            Dim sb As New Text.StringBuilder
                            Do
                                Dim d As String = reader.ReadLine()
                                ' The message ends at a lone "." line. Lines are rejoined with
                                ' AppendLine and dot-stuffing is not undone, so Data holds the
                                ' lines as sent.
                                If d Is Nothing OrElse d = "." Then Exit Do
                                sb.AppendLine(d)
                            Loop
                            Data = sb.ToString()
                            writer.WriteLine("250 OK")
                        Case "QUIT"
                            writer.WriteLine("221 bye")
                            Exit Do
                        Case Else
                            writer.WriteLine("250 OK")
                    End Select
                Loop
            End Using
            Listener.Stop()
        End Sub
    End Class

    ' FrmSendMailPdts sends each queued file with its attachment, then deletes the file.
    <Fact>
    Public Sub SendsMessageWithAttachmentToLocalServer()
        Dim sink As New SmtpSink
        Dim attach As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".TGD")
        IO.File.WriteAllText(attach, "card download")

        Dim msg As New Message
        msg.From = New Address("""Office"" office@example.com")
        msg.To.Add("driver@example.com")
        msg.CC.Add("boss@example.com")
        msg.Subject = "Card download"
        msg.BodyHTML = "<p>See attachment</p>"
        msg.AttachAdd(attach)

        Dim smtp As SMTP = SMTP.GetInstance
        ' The SMTP object is one shared instance, so each test disconnects first to drop any
        ' connection left by another test.
        smtp.DisConnect()
        Assert.True(smtp.Connect("127.0.0.1", sink.Port, "", "", False), smtp.LastErrorString)
        Dim sent As Boolean = smtp.Send(msg)
        smtp.DisConnect()
        Assert.True(sent, smtp.LastErrorString)
        ' Waiting on Done makes sure the server has finished writing Recipients and Data before
        ' they are read. The 10-second limit stops a stalled exchange from hanging the run.
        Assert.True(sink.Done.Wait(10000))
        IO.File.Delete(attach)

        ' The order is expected to be To recipients first, then CC.
        Assert.Equal(New String() {"<driver@example.com>", "<boss@example.com>"}, sink.Recipients.ToArray())
        Assert.Contains("Subject: Card download", sink.Data)
        Assert.Contains(IO.Path.GetFileName(attach), sink.Data)
        Assert.Contains(Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("card download")), sink.Data)
        ' Splitting on the first base64 transfer-encoding header takes what follows it, which the
        ' test expects to be the HTML body, placed before the attachment part.
        Dim bodyPart As String = Text.RegularExpressions.Regex.Split(sink.Data, "content-transfer-encoding: base64", Text.RegularExpressions.RegexOptions.IgnoreCase)(1)
        ' The encoded body runs up to the next "--" boundary. Line breaks are removed before
        ' decoding because base64 lines are wrapped.
        Dim body As String = Text.Encoding.UTF8.GetString(Convert.FromBase64String(bodyPart.Substring(0, bodyPart.IndexOf("--")).Replace(vbCr, "").Replace(vbLf, "")))
        Assert.Contains("<p>See attachment</p>", body)
        ' Besides the given HTML, the sent body is expected to carry a confidentiality notice
        ' added on send.
        Assert.Contains("CONFIDENTIALITY NOTICE", body)
    End Sub

    ' With sendAsync, Send returns at once and StatusSend reports the outcome.
    <Fact>
    Public Sub AsyncSendReportsItsOutcomeInStatusSend()
        Dim sink As New SmtpSink
        Dim smtp As SMTP = SMTP.GetInstance
        smtp.DisConnect()
        ' The sixth argument True selects the asynchronous send, so Send returns before the
        ' exchange ends.
        Assert.True(smtp.Connect("127.0.0.1", sink.Port, "", "", False, True))
        Assert.True(smtp.Send(New Message("a@b.c", "d@e.f", "Async", "body")))
        smtp.DisConnect()
        Assert.True(sink.Done.Wait(10000))
        Dim waited As Integer = 0
        ' The test treats a StatusSend of 1 as still sending. It polls every 50 ms for up to 10
        ' seconds and then expects 0 once the send has finished.
        While smtp.StatusSend = 1 AndAlso waited < 10000
            Threading.Thread.Sleep(50)
            waited += 50
        End While
        Assert.Equal(0, smtp.StatusSend)
        Assert.Contains("Subject: Async", sink.Data)
    End Sub

    ' FrmConfigMail's SSL box holds also for a server that takes no user name: this one offers no TLS, so nothing is sent.
    <Fact>
    Public Sub SslWithoutUserNameSendsNothingInTheClear()
        Dim sink As New SmtpSink
        Dim smtp As SMTP = SMTP.GetInstance
        smtp.DisConnect()
        ' The fifth argument True asks for SSL. The sink never offers TLS, so the send must fail,
        ' and Data must stay empty because nothing reached the DATA step.
        Assert.True(smtp.Connect("127.0.0.1", sink.Port, "", "", True))
        Dim sent As Boolean = smtp.Send(New Message("a@b.c", "d@e.f", "Secret", "body"))
        smtp.DisConnect()
        Assert.False(sent)
        Assert.Equal("", sink.Data)
    End Sub

    <Fact>
    Public Sub SendToClosedPortFailsWithLastErrorString()
        ' Starting and stopping a listener yields a port number that nothing is listening on, so a
        ' connection to it is refused.
        Dim closed As New TcpListener(IPAddress.Loopback, 0)
        closed.Start()
        Dim port As Integer = CType(closed.LocalEndpoint, IPEndPoint).Port
        closed.Stop()

        Dim smtp As SMTP = SMTP.GetInstance
        smtp.DisConnect()
        ' Connect is expected to succeed even with nothing listening, so the refusal can only
        ' surface from Send, which must then fill LastErrorString.
        Assert.True(smtp.Connect("127.0.0.1", port, "", "", False))
        Dim sent As Boolean = smtp.Send(New Message("a@b.c", "d@e.f", "s", "b"))
        smtp.DisConnect()
        Assert.False(sent)
        Assert.NotEqual("", smtp.LastErrorString)
    End Sub

    <Fact>
    Public Sub SendWithoutConnectFails()
        Dim smtp As SMTP = SMTP.GetInstance
        smtp.DisConnect()
        ' With no connection, Send must return False and still leave an error text behind.
        Assert.False(smtp.Send(New Message("a@b.c", "d@e.f", "s", "b")))
        Assert.NotEqual("", smtp.LastErrorString)
    End Sub

    ' The recipient lists are filled from ";"-separated text typed in FrmConfig and FrmInputMail.
    <Fact>
    Public Sub AddressCollectionKeepsAddressesUniqueIgnoringCase()
        ' The text holds a duplicate that differs only in case, spaces around entries and empty
        ' entries from ";;". The test expects two addresses to remain.
        Dim col As New AddressCollection("a@b.c; ""X"" x@y.z;A@B.C;;")
        ' Adding an address already present in another case is expected to be ignored, so the
        ' first display name "X" stays.
        col.Add("X@Y.Z", "Other")
        Assert.Equal(2, col.Count)
        ' Entries are joined by ";" with no spaces, and a display name appears quoted before its
        ' address.
        Assert.Equal("a@b.c;""X"" x@y.z", col.GetStringNameAndAddresses())
    End Sub
End Class
