Imports System.IO
Imports System.Net
Imports System.Web

Module WebFeedbackClient
    ''' <summary>
    ''' One cookie container per account name, so each account keeps its own session.
    ''' </summary>
    Private ReadOnly mCookies As New Dictionary(Of String, CookieContainer)

    ''' <summary>
    ''' Opens the account's session with fresh cookies, before its pages are read.
    ''' </summary>
    Public Sub GetAPICommentStatus(ByVal account As String)
        mCookies(account) = New CookieContainer
        GetPage("https://offer.ebayadvertising.com/ads4/reportstatus.php?uid=" & HttpUtility.UrlEncode(account), account)
    End Sub

    ''' <summary>
    ''' Downloads the page, keeping the account's cookies ("" uses none); String.Empty when the
    ''' request fails.
    ''' </summary>
    Public Function GetPage(ByVal url As String, ByVal account As String) As String
        Try
            Dim request As WebRequest = WebRequest.Create(url)
            If account <> String.Empty AndAlso TypeOf request Is HttpWebRequest Then
                If Not mCookies.ContainsKey(account) Then
                    mCookies(account) = New CookieContainer
                End If
                DirectCast(request, HttpWebRequest).CookieContainer = mCookies(account)
            End If
            Using response As WebResponse = request.GetResponse()
                Using reader As New StreamReader(response.GetResponseStream())
                    Return reader.ReadToEnd()
                End Using
            End Using
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function
End Module
