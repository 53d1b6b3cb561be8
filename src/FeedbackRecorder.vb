Imports System.IO

''' <summary>
''' Keeps a record file per account in the program folder; each record is one line of the values
''' given, tab-separated.
''' </summary>
Module FeedbackRecorder
    Private ReadOnly TagLogFile As String = AppDomain.CurrentDomain.BaseDirectory & "\AutomationRemoval.log"

    ''' <summary>
    ''' Records whether the buyer replied to a comment.
    ''' </summary>
    Public Sub WriteReply(ByVal comment As String, ByVal user As String, ByVal item As String, ByVal flag As Boolean, ByVal account As String, ByVal replied As Boolean)
        AppendRecord(account, comment, user, item, flag, account, replied)
    End Sub

    ''' <summary>
    ''' Records a feedback request sent to the buyer.
    ''' </summary>
    Public Sub WriteReply(ByVal subject As String, ByVal account As String, ByVal user As String, ByVal item As String, ByVal id As String, ByVal response As String, ByVal flag As Boolean)
        AppendRecord(account, subject, account, user, item, id, response, flag)
    End Sub

    Private Sub AppendRecord(ByVal account As String, ByVal ParamArray values() As Object)
        File.AppendAllText(AppConfig.DataFile(account & ".log"), String.Join(vbTab, values) & Environment.NewLine)
    End Sub

    ''' <summary>
    ''' Removes the tag line that a feedback request wrote for this row, so the row is no longer
    ''' greyed on the next search.
    ''' </summary>
    Public Sub RemoveAutomationTags(ByVal user As String, ByVal item As String, ByVal account As String)
        If Not File.Exists(TagLogFile) Then
            Return
        End If
        Dim tag As String = item & ": http://www.ebay.com/fb/FeedBack.asp?User=" & user
        Dim kept As New List(Of String)
        For Each line As String In File.ReadAllLines(TagLogFile)
            If line <> tag Then
                kept.Add(line)
            End If
        Next
        File.WriteAllLines(TagLogFile, kept)
    End Sub
End Module
