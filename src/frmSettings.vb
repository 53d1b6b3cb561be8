' A settings window built on a Windows Forms Form, holding a few pieces of state next to many
' control fields. The control fields are tab pages, group boxes, labels, combo boxes, check boxes,
' list controls, text boxes and buttons. The constructor calls InitializeControls before any other
' code of the class can touch those controls. Until then, every control field is Nothing. The one
' event handler shown reacts to the form's own FormClosed event by clearing the shared
' AppResources.SettingsOpen flag, so the flag follows the window's lifetime rather than any single
' button.
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "Fields"

    ''' <summary>
    ''' Public so a caller can set it before the form is used; it has no initializer, so it stays
    ''' Nothing unless assigned.
    ''' </summary>
    Public StartingTab As String
    Private _isLoading As Boolean
    ''' <summary>
    ''' The explicit False initializer runs as part of construction, before the body of New calls
    ''' InitializeControls.
    ''' </summary>
    Private _isInitialized As Boolean = False
    ''' <summary>
    ''' Holds a DataSet reference that starts as Nothing; any code that reads its tables must run
    ''' after something assigns it.
    ''' </summary>
    Private _settingsData As DataSet
    ''' <summary>
    ''' A WithEvents field: when a control is assigned here, VB attaches any methods whose Handles
    ''' clause names this field, and assigning a different control moves those handlers to the new
    ''' one.
    ''' </summary>
    Friend WithEvents cmdApply As System.Windows.Forms.Button
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionLog As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The value is held as text in a TextBox, so it is a string until some code converts it to a
    ''' number.
    ''' </summary>
    Friend WithEvents txtLogLines As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionIntervals As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cboIntervals As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionSystemTray As System.Windows.Forms.Label
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents cboSystemTrayDoubleClick As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionBlacklist As System.Windows.Forms.Label
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The blacklist uses a ListView, while the notification and general options use CheckedListBox
    ''' and the accounts use a plain ListBox, so items and selection are read differently for each.
    ''' </summary>
    Friend WithEvents lstBlacklist As System.Windows.Forms.ListView
    Friend WithEvents cmdBlacklistAdd As System.Windows.Forms.Button
    Friend WithEvents cmdBlacklistRemove As System.Windows.Forms.Button
    Friend WithEvents cmdBlacklistModify As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionTemplates As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents chkUseTemplate As System.Windows.Forms.CheckBox
    Friend WithEvents cmdTestTemplate As System.Windows.Forms.Button
    Friend WithEvents cmdBrowseTemplate As System.Windows.Forms.Button
    Friend WithEvents cmdEditTemplate As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTemplateFilename As System.Windows.Forms.TextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionNotifications As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' In a CheckedListBox, the checked state of each item is separate from which item is selected.
    ''' </summary>
    Friend WithEvents lstNotifications As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionProxy As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents lblProxyPort As System.Windows.Forms.Label
    Friend WithEvents chkUseProxy As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The port is entered as free text, so it is a string, not a number, until converted.
    ''' </summary>
    Friend WithEvents txtProxyPort As System.Windows.Forms.TextBox
    Friend WithEvents txtProxyAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblProxyAddress As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionGeneral As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lstGeneral As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionRequesting As System.Windows.Forms.Label
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTestTemplateRequesting As System.Windows.Forms.Button
    Friend WithEvents cmdBrowseTemplateRequesting As System.Windows.Forms.Button
    Friend WithEvents cmdEditTemplateRequesting As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTemplateFilenameRequesting As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents cboDefaultSellingComment As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptioneBayAccounts As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAdultLogin As System.Windows.Forms.CheckBox
    Friend WithEvents cmdAccountAdd As System.Windows.Forms.Button
    Friend WithEvents cmdAccountRemove As System.Windows.Forms.Button
    Friend WithEvents cmdAccountModify As System.Windows.Forms.Button
    Friend WithEvents lsteBayAccounts As System.Windows.Forms.ListBox
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionReplies As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtFollowupPrefix As System.Windows.Forms.TextBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionWithdrawals As System.Windows.Forms.Label
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAutoMutualWithdrawal As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAutoMutualWithdrawalMessage As System.Windows.Forms.TextBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmdConnected As System.Windows.Forms.Button
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionInternet As System.Windows.Forms.Label
    ''' <summary>
    ''' The one TabControl among the fields; the TabPage fields are the kind of page a TabControl
    ''' holds.
    ''' </summary>
    Friend WithEvents Pane As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionEmail As System.Windows.Forms.Label
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents chkMailEnableSSL As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the proxy port, the mail server port is typed as text in a TextBox.
    ''' </summary>
    Friend WithEvents txtEmailServerPort As System.Windows.Forms.TextBox
    Friend WithEvents cmdTestMailServer As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtEmailServer As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A plain TextBox field; nothing in the shown code hides or protects what is typed here.
    ''' </summary>
    Friend WithEvents txtEmailPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtEmailName As System.Windows.Forms.TextBox
    Friend WithEvents cboDefaultBuyingComment As System.Windows.Forms.ComboBox
    Friend WithEvents chkPostTitleAsComment As System.Windows.Forms.CheckBox
    Friend WithEvents chkRandomFeedback As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkFollowupIncludeTitle As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboRegionName As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescriptionRegional As System.Windows.Forms.Label
    Friend WithEvents cmdTestAccount As System.Windows.Forms.Button
    ''' <summary>
    ''' Private and declared without WithEvents, so no Handles clause can bind to it; it is typed as
    ''' an IContainer for components.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' A TreeView declared WithEvents, so methods with a Handles clause naming it are attached when
    ''' it is assigned.
    ''' </summary>
    Friend WithEvents treeOptions As System.Windows.Forms.TreeView
    Friend WithEvents lblHide As System.Windows.Forms.Label
    ''' <summary>
    ''' One OpenFileDialog field; the buttons that look like browse buttons are separate WithEvents
    ''' fields, so any of them could share this single dialog.
    ''' </summary>
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog

#End Region

    ''' <summary>
    ''' Field initializers such as the one for _isInitialized run before this body, so by the time
    ''' InitializeControls is called they already hold their values.
    ''' </summary>
    Public Sub New()
        ' Until this call returns, every WithEvents control field is Nothing and no Handles clause
        ' on those fields is attached yet.
        InitializeControls()
    End Sub

    ''' <summary>
    ''' It handles the form's own FormClosed event instead of a button's Click, so it runs however
    ''' the window is closed, whether through OK, Cancel or the title bar close box.
    ''' </summary>
    Private Sub frmSettings_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Lets a later search open the settings window again.
        AppResources.SettingsOpen = False
    End Sub
End Class
