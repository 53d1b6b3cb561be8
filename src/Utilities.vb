Module Utilities
    ''' <summary>
    ''' The plural ending for a count: "s" unless the count is 1.
    ''' </summary>
    Public Function GetPlurals(ByVal count As Integer) As String
        If count = 1 Then
            Return String.Empty
        End If
        Return "s"
    End Function

    ''' <summary>
    ''' The text between tag (e.g. "&lt;title&gt;") and its closing tag; String.Empty when either is
    ''' missing.
    ''' </summary>
    Public Function Parse(ByVal tag As String, ByVal page As String) As String
        Dim start As Integer = InStr(1, page, tag, CompareMethod.Text)
        If start = 0 Then
            Return String.Empty
        End If
        start += tag.Length
        Dim finish As Integer = InStr(start, page, tag.Insert(1, "/"), CompareMethod.Text)
        If finish = 0 Then
            Return String.Empty
        End If
        Return Mid(page, start, finish - start)
    End Function

    ''' <summary>
    ''' Opens the address with the system's handler.
    ''' </summary>
    Public Sub OpenUrl(ByVal url As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' Mono does not hand an address to the desktop's handler; xdg-open is that handler.
            Process.Start("xdg-open", """" & url & """")
        Else
            Process.Start(url)
        End If
    End Sub

    ''' <summary>
    ''' The current Unix time in seconds, so each feedback address opened is fresh.
    ''' </summary>
    Public Function GetScore() As Long
        Return DateTimeOffset.UtcNow.ToUnixTimeSeconds()
    End Function
End Module
