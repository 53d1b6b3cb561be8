''' <summary>
''' A small input dialog: Results holds the text when OK was pressed, String.Empty when cancelled.
''' </summary>
Public Class cInputBox
    Public Results As String = String.Empty

    Public Sub Display(ByVal title As String, ByVal prompt As String, ByVal text As String)
        Me.Text = title
        lblPrompt.Text = prompt
        txtInput.Text = text
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Results = txtInput.Text
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
