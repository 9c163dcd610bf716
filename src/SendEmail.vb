' Sends a single email through an SMTP server using settings passed in by the caller, then records
' the outcome in the Windows event log under the application's product name.
Imports System.Net
Imports System.Net.Mail

Module SendEmail

    ''' <summary>
    ''' No return type is declared, so the result is an Object: the Boolean True after a send, or
    ''' the exception text after any failure.
    ''' </summary>
    Public Function SendEmailViaServer(ByVal EmailBody As String, ByVal EmailTo As String, ByVal EmailPassword As String, ByVal EmailUserName As String, ByVal ReportsPath As String, _
       ByVal EmailFromAddress As String, ByVal SMTPServerAddress As String, ByVal SMTPPort As Integer, ByVal SSLFlag As Boolean, ByVal SubjectText As String)

        ' Using disposes the message and the client on both Return paths.
        Using Message As New MailMessage(), SMTP As New SmtpClient()
            ' A port, server or address that the mail classes refuse throws here too, and ends in
            ' the Catch like a failed send.
            Try
                ' ToString on a Nothing user name or password throws, which also lands in the
                ' Catch.
                SMTP.Credentials = New NetworkCredential(EmailUserName.ToString, EmailPassword.ToString)

                SMTP.Port = SMTPPort
                SMTP.Host = SMTPServerAddress
                SMTP.EnableSsl = SSLFlag

                Message.To.Add(EmailTo)
                Message.From = New System.Net.Mail.MailAddress(EmailFromAddress)
                Message.Subject = SubjectText
                Message.Body = EmailBody

                My.Application.DoEvents()
                SMTP.Send(Message)
                System.Diagnostics.EventLog.WriteEntry(My.Application.Info.ProductName, "Email was Send", EventLogEntryType.Information)
                Return True

            Catch ex As Exception
                System.Diagnostics.EventLog.WriteEntry(My.Application.Info.ProductName, ex.ToString, EventLogEntryType.Error)
                MsgBox(ex.ToString)
                Return ex.ToString
            End Try
        End Using

    End Function
End Module
