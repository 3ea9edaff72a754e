' Stand-in for a tachograph card in a card reader: connects to the vsmartcard-vpcd virtual reader of pcscd on
' 127.0.0.1 (port 35963 unless a second argument says otherwise) and plays the Gen1 driver card of the
' download file named by its first argument. vpcd's protocol: each message is a 2-byte big-endian length and
' its bytes; a 1-byte message is a control (0 power off, 1 power on, 2 reset, 4 ATR wanted), a longer one a
' command APDU that gets its response APDU.
Imports System.Net.Sockets

Module Program

    Private Const VPCD_PORT As Integer = 35963

    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("Usage: VirtualTachoCard.exe <driver card download file> [vpcd port]")
            Return 2
        End If
        Dim card As New TachoCard(File.ReadAllBytes(args(0)))
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), VPCD_PORT)
        ' Runs until killed; when pcscd is absent or drops the card, it connects again.
        Do
            Try
                Using client As New TcpClient("127.0.0.1", port)
                    Console.WriteLine("Card inserted into vpcd on 127.0.0.1:" & port)
                    Serve(client.GetStream(), card)
                End Using
            Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is IOException
            End Try
            Threading.Thread.Sleep(500)
        Loop
    End Function

    Private Sub Serve(stream As Stream, card As TachoCard)
        Do
            Dim size As Byte() = ReadExactly(stream, 2)
            If size Is Nothing Then Return
            Dim message As Byte() = ReadExactly(stream, size(0) * 256 + size(1))
            If message Is Nothing Then Return
            If message.Length = 1 Then
                Select Case message(0)
                    Case 0, 2 : card.Reset()
                    Case 4 : Send(stream, TachoCard.Atr)
                End Select
            Else
                Send(stream, card.Answer(message))
            End If
        Loop
    End Sub

    Private Function ReadExactly(stream As Stream, count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim got As Integer = 0
        Do While got < count
            Dim n As Integer = stream.Read(buffer, got, count - got)
            If n = 0 Then Return Nothing
            got += n
        Loop
        Return buffer
    End Function

    Private Sub Send(stream As Stream, data As Byte())
        Dim message(data.Length + 1) As Byte
        message(0) = CByte(data.Length >> 8)
        message(1) = CByte(data.Length And &HFF)
        Array.Copy(data, 0, message, 2, data.Length)
        stream.Write(message, 0, message.Length)
    End Sub

End Module
