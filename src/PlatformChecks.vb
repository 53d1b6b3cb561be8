Module PlatformChecks
    ''' <summary>
    ''' Windows XP is Windows NT 5.1, or 5.2 for its 64-bit edition.
    ''' </summary>
    Public Function IsWindowsXP() As Boolean
        Dim os As OperatingSystem = Environment.OSVersion
        Return os.Platform = PlatformID.Win32NT AndAlso os.Version.Major = 5 AndAlso os.Version.Minor >= 1
    End Function

    Public Function IsAppThemed() As Boolean
        Return Application.RenderWithVisualStyles
    End Function
End Module
