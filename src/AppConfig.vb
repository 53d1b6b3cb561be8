Imports System.IO

''' <summary>
''' The program's data, read at start from the XML files beside the program, each with its schema
''' inline: Settings.xml (Data), SmtpServer.xml (SmtpServer), Emails.xml (emails) and Comments.xml
''' (gdsComments and gavarTags).
''' </summary>
Module AppConfig
    Public Data As DataSet
    Public SmtpServer As DataSet
    Public emails As DataSet
    Public gdsComments As DataSet
    ''' <summary>
    ''' The location names offered after "(Preserve)"; empty when the comments file has none.
    ''' </summary>
    Public gavarTags() As String

    ''' <summary>
    ''' A file of the program's data, in the program folder.
    ''' </summary>
    Friend Function DataFile(ByVal name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    Private Function ReadData(ByVal name As String) As DataSet
        Dim ds As New DataSet
        ds.ReadXml(DataFile(name))
        Return ds
    End Function

    Public Sub Load()
        Data = ReadData("Settings.xml")
        SmtpServer = ReadData("SmtpServer.xml")
        emails = ReadData("Emails.xml")
        gdsComments = ReadData("Comments.xml")

        Dim tags As New List(Of String)
        If gdsComments.Tables.Contains("Tags") Then
            For Each row As DataRow In gdsComments.Tables("Tags").Rows
                tags.Add(CStr(row("Name")))
            Next
        End If
        gavarTags = tags.ToArray()
    End Sub

    ''' <summary>
    ''' The index in gdsComments.Tables(table) of the first row whose column equals value; -1 when
    ''' none matches or value is Nothing.
    ''' </summary>
    Public Function GetCommentRowIndex(ByVal table As String, ByVal column As String, ByVal value As Object) As Integer
        If value Is Nothing Then
            Return -1
        End If
        Dim rows As DataRowCollection = gdsComments.Tables(table).Rows
        For i As Integer = 0 To rows.Count - 1
            If rows(i)(column).Equals(value) Then
                Return i
            End If
        Next
        Return -1
    End Function

    Public Sub WriteComments()
        gdsComments.WriteXml(DataFile("Comments.xml"), XmlWriteMode.WriteSchema)
    End Sub
End Module
