Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "Fields"

#End Region

    Private Sub frmSettings_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Lets a later search open the settings window again.
        AppResources.SettingsOpen = False
    End Sub

End Class
