' Stand-in for a tachograph driver card (part of stubs/VirtualTachoCard): a Gen1 driver card whose files come
' from a driver card download file, answering the commands of a card download (Annex 1B Appendix 2):
' SELECT FILE, READ BINARY, UPDATE BINARY (EF Card_Download only), PERFORM HASH OF FILE and
' PSO: COMPUTE DIGITAL SIGNATURE (which gives the signature stored in the file for the hashed EF).
Public Class TachoCard

    ' TS 3B, T0 80 (TD1 follows), TD1 01 (T=1), TCK 81.
    Public Shared ReadOnly Atr As Byte() = {&H3B, &H80, &H1, &H81}

    Private Shared ReadOnly TachographAid As Byte() = {&HFF, &H54, &H41, &H43, &H48, &H4F}
    Private Const FID_MF As Integer = &H3F00
    Private Const FID_DF_TACHOGRAPH As Integer = &H500
    Private Const FID_CARD_DOWNLOAD As Integer = &H50E

    Private ReadOnly m_Data As New Dictionary(Of Integer, Byte())
    Private ReadOnly m_Signature As New Dictionary(Of Integer, Byte())
    Private m_Df As Integer
    Private m_Ef As Integer
    Private m_Hashed As Integer

    ''' <summary>Reads the records of a download file: EF id (2 bytes), type (0 data, 1 signature), length (2 bytes), data.</summary>
    Public Sub New(downloadFile As Byte())
        Dim pos As Integer = 0
        Do While pos + 5 <= downloadFile.Length
            Dim fid As Integer = downloadFile(pos) * 256 + downloadFile(pos + 1)
            Dim len As Integer = downloadFile(pos + 3) * 256 + downloadFile(pos + 4)
            If pos + 5 + len > downloadFile.Length Then Throw New InvalidDataException("Record of EF " & Hex(fid) & " runs past the end of the file.")
            Dim data(len - 1) As Byte
            Array.Copy(downloadFile, pos + 5, data, 0, len)
            Select Case downloadFile(pos + 2)
                Case 0 : m_Data(fid) = data
                Case 1 : m_Signature(fid) = data
            End Select
            pos += 5 + len
        Loop
        If Not m_Data.ContainsKey(&H520) Then Throw New InvalidDataException("No EF Identification (0520): not a Gen1 driver card download file.")
        Reset()
    End Sub

    ''' <summary>Power on or reset: the MF is selected and no EF.</summary>
    Public Sub Reset()
        m_Df = FID_MF
        m_Ef = -1
        m_Hashed = -1
    End Sub

    ''' <summary>Answers one command APDU with its response (data, SW1, SW2).</summary>
    Public Function Answer(apdu As Byte()) As Byte()
        If apdu.Length < 4 Then Return Sw(&H6700)
        Dim body As Byte() = {}
        Dim le As Integer = 0
        If apdu.Length = 5 Then
            le = If(apdu(4) = 0, 256, CInt(apdu(4)))
        ElseIf apdu.Length > 5 Then
            If apdu.Length < 5 + apdu(4) Then Return Sw(&H6700)
            body = New Byte(apdu(4) - 1) {}
            Array.Copy(apdu, 5, body, 0, body.Length)
        End If
        Dim offset As Integer = apdu(2) * 256 + apdu(3)

        Select Case apdu(1)
            Case &HA4
                Return SelectFile(apdu(2), body)
            Case &HB0
                If m_Ef < 0 Then Return Sw(&H6986)
                Return ReadBinary(m_Data(m_Ef), offset, le)
            Case &HD6
                If m_Ef < 0 Then Return Sw(&H6986)
                If m_Ef <> FID_CARD_DOWNLOAD Then Return Sw(&H6982)
                If offset + body.Length > m_Data(m_Ef).Length Then Return Sw(&H6B00)
                Array.Copy(body, 0, m_Data(m_Ef), offset, body.Length)
                Return Sw(&H9000)
            Case &H2A
                If offset = &H9000 Then
                    ' PERFORM HASH OF FILE of the current EF.
                    If m_Ef < 0 Then Return Sw(&H6986)
                    m_Hashed = m_Ef
                    Return Sw(&H9000)
                ElseIf offset = &H9E9A Then
                    ' PSO: COMPUTE DIGITAL SIGNATURE of the last hash.
                    If m_Hashed < 0 OrElse Not m_Signature.ContainsKey(m_Hashed) Then Return Sw(&H6985)
                    Return ReadBinary(m_Signature(m_Hashed), 0, m_Signature(m_Hashed).Length)
                End If
                Return Sw(&H6A86)
            Case Else
                Return Sw(&H6D00)
        End Select
    End Function

    Private Function SelectFile(p1 As Byte, body As Byte()) As Byte()
        If p1 = 4 Then
            ' By name: only the Gen1 tachograph application is on this card.
            If body.Length <> TachographAid.Length OrElse Not body.SequenceEqual(TachographAid) Then Return Sw(&H6A82)
            Return SelectDf(FID_DF_TACHOGRAPH)
        End If
        If body.Length <> 2 Then Return Sw(&H6700)
        Dim fid As Integer = body(0) * 256 + body(1)
        If fid = FID_MF OrElse fid = FID_DF_TACHOGRAPH Then Return SelectDf(fid)
        ' EF ICC and EF IC sit in the MF, the others in DF Tachograph.
        If Not m_Data.ContainsKey(fid) OrElse (fid < &H100) <> (m_Df = FID_MF) Then Return Sw(&H6A82)
        m_Ef = fid
        Return Sw(&H9000)
    End Function

    Private Function SelectDf(fid As Integer) As Byte()
        m_Df = fid
        m_Ef = -1
        Return Sw(&H9000)
    End Function

    Private Shared Function ReadBinary(data As Byte(), offset As Integer, le As Integer) As Byte()
        If offset >= data.Length AndAlso le > 0 Then Return Sw(&H6B00)
        Dim n As Integer = Math.Max(0, Math.Min(le, data.Length - offset))
        Dim reply(n + 1) As Byte
        Array.Copy(data, offset, reply, 0, n)
        ' Fewer bytes than asked: "end of file reached before reading Le bytes".
        Dim status As Integer = If(n < le, &H6282, &H9000)
        reply(n) = CByte(status >> 8)
        reply(n + 1) = CByte(status And &HFF)
        Return reply
    End Function

    Private Shared Function Sw(status As Integer) As Byte()
        Return {CByte(status >> 8), CByte(status And &HFF)}
    End Function

End Class
