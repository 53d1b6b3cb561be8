''' <summary>
''' Checks that each toolbar button of the started program opens its window, and that the settings
''' window holds exactly one tab control with fifteen pages. All window work runs through Ui.Run on
''' the shared UI thread. The message and export answers are registered before the clicks that open
''' those windows. The windows are modal, so each click returns only once the poller has closed its
''' window. Searching with no account shows the missing user name message, and the export window is
''' cancelled as soon as it shows.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensEachWindowFromItsToolbar()
        Dim exportShown As Boolean
        Dim message As String = Nothing
        Ui.Run(Sub()
                   Ui.StartProgram()
                   Dim main As frmMain = AppResources.MainForm
                   main.tsbSettings.PerformClick()
                   main.tsbComments.PerformClick()
                   Ui.WhenMessage(Sub(text) message = text)
                   main.tsbSearch.PerformClick()
                   Ui.WhenShown(Of frmExportEmailDatabase)(Sub(f)
                                                               exportShown = True
                                                               f.CmdCancel.PerformClick()
                                                           End Sub)
                   main.tsbExport.PerformClick()
                   Assert.True(main.Visible)
                   Assert.NotEmpty(Application.OpenForms.OfType(Of frmSettings))
                   Assert.NotEmpty(Application.OpenForms.OfType(Of frmComments))
                   Assert.NotEmpty(Application.OpenForms.OfType(Of frmManualFeedback))
               End Sub)
        Assert.True(exportShown)
        Assert.StartsWith("You must specify your eBay Username", message)
    End Sub

    <Fact>
    Public Sub SettingsWindowShowsItsFifteenPagesOnOneTabControl()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   AppResources.MainForm.tsbSettings.PerformClick()
                   Dim settings As frmSettings = Ui.OpenForm(Of frmSettings)()
                   Dim onScreen = settings.Controls.OfType(Of TabControl).ToList()
                   Assert.Single(onScreen)
                   Assert.Same(onScreen(0), settings.Pane)
                   Assert.Equal(15, settings.Pane.TabPages.Count)
               End Sub)
    End Sub
End Class
