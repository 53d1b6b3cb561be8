Imports System.Security.Cryptography
Imports System.Text

Module AppResources
    Public MainForm As frmMain
    Public SettingsOpen As Boolean
    Public SearchInProgress As Boolean

    Public Sub Main()
        Application.EnableVisualStyles()
        Start()
        Application.Run(MainForm)
    End Sub

    ''' <summary>
    ''' Loads the data and creates the main window.
    ''' </summary>
    Public Sub Start()
        AppConfig.Load()
        MainForm = New frmMain
    End Sub

    ''' <summary>
    ''' The log shown in the main window.
    ''' </summary>
    Public ReadOnly Property ChatLog As LogBox
        Get
            Return MainForm.txtLog
        End Get
    End Property

    ''' <summary>
    ''' The colour of a log or notice line: kind 3 is an error, 1 information.
    ''' </summary>
    Private Function KindColor(ByVal kind As Integer) As Color
        If kind = 3 Then
            Return Color.Red
        End If
        Return SystemColors.WindowText
    End Function

    Public Class LogBox
        Inherits RichTextBox

        ''' <summary>
        ''' Adds the text as a new line; line -1 means at the end.
        ''' </summary>
        Public Sub Write(ByVal text As String, ByVal kind As Integer, ByVal line As Integer)
            SelectionStart = TextLength
            SelectionColor = KindColor(kind)
            AppendText(text & Environment.NewLine)
        End Sub
    End Class

    ''' <summary>
    ''' A small notice window that closes itself after the given milliseconds.
    ''' </summary>
    Public Class Popup
        Public Shared Sub Show(ByVal text As String, ByVal kind As Integer, ByVal milliseconds As Integer)
            Dim notice As New Form With {.Text = Application.ProductName, .FormBorderStyle = FormBorderStyle.FixedToolWindow, .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(300, 60)}
            notice.Controls.Add(New Label With {.Text = text, .ForeColor = KindColor(kind), .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            Dim closer As New Timer With {.Interval = milliseconds}
            AddHandler closer.Tick, Sub() notice.Close()
            AddHandler notice.FormClosed, Sub() closer.Dispose()
            notice.Show()
            closer.Start()
        End Sub
    End Class

    Public Class Encryption
        ''' <summary>
        ''' The plain text of a value stored as Base64 of ProtectedData.Protect for the current
        ''' user; an empty value gives an empty string.
        ''' </summary>
        Public Shared Function DecryptString(ByVal text As String) As String
            If String.IsNullOrEmpty(text) Then
                Return String.Empty
            End If
            Return Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(text), Nothing, DataProtectionScope.CurrentUser))
        End Function
    End Class
End Module
