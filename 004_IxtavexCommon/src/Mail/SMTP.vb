Imports System.Net.Mail

Namespace Mail

Partial Public Class SMTP

    ''' <summary>
    ''' Sends the message on the client Connect set up: subject and HTML body in the given encoding,
    ''' the confidentiality notice appended when ConfidentialText is set. A failure returns False
    ''' with the reason in LastErrorString. The attachment files are released before returning,
    ''' so the caller may delete them. With sendAsync, StatusSend is 1 until the send ends, then 0
    ''' on success or -1 with LastErrorString set.
    ''' </summary>
    Public Function Send(ByVal _Message As Message, ByVal _Encoding As System.Text.Encoding) As Boolean
        m_LastErrorString = String.Empty

        If Not m_IsConnected Then
            m_LastErrorString = "Not connected."
            Return False
        End If

        Dim mm As New MailMessage
        Try
            mm.From = New MailAddress(_Message.From.Address, _Message.From.DisplayName, _Encoding)
            pAddAddresses(mm.To, _Message.To, _Encoding)
            pAddAddresses(mm.CC, _Message.CC, _Encoding)
            pAddAddresses(mm.Bcc, _Message.BCC, _Encoding)

            mm.Subject = _Message.Subject
            mm.SubjectEncoding = _Encoding
            mm.Body = _Message.BodyHTML
            If _Message.ConfidentialText Then mm.Body += pGetStrConfidencialHTML()
            mm.BodyEncoding = _Encoding
            mm.IsBodyHtml = True

            Select Case _Message.Priority
                Case Message.ePriorityType.Low
                    mm.Priority = MailPriority.Low
                Case Message.ePriorityType.High
                    mm.Priority = MailPriority.High
                Case Else
                    mm.Priority = MailPriority.Normal
            End Select

            For nInd As Integer = 0 To _Message.MaxAttach - 1
                mm.Attachments.Add(New Attachment(_Message(nInd)))
            Next

            If m_HasSendAsync Then
                m_StatusSend = 1
                AddHandler m_SmtpClientW.SendCompleted, AddressOf pSendCompleted
                m_SmtpClientW.SendAsync(mm, mm)
                Return True
            End If

            m_SmtpClientW.Send(mm)
            mm.Dispose()
            Return True
        Catch ex As Exception
            m_LastErrorString = ex.Message
            If ex.InnerException IsNot Nothing Then m_LastErrorString += " " & ex.InnerException.Message
            m_StatusSend = -1
            RemoveHandler m_SmtpClientW.SendCompleted, AddressOf pSendCompleted
            mm.Dispose()
            Return False
        End Try
    End Function

    Private Shared Sub pAddAddresses(ByVal _Target As MailAddressCollection, ByVal _Source As AddressCollection, ByVal _Encoding As System.Text.Encoding)
        For nInd As Integer = 0 To _Source.Count - 1
            _Target.Add(New MailAddress(_Source(nInd).Address, _Source(nInd).DisplayName, _Encoding))
        Next
    End Sub

    Private Sub pSendCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        RemoveHandler CType(sender, SmtpClient).SendCompleted, AddressOf pSendCompleted
        If e.Error Is Nothing Then
            m_StatusSend = 0
        Else
            m_LastErrorString = e.Error.Message
            m_StatusSend = -1
        End If
        CType(e.UserState, MailMessage).Dispose()
    End Sub

End Class

End Namespace
