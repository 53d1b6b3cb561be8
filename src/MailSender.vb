Imports System.Net.Mail
Imports System.Web

Module MailSender
    Public Function SendMail(ByVal recipient As String, ByVal subject As String, ByVal content As String) As String
        Try
            Using message As New MailMessage()

                Dim fromEmail As String

                ' Every SMTP setting comes from the first row of tblSmtpServer. A non-empty
                ' FullName gives a sender of the form "FullName<Username>". Otherwise the bare
                ' Username is used.
                If Not (AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("FullName") = String.Empty) Then
                    fromEmail = AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("FullName") & "<" & AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("Username") & ">"
                Else
                    fromEmail = AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("Username")
                End If

                message.From = New MailAddress(fromEmail)
                message.To.Add(New MailAddress(recipient))

                message.Subject = subject
                message.Body = content
                message.IsBodyHtml = True

                ' Both Using blocks dispose the client and the message even when Send throws.
                Using smtp As New SmtpClient()

                    smtp.Host = AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("Host")
                    smtp.Port = AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("Port")

                    ' Credentials are set only when a Username is configured, and the stored
                    ' Password is decrypted first. An empty Username leaves the client's default
                    ' credentials in place.
                    If Not (AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("Username") = String.Empty) Then
                        Dim cred As New Net.NetworkCredential(AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("Username"), AppResources.Encryption.DecryptString(AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("Password")))
                        smtp.UseDefaultCredentials = False
                        smtp.Credentials = cred
                    End If

                    ' SSL is only ever switched on here. When the flag is false, EnableSsl keeps
                    ' the client's default.
                    If AppConfig.SmtpServer.Tables("tblSmtpServer").Rows(0)("SSL") = True Then
                        smtp.EnableSsl = True
                    End If

                    smtp.Send(message)
                End Using
            End Using

            ' An empty string signals success; any failure, including a missing row, returns the
            ' exception's message instead.
            Return String.Empty
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
End Module
