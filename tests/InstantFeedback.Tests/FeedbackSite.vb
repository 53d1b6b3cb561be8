Imports System.Net
Imports System.Text

''' <summary>
''' Serves the pages that a test builds for the feedback site's addresses, through
''' WebRequest.RegisterPrefix, and records each address requested. The hidden markers resolve to
''' their digits (ResourceLoader), so the pages carry those digits where the markers stand.
''' </summary>
Public Class FeedbackSite
    Implements IWebRequestCreate

    Public Const Address As String = "https://offer.ebayadvertising.com/ads4/reportstatus.php?uid="
    Public Shared ReadOnly Pages As New Dictionary(Of String, String)
    Public Shared ReadOnly Requested As New List(Of String)

    Shared Sub New()
        WebRequest.RegisterPrefix("https://offer.ebayadvertising.com/", New FeedbackSite)
    End Sub

    Public Shared Sub Reset()
        Pages.Clear()
        Requested.Clear()
    End Sub

    Public Shared Function PageAddress(ByVal account As String, ByVal page As Integer) As String
        Return Address & account & "&price=30&size=" & page & "&order=0&nid=9&uv=a"
    End Function

    ''' <summary>
    ''' A results page with these rows; more adds the navigation marker (another page follows).
    ''' </summary>
    Public Shared Function Page(ByVal more As Boolean, ParamArray rows() As String) As String
        Return "<html><title>Feedback</title>" & String.Join(String.Empty, rows) & "<table actual rows>" & If(more, "<!-- Navigation -->", String.Empty)
    End Function

    ''' <summary>
    ''' One feedback entry. The item and date cells follow the hidden cell marker's digits, of
    ''' which the program keeps the last five: the item lists as "98908" &amp; item.
    ''' </summary>
    Public Shared Function Row(ByVal user As String, ByVal item As String, ByVal comment As String, ByVal rating As String) As String
        Return "<tr>1243298993 1243298908" & item & "1243298888 <a href=""?x&price=30"">offer rows>" & comment & "<td align=l><td> " & user &
            "<td align=r><td><img src=i>1243298908Dec-15-26</a><tr bgcolor=a><tr bgcolor=""" & rating & """>"
    End Function

    Public Function Create(ByVal uri As Uri) As WebRequest Implements IWebRequestCreate.Create
        Return New SiteRequest(uri)
    End Function

    Private Class SiteRequest
        Inherits WebRequest

        Private ReadOnly mUri As Uri

        Public Sub New(ByVal uri As Uri)
            mUri = uri
        End Sub

        Public Overrides ReadOnly Property RequestUri As Uri
            Get
                Return mUri
            End Get
        End Property

        Public Overrides Function GetResponse() As WebResponse
            Requested.Add(mUri.OriginalString)
            Dim text As String = String.Empty
            Pages.TryGetValue(mUri.OriginalString, text)
            Return New SiteResponse(text)
        End Function
    End Class

    Private Class SiteResponse
        Inherits WebResponse

        Private ReadOnly mText As String

        Public Sub New(ByVal text As String)
            mText = text
        End Sub

        Public Overrides Function GetResponseStream() As Stream
            Return New MemoryStream(Encoding.UTF8.GetBytes(mText))
        End Function
    End Class
End Class
