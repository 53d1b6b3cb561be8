Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "Fields"

    Private Function GetActionButton1() As System.Windows.Forms.Button
        Return cmdTestTemplate
    End Function

    Private Sub SetActionButton1(ByVal value As System.Windows.Forms.Button)
        cmdTestTemplate = value
    End Sub

    Private Function GetActionButton10() As System.Windows.Forms.Button
        Return cmdConnected
    End Function

    Private Sub SetActionButton10(ByVal value As System.Windows.Forms.Button)
        cmdConnected = value
    End Sub

    Private Function GetActionButton2() As System.Windows.Forms.Button
        Return cmdBrowseTemplate
    End Function

    Private Sub SetActionButton2(ByVal value As System.Windows.Forms.Button)
        cmdBrowseTemplate = value
    End Sub

    Private Function GetActionButton3() As System.Windows.Forms.Button
        Return cmdEditTemplate
    End Function

    Private Sub SetActionButton3(ByVal value As System.Windows.Forms.Button)
        cmdEditTemplate = value
    End Sub

    Private Function GetActionButton4() As System.Windows.Forms.Button
        Return cmdTestTemplateRequesting
    End Function

    Private Sub SetActionButton4(ByVal value As System.Windows.Forms.Button)
        cmdTestTemplateRequesting = value
    End Sub

    Private Function GetActionButton5() As System.Windows.Forms.Button
        Return cmdBrowseTemplateRequesting
    End Function

    Private Sub SetActionButton5(ByVal value As System.Windows.Forms.Button)
        cmdBrowseTemplateRequesting = value
    End Sub

    Private Function GetActionButton6() As System.Windows.Forms.Button
        Return cmdEditTemplateRequesting
    End Function

    Private Sub SetActionButton6(ByVal value As System.Windows.Forms.Button)
        cmdEditTemplateRequesting = value
    End Sub

    Private Function GetActionButton7() As System.Windows.Forms.Button
        Return cmdAccountAdd
    End Function

    Private Sub SetActionButton7(ByVal value As System.Windows.Forms.Button)
        cmdAccountAdd = value
    End Sub

    Private Function GetActionButton8() As System.Windows.Forms.Button
        Return cmdAccountRemove
    End Function

    Private Sub SetActionButton8(ByVal value As System.Windows.Forms.Button)
        cmdAccountRemove = value
    End Sub

    Private Function GetActionButton9() As System.Windows.Forms.Button
        Return cmdAccountModify
    End Function

    Private Sub SetActionButton9(ByVal value As System.Windows.Forms.Button)
        cmdAccountModify = value
    End Sub

    Private Function GetCancelButton() As System.Windows.Forms.Button
        Return cmdCancel
    End Function

    Private Sub SetCancelButton(ByVal value As System.Windows.Forms.Button)
        cmdCancel = value
    End Sub

    Private Function GetCaptionLabel1() As System.Windows.Forms.Label
        Return Label2
    End Function

    Private Sub SetCaptionLabel1(ByVal value As System.Windows.Forms.Label)
        Label2 = value
    End Sub

    Private Function GetCaptionLabel10() As System.Windows.Forms.Label
        Return lblDescriptionReplies
    End Function

    Private Sub SetCaptionLabel10(ByVal value As System.Windows.Forms.Label)
        lblDescriptionReplies = value
    End Sub

    Private Function GetCaptionLabel11() As System.Windows.Forms.Label
        Return Label15
    End Function

    Private Sub SetCaptionLabel11(ByVal value As System.Windows.Forms.Label)
        Label15 = value
    End Sub

    Private Function GetCaptionLabel12() As System.Windows.Forms.Label
        Return lblDescriptionWithdrawals
    End Function

    Private Sub SetCaptionLabel12(ByVal value As System.Windows.Forms.Label)
        lblDescriptionWithdrawals = value
    End Sub

    Private Function GetCaptionLabel13() As System.Windows.Forms.Label
        Return Label18
    End Function

    Private Sub SetCaptionLabel13(ByVal value As System.Windows.Forms.Label)
        Label18 = value
    End Sub

    Private Function GetCaptionLabel14() As System.Windows.Forms.Label
        Return Label21
    End Function

    Private Sub SetCaptionLabel14(ByVal value As System.Windows.Forms.Label)
        Label21 = value
    End Sub

    Private Function GetCaptionLabel15() As System.Windows.Forms.Label
        Return lblDescriptionInternet
    End Function

    Private Sub SetCaptionLabel15(ByVal value As System.Windows.Forms.Label)
        lblDescriptionInternet = value
    End Sub

    Private Function GetCaptionLabel16() As System.Windows.Forms.Label
        Return lblDescriptionEmail
    End Function

    Private Sub SetCaptionLabel16(ByVal value As System.Windows.Forms.Label)
        lblDescriptionEmail = value
    End Sub

    Private Function GetCaptionLabel2() As System.Windows.Forms.Label
        Return lblDescriptionNotifications
    End Function

    Private Sub SetCaptionLabel2(ByVal value As System.Windows.Forms.Label)
        lblDescriptionNotifications = value
    End Sub

    Private Function GetCaptionLabel3() As System.Windows.Forms.Label
        Return lblDescriptionProxy
    End Function

    Private Sub SetCaptionLabel3(ByVal value As System.Windows.Forms.Label)
        lblDescriptionProxy = value
    End Sub

    Private Function GetCaptionLabel4() As System.Windows.Forms.Label
        Return lblProxyPort
    End Function

    Private Sub SetCaptionLabel4(ByVal value As System.Windows.Forms.Label)
        lblProxyPort = value
    End Sub

    Private Function GetCaptionLabel5() As System.Windows.Forms.Label
        Return lblProxyAddress
    End Function

    Private Sub SetCaptionLabel5(ByVal value As System.Windows.Forms.Label)
        lblProxyAddress = value
    End Sub

    Private Function GetCaptionLabel6() As System.Windows.Forms.Label
        Return lblDescriptionGeneral
    End Function

    Private Sub SetCaptionLabel6(ByVal value As System.Windows.Forms.Label)
        lblDescriptionGeneral = value
    End Sub

    Private Function GetCaptionLabel7() As System.Windows.Forms.Label
        Return lblDescriptionRequesting
    End Function

    Private Sub SetCaptionLabel7(ByVal value As System.Windows.Forms.Label)
        lblDescriptionRequesting = value
    End Sub

    Private Function GetCaptionLabel8() As System.Windows.Forms.Label
        Return Label9
    End Function

    Private Sub SetCaptionLabel8(ByVal value As System.Windows.Forms.Label)
        Label9 = value
    End Sub

    Private Function GetCaptionLabel9() As System.Windows.Forms.Label
        Return lblDescriptioneBayAccounts
    End Function

    Private Sub SetCaptionLabel9(ByVal value As System.Windows.Forms.Label)
        lblDescriptioneBayAccounts = value
    End Sub

    Private Function GetCboIntervals() As System.Windows.Forms.ComboBox
        Return cboIntervals
    End Function

    Private Sub SetCboIntervals(ByVal value As System.Windows.Forms.ComboBox)
        cboIntervals = value
    End Sub

    Private Function GetCboSystemTrayDoubleClick() As System.Windows.Forms.ComboBox
        Return cboSystemTrayDoubleClick
    End Function

    Private Sub SetCboSystemTrayDoubleClick(ByVal value As System.Windows.Forms.ComboBox)
        cboSystemTrayDoubleClick = value
    End Sub

    Private Function GetChkUseTemplate() As System.Windows.Forms.CheckBox
        Return chkUseTemplate
    End Function

    Private Function GetCmdApply() As System.Windows.Forms.Button
        Return cmdApply
    End Function

    Private Sub SetCmdApply(ByVal value As System.Windows.Forms.Button)
        cmdApply = value
    End Sub

    Private Function GetCmdBlacklistAdd() As System.Windows.Forms.Button
        Return cmdBlacklistAdd
    End Function

    Private Sub SetCmdBlacklistAdd(ByVal value As System.Windows.Forms.Button)
        cmdBlacklistAdd = value
    End Sub

    Private Function GetCmdBlacklistModify() As System.Windows.Forms.Button
        Return cmdBlacklistModify
    End Function

    Private Sub SetCmdBlacklistModify(ByVal value As System.Windows.Forms.Button)
        cmdBlacklistModify = value
    End Sub

    Private Function GetCmdBlacklistRemove() As System.Windows.Forms.Button
        Return cmdBlacklistRemove
    End Function

    Private Sub SetCmdBlacklistRemove(ByVal value As System.Windows.Forms.Button)
        cmdBlacklistRemove = value
    End Sub

    Private Function GetDefaultBuyingComment() As System.Windows.Forms.ComboBox
        Return cboDefaultBuyingComment
    End Function

    Private Sub SetDefaultBuyingComment(ByVal value As System.Windows.Forms.ComboBox)
        cboDefaultBuyingComment = value
    End Sub

    Private Function GetDescriptionRegional() As System.Windows.Forms.Label
        Return lblDescriptionRegional
    End Function

    Private Sub SetDescriptionRegional(ByVal value As System.Windows.Forms.Label)
        lblDescriptionRegional = value
    End Sub

    Private Function GetEmailAddress() As System.Windows.Forms.TextBox
        Return txtEmailAddress
    End Function

    Private Sub SetEmailAddress(ByVal value As System.Windows.Forms.TextBox)
        txtEmailAddress = value
    End Sub

    Private Function GetEmailName() As System.Windows.Forms.TextBox
        Return txtEmailName
    End Function

    Private Sub SetEmailName(ByVal value As System.Windows.Forms.TextBox)
        txtEmailName = value
    End Sub

    Private Function GetEmailOption() As System.Windows.Forms.CheckBox
        Return chkMailEnableSSL
    End Function

    Private Sub SetEmailOption(ByVal value As System.Windows.Forms.CheckBox)
        chkMailEnableSSL = value
    End Sub

    Private Function GetEmailPassword() As System.Windows.Forms.TextBox
        Return txtEmailPassword
    End Function

    Private Sub SetEmailPassword(ByVal value As System.Windows.Forms.TextBox)
        txtEmailPassword = value
    End Sub

    Private Function GetEmailServer() As System.Windows.Forms.TextBox
        Return txtEmailServer
    End Function

    Private Sub SetEmailServer(ByVal value As System.Windows.Forms.TextBox)
        txtEmailServer = value
    End Sub

    Private Function GetEmailServerPort() As System.Windows.Forms.TextBox
        Return txtEmailServerPort
    End Function

    Private Sub SetEmailServerPort(ByVal value As System.Windows.Forms.TextBox)
        txtEmailServerPort = value
    End Sub

    Private Function GetEmailUsername() As System.Windows.Forms.TextBox
        Return txtEmailUsername
    End Function

    Private Sub SetEmailUsername(ByVal value As System.Windows.Forms.TextBox)
        txtEmailUsername = value
    End Sub

    Private Sub SetFileDialog(ByVal value As System.Windows.Forms.OpenFileDialog)
        FileDialog = value
    End Sub

    Private Function GetFollowupIncludeTitle() As System.Windows.Forms.CheckBox
        Return chkFollowupIncludeTitle
    End Function

    Private Sub SetFollowupIncludeTitle(ByVal value As System.Windows.Forms.CheckBox)
        chkFollowupIncludeTitle = value
    End Sub

    Private Function GetGroupBox10() As System.Windows.Forms.GroupBox
        Return GroupBox10
    End Function

    Private Sub SetGroupBox10(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox10 = value
    End Sub

    Private Function GetGroupBox14() As System.Windows.Forms.GroupBox
        Return GroupBox14
    End Function

    Private Sub SetGroupBox14(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox14 = value
    End Sub

    Private Function GetGroupBox15() As System.Windows.Forms.GroupBox
        Return GroupBox15
    End Function

    Private Sub SetGroupBox15(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox15 = value
    End Sub

    Private Function GetGroupBox18() As System.Windows.Forms.GroupBox
        Return GroupBox18
    End Function

    Private Sub SetGroupBox18(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox18 = value
    End Sub

    Private Function GetGroupBox19() As System.Windows.Forms.GroupBox
        Return GroupBox19
    End Function

    Private Sub SetGroupBox19(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox19 = value
    End Sub

    Private Function GetGroupBox22() As System.Windows.Forms.GroupBox
        Return GroupBox22
    End Function

    Private Sub SetGroupBox22(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox22 = value
    End Sub

    Private Function GetGroupBox23() As System.Windows.Forms.GroupBox
        Return GroupBox23
    End Function

    Private Sub SetGroupBox23(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox23 = value
    End Sub

    Private Function GetGroupBox27() As System.Windows.Forms.GroupBox
        Return GroupBox27
    End Function

    Private Sub SetGroupBox27(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox27 = value
    End Sub

    Private Function GetGroupBox28() As System.Windows.Forms.GroupBox
        Return GroupBox28
    End Function

    Private Sub SetGroupBox28(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox28 = value
    End Sub

    Private Function GetGroupBox5() As System.Windows.Forms.GroupBox
        Return GroupBox5
    End Function

    Private Sub SetGroupBox5(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox5 = value
    End Sub

    Private Function GetGroupBox6() As System.Windows.Forms.GroupBox
        Return GroupBox6
    End Function

    Private Sub SetGroupBox6(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox6 = value
    End Sub

    Private Function GetHideLabel() As System.Windows.Forms.Label
        Return lblHide
    End Function

    Private Sub SetHideLabel(ByVal value As System.Windows.Forms.Label)
        lblHide = value
    End Sub

    Private Sub SetHintCheckBox1(ByVal value As System.Windows.Forms.CheckBox)
        chkUseTemplate = value
    End Sub

    Private Function GetInputTextBox1() As System.Windows.Forms.TextBox
        Return txtTemplateFilename
    End Function

    Private Sub SetInputTextBox1(ByVal value As System.Windows.Forms.TextBox)
        txtTemplateFilename = value
    End Sub

    Private Function GetInputTextBox2() As System.Windows.Forms.TextBox
        Return txtProxyPort
    End Function

    Private Sub SetInputTextBox2(ByVal value As System.Windows.Forms.TextBox)
        txtProxyPort = value
    End Sub

    Private Function GetInputTextBox3() As System.Windows.Forms.TextBox
        Return txtProxyAddress
    End Function

    Private Sub SetInputTextBox3(ByVal value As System.Windows.Forms.TextBox)
        txtProxyAddress = value
    End Sub

    Private Function GetInputTextBox4() As System.Windows.Forms.TextBox
        Return txtTemplateFilenameRequesting
    End Function

    Private Sub SetInputTextBox4(ByVal value As System.Windows.Forms.TextBox)
        txtTemplateFilenameRequesting = value
    End Sub

    Private Function GetInputTextBox5() As System.Windows.Forms.TextBox
        Return txtFollowupPrefix
    End Function

    Private Sub SetInputTextBox5(ByVal value As System.Windows.Forms.TextBox)
        txtFollowupPrefix = value
    End Sub

    Private Function GetInputTextBox6() As System.Windows.Forms.TextBox
        Return txtAutoMutualWithdrawalMessage
    End Function

    Private Sub SetInputTextBox6(ByVal value As System.Windows.Forms.TextBox)
        txtAutoMutualWithdrawalMessage = value
    End Sub

    Private Function GetItemsList1() As System.Windows.Forms.CheckedListBox
        Return lstNotifications
    End Function

    Private Sub SetItemsList1(ByVal value As System.Windows.Forms.CheckedListBox)
        lstNotifications = value
    End Sub

    Private Function GetItemsList2() As System.Windows.Forms.CheckedListBox
        Return lstGeneral
    End Function

    Private Sub SetItemsList2(ByVal value As System.Windows.Forms.CheckedListBox)
        lstGeneral = value
    End Sub

    Private Function GetItemsList3() As System.Windows.Forms.ListBox
        Return lsteBayAccounts
    End Function

    Private Sub SetItemsList3(ByVal value As System.Windows.Forms.ListBox)
        lsteBayAccounts = value
    End Sub

    Private Function GetLabel1() As System.Windows.Forms.Label
        Return Label1
    End Function

    Private Sub SetLabel1(ByVal value As System.Windows.Forms.Label)
        Label1 = value
    End Sub

    Private Function GetLabel10() As System.Windows.Forms.Label
        Return Label10
    End Function

    Private Sub SetLabel10(ByVal value As System.Windows.Forms.Label)
        Label10 = value
    End Sub

    Private Function GetLabel19() As System.Windows.Forms.Label
        Return Label19
    End Function

    Private Sub SetLabel19(ByVal value As System.Windows.Forms.Label)
        Label19 = value
    End Sub

    Private Function GetLabel28() As System.Windows.Forms.Label
        Return Label28
    End Function

    Private Sub SetLabel28(ByVal value As System.Windows.Forms.Label)
        Label28 = value
    End Sub

    Private Function GetLabel29() As System.Windows.Forms.Label
        Return Label29
    End Function

    Private Sub SetLabel29(ByVal value As System.Windows.Forms.Label)
        Label29 = value
    End Sub

    Private Function GetLabel3() As System.Windows.Forms.Label
        Return Label3
    End Function

    Private Sub SetLabel3(ByVal value As System.Windows.Forms.Label)
        Label3 = value
    End Sub

    Private Function GetLabel30() As System.Windows.Forms.Label
        Return Label30
    End Function

    Private Sub SetLabel30(ByVal value As System.Windows.Forms.Label)
        Label30 = value
    End Sub

    Private Function GetLabel31() As System.Windows.Forms.Label
        Return Label31
    End Function

    Private Sub SetLabel31(ByVal value As System.Windows.Forms.Label)
        Label31 = value
    End Sub

    Private Function GetLabel32() As System.Windows.Forms.Label
        Return Label32
    End Function

    Private Sub SetLabel32(ByVal value As System.Windows.Forms.Label)
        Label32 = value
    End Sub

    Private Function GetLabel4() As System.Windows.Forms.Label
        Return Label4
    End Function

    Private Sub SetLabel4(ByVal value As System.Windows.Forms.Label)
        Label4 = value
    End Sub

    Private Function GetLabel5() As System.Windows.Forms.Label
        Return Label5
    End Function

    Private Sub SetLabel5(ByVal value As System.Windows.Forms.Label)
        Label5 = value
    End Sub

    Private Function GetLabel6() As System.Windows.Forms.Label
        Return Label6
    End Function

    Private Sub SetLabel6(ByVal value As System.Windows.Forms.Label)
        Label6 = value
    End Sub

    Private Function GetLblDescriptionBlacklist() As System.Windows.Forms.Label
        Return lblDescriptionBlacklist
    End Function

    Private Sub SetLblDescriptionBlacklist(ByVal value As System.Windows.Forms.Label)
        lblDescriptionBlacklist = value
    End Sub

    Private Function GetLblDescriptionIntervals() As System.Windows.Forms.Label
        Return lblDescriptionIntervals
    End Function

    Private Sub SetLblDescriptionIntervals(ByVal value As System.Windows.Forms.Label)
        lblDescriptionIntervals = value
    End Sub

    Private Function GetLblDescriptionLog() As System.Windows.Forms.Label
        Return lblDescriptionLog
    End Function

    Private Sub SetLblDescriptionLog(ByVal value As System.Windows.Forms.Label)
        lblDescriptionLog = value
    End Sub

    Private Function GetLblDescriptionSystemTray() As System.Windows.Forms.Label
        Return lblDescriptionSystemTray
    End Function

    Private Sub SetLblDescriptionSystemTray(ByVal value As System.Windows.Forms.Label)
        lblDescriptionSystemTray = value
    End Sub

    Private Function GetLblDescriptionTemplates() As System.Windows.Forms.Label
        Return lblDescriptionTemplates
    End Function

    Private Sub SetLblDescriptionTemplates(ByVal value As System.Windows.Forms.Label)
        lblDescriptionTemplates = value
    End Sub

    Private Function GetLstBlacklist() As System.Windows.Forms.ListView
        Return lstBlacklist
    End Function

    Private Sub SetLstBlacklist(ByVal value As System.Windows.Forms.ListView)
        lstBlacklist = value
    End Sub

    Private Function GetOkButton() As System.Windows.Forms.Button
        Return cmdOK
    End Function

    Private Sub SetOkButton(ByVal value As System.Windows.Forms.Button)
        cmdOK = value
    End Sub

    Private Function GetOptionsGroup1() As System.Windows.Forms.GroupBox
        Return GroupBox3
    End Function

    Private Sub SetOptionsGroup1(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox3 = value
    End Sub

    Private Function GetOptionsGroup10() As System.Windows.Forms.GroupBox
        Return GroupBox7
    End Function

    Private Sub SetOptionsGroup10(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox7 = value
    End Sub

    Private Function GetOptionsGroup11() As System.Windows.Forms.GroupBox
        Return GroupBox8
    End Function

    Private Sub SetOptionsGroup11(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox8 = value
    End Sub

    Private Function GetOptionsGroup12() As System.Windows.Forms.GroupBox
        Return GroupBox29
    End Function

    Private Sub SetOptionsGroup12(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox29 = value
    End Sub

    Private Function GetOptionsGroup13() As System.Windows.Forms.GroupBox
        Return GroupBox26
    End Function

    Private Sub SetOptionsGroup13(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox26 = value
    End Sub

    Private Function GetOptionsGroup14() As System.Windows.Forms.GroupBox
        Return GroupBox31
    End Function

    Private Sub SetOptionsGroup14(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox31 = value
    End Sub

    Private Function GetOptionsGroup15() As System.Windows.Forms.GroupBox
        Return GroupBox30
    End Function

    Private Sub SetOptionsGroup15(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox30 = value
    End Sub

    Private Function GetOptionsGroup16() As System.Windows.Forms.GroupBox
        Return GroupBox32
    End Function

    Private Sub SetOptionsGroup16(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox32 = value
    End Sub

    Private Function GetOptionsGroup17() As System.Windows.Forms.GroupBox
        Return GroupBox33
    End Function

    Private Sub SetOptionsGroup17(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox33 = value
    End Sub

    Private Function GetOptionsGroup18() As System.Windows.Forms.GroupBox
        Return GroupBox36
    End Function

    Private Sub SetOptionsGroup18(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox36 = value
    End Sub

    Private Function GetOptionsGroup19() As System.Windows.Forms.GroupBox
        Return GroupBox34
    End Function

    Private Sub SetOptionsGroup19(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox34 = value
    End Sub

    Private Function GetOptionsGroup2() As System.Windows.Forms.GroupBox
        Return GroupBox4
    End Function

    Private Sub SetOptionsGroup2(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox4 = value
    End Sub

    Private Function GetOptionsGroup3() As System.Windows.Forms.GroupBox
        Return GroupBox20
    End Function

    Private Sub SetOptionsGroup3(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox20 = value
    End Sub

    Private Function GetOptionsGroup4() As System.Windows.Forms.GroupBox
        Return GroupBox21
    End Function

    Private Sub SetOptionsGroup4(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox21 = value
    End Sub

    Private Function GetOptionsGroup5() As System.Windows.Forms.GroupBox
        Return GroupBox2
    End Function

    Private Sub SetOptionsGroup5(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox2 = value
    End Sub

    Private Function GetOptionsGroup6() As System.Windows.Forms.GroupBox
        Return GroupBox1
    End Function

    Private Sub SetOptionsGroup6(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox1 = value
    End Sub

    Private Function GetOptionsGroup7() As System.Windows.Forms.GroupBox
        Return GroupBox24
    End Function

    Private Sub SetOptionsGroup7(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox24 = value
    End Sub

    Private Function GetOptionsGroup8() As System.Windows.Forms.GroupBox
        Return GroupBox25
    End Function

    Private Sub SetOptionsGroup8(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox25 = value
    End Sub

    Private Function GetOptionsGroup9() As System.Windows.Forms.GroupBox
        Return GroupBox9
    End Function

    Private Sub SetOptionsGroup9(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox9 = value
    End Sub

    Private Function GetPostTitleAsComment() As System.Windows.Forms.CheckBox
        Return chkPostTitleAsComment
    End Function

    Private Sub SetPostTitleAsComment(ByVal value As System.Windows.Forms.CheckBox)
        chkPostTitleAsComment = value
    End Sub

    Private Function GetRandomFeedback() As System.Windows.Forms.CheckBox
        Return chkRandomFeedback
    End Function

    Private Sub SetRandomFeedback(ByVal value As System.Windows.Forms.CheckBox)
        chkRandomFeedback = value
    End Sub

    Private Function GetRegionName() As System.Windows.Forms.ComboBox
        Return cboRegionName
    End Function

    Private Sub SetRegionName(ByVal value As System.Windows.Forms.ComboBox)
        cboRegionName = value
    End Sub

    Private Function GetRegionalDescriptionGroup() As System.Windows.Forms.GroupBox
        Return GroupBox11
    End Function

    Private Sub SetRegionalDescriptionGroup(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox11 = value
    End Sub

    Private Function GetSelectionBox1() As System.Windows.Forms.ComboBox
        Return cboDefaultSellingComment
    End Function

    Private Sub SetSelectionBox1(ByVal value As System.Windows.Forms.ComboBox)
        cboDefaultSellingComment = value
    End Sub

    Private Function GetSettingsPage1() As System.Windows.Forms.TabPage
        Return TabPage8
    End Function

    Private Sub SetSettingsPage1(ByVal value As System.Windows.Forms.TabPage)
        TabPage8 = value
    End Sub

    Private Function GetSettingsPage2() As System.Windows.Forms.TabPage
        Return TabPage2
    End Function

    Private Sub SetSettingsPage2(ByVal value As System.Windows.Forms.TabPage)
        TabPage2 = value
    End Sub

    Private Function GetSettingsPage3() As System.Windows.Forms.TabPage
        Return TabPage10
    End Function

    Private Sub SetSettingsPage3(ByVal value As System.Windows.Forms.TabPage)
        TabPage10 = value
    End Sub

    Private Function GetSettingsPage4() As System.Windows.Forms.TabPage
        Return TabPage1
    End Function

    Private Sub SetSettingsPage4(ByVal value As System.Windows.Forms.TabPage)
        TabPage1 = value
    End Sub

    Private Function GetSettingsPage5() As System.Windows.Forms.TabPage
        Return TabPage12
    End Function

    Private Sub SetSettingsPage5(ByVal value As System.Windows.Forms.TabPage)
        TabPage12 = value
    End Sub

    Private Function GetSettingsPage6() As System.Windows.Forms.TabPage
        Return TabPage4
    End Function

    Private Sub SetSettingsPage6(ByVal value As System.Windows.Forms.TabPage)
        TabPage4 = value
    End Sub

    Private Function GetSettingsPage7() As System.Windows.Forms.TabPage
        Return TabPage14
    End Function

    Private Sub SetSettingsPage7(ByVal value As System.Windows.Forms.TabPage)
        TabPage14 = value
    End Sub

    Private Function GetSettingsPage8() As System.Windows.Forms.TabPage
        Return TabPage15
    End Function

    Private Sub SetSettingsPage8(ByVal value As System.Windows.Forms.TabPage)
        TabPage15 = value
    End Sub

    Private Function GetSettingsPage9() As System.Windows.Forms.TabPage
        Return TabPage16
    End Function

    Private Sub SetSettingsPage9(ByVal value As System.Windows.Forms.TabPage)
        TabPage16 = value
    End Sub

    Friend Function GetSettingsTabs() As System.Windows.Forms.TabControl
        Return Pane
    End Function

    Private Sub SetSettingsTabs(ByVal value As System.Windows.Forms.TabControl)
        Pane = value
    End Sub

    Private Function GetTabPage11() As System.Windows.Forms.TabPage
        Return TabPage11
    End Function

    Private Sub SetTabPage11(ByVal value As System.Windows.Forms.TabPage)
        TabPage11 = value
    End Sub

    Private Function GetTabPage13() As System.Windows.Forms.TabPage
        Return TabPage13
    End Function

    Private Sub SetTabPage13(ByVal value As System.Windows.Forms.TabPage)
        TabPage13 = value
    End Sub

    Private Function GetTabPage3() As System.Windows.Forms.TabPage
        Return TabPage3
    End Function

    Private Sub SetTabPage3(ByVal value As System.Windows.Forms.TabPage)
        TabPage3 = value
    End Sub

    Private Function GetTabPage5() As System.Windows.Forms.TabPage
        Return TabPage5
    End Function

    Private Sub SetTabPage5(ByVal value As System.Windows.Forms.TabPage)
        TabPage5 = value
    End Sub

    Private Function GetTabPage9() As System.Windows.Forms.TabPage
        Return TabPage9
    End Function

    Private Sub SetTabPage9(ByVal value As System.Windows.Forms.TabPage)
        TabPage9 = value
    End Sub

    Private Function GetTemplatesPage() As System.Windows.Forms.TabPage
        Return TabPage7
    End Function

    Private Sub SetTemplatesPage(ByVal value As System.Windows.Forms.TabPage)
        TabPage7 = value
    End Sub

    Private Function GetTestAccount() As System.Windows.Forms.Button
        Return cmdTestAccount
    End Function

    Private Sub SetTestAccount(ByVal value As System.Windows.Forms.Button)
        cmdTestAccount = value
    End Sub

    Private Function GetTestMailServer() As System.Windows.Forms.Button
        Return cmdTestMailServer
    End Function

    Private Sub SetTestMailServer(ByVal value As System.Windows.Forms.Button)
        cmdTestMailServer = value
    End Sub

    Private Function GetToggleCheckBox1() As System.Windows.Forms.CheckBox
        Return chkUseProxy
    End Function

    Private Sub SetToggleCheckBox1(ByVal value As System.Windows.Forms.CheckBox)
        chkUseProxy = value
    End Sub

    Private Function GetToggleCheckBox2() As System.Windows.Forms.CheckBox
        Return chkAdultLogin
    End Function

    Private Sub SetToggleCheckBox2(ByVal value As System.Windows.Forms.CheckBox)
        chkAdultLogin = value
    End Sub

    Private Function GetToggleCheckBox3() As System.Windows.Forms.CheckBox
        Return chkAutoMutualWithdrawal
    End Function

    Private Sub SetToggleCheckBox3(ByVal value As System.Windows.Forms.CheckBox)
        chkAutoMutualWithdrawal = value
    End Sub

    Private Function GetTreeOptions() As System.Windows.Forms.TreeView
        Return treeOptions
    End Function

    Private Sub SetTreeOptions(ByVal value As System.Windows.Forms.TreeView)
        treeOptions = value
    End Sub

    Private Function GetTxtLogLines() As System.Windows.Forms.TextBox
        Return txtLogLines
    End Function

    Private Sub SetTxtLogLines(ByVal value As System.Windows.Forms.TextBox)
        txtLogLines = value
    End Sub

#End Region

    Private Sub frmSettings_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Lets a later search open the settings window again.
        AppResources.SettingsOpen = False
    End Sub

End Class
