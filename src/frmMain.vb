''' <summary>
''' The main window's toolbar. Settings, Comments and Search each open a new window of their own,
''' without blocking, on every click. Export opens a modal dialog owned by this window, which is
''' disposed once it closes.
''' </summary>
Public Class frmMain

    Private Sub tsbSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSettings.Click
        Dim objSettings As New frmSettings
        objSettings.Show()
    End Sub

    Private Sub tsbComments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbComments.Click
        Dim objComments As New frmComments
        objComments.Show()
    End Sub

    Private Sub tsbSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSearch.Click
        Dim objSearch As New frmManualFeedback
        objSearch.Show()
    End Sub

    Private Sub tsbExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbExport.Click
        Using objExport As New frmExportEmailDatabase
            objExport.ShowDialog(Me)
        End Using
    End Sub

End Class
