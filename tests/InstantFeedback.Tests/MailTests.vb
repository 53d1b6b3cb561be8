Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading

Public Class MailTests
    Implements IDisposable

    ''' <summary>
    ''' A small SMTP server on this machine: it accepts every command and keeps each message's text.
    ''' </summary>
    Private ReadOnly mServer As New TcpListener(IPAddress.Loopback, 0)
    ''' <summary>
    ''' Filled by the server thread and read by the tests; additions are locked.
    ''' </summary>
    Private ReadOnly mMessages As New List(Of String)

    ''' <summary>
    ''' Port 0 lets the system pick a free port, so each test instance gets a listener of its own.
    ''' </summary>
    Public Sub New()
        mServer.Start()
        ' Serves one client at a time until QUIT. When Dispose stops the listener, the blocked
        ' accept throws and the catch ends the thread.
        Dim serve As New Thread(Sub()
                                    Try
                                        Do
                                            Using client = mServer.AcceptTcpClient(), stream = client.GetStream(),
                                                  reader As New StreamReader(stream), writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                                                writer.WriteLine("220 localhost")
                                                Dim line = reader.ReadLine()
                                                ' Every command other than DATA and QUIT just gets
                                                ' "250 OK".
                                                Do Until line Is Nothing OrElse line.StartsWith("QUIT")
                                                    If line.StartsWith("DATA") Then
                                                        writer.WriteLine("354 go on")
                                                        Dim text As New StringBuilder
                                                        line = reader.ReadLine()
                                                        ' The message ends at a line holding only "."; its
                                                        ' lines are kept as received.
                                                        Do Until line = "."
                                                            text.AppendLine(line)
                                                            line = reader.ReadLine()
                                                        Loop
                                                        ' The message is stored before its "250 OK" is sent,
                                                        ' and the client waits for that reply, so it is
                                                        ' present once SendMail returns.
                                                        SyncLock mMessages
                                                            mMessages.Add(text.ToString())
                                                        End SyncLock
                                                    End If
                                                    writer.WriteLine("250 OK")
                                                    line = reader.ReadLine()
                                                Loop
                                                writer.WriteLine("221 bye")
                                            End Using
                                        Loop
                                    Catch ex As Exception
                                    End Try
                                End Sub)
        ' A background thread does not keep the test process alive.
        serve.IsBackground = True
        serve.Start()
        ' Loads SmtpServer.xml, whose tblSmtpServer table the tests then add to.
        AppConfig.Load()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mServer.Stop()
    End Sub

    Private Sub UseServer(ByVal fullName As String, ByVal password As String, Optional ByVal port As Integer = 0)
        ' Columns in order: full name, username, password, host, port, then a final False. A port
        ' of 0 means this test's own listener.
        AppConfig.SmtpServer.Tables("tblSmtpServer").Rows.Add(fullName, "shop@example.com", password, "127.0.0.1",
                                                       If(port = 0, DirectCast(mServer.LocalEndpoint, IPEndPoint).Port, port), False)
    End Sub

    ''' <summary>
    ''' The same form that Encryption.DecryptString reverses, readable only by the current user.
    ''' </summary>
    Private Function Protect(ByVal text As String) As String
        Return Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(text), Nothing, DataProtectionScope.CurrentUser))
    End Function

    <Fact>
    Public Sub SendsEachMessageThroughTheConfiguredServer()
        UseServer("Shop Owner", String.Empty)
        ' An empty result means the message was sent.
        Assert.Equal(String.Empty, MailSender.SendMail("amy@example.com", "Your order", "<p>Shipped today</p>"))
        Assert.Equal(String.Empty, MailSender.SendMail("bob@example.org", "Feedback", "<p>Thank you</p>"))
        Assert.Equal(2, mMessages.Count)
        Assert.Contains("From: ""Shop Owner"" <shop@example.com>", mMessages(0))
        Assert.Contains("To: amy@example.com", mMessages(0))
        Assert.Contains("Subject: Your order", mMessages(0))
        Assert.Contains("<p>Shipped today</p>", mMessages(0))
        Assert.Contains("To: bob@example.org", mMessages(1))
        Assert.Contains("Subject: Feedback", mMessages(1))
        Assert.Contains("<p>Thank you</p>", mMessages(1))
    End Sub

    <Fact>
    Public Sub SendsFromTheUsernameAloneWhenTheFullNameIsEmptyWithAProtectedPassword()
        UseServer(String.Empty, Protect("secret"))
        Assert.Equal(String.Empty, MailSender.SendMail("amy@example.com", "Your order", "<p>Shipped</p>"))
        ' With an empty full name, From carries only the address.
        Assert.Contains("From: shop@example.com", Assert.Single(mMessages))
    End Sub

    <Fact>
    Public Sub ReturnsTheErrorAndSendsNothingWhenTheServerOrPasswordFails()
        ' Finds a port that was free, then stops listening on it so connections there are refused.
        Dim unused As New TcpListener(IPAddress.Loopback, 0)
        unused.Start()
        Dim closedPort = DirectCast(unused.LocalEndpoint, IPEndPoint).Port
        unused.Stop()
        UseServer("Shop Owner", String.Empty, closedPort)
        Assert.NotEqual(String.Empty, MailSender.SendMail("amy@example.com", "Your order", "<p>Shipped</p>"))

        ' Cleared so the next row is the only server configured.
        AppConfig.SmtpServer.Tables("tblSmtpServer").Rows.Clear()
        ' "secret" is not valid Base64, so turning it back into a password fails before anything
        ' is sent.
        UseServer("Shop Owner", "secret")
        Assert.NotEqual(String.Empty, MailSender.SendMail("amy@example.com", "Your order", "<p>Shipped</p>"))
        ' Neither failing attempt delivered a message to this server.
        Assert.Empty(mMessages)
    End Sub
End Class
