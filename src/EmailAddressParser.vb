Imports System.Text.RegularExpressions

Module EmailAddressParser
    ''' <summary>
    ''' The e-mail address that the text holds, or String.Empty when it holds none.
    ''' </summary>
    Public Function Extract(ByVal text As String) As String
        Return Regex.Match(text, "[A-Za-z0-9._%+-]+@[A-Za-z0-9.-]+\.[A-Za-z]{2,}").Value
    End Function
End Module
