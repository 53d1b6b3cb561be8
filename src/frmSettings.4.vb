Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Builds every control of the settings window, sets its bounds and captions, and places it in
    ''' its container. DebuggerStepThrough makes the debugger step over this method rather than into
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeControls()
        ' Each setter stores a new control instance, and every later line reaches that control
        ' only through its getter. A control's setter call must therefore come before the first
        ' getter call for it, and calling a setter again replaces the control that the later lines
        ' configure.
        SetTreeOptions(New System.Windows.Forms.TreeView)
        SetOkButton(New System.Windows.Forms.Button)
        SetCancelButton(New System.Windows.Forms.Button)
        SetHideLabel(New System.Windows.Forms.Label)
        SetFileDialog(New System.Windows.Forms.OpenFileDialog)
        SetCmdApply(New System.Windows.Forms.Button)
        SetTabPage9(New System.Windows.Forms.TabPage)
        SetGroupBox18(New System.Windows.Forms.GroupBox)
        SetLblDescriptionLog(New System.Windows.Forms.Label)
        SetGroupBox19(New System.Windows.Forms.GroupBox)
        SetTxtLogLines(New System.Windows.Forms.TextBox)
        SetLabel19(New System.Windows.Forms.Label)
        SetTabPage3(New System.Windows.Forms.TabPage)
        SetGroupBox5(New System.Windows.Forms.GroupBox)
        SetLblDescriptionIntervals(New System.Windows.Forms.Label)
        SetGroupBox6(New System.Windows.Forms.GroupBox)
        SetCboIntervals(New System.Windows.Forms.ComboBox)
        SetLabel3(New System.Windows.Forms.Label)
        SetTabPage11(New System.Windows.Forms.TabPage)
        SetGroupBox22(New System.Windows.Forms.GroupBox)
        SetLblDescriptionSystemTray(New System.Windows.Forms.Label)
        SetGroupBox23(New System.Windows.Forms.GroupBox)
        SetCboSystemTrayDoubleClick(New System.Windows.Forms.ComboBox)
        SetLabel6(New System.Windows.Forms.Label)
        SetTabPage13(New System.Windows.Forms.TabPage)
        SetGroupBox27(New System.Windows.Forms.GroupBox)
        SetLblDescriptionBlacklist(New System.Windows.Forms.Label)
        SetGroupBox28(New System.Windows.Forms.GroupBox)
        SetLstBlacklist(New System.Windows.Forms.ListView)
        SetCmdBlacklistAdd(New System.Windows.Forms.Button)
        SetCmdBlacklistRemove(New System.Windows.Forms.Button)
        SetCmdBlacklistModify(New System.Windows.Forms.Button)
        SetTemplatesPage(New System.Windows.Forms.TabPage)
        SetGroupBox14(New System.Windows.Forms.GroupBox)
        SetLblDescriptionTemplates(New System.Windows.Forms.Label)
        SetGroupBox15(New System.Windows.Forms.GroupBox)
        SetHintCheckBox1(New System.Windows.Forms.CheckBox)
        SetActionButton1(New System.Windows.Forms.Button)
        SetActionButton2(New System.Windows.Forms.Button)
        SetActionButton3(New System.Windows.Forms.Button)
        SetCaptionLabel1(New System.Windows.Forms.Label)
        SetInputTextBox1(New System.Windows.Forms.TextBox)
        SetSettingsPage1(New System.Windows.Forms.TabPage)
        SetOptionsGroup18(New System.Windows.Forms.GroupBox)
        SetCaptionLabel16(New System.Windows.Forms.Label)
        SetOptionsGroup19(New System.Windows.Forms.GroupBox)
        SetEmailOption(New System.Windows.Forms.CheckBox)
        SetLabel10(New System.Windows.Forms.Label)
        SetEmailServerPort(New System.Windows.Forms.TextBox)
        SetTestMailServer(New System.Windows.Forms.Button)
        SetLabel30(New System.Windows.Forms.Label)
        SetLabel31(New System.Windows.Forms.Label)
        SetLabel32(New System.Windows.Forms.Label)
        SetEmailServer(New System.Windows.Forms.TextBox)
        SetEmailPassword(New System.Windows.Forms.TextBox)
        SetEmailUsername(New System.Windows.Forms.TextBox)
        SetLabel28(New System.Windows.Forms.Label)
        SetEmailAddress(New System.Windows.Forms.TextBox)
        SetLabel29(New System.Windows.Forms.Label)
        SetEmailName(New System.Windows.Forms.TextBox)
        SetSettingsPage2(New System.Windows.Forms.TabPage)
        SetOptionsGroup1(New System.Windows.Forms.GroupBox)
        SetCaptionLabel2(New System.Windows.Forms.Label)
        SetOptionsGroup2(New System.Windows.Forms.GroupBox)
        SetItemsList1(New System.Windows.Forms.CheckedListBox)
        SetSettingsPage3(New System.Windows.Forms.TabPage)
        SetOptionsGroup3(New System.Windows.Forms.GroupBox)
        SetCaptionLabel3(New System.Windows.Forms.Label)
        SetOptionsGroup4(New System.Windows.Forms.GroupBox)
        SetCaptionLabel4(New System.Windows.Forms.Label)
        SetToggleCheckBox1(New System.Windows.Forms.CheckBox)
        SetInputTextBox2(New System.Windows.Forms.TextBox)
        SetInputTextBox3(New System.Windows.Forms.TextBox)
        SetCaptionLabel5(New System.Windows.Forms.Label)
        SetSettingsPage4(New System.Windows.Forms.TabPage)
        SetOptionsGroup5(New System.Windows.Forms.GroupBox)
        SetCaptionLabel6(New System.Windows.Forms.Label)
        SetOptionsGroup6(New System.Windows.Forms.GroupBox)
        SetItemsList2(New System.Windows.Forms.CheckedListBox)
        SetSettingsPage5(New System.Windows.Forms.TabPage)
        SetOptionsGroup7(New System.Windows.Forms.GroupBox)
        SetCaptionLabel7(New System.Windows.Forms.Label)
        SetOptionsGroup8(New System.Windows.Forms.GroupBox)
        SetActionButton4(New System.Windows.Forms.Button)
        SetActionButton5(New System.Windows.Forms.Button)
        SetActionButton6(New System.Windows.Forms.Button)
        SetCaptionLabel8(New System.Windows.Forms.Label)
        SetInputTextBox4(New System.Windows.Forms.TextBox)
        SetSettingsPage6(New System.Windows.Forms.TabPage)
        SetPostTitleAsComment(New System.Windows.Forms.CheckBox)
        SetOptionsGroup9(New System.Windows.Forms.GroupBox)
        SetLabel4(New System.Windows.Forms.Label)
        SetLabel1(New System.Windows.Forms.Label)
        SetDefaultBuyingComment(New System.Windows.Forms.ComboBox)
        SetRandomFeedback(New System.Windows.Forms.CheckBox)
        SetSelectionBox1(New System.Windows.Forms.ComboBox)
        SetOptionsGroup10(New System.Windows.Forms.GroupBox)
        SetCaptionLabel9(New System.Windows.Forms.Label)
        SetOptionsGroup11(New System.Windows.Forms.GroupBox)
        SetTestAccount(New System.Windows.Forms.Button)
        SetToggleCheckBox2(New System.Windows.Forms.CheckBox)
        SetActionButton7(New System.Windows.Forms.Button)
        SetActionButton8(New System.Windows.Forms.Button)
        SetActionButton9(New System.Windows.Forms.Button)
        SetItemsList3(New System.Windows.Forms.ListBox)
        SetSettingsPage7(New System.Windows.Forms.TabPage)
        SetOptionsGroup12(New System.Windows.Forms.GroupBox)
        SetCaptionLabel10(New System.Windows.Forms.Label)
        SetOptionsGroup13(New System.Windows.Forms.GroupBox)
        SetFollowupIncludeTitle(New System.Windows.Forms.CheckBox)
        SetCaptionLabel11(New System.Windows.Forms.Label)
        SetInputTextBox5(New System.Windows.Forms.TextBox)
        SetSettingsPage8(New System.Windows.Forms.TabPage)
        SetOptionsGroup14(New System.Windows.Forms.GroupBox)
        SetCaptionLabel12(New System.Windows.Forms.Label)
        SetOptionsGroup15(New System.Windows.Forms.GroupBox)
        SetToggleCheckBox3(New System.Windows.Forms.CheckBox)
        SetCaptionLabel13(New System.Windows.Forms.Label)
        SetInputTextBox6(New System.Windows.Forms.TextBox)
        SetSettingsPage9(New System.Windows.Forms.TabPage)
        SetOptionsGroup16(New System.Windows.Forms.GroupBox)
        SetCaptionLabel14(New System.Windows.Forms.Label)
        SetActionButton10(New System.Windows.Forms.Button)
        SetOptionsGroup17(New System.Windows.Forms.GroupBox)
        SetCaptionLabel15(New System.Windows.Forms.Label)
        SetSettingsTabs(New System.Windows.Forms.TabControl)
        SetTabPage5(New System.Windows.Forms.TabPage)
        SetGroupBox10(New System.Windows.Forms.GroupBox)
        SetLabel5(New System.Windows.Forms.Label)
        SetRegionName(New System.Windows.Forms.ComboBox)
        SetRegionalDescriptionGroup(New System.Windows.Forms.GroupBox)
        SetDescriptionRegional(New System.Windows.Forms.Label)
        ' Layout is suspended on every container before children are added and bounds are set, so
        ' each one lays out once at the Resume calls instead of after every property change. Every
        ' SuspendLayout here needs its ResumeLayout below, because a container left suspended
        ' stops arranging its children.
        GetTabPage9().SuspendLayout()
        GetGroupBox18().SuspendLayout()
        GetGroupBox19().SuspendLayout()
        GetTabPage3().SuspendLayout()
        GetGroupBox5().SuspendLayout()
        GetGroupBox6().SuspendLayout()
        GetTabPage11().SuspendLayout()
        GetGroupBox22().SuspendLayout()
        GetGroupBox23().SuspendLayout()
        GetTabPage13().SuspendLayout()
        GetGroupBox27().SuspendLayout()
        GetGroupBox28().SuspendLayout()
        GetTemplatesPage().SuspendLayout()
        GetGroupBox14().SuspendLayout()
        GetGroupBox15().SuspendLayout()
        GetSettingsPage1().SuspendLayout()
        GetOptionsGroup18().SuspendLayout()
        GetOptionsGroup19().SuspendLayout()
        GetSettingsPage2().SuspendLayout()
        GetOptionsGroup1().SuspendLayout()
        GetOptionsGroup2().SuspendLayout()
        GetSettingsPage3().SuspendLayout()
        GetOptionsGroup3().SuspendLayout()
        GetOptionsGroup4().SuspendLayout()
        GetSettingsPage4().SuspendLayout()
        GetOptionsGroup5().SuspendLayout()
        GetOptionsGroup6().SuspendLayout()
        GetSettingsPage5().SuspendLayout()
        GetOptionsGroup7().SuspendLayout()
        GetOptionsGroup8().SuspendLayout()
        GetSettingsPage6().SuspendLayout()
        GetOptionsGroup9().SuspendLayout()
        GetOptionsGroup10().SuspendLayout()
        GetOptionsGroup11().SuspendLayout()
        GetSettingsPage7().SuspendLayout()
        GetOptionsGroup12().SuspendLayout()
        GetOptionsGroup13().SuspendLayout()
        GetSettingsPage8().SuspendLayout()
        GetOptionsGroup14().SuspendLayout()
        GetOptionsGroup15().SuspendLayout()
        GetSettingsPage9().SuspendLayout()
        GetOptionsGroup16().SuspendLayout()
        GetOptionsGroup17().SuspendLayout()
        GetSettingsTabs().SuspendLayout()
        GetTabPage5().SuspendLayout()
        GetGroupBox10().SuspendLayout()
        GetRegionalDescriptionGroup().SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeOptions
        '
        GetTreeOptions().Location = New System.Drawing.Point(8, 8)
        ' Control names and texts are resolved from ResourceLoader by numeric id. Where the same
        ' id appears on several controls they share one string, so editing that string changes
        ' every one of them.
        GetTreeOptions().Name = ResourceLoader.ResolveString(1243299347)
        ' The tree ends at 8 + 368 = 376, the same bottom edge as the 24 px buttons placed at y
        ' 352.
        GetTreeOptions().Size = New System.Drawing.Size(136, 368)
        GetTreeOptions().TabIndex = 0
        '
        'OkButton
        '
        GetOkButton().Location = New System.Drawing.Point(278, 352)
        GetOkButton().Name = ResourceLoader.ResolveString(1243284681)
        GetOkButton().Size = New System.Drawing.Size(72, 24)
        ' The buttons are 72 px wide. OK ends at 350, Cancel at 358 + 72 = 430, and Apply at 436 +
        ' 72 = 508, 4 px short of the 512 px client width.
        GetOkButton().TabIndex = 2
        GetOkButton().Text = ResourceLoader.ResolveString(1243284677)
        '
        'CancelButton
        '
        GetCancelButton().Location = New System.Drawing.Point(358, 352)
        GetCancelButton().Name = ResourceLoader.ResolveString(1243284268)
        GetCancelButton().Size = New System.Drawing.Size(72, 24)
        GetCancelButton().TabIndex = 3
        GetCancelButton().Text = ResourceLoader.ResolveString(1243284700)
        '
        'HideLabel
        '
        GetHideLabel().Location = New System.Drawing.Point(472, 360)
        ' No Text is set here, so this label shows nothing until code assigns one.
        GetHideLabel().Name = ResourceLoader.ResolveString(1243299333)
        GetHideLabel().Size = New System.Drawing.Size(32, 16)
        GetHideLabel().TabIndex = 8
        '
        'CmdApply
        '
        GetCmdApply().Location = New System.Drawing.Point(436, 352)
        GetCmdApply().Name = ResourceLoader.ResolveString(1243299379)
        GetCmdApply().Size = New System.Drawing.Size(72, 24)
        GetCmdApply().TabIndex = 4
        GetCmdApply().Text = ResourceLoader.ResolveString(1243299362)
        '
        'TabPage9
        '
        GetTabPage9().Controls.Add(GetGroupBox18())
        GetTabPage9().Controls.Add(GetGroupBox19())
        ' A TabControl sets the bounds of its pages itself. This location and size repeat what it
        ' computes, so editing them does not move or resize the page.
        GetTabPage9().Location = New System.Drawing.Point(4, 25)
        GetTabPage9().Name = ResourceLoader.ResolveString(1243299806)
        GetTabPage9().Size = New System.Drawing.Size(352, 331)
        GetTabPage9().TabIndex = 16
        GetTabPage9().Text = ResourceLoader.ResolveString(1243299789)
        GetTabPage9().UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        GetGroupBox18().Controls.Add(GetLblDescriptionLog())
        GetGroupBox18().Location = New System.Drawing.Point(4, 65)
        GetGroupBox18().Name = ResourceLoader.ResolveString(1243299783)
        ' Every description group ends at y 328, for example 65 + 264 = 329 is avoided by using 64
        ' + 264, and 240 + 88 or 136 + 192 give the same. That leaves 3 px above the 331 px page
        ' bottom. Moving a group down requires shrinking it by the same amount.
        GetGroupBox18().Size = New System.Drawing.Size(344, 264)
        GetGroupBox18().TabIndex = 12
        GetGroupBox18().TabStop = False
        ' This id is the caption of every description group on every page. Changing the one string
        ' it resolves to relabels all of them at once.
        GetGroupBox18().Text = ResourceLoader.ResolveString(1243283604)
        '
        'LblDescriptionLog
        '
        GetLblDescriptionLog().Location = New System.Drawing.Point(8, 16)
        GetLblDescriptionLog().Name = ResourceLoader.ResolveString(1243299816)
        GetLblDescriptionLog().Size = New System.Drawing.Size(320, 224)
        GetLblDescriptionLog().TabIndex = 5
        '
        'GroupBox19
        '
        GetGroupBox19().Controls.Add(GetTxtLogLines())
        GetGroupBox19().Controls.Add(GetLabel19())
        GetGroupBox19().Location = New System.Drawing.Point(4, 1)
        GetGroupBox19().Name = ResourceLoader.ResolveString(1243299728)
        GetGroupBox19().Size = New System.Drawing.Size(344, 55)
        GetGroupBox19().TabIndex = 11
        GetGroupBox19().TabStop = False
        ' The upper group on each page resolves the same id as its page tab, so the group heading
        ' and the tab text always match. The same pairing repeats on every page.
        GetGroupBox19().Text = ResourceLoader.ResolveString(1243299789)
        '
        'TxtLogLines
        '
        GetTxtLogLines().Location = New System.Drawing.Point(200, 22)
        GetTxtLogLines().Name = ResourceLoader.ResolveString(1243299713)
        GetTxtLogLines().Size = New System.Drawing.Size(48, 21)
        GetTxtLogLines().TabIndex = 0
        '
        'Label19
        '
        GetLabel19().AutoSize = True
        ' AutoSize recomputes this label's size from the resolved text, so 178 x 13 is only the
        ' measured size. The label ends at 8 + 178 = 186 and TxtLogLines starts at 200, leaving 14
        ' px before a longer text runs under the box.
        GetLabel19().Location = New System.Drawing.Point(8, 24)
        GetLabel19().Name = ResourceLoader.ResolveString(1243299763)
        GetLabel19().Size = New System.Drawing.Size(178, 13)
        GetLabel19().TabIndex = 0
        GetLabel19().Text = ResourceLoader.ResolveString(1243299745)
        '
        'TabPage3
        '
        GetTabPage3().Controls.Add(GetGroupBox5())
        GetTabPage3().Controls.Add(GetGroupBox6())
        GetTabPage3().Location = New System.Drawing.Point(4, 25)
        GetTabPage3().Name = ResourceLoader.ResolveString(1243299707)
        GetTabPage3().Size = New System.Drawing.Size(352, 331)
        GetTabPage3().TabIndex = 2
        GetTabPage3().Text = ResourceLoader.ResolveString(1243299690)
        GetTabPage3().UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        GetGroupBox5().Controls.Add(GetLblDescriptionIntervals())
        GetGroupBox5().Location = New System.Drawing.Point(4, 64)
        GetGroupBox5().Name = ResourceLoader.ResolveString(1243299610)
        GetGroupBox5().Size = New System.Drawing.Size(344, 264)
        GetGroupBox5().TabIndex = 10
        GetGroupBox5().TabStop = False
        GetGroupBox5().Text = ResourceLoader.ResolveString(1243283604)
        '
        'LblDescriptionIntervals
        '
        GetLblDescriptionIntervals().Location = New System.Drawing.Point(8, 16)
        GetLblDescriptionIntervals().Name = ResourceLoader.ResolveString(1243299594)
        GetLblDescriptionIntervals().Size = New System.Drawing.Size(320, 224)
        GetLblDescriptionIntervals().TabIndex = 5
        '
        'GroupBox6
        '
        GetGroupBox6().Controls.Add(GetCboIntervals())
        GetGroupBox6().Controls.Add(GetLabel3())
        GetGroupBox6().Location = New System.Drawing.Point(4, 1)
        GetGroupBox6().Name = ResourceLoader.ResolveString(1243299624)
        GetGroupBox6().Size = New System.Drawing.Size(344, 55)
        GetGroupBox6().TabIndex = 9
        GetGroupBox6().TabStop = False
        GetGroupBox6().Text = ResourceLoader.ResolveString(1243299690)
        '
        'CboIntervals
        '
        GetCboIntervals().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        GetCboIntervals().ItemHeight = 13
        GetCboIntervals().Location = New System.Drawing.Point(184, 21)
        GetCboIntervals().Name = ResourceLoader.ResolveString(1243300056)
        GetCboIntervals().Size = New System.Drawing.Size(88, 21)
        GetCboIntervals().TabIndex = 0
        '
        'Label3
        '
        GetLabel3().AutoSize = True
        ' The label ends at 8 + 160 = 168 and CboIntervals starts at 184, a 16 px gap. A longer
        ' resolved text grows the label toward the combo box.
        GetLabel3().Location = New System.Drawing.Point(8, 24)
        GetLabel3().Name = ResourceLoader.ResolveString(1243300043)
        GetLabel3().Size = New System.Drawing.Size(160, 13)
        GetLabel3().TabIndex = 0
        GetLabel3().Text = ResourceLoader.ResolveString(1243300088)
        '
        'TabPage11
        '
        GetTabPage11().Controls.Add(GetGroupBox22())
        GetTabPage11().Controls.Add(GetGroupBox23())
        GetTabPage11().Location = New System.Drawing.Point(4, 25)
        GetTabPage11().Name = ResourceLoader.ResolveString(1243299996)
        GetTabPage11().Size = New System.Drawing.Size(352, 331)
        GetTabPage11().TabIndex = 10
        GetTabPage11().Text = ResourceLoader.ResolveString(1243299980)
        GetTabPage11().UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        GetGroupBox22().Controls.Add(GetLblDescriptionSystemTray())
        GetGroupBox22().Location = New System.Drawing.Point(4, 64)
        GetGroupBox22().Name = ResourceLoader.ResolveString(1243300030)
        GetGroupBox22().Size = New System.Drawing.Size(344, 264)
        GetGroupBox22().TabIndex = 12
        GetGroupBox22().TabStop = False
        GetGroupBox22().Text = ResourceLoader.ResolveString(1243283604)
        '
        'LblDescriptionSystemTray
        '
        GetLblDescriptionSystemTray().Location = New System.Drawing.Point(8, 16)
        GetLblDescriptionSystemTray().Name = ResourceLoader.ResolveString(1243300015)
        GetLblDescriptionSystemTray().Size = New System.Drawing.Size(320, 224)
        GetLblDescriptionSystemTray().TabIndex = 5
        '
        'GroupBox23
        '
        GetGroupBox23().Controls.Add(GetCboSystemTrayDoubleClick())
        GetGroupBox23().Controls.Add(GetLabel6())
        GetGroupBox23().Location = New System.Drawing.Point(4, 1)
        GetGroupBox23().Name = ResourceLoader.ResolveString(1243299918)
        GetGroupBox23().Size = New System.Drawing.Size(344, 55)
        GetGroupBox23().TabIndex = 11
        GetGroupBox23().TabStop = False
        GetGroupBox23().Text = ResourceLoader.ResolveString(1243299980)
        '
        'CboSystemTrayDoubleClick
        '
        GetCboSystemTrayDoubleClick().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        GetCboSystemTrayDoubleClick().ItemHeight = 13
        GetCboSystemTrayDoubleClick().Location = New System.Drawing.Point(160, 21)
        GetCboSystemTrayDoubleClick().Name = ResourceLoader.ResolveString(1243299967)
        GetCboSystemTrayDoubleClick().Size = New System.Drawing.Size(173, 21)
        GetCboSystemTrayDoubleClick().TabIndex = 0
        '
        'Label6
        '
        GetLabel6().AutoSize = True
        ' The label ends at 8 + 144 = 152 and the combo box starts at 160, leaving only 8 px for a
        ' longer resolved text.
        GetLabel6().Location = New System.Drawing.Point(8, 24)
        GetLabel6().Name = ResourceLoader.ResolveString(1243299870)
        GetLabel6().Size = New System.Drawing.Size(144, 13)
        GetLabel6().TabIndex = 0
        GetLabel6().Text = ResourceLoader.ResolveString(1243299851)
        '
        'TabPage13
        '
        GetTabPage13().Controls.Add(GetGroupBox27())
        GetTabPage13().Controls.Add(GetGroupBox28())
        GetTabPage13().Location = New System.Drawing.Point(4, 25)
        GetTabPage13().Name = ResourceLoader.ResolveString(1243299887)
        GetTabPage13().Size = New System.Drawing.Size(352, 331)
        GetTabPage13().TabIndex = 12
        GetTabPage13().Text = ResourceLoader.ResolveString(1243285280)
        GetTabPage13().UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        GetGroupBox27().Controls.Add(GetLblDescriptionBlacklist())
        GetGroupBox27().Location = New System.Drawing.Point(4, 240)
        GetGroupBox27().Name = ResourceLoader.ResolveString(1243300319)
        GetGroupBox27().Size = New System.Drawing.Size(344, 88)
        GetGroupBox27().TabIndex = 17
        GetGroupBox27().TabStop = False
        GetGroupBox27().Text = ResourceLoader.ResolveString(1243283604)
        '
        'LblDescriptionBlacklist
        '
        GetLblDescriptionBlacklist().Location = New System.Drawing.Point(8, 16)
        GetLblDescriptionBlacklist().Name = ResourceLoader.ResolveString(1243300288)
        GetLblDescriptionBlacklist().Size = New System.Drawing.Size(320, 64)
        GetLblDescriptionBlacklist().TabIndex = 5
        '
        'GroupBox28
        '
        GetGroupBox28().Controls.Add(GetLstBlacklist())
        GetGroupBox28().Controls.Add(GetCmdBlacklistAdd())
        GetGroupBox28().Controls.Add(GetCmdBlacklistRemove())
        GetGroupBox28().Controls.Add(GetCmdBlacklistModify())
        GetGroupBox28().Location = New System.Drawing.Point(4, 2)
        GetGroupBox28().Name = ResourceLoader.ResolveString(1243300334)
        GetGroupBox28().Size = New System.Drawing.Size(344, 230)
        GetGroupBox28().TabIndex = 16
        GetGroupBox28().TabStop = False
        GetGroupBox28().Text = ResourceLoader.ResolveString(1243285280)
        '
        'LstBlacklist
        '
        GetLstBlacklist().FullRowSelect = True
        ' HideSelection False keeps the selected row highlighted when focus moves to the Add,
        ' Remove and Modify buttons. MultiSelect False means at most one row is selected when
        ' those buttons act.
        GetLstBlacklist().HideSelection = False
        GetLstBlacklist().Location = New System.Drawing.Point(8, 16)
        GetLstBlacklist().MultiSelect = False
        GetLstBlacklist().Name = ResourceLoader.ResolveString(1243300255)
        GetLstBlacklist().Size = New System.Drawing.Size(328, 168)
        ' Ascending sorting orders rows by their first-column text, so a row's index changes as
        ' other rows are added. Remove and Modify have to find a row by its selected item, not by
        ' a stored position.
        GetLstBlacklist().Sorting = System.Windows.Forms.SortOrder.Ascending
        GetLstBlacklist().TabIndex = 0
        GetLstBlacklist().UseCompatibleStateImageBehavior = False
        ' Details view shows rows only under column headers, and no columns are added in this
        ' method.
        GetLstBlacklist().View = System.Windows.Forms.View.Details
        '
        'CmdBlacklistAdd
        '
        GetCmdBlacklistAdd().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetCmdBlacklistAdd().Location = New System.Drawing.Point(8, 192)
        GetCmdBlacklistAdd().Name = ResourceLoader.ResolveString(1243300226)
        GetCmdBlacklistAdd().Size = New System.Drawing.Size(64, 24)
        GetCmdBlacklistAdd().TabIndex = 1
        GetCmdBlacklistAdd().Text = ResourceLoader.ResolveString(1243290974)
        '
        'CmdBlacklistRemove
        '
        GetCmdBlacklistRemove().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetCmdBlacklistRemove().Location = New System.Drawing.Point(80, 192)
        GetCmdBlacklistRemove().Name = ResourceLoader.ResolveString(1243300264)
        GetCmdBlacklistRemove().Size = New System.Drawing.Size(64, 24)
        GetCmdBlacklistRemove().TabIndex = 2
        GetCmdBlacklistRemove().Text = ResourceLoader.ResolveString(1243291007)
        '
        'CmdBlacklistModify
        '
        GetCmdBlacklistModify().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetCmdBlacklistModify().Location = New System.Drawing.Point(152, 192)
        GetCmdBlacklistModify().Name = ResourceLoader.ResolveString(1243300177)
        GetCmdBlacklistModify().Size = New System.Drawing.Size(64, 24)
        GetCmdBlacklistModify().TabIndex = 3
        GetCmdBlacklistModify().Text = ResourceLoader.ResolveString(1243290899)
        '
        'TemplatesPage
        '
        GetTemplatesPage().Controls.Add(GetGroupBox14())
        GetTemplatesPage().Controls.Add(GetGroupBox15())
        GetTemplatesPage().Location = New System.Drawing.Point(4, 25)
        GetTemplatesPage().Name = ResourceLoader.ResolveString(1243300218)
        GetTemplatesPage().Size = New System.Drawing.Size(352, 331)
        GetTemplatesPage().TabIndex = 6
        GetTemplatesPage().Text = ResourceLoader.ResolveString(1243300201)
        GetTemplatesPage().UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        GetGroupBox14().Controls.Add(GetLblDescriptionTemplates())
        GetGroupBox14().Location = New System.Drawing.Point(4, 136)
        GetGroupBox14().Name = ResourceLoader.ResolveString(1243300199)
        GetGroupBox14().Size = New System.Drawing.Size(344, 192)
        GetGroupBox14().TabIndex = 16
        GetGroupBox14().TabStop = False
        GetGroupBox14().Text = ResourceLoader.ResolveString(1243283604)
        '
        'LblDescriptionTemplates
        '
        GetLblDescriptionTemplates().Location = New System.Drawing.Point(8, 16)
        GetLblDescriptionTemplates().Name = ResourceLoader.ResolveString(1243300104)
        GetLblDescriptionTemplates().Size = New System.Drawing.Size(320, 168)
        GetLblDescriptionTemplates().TabIndex = 5
        '
        'GroupBox15
        '
        GetGroupBox15().Controls.Add(GetChkUseTemplate())
        GetGroupBox15().Controls.Add(GetActionButton1())
        GetGroupBox15().Controls.Add(GetActionButton2())
        GetGroupBox15().Controls.Add(GetActionButton3())
        GetGroupBox15().Controls.Add(GetCaptionLabel1())
        GetGroupBox15().Controls.Add(GetInputTextBox1())
        GetGroupBox15().Location = New System.Drawing.Point(4, 2)
        GetGroupBox15().Name = ResourceLoader.ResolveString(1243300150)
        GetGroupBox15().Size = New System.Drawing.Size(344, 126)
        GetGroupBox15().TabIndex = 0
        GetGroupBox15().TabStop = False
        GetGroupBox15().Text = ResourceLoader.ResolveString(1243300135)
        '
        'ChkUseTemplate
        '
        GetChkUseTemplate().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetChkUseTemplate().Location = New System.Drawing.Point(8, 24)
        GetChkUseTemplate().Name = ResourceLoader.ResolveString(1243300548)
        GetChkUseTemplate().Size = New System.Drawing.Size(328, 16)
        GetChkUseTemplate().TabIndex = 0
        GetChkUseTemplate().Text = ResourceLoader.ResolveString(1243300585)
        '
        'ActionButton1
        '
        GetActionButton1().Location = New System.Drawing.Point(144, 84)
        GetActionButton1().Name = ResourceLoader.ResolveString(1243300522)
        GetActionButton1().Size = New System.Drawing.Size(56, 24)
        GetActionButton1().TabIndex = 2
        GetActionButton1().Text = ResourceLoader.ResolveString(1243300432)
        '
        'ActionButton2
        '
        GetActionButton2().Location = New System.Drawing.Point(208, 84)
        GetActionButton2().Name = ResourceLoader.ResolveString(1243300427)
        GetActionButton2().Size = New System.Drawing.Size(56, 24)
        GetActionButton2().TabIndex = 3
        GetActionButton2().Text = ResourceLoader.ResolveString(1243300467)
        '
        'ActionButton3
        '
        GetActionButton3().Location = New System.Drawing.Point(272, 84)
        GetActionButton3().Name = ResourceLoader.ResolveString(1243300448)
        GetActionButton3().Size = New System.Drawing.Size(56, 24)
        GetActionButton3().TabIndex = 4
        GetActionButton3().Text = ResourceLoader.ResolveString(1243300374)
        '
        'CaptionLabel1
        '
        GetCaptionLabel1().Location = New System.Drawing.Point(8, 58)
        GetCaptionLabel1().Name = ResourceLoader.ResolveString(1243290772)
        GetCaptionLabel1().Size = New System.Drawing.Size(72, 16)
        GetCaptionLabel1().TabIndex = 23
        GetCaptionLabel1().Text = ResourceLoader.ResolveString(1243300353)
        ' A 72 px right-aligned caption at x 8 ends at 80, 8 px before its box at x 88. Every
        ' caption and label beside a text box on these pages follows this rule.
        GetCaptionLabel1().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InputTextBox1
        '
        GetInputTextBox1().Location = New System.Drawing.Point(88, 56)
        GetInputTextBox1().Name = ResourceLoader.ResolveString(1243300401)
        GetInputTextBox1().Size = New System.Drawing.Size(240, 21)
        GetInputTextBox1().TabIndex = 1
        '
        'SettingsPage1
        '
        GetSettingsPage1().Controls.Add(GetOptionsGroup18())
        GetSettingsPage1().Controls.Add(GetOptionsGroup19())
        GetSettingsPage1().Location = New System.Drawing.Point(4, 25)
        GetSettingsPage1().Name = ResourceLoader.ResolveString(1243300827)
        GetSettingsPage1().Size = New System.Drawing.Size(352, 331)
        GetSettingsPage1().TabIndex = 7
        GetSettingsPage1().Text = ResourceLoader.ResolveString(1243300810)
        GetSettingsPage1().UseVisualStyleBackColor = True
        '
        'OptionsGroup18
        '
        GetOptionsGroup18().Controls.Add(GetCaptionLabel16())
        GetOptionsGroup18().Location = New System.Drawing.Point(4, 248)
        GetOptionsGroup18().Name = ResourceLoader.ResolveString(1243300806)
        GetOptionsGroup18().Size = New System.Drawing.Size(344, 80)
        GetOptionsGroup18().TabIndex = 21
        GetOptionsGroup18().TabStop = False
        GetOptionsGroup18().Text = ResourceLoader.ResolveString(1243283604)
        '
        'CaptionLabel16
        '
        GetCaptionLabel16().Location = New System.Drawing.Point(8, 16)
        GetCaptionLabel16().Name = ResourceLoader.ResolveString(1243300855)
        GetCaptionLabel16().Size = New System.Drawing.Size(320, 60)
        GetCaptionLabel16().TabIndex = 5
        '
        'OptionsGroup19
        '
        GetOptionsGroup19().Controls.Add(GetEmailOption())
        GetOptionsGroup19().Controls.Add(GetLabel10())
        GetOptionsGroup19().Controls.Add(GetEmailServerPort())
        GetOptionsGroup19().Controls.Add(GetTestMailServer())
        GetOptionsGroup19().Controls.Add(GetLabel30())
        GetOptionsGroup19().Controls.Add(GetLabel31())
        GetOptionsGroup19().Controls.Add(GetLabel32())
        GetOptionsGroup19().Controls.Add(GetEmailServer())
        GetOptionsGroup19().Controls.Add(GetEmailPassword())
        GetOptionsGroup19().Controls.Add(GetEmailUsername())
        GetOptionsGroup19().Controls.Add(GetLabel28())
        GetOptionsGroup19().Controls.Add(GetEmailAddress())
        GetOptionsGroup19().Controls.Add(GetLabel29())
        GetOptionsGroup19().Controls.Add(GetEmailName())
        GetOptionsGroup19().Location = New System.Drawing.Point(4, 2)
        GetOptionsGroup19().Name = ResourceLoader.ResolveString(1243300753)
        GetOptionsGroup19().Size = New System.Drawing.Size(344, 240)
        GetOptionsGroup19().TabIndex = 20
        GetOptionsGroup19().TabStop = False
        GetOptionsGroup19().Text = ResourceLoader.ResolveString(1243300810)
        '
        'EmailOption
        '
        GetEmailOption().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetEmailOption().Location = New System.Drawing.Point(88, 179)
        GetEmailOption().Name = ResourceLoader.ResolveString(1243300738)
        GetEmailOption().Size = New System.Drawing.Size(231, 18)
        GetEmailOption().TabIndex = 6
        GetEmailOption().Text = ResourceLoader.ResolveString(1243300777)
        '
        'Label10
        '
        GetLabel10().Location = New System.Drawing.Point(11, 157)
        GetLabel10().Name = ResourceLoader.ResolveString(1243300729)
        GetLabel10().Size = New System.Drawing.Size(69, 18)
        GetLabel10().TabIndex = 34
        GetLabel10().Text = ResourceLoader.ResolveString(1243300727)
        GetLabel10().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EmailServerPort
        '
        GetEmailServerPort().Location = New System.Drawing.Point(88, 154)
        GetEmailServerPort().Name = ResourceLoader.ResolveString(1243300634)
        GetEmailServerPort().Size = New System.Drawing.Size(46, 21)
        GetEmailServerPort().TabIndex = 5
        '
        'TestMailServer
        '
        GetTestMailServer().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetTestMailServer().Location = New System.Drawing.Point(248, 210)
        GetTestMailServer().Name = ResourceLoader.ResolveString(1243300611)
        GetTestMailServer().Size = New System.Drawing.Size(80, 24)
        GetTestMailServer().TabIndex = 7
        GetTestMailServer().Text = ResourceLoader.ResolveString(1243300651)
        '
        'Label30
        '
        GetLabel30().Location = New System.Drawing.Point(8, 109)
        GetLabel30().Name = ResourceLoader.ResolveString(1243301087)
        GetLabel30().Size = New System.Drawing.Size(72, 16)
        GetLabel30().TabIndex = 32
        GetLabel30().Text = ResourceLoader.ResolveString(1243301069)
        GetLabel30().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        GetLabel31().Location = New System.Drawing.Point(8, 133)
        GetLabel31().Name = ResourceLoader.ResolveString(1243301117)
        GetLabel31().Size = New System.Drawing.Size(72, 16)
        GetLabel31().TabIndex = 31
        GetLabel31().Text = ResourceLoader.ResolveString(1243301099)
        GetLabel31().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        GetLabel32().Location = New System.Drawing.Point(8, 85)
        GetLabel32().Name = ResourceLoader.ResolveString(1243301019)
        GetLabel32().Size = New System.Drawing.Size(72, 16)
        GetLabel32().TabIndex = 30
        GetLabel32().Text = ResourceLoader.ResolveString(1243301001)
        GetLabel32().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EmailServer
        '
        GetEmailServer().Location = New System.Drawing.Point(88, 83)
        GetEmailServer().Name = ResourceLoader.ResolveString(1243301052)
        GetEmailServer().Size = New System.Drawing.Size(240, 21)
        GetEmailServer().TabIndex = 2
        '
        'EmailPassword
        '
        GetEmailPassword().Font = New System.Drawing.Font(ResourceLoader.ResolveString(1243301025), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        GetEmailPassword().Location = New System.Drawing.Point(88, 131)
        GetEmailPassword().Name = ResourceLoader.ResolveString(1243300945)
        ' The mask character is code 108, and the glyph shown for it depends on the font set
        ' above. Changing either the font or this character changes what the masked text looks
        ' like.
        GetEmailPassword().PasswordChar = Global.Microsoft.VisualBasic.ChrW(108)
        GetEmailPassword().Size = New System.Drawing.Size(240, 20)
        GetEmailPassword().TabIndex = 4
        '
        'EmailUsername
        '
        GetEmailUsername().Location = New System.Drawing.Point(88, 107)
        GetEmailUsername().Name = ResourceLoader.ResolveString(1243300984)
        GetEmailUsername().Size = New System.Drawing.Size(240, 21)
        GetEmailUsername().TabIndex = 3
        '
        'Label28
        '
        GetLabel28().Location = New System.Drawing.Point(8, 50)
        GetLabel28().Name = ResourceLoader.ResolveString(1243300975)
        GetLabel28().Size = New System.Drawing.Size(72, 16)
        GetLabel28().TabIndex = 23
        GetLabel28().Text = ResourceLoader.ResolveString(1243300893)
        GetLabel28().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EmailAddress
        '
        GetEmailAddress().Location = New System.Drawing.Point(88, 48)
        GetEmailAddress().Name = ResourceLoader.ResolveString(1243300876)
        GetEmailAddress().Size = New System.Drawing.Size(240, 21)
        GetEmailAddress().TabIndex = 1
        '
        'Label29
        '
        GetLabel29().Location = New System.Drawing.Point(8, 26)
        GetLabel29().Name = ResourceLoader.ResolveString(1243300914)
        GetLabel29().Size = New System.Drawing.Size(72, 16)
        GetLabel29().TabIndex = 21
        GetLabel29().Text = ResourceLoader.ResolveString(1243300896)
        GetLabel29().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EmailName
        '
        GetEmailName().Location = New System.Drawing.Point(88, 24)
        GetEmailName().Name = ResourceLoader.ResolveString(1243301340)
        GetEmailName().Size = New System.Drawing.Size(240, 21)
        ' Tab order in this group runs from top to bottom: name 0, address 1, server 2, username
        ' 3, password 4, port 5, option 6, test button 7. Each label sits 2 px below its box's top
        ' so the texts line up.
        GetEmailName().TabIndex = 0
        '
        'SettingsPage2
        '
        GetSettingsPage2().Controls.Add(GetOptionsGroup1())
        GetSettingsPage2().Controls.Add(GetOptionsGroup2())
        GetSettingsPage2().Location = New System.Drawing.Point(4, 25)
        GetSettingsPage2().Name = ResourceLoader.ResolveString(1243301327)
        GetSettingsPage2().Size = New System.Drawing.Size(352, 331)
        GetSettingsPage2().TabIndex = 1
        GetSettingsPage2().Text = ResourceLoader.ResolveString(1243301374)
        GetSettingsPage2().UseVisualStyleBackColor = True
        '
        'OptionsGroup1
        '
        GetOptionsGroup1().Controls.Add(GetCaptionLabel2())
        GetOptionsGroup1().Location = New System.Drawing.Point(4, 160)
        GetOptionsGroup1().Name = ResourceLoader.ResolveString(1243301346)
        GetOptionsGroup1().Size = New System.Drawing.Size(344, 168)
        GetOptionsGroup1().TabIndex = 12
        GetOptionsGroup1().TabStop = False
        GetOptionsGroup1().Text = ResourceLoader.ResolveString(1243283604)
        '
        'CaptionLabel2
        '
        GetCaptionLabel2().Location = New System.Drawing.Point(8, 16)
        GetCaptionLabel2().Name = ResourceLoader.ResolveString(1243301266)
        GetCaptionLabel2().Size = New System.Drawing.Size(320, 136)
        GetCaptionLabel2().TabIndex = 5
        '
        'OptionsGroup2
        '
        GetOptionsGroup2().Controls.Add(GetItemsList1())
        GetOptionsGroup2().Location = New System.Drawing.Point(4, 1)
        GetOptionsGroup2().Name = ResourceLoader.ResolveString(1243301300)
        GetOptionsGroup2().Size = New System.Drawing.Size(344, 151)
        GetOptionsGroup2().TabIndex = 11
        GetOptionsGroup2().TabStop = False
        GetOptionsGroup2().Text = ResourceLoader.ResolveString(1243301374)
        '
        'ItemsList1
        '
        GetItemsList1().Location = New System.Drawing.Point(8, 16)
        ' CheckOnClick keeps its default of False, so the first click on an item selects it and a
        ' second click toggles its check. The same applies to ItemsList2.
        GetItemsList1().Name = ResourceLoader.ResolveString(1243301284)
        GetItemsList1().Size = New System.Drawing.Size(328, 116)
        GetItemsList1().TabIndex = 0
        '
        'SettingsPage3
        '
        GetSettingsPage3().Controls.Add(GetOptionsGroup3())
        GetSettingsPage3().Controls.Add(GetOptionsGroup4())
        GetSettingsPage3().Location = New System.Drawing.Point(4, 25)
        GetSettingsPage3().Name = ResourceLoader.ResolveString(1243301195)
        GetSettingsPage3().Size = New System.Drawing.Size(352, 331)
        GetSettingsPage3().TabIndex = 9
        GetSettingsPage3().Text = ResourceLoader.ResolveString(1243301243)
        GetSettingsPage3().UseVisualStyleBackColor = True
        '
        'OptionsGroup3
        '
        GetOptionsGroup3().Controls.Add(GetCaptionLabel3())
        GetOptionsGroup3().Location = New System.Drawing.Point(0, 121)
        GetOptionsGroup3().Name = ResourceLoader.ResolveString(1243301239)
        GetOptionsGroup3().Size = New System.Drawing.Size(344, 207)
        GetOptionsGroup3().TabIndex = 18
        GetOptionsGroup3().TabStop = False
        GetOptionsGroup3().Text = ResourceLoader.ResolveString(1243283604)
        '
        'CaptionLabel3
        '
        GetCaptionLabel3().Location = New System.Drawing.Point(8, 16)
        GetCaptionLabel3().Name = ResourceLoader.ResolveString(1243301144)
        GetCaptionLabel3().Size = New System.Drawing.Size(320, 104)
        GetCaptionLabel3().TabIndex = 5
        '
        'OptionsGroup4
        '
        GetOptionsGroup4().Controls.Add(GetCaptionLabel4())
        GetOptionsGroup4().Controls.Add(GetToggleCheckBox1())
        GetOptionsGroup4().Controls.Add(GetInputTextBox2())
        GetOptionsGroup4().Controls.Add(GetInputTextBox3())
        GetOptionsGroup4().Controls.Add(GetCaptionLabel5())
        GetOptionsGroup4().Location = New System.Drawing.Point(4, 2)
        GetOptionsGroup4().Name = ResourceLoader.ResolveString(1243301122)
        GetOptionsGroup4().Size = New System.Drawing.Size(344, 113)
        GetOptionsGroup4().TabIndex = 17
        GetOptionsGroup4().TabStop = False
        GetOptionsGroup4().Text = ResourceLoader.ResolveString(1243301243)
        '
        'CaptionLabel4
        '
        GetCaptionLabel4().Location = New System.Drawing.Point(8, 82)
        GetCaptionLabel4().Name = ResourceLoader.ResolveString(1243301171)
        GetCaptionLabel4().Size = New System.Drawing.Size(72, 16)
        GetCaptionLabel4().TabIndex = 17
        GetCaptionLabel4().Text = ResourceLoader.ResolveString(1243301158)
        GetCaptionLabel4().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ToggleCheckBox1
        '
        GetToggleCheckBox1().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetToggleCheckBox1().Location = New System.Drawing.Point(9, 24)
        GetToggleCheckBox1().Name = ResourceLoader.ResolveString(1243301586)
        GetToggleCheckBox1().Size = New System.Drawing.Size(167, 16)
        GetToggleCheckBox1().TabIndex = 0
        GetToggleCheckBox1().Text = ResourceLoader.ResolveString(1243301572)
        '
        'InputTextBox2
        '
        GetInputTextBox2().Location = New System.Drawing.Point(88, 80)
        GetInputTextBox2().Name = ResourceLoader.ResolveString(1243301605)
        GetInputTextBox2().Size = New System.Drawing.Size(48, 21)
        GetInputTextBox2().TabIndex = 2
        '
        'InputTextBox3
        '
        GetInputTextBox3().Location = New System.Drawing.Point(88, 56)
        GetInputTextBox3().Name = ResourceLoader.ResolveString(1243301512)
        GetInputTextBox3().Size = New System.Drawing.Size(240, 21)
        GetInputTextBox3().TabIndex = 1
        '
        'CaptionLabel5
        '
        GetCaptionLabel5().Location = New System.Drawing.Point(8, 58)
        GetCaptionLabel5().Name = ResourceLoader.ResolveString(1243301566)
        GetCaptionLabel5().Size = New System.Drawing.Size(72, 16)
        GetCaptionLabel5().TabIndex = 4
        ' This caption resolves the same text id as Label28 on the mail page.
        GetCaptionLabel5().Text = ResourceLoader.ResolveString(1243300893)
        GetCaptionLabel5().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SettingsPage4
        '
        GetSettingsPage4().Controls.Add(GetOptionsGroup5())
        GetSettingsPage4().Controls.Add(GetOptionsGroup6())
        GetSettingsPage4().Location = New System.Drawing.Point(4, 25)
        GetSettingsPage4().Name = ResourceLoader.ResolveString(1243301540)
        GetSettingsPage4().Size = New System.Drawing.Size(352, 331)
        GetSettingsPage4().TabIndex = 0
        GetSettingsPage4().Text = ResourceLoader.ResolveString(1243301459)
        GetSettingsPage4().UseVisualStyleBackColor = True
        '
        'OptionsGroup5
        '
        GetOptionsGroup5().Controls.Add(GetCaptionLabel6())
        GetOptionsGroup5().Location = New System.Drawing.Point(4, 201)
        GetOptionsGroup5().Name = ResourceLoader.ResolveString(1243301441)
        GetOptionsGroup5().Size = New System.Drawing.Size(344, 127)
        GetOptionsGroup5().TabIndex = 10
        GetOptionsGroup5().TabStop = False
        GetOptionsGroup5().Text = ResourceLoader.ResolveString(1243283604)
        '
        'CaptionLabel6
        '
        GetCaptionLabel6().Location = New System.Drawing.Point(8, 16)
        GetCaptionLabel6().Name = ResourceLoader.ResolveString(1243301489)
        GetCaptionLabel6().Size = New System.Drawing.Size(320, 101)
        GetCaptionLabel6().TabIndex = 5
        '
        'OptionsGroup6
        '
        GetOptionsGroup6().Controls.Add(GetItemsList2())
        GetOptionsGroup6().Location = New System.Drawing.Point(4, 1)
        GetOptionsGroup6().Name = ResourceLoader.ResolveString(1243291186)
        GetOptionsGroup6().Size = New System.Drawing.Size(344, 194)
        GetOptionsGroup6().TabIndex = 9
        GetOptionsGroup6().TabStop = False
        GetOptionsGroup6().Text = ResourceLoader.ResolveString(1243301459)
        '
        'ItemsList2
        '
        GetItemsList2().Location = New System.Drawing.Point(8, 16)
        GetItemsList2().Name = ResourceLoader.ResolveString(1243301405)
        GetItemsList2().Size = New System.Drawing.Size(328, 164)
        GetItemsList2().TabIndex = 0
        '
        'SettingsPage5
        '
        GetSettingsPage5().Controls.Add(GetOptionsGroup7())
        GetSettingsPage5().Controls.Add(GetOptionsGroup8())
        GetSettingsPage5().Location = New System.Drawing.Point(4, 25)
        GetSettingsPage5().Name = ResourceLoader.ResolveString(1243301390)
        GetSettingsPage5().Size = New System.Drawing.Size(352, 331)
        GetSettingsPage5().TabIndex = 11
        GetSettingsPage5().Text = ResourceLoader.ResolveString(1243301438)
        GetSettingsPage5().UseVisualStyleBackColor = True
        '
        'OptionsGroup7
        '
        GetOptionsGroup7().Controls.Add(GetCaptionLabel7())
        GetOptionsGroup7().Location = New System.Drawing.Point(4, 104)
        GetOptionsGroup7().Name = ResourceLoader.ResolveString(1243301423)
        GetOptionsGroup7().Size = New System.Drawing.Size(344, 224)
        GetOptionsGroup7().TabIndex = 18
        GetOptionsGroup7().TabStop = False
        GetOptionsGroup7().Text = ResourceLoader.ResolveString(1243283604)
        '
        'CaptionLabel7
        '
        GetCaptionLabel7().Location = New System.Drawing.Point(8, 16)
        GetCaptionLabel7().Name = ResourceLoader.ResolveString(1243301840)
        GetCaptionLabel7().Size = New System.Drawing.Size(320, 200)
        GetCaptionLabel7().TabIndex = 5
        '
        'OptionsGroup8
        '
        GetOptionsGroup8().Controls.Add(GetActionButton4())
        GetOptionsGroup8().Controls.Add(GetActionButton5())
        GetOptionsGroup8().Controls.Add(GetActionButton6())
        GetOptionsGroup8().Controls.Add(GetCaptionLabel8())
        GetOptionsGroup8().Controls.Add(GetInputTextBox4())
        GetOptionsGroup8().Location = New System.Drawing.Point(4, 2)
        GetOptionsGroup8().Name = ResourceLoader.ResolveString(1243301887)
        GetOptionsGroup8().Size = New System.Drawing.Size(344, 94)
        GetOptionsGroup8().TabIndex = 17
        GetOptionsGroup8().TabStop = False
        GetOptionsGroup8().Text = ResourceLoader.ResolveString(1243301856)
        '
        'ActionButton4
        '
        GetActionButton4().Location = New System.Drawing.Point(144, 56)
        GetActionButton4().Name = ResourceLoader.ResolveString(1243301760)
        GetActionButton4().Size = New System.Drawing.Size(56, 24)
        GetActionButton4().TabIndex = 1
        GetActionButton4().Text = ResourceLoader.ResolveString(1243300432)
        '
        'ActionButton5
        '
        GetActionButton5().Location = New System.Drawing.Point(208, 56)
        GetActionButton5().Name = ResourceLoader.ResolveString(1243301792)
        GetActionButton5().Size = New System.Drawing.Size(56, 24)
        GetActionButton5().TabIndex = 2
        GetActionButton5().Text = ResourceLoader.ResolveString(1243300467)
        '
        'ActionButton6
        '
        GetActionButton6().Location = New System.Drawing.Point(272, 56)
        GetActionButton6().Name = ResourceLoader.ResolveString(1243301698)
        GetActionButton6().Size = New System.Drawing.Size(56, 24)
        GetActionButton6().TabIndex = 3
        GetActionButton6().Text = ResourceLoader.ResolveString(1243300374)
        '
        'CaptionLabel8
        '
        GetCaptionLabel8().Location = New System.Drawing.Point(8, 24)
        GetCaptionLabel8().Name = ResourceLoader.ResolveString(1243301730)
        GetCaptionLabel8().Size = New System.Drawing.Size(72, 16)
        GetCaptionLabel8().TabIndex = 23
        GetCaptionLabel8().Text = ResourceLoader.ResolveString(1243300353)
        GetCaptionLabel8().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InputTextBox4
        '
        GetInputTextBox4().Location = New System.Drawing.Point(88, 24)
        GetInputTextBox4().Name = ResourceLoader.ResolveString(1243301663)
        GetInputTextBox4().Size = New System.Drawing.Size(240, 21)
        GetInputTextBox4().TabIndex = 0
        '
        'SettingsPage6
        '
        GetSettingsPage6().Controls.Add(GetPostTitleAsComment())
        GetSettingsPage6().Controls.Add(GetOptionsGroup9())
        GetSettingsPage6().Controls.Add(GetOptionsGroup10())
        GetSettingsPage6().Controls.Add(GetOptionsGroup11())
        GetSettingsPage6().Location = New System.Drawing.Point(4, 25)
        GetSettingsPage6().Name = ResourceLoader.ResolveString(1243301683)
        GetSettingsPage6().Size = New System.Drawing.Size(352, 331)
        GetSettingsPage6().TabIndex = 3
        GetSettingsPage6().Text = ResourceLoader.ResolveString(1243298299)
        GetSettingsPage6().UseVisualStyleBackColor = True
        '
        'PostTitleAsComment
        '
        GetPostTitleAsComment().FlatStyle = System.Windows.Forms.FlatStyle.System
        ' This check box sits directly on the page between two groups. OptionsGroup9 ends at 137 +
        ' 99 = 236 and OptionsGroup10 starts at 263, so the 16 px check box at 241 fits in the
        ' gap.
        GetPostTitleAsComment().Location = New System.Drawing.Point(12, 241)
        GetPostTitleAsComment().Name = ResourceLoader.ResolveString(1243301666)
        GetPostTitleAsComment().Size = New System.Drawing.Size(328, 16)
        GetPostTitleAsComment().TabIndex = 3
        GetPostTitleAsComment().Text = ResourceLoader.ResolveString(1243302094)
        '
        'OptionsGroup9
        '
        GetOptionsGroup9().Controls.Add(GetLabel4())
        GetOptionsGroup9().Controls.Add(GetLabel1())
        GetOptionsGroup9().Controls.Add(GetDefaultBuyingComment())
        GetOptionsGroup9().Controls.Add(GetRandomFeedback())
        GetOptionsGroup9().Controls.Add(GetSelectionBox1())
        GetOptionsGroup9().Location = New System.Drawing.Point(3, 137)
        GetOptionsGroup9().Name = ResourceLoader.ResolveString(1243302030)
        GetOptionsGroup9().Size = New System.Drawing.Size(344, 99)
        ' Tab order on this page follows TabIndex, not the order the controls were added. It runs
        ' OptionsGroup10 (0), OptionsGroup11 (1), this group (2), then PostTitleAsComment (3).
        ' OptionsGroup10 holds only a label, so focus first lands in the account list.
        GetOptionsGroup9().TabIndex = 2
        GetOptionsGroup9().TabStop = False
        GetOptionsGroup9().Text = ResourceLoader.ResolveString(1243302078)
        '
        'Label4
        '
        GetLabel4().AutoSize = True
        GetLabel4().Location = New System.Drawing.Point(24, 71)
        GetLabel4().Name = ResourceLoader.ResolveString(1243302053)
        GetLabel4().Size = New System.Drawing.Size(43, 13)
        GetLabel4().TabIndex = 27
        GetLabel4().Text = ResourceLoader.ResolveString(1243301970)
        GetLabel4().TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        GetLabel1().AutoSize = True
        ' Both labels in this group end at x 67 (26 + 41 and 24 + 43), and both combo boxes start
        ' at x 73. AutoSize can widen either label into that 6 px gap.
        GetLabel1().Location = New System.Drawing.Point(26, 46)
        GetLabel1().Name = ResourceLoader.ResolveString(1243290869)
        GetLabel1().Size = New System.Drawing.Size(41, 13)
        GetLabel1().TabIndex = 26
        GetLabel1().Text = ResourceLoader.ResolveString(1243301952)
        GetLabel1().TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DefaultBuyingComment
        '
        GetDefaultBuyingComment().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        GetDefaultBuyingComment().ItemHeight = 13
        GetDefaultBuyingComment().Location = New System.Drawing.Point(73, 68)
        GetDefaultBuyingComment().Name = ResourceLoader.ResolveString(1243302015)
        GetDefaultBuyingComment().Size = New System.Drawing.Size(265, 21)
        ' Sorted keeps the items in alphabetical order, so an item's index follows its text rather
        ' than the order it was added. Code that stores or restores a choice by index gets a
        ' different entry once items change. SelectionBox1 below behaves the same way.
        GetDefaultBuyingComment().Sorted = True
        GetDefaultBuyingComment().TabIndex = 2
        '
        'RandomFeedback
        '
        GetRandomFeedback().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetRandomFeedback().Location = New System.Drawing.Point(10, 19)
        GetRandomFeedback().Name = ResourceLoader.ResolveString(1243301917)
        GetRandomFeedback().Size = New System.Drawing.Size(224, 16)
        GetRandomFeedback().TabIndex = 0
        GetRandomFeedback().Text = ResourceLoader.ResolveString(1243301893)
        '
        'SelectionBox1
        '
        GetSelectionBox1().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        GetSelectionBox1().ItemHeight = 13
        GetSelectionBox1().Location = New System.Drawing.Point(73, 41)
        GetSelectionBox1().Name = ResourceLoader.ResolveString(1243302354)
        GetSelectionBox1().Size = New System.Drawing.Size(265, 21)
        GetSelectionBox1().Sorted = True
        GetSelectionBox1().TabIndex = 1
        '
        'OptionsGroup10
        '
        GetOptionsGroup10().Controls.Add(GetCaptionLabel9())
        GetOptionsGroup10().Location = New System.Drawing.Point(4, 263)
        GetOptionsGroup10().Name = ResourceLoader.ResolveString(1243302385)
        GetOptionsGroup10().Size = New System.Drawing.Size(344, 65)
        GetOptionsGroup10().TabIndex = 0
        GetOptionsGroup10().TabStop = False
        GetOptionsGroup10().Text = ResourceLoader.ResolveString(1243283604)
        '
        'CaptionLabel9
        '
        GetCaptionLabel9().Location = New System.Drawing.Point(8, 16)
        GetCaptionLabel9().Name = ResourceLoader.ResolveString(1243302369)
        GetCaptionLabel9().Size = New System.Drawing.Size(320, 45)
        GetCaptionLabel9().TabIndex = 5
        '
        'OptionsGroup11
        '
        GetOptionsGroup11().Controls.Add(GetTestAccount())
        GetOptionsGroup11().Controls.Add(GetToggleCheckBox2())
        GetOptionsGroup11().Controls.Add(GetActionButton7())
        GetOptionsGroup11().Controls.Add(GetActionButton8())
        GetOptionsGroup11().Controls.Add(GetActionButton9())
        GetOptionsGroup11().Controls.Add(GetItemsList3())
        GetOptionsGroup11().Location = New System.Drawing.Point(4, 2)
        GetOptionsGroup11().Name = ResourceLoader.ResolveString(1243302274)
        GetOptionsGroup11().Size = New System.Drawing.Size(344, 129)
        GetOptionsGroup11().TabIndex = 1
        GetOptionsGroup11().TabStop = False
        GetOptionsGroup11().Text = ResourceLoader.ResolveString(1243298299)
        '
        'TestAccount
        '
        GetTestAccount().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetTestAccount().Location = New System.Drawing.Point(272, 96)
        GetTestAccount().Name = ResourceLoader.ResolveString(1243302322)
        GetTestAccount().Size = New System.Drawing.Size(64, 24)
        GetTestAccount().TabIndex = 5
        ' TestAccount resolves the same text id as ActionButton1 and ActionButton4, so all three
        ' always share one caption.
        GetTestAccount().Text = ResourceLoader.ResolveString(1243300432)
        '
        'ToggleCheckBox2
        '
        GetToggleCheckBox2().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetToggleCheckBox2().Location = New System.Drawing.Point(8, 104)
        GetToggleCheckBox2().Name = ResourceLoader.ResolveString(1243302311)
        GetToggleCheckBox2().Size = New System.Drawing.Size(255, 16)
        GetToggleCheckBox2().TabIndex = 1
        GetToggleCheckBox2().Text = ResourceLoader.ResolveString(1243302219)
        '
        'ActionButton7
        '
        GetActionButton7().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetActionButton7().Location = New System.Drawing.Point(272, 16)
        GetActionButton7().Name = ResourceLoader.ResolveString(1243302164)
        GetActionButton7().Size = New System.Drawing.Size(64, 24)
        GetActionButton7().TabIndex = 2
        ' These three buttons resolve the same text ids as the blacklist Add, Remove and Modify
        ' buttons, in that order. Renaming one pair's string renames both.
        GetActionButton7().Text = ResourceLoader.ResolveString(1243290974)
        '
        'ActionButton8
        '
        GetActionButton8().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetActionButton8().Location = New System.Drawing.Point(272, 42)
        GetActionButton8().Name = ResourceLoader.ResolveString(1243302200)
        GetActionButton8().Size = New System.Drawing.Size(64, 24)
        GetActionButton8().TabIndex = 3
        GetActionButton8().Text = ResourceLoader.ResolveString(1243291007)
        '
        'ActionButton9
        '
        GetActionButton9().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetActionButton9().Location = New System.Drawing.Point(272, 67)
        GetActionButton9().Name = ResourceLoader.ResolveString(1243302191)
        GetActionButton9().Size = New System.Drawing.Size(64, 24)
        GetActionButton9().TabIndex = 4
        GetActionButton9().Text = ResourceLoader.ResolveString(1243290899)
        '
        'ItemsList3
        '
        GetItemsList3().Location = New System.Drawing.Point(8, 16)
        GetItemsList3().Name = ResourceLoader.ResolveString(1243302614)
        ' IntegralHeight keeps its default, so the list box may shrink below 82 px so that it
        ' shows only whole rows.
        GetItemsList3().Size = New System.Drawing.Size(258, 82)
        GetItemsList3().TabIndex = 0
        '
        'SettingsPage7
        '
        GetSettingsPage7().Controls.Add(GetOptionsGroup12())
        GetSettingsPage7().Controls.Add(GetOptionsGroup13())
        GetSettingsPage7().Location = New System.Drawing.Point(4, 25)
        GetSettingsPage7().Name = ResourceLoader.ResolveString(1243302652)
        GetSettingsPage7().Size = New System.Drawing.Size(352, 331)
        GetSettingsPage7().TabIndex = 13
        GetSettingsPage7().Text = ResourceLoader.ResolveString(1243302636)
        GetSettingsPage7().UseVisualStyleBackColor = True
        '
        'OptionsGroup12
        '
        GetOptionsGroup12().Controls.Add(GetCaptionLabel10())
        GetOptionsGroup12().Location = New System.Drawing.Point(4, 106)
        GetOptionsGroup12().Name = ResourceLoader.ResolveString(1243302554)
        GetOptionsGroup12().Size = New System.Drawing.Size(344, 222)
        GetOptionsGroup12().TabIndex = 19
        GetOptionsGroup12().TabStop = False
        GetOptionsGroup12().Text = ResourceLoader.ResolveString(1243283604)
        '
        'CaptionLabel10
        '
        GetCaptionLabel10().Location = New System.Drawing.Point(8, 16)
        GetCaptionLabel10().Name = ResourceLoader.ResolveString(1243302539)
        GetCaptionLabel10().Size = New System.Drawing.Size(320, 202)
        GetCaptionLabel10().TabIndex = 5
        '
        'OptionsGroup13
        '
        GetOptionsGroup13().Controls.Add(GetFollowupIncludeTitle())
        GetOptionsGroup13().Controls.Add(GetCaptionLabel11())
        GetOptionsGroup13().Controls.Add(GetInputTextBox5())
        GetOptionsGroup13().Location = New System.Drawing.Point(4, 1)
        GetOptionsGroup13().Name = ResourceLoader.ResolveString(1243302583)
        GetOptionsGroup13().Size = New System.Drawing.Size(344, 99)
        GetOptionsGroup13().TabIndex = 18
        GetOptionsGroup13().TabStop = False
        GetOptionsGroup13().Text = ResourceLoader.ResolveString(1243302636)
        '
        'FollowupIncludeTitle
        '
        GetFollowupIncludeTitle().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetFollowupIncludeTitle().Location = New System.Drawing.Point(16, 67)
        GetFollowupIncludeTitle().Name = ResourceLoader.ResolveString(1243302488)
        GetFollowupIncludeTitle().Size = New System.Drawing.Size(296, 16)
        GetFollowupIncludeTitle().TabIndex = 26
        GetFollowupIncludeTitle().Text = ResourceLoader.ResolveString(1243302470)
        '
        'CaptionLabel11
        '
        GetCaptionLabel11().AutoSize = True
        GetCaptionLabel11().Location = New System.Drawing.Point(16, 24)
        GetCaptionLabel11().Name = ResourceLoader.ResolveString(1243302405)
        GetCaptionLabel11().Size = New System.Drawing.Size(269, 13)
        GetCaptionLabel11().TabIndex = 25
        GetCaptionLabel11().Text = ResourceLoader.ResolveString(1243302451)
        GetCaptionLabel11().TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InputTextBox5
        '
        GetInputTextBox5().Location = New System.Drawing.Point(16, 40)
        GetInputTextBox5().Name = ResourceLoader.ResolveString(1243302899)
        GetInputTextBox5().Size = New System.Drawing.Size(312, 21)
        GetInputTextBox5().TabIndex = 0
        '
        'SettingsPage8
        '
        GetSettingsPage8().Controls.Add(GetOptionsGroup14())
        GetSettingsPage8().Controls.Add(GetOptionsGroup15())
        GetSettingsPage8().Location = New System.Drawing.Point(4, 25)
        GetSettingsPage8().Name = ResourceLoader.ResolveString(1243302811)
        GetSettingsPage8().Size = New System.Drawing.Size(352, 331)
        GetSettingsPage8().TabIndex = 14
        GetSettingsPage8().Text = ResourceLoader.ResolveString(1243302795)
        GetSettingsPage8().UseVisualStyleBackColor = True
        '
        'OptionsGroup14
        '
        GetOptionsGroup14().Controls.Add(GetCaptionLabel12())
        GetOptionsGroup14().Location = New System.Drawing.Point(4, 160)
        GetOptionsGroup14().Name = ResourceLoader.ResolveString(1243302845)
        GetOptionsGroup14().Size = New System.Drawing.Size(344, 168)
        GetOptionsGroup14().TabIndex = 17
        GetOptionsGroup14().TabStop = False
        GetOptionsGroup14().Text = ResourceLoader.ResolveString(1243283604)
        '
        'CaptionLabel12
        '
        GetCaptionLabel12().Location = New System.Drawing.Point(8, 16)
        GetCaptionLabel12().Name = ResourceLoader.ResolveString(1243302830)
        GetCaptionLabel12().Size = New System.Drawing.Size(320, 132)
        GetCaptionLabel12().TabIndex = 5
        '
        'OptionsGroup15
        '
        GetOptionsGroup15().Controls.Add(GetToggleCheckBox3())
        GetOptionsGroup15().Controls.Add(GetCaptionLabel13())
        GetOptionsGroup15().Controls.Add(GetInputTextBox6())
        GetOptionsGroup15().Location = New System.Drawing.Point(4, 2)
        GetOptionsGroup15().Name = ResourceLoader.ResolveString(1243302734)
        GetOptionsGroup15().Size = New System.Drawing.Size(344, 150)
        GetOptionsGroup15().TabIndex = 16
        GetOptionsGroup15().TabStop = False
        GetOptionsGroup15().Text = ResourceLoader.ResolveString(1243302795)
        '
        'ToggleCheckBox3
        '
        GetToggleCheckBox3().FlatStyle = System.Windows.Forms.FlatStyle.System
        GetToggleCheckBox3().Location = New System.Drawing.Point(8, 24)
        GetToggleCheckBox3().Name = ResourceLoader.ResolveString(1243302783)
        GetToggleCheckBox3().Size = New System.Drawing.Size(296, 16)
        GetToggleCheckBox3().TabIndex = 0
        GetToggleCheckBox3().Text = ResourceLoader.ResolveString(1243302685)
        '
        'CaptionLabel13
        '
        GetCaptionLabel13().Location = New System.Drawing.Point(8, 54)
        GetCaptionLabel13().Name = ResourceLoader.ResolveString(1243303131)
        GetCaptionLabel13().Size = New System.Drawing.Size(72, 16)
        GetCaptionLabel13().TabIndex = 23
        GetCaptionLabel13().Text = ResourceLoader.ResolveString(1243303113)
        GetCaptionLabel13().TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InputTextBox6
        '
        GetInputTextBox6().Location = New System.Drawing.Point(32, 72)
        ' MaxLength stops typing and pasting at 200 characters. Text assigned from code is not
        ' limited by it, so a longer stored value still loads in full.
        GetInputTextBox6().MaxLength = 200
        GetInputTextBox6().Multiline = True
        GetInputTextBox6().Name = ResourceLoader.ResolveString(1243303160)
        GetInputTextBox6().Size = New System.Drawing.Size(280, 64)
        GetInputTextBox6().TabIndex = 1
        '
        'SettingsPage9
        '
        GetSettingsPage9().Controls.Add(GetOptionsGroup16())
        GetSettingsPage9().Controls.Add(GetOptionsGroup17())
        GetSettingsPage9().Location = New System.Drawing.Point(4, 25)
        GetSettingsPage9().Name = ResourceLoader.ResolveString(1243303069)
        GetSettingsPage9().Size = New System.Drawing.Size(352, 331)
        GetSettingsPage9().TabIndex = 15
        GetSettingsPage9().Text = ResourceLoader.ResolveString(1243303053)
        GetSettingsPage9().UseVisualStyleBackColor = True
        '
        'OptionsGroup16
        '
        GetOptionsGroup16().Controls.Add(GetCaptionLabel14())
        GetOptionsGroup16().Controls.Add(GetActionButton10())
        GetOptionsGroup16().Location = New System.Drawing.Point(4, 2)
        GetOptionsGroup16().Name = ResourceLoader.ResolveString(1243303100)
        GetOptionsGroup16().Size = New System.Drawing.Size(344, 86)
        GetOptionsGroup16().TabIndex = 17
        GetOptionsGroup16().TabStop = False
        GetOptionsGroup16().Text = ResourceLoader.ResolveString(1243303053)
        '
        'CaptionLabel14
        '
        GetCaptionLabel14().AutoSize = True
        ' This label sets its own font name and charset 0 instead of inheriting Me.Font, so a
        ' change to the form font leaves it unchanged.
        GetCaptionLabel14().Font = New System.Drawing.Font(ResourceLoader.ResolveString(1243292080), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' ControlText follows the system color scheme rather than a fixed color.
        GetCaptionLabel14().ForeColor = System.Drawing.SystemColors.ControlText
        GetCaptionLabel14().Location = New System.Drawing.Point(16, 24)
        GetCaptionLabel14().Name = ResourceLoader.ResolveString(1243303085)
        GetCaptionLabel14().Size = New System.Drawing.Size(44, 13)
        GetCaptionLabel14().TabIndex = 15
        ' This label resolves the same text id as SettingsPage4's tab and its OptionsGroup6
        ' heading.
        GetCaptionLabel14().Text = ResourceLoader.ResolveString(1243301459)
        '
        'ActionButton10
        '
        GetActionButton10().Location = New System.Drawing.Point(16, 42)
        GetActionButton10().Name = ResourceLoader.ResolveString(1243303003)
        GetActionButton10().Size = New System.Drawing.Size(112, 24)
        GetActionButton10().TabIndex = 0
        GetActionButton10().Text = ResourceLoader.ResolveString(1243302990)
        '
        'OptionsGroup17
        '
        GetOptionsGroup17().Controls.Add(GetCaptionLabel15())
        GetOptionsGroup17().Location = New System.Drawing.Point(4, 96)
        GetOptionsGroup17().Name = ResourceLoader.ResolveString(1243303028)
        GetOptionsGroup17().Size = New System.Drawing.Size(344, 232)
        GetOptionsGroup17().TabIndex = 16
        GetOptionsGroup17().TabStop = False
        GetOptionsGroup17().Text = ResourceLoader.ResolveString(1243283604)
        '
        'CaptionLabel15
        '
        GetCaptionLabel15().Location = New System.Drawing.Point(8, 16)
        GetCaptionLabel15().Name = ResourceLoader.ResolveString(1243303013)
        GetCaptionLabel15().Size = New System.Drawing.Size(320, 200)
        GetCaptionLabel15().TabIndex = 5
        '
        'SettingsTabs
        '
        GetSettingsTabs().Appearance = System.Windows.Forms.TabAppearance.Buttons
        ' A TabControl shows its pages in the order they are added here, not by their TabIndex
        ' values. SettingsPage9 is the first page and TabPage5 the last, so SelectedIndex 0 below
        ' opens SettingsPage9. Reordering these Add calls changes which page every index refers
        ' to.
        GetSettingsTabs().Controls.Add(GetSettingsPage9())
        GetSettingsTabs().Controls.Add(GetSettingsPage8())
        GetSettingsTabs().Controls.Add(GetSettingsPage7())
        GetSettingsTabs().Controls.Add(GetSettingsPage6())
        GetSettingsTabs().Controls.Add(GetSettingsPage5())
        GetSettingsTabs().Controls.Add(GetSettingsPage4())
        GetSettingsTabs().Controls.Add(GetSettingsPage3())
        GetSettingsTabs().Controls.Add(GetSettingsPage2())
        GetSettingsTabs().Controls.Add(GetSettingsPage1())
        GetSettingsTabs().Controls.Add(GetTemplatesPage())
        GetSettingsTabs().Controls.Add(GetTabPage13())
        GetSettingsTabs().Controls.Add(GetTabPage11())
        GetSettingsTabs().Controls.Add(GetTabPage3())
        GetSettingsTabs().Controls.Add(GetTabPage9())
        GetSettingsTabs().Controls.Add(GetTabPage5())
        ' With button appearance the header row is 21 px high. Pages start at y 25, which is 21
        ' plus a 4 px border. Inside the 360 x 360 control a page is 360 - 4 - 4 = 352 wide and
        ' 360 - 25 - 4 = 331 high, which matches the size given to every page.
        GetSettingsTabs().ItemSize = New System.Drawing.Size(20, 21)
        GetSettingsTabs().Location = New System.Drawing.Point(152, 0)
        GetSettingsTabs().Name = ResourceLoader.ResolveString(1243302914)
        GetSettingsTabs().SelectedIndex = 0
        GetSettingsTabs().Size = New System.Drawing.Size(360, 360)
        GetSettingsTabs().TabIndex = 1
        ' With TabStop off, the Tab key skips the page headers. Focus moves from the tree (0) to
        ' the page contents (1), then OK (2), Cancel (3) and Apply (4).
        GetSettingsTabs().TabStop = False
        '
        'TabPage5
        '
        GetTabPage5().Controls.Add(GetGroupBox10())
        GetTabPage5().Controls.Add(GetRegionalDescriptionGroup())
        GetTabPage5().Location = New System.Drawing.Point(4, 25)
        GetTabPage5().Name = ResourceLoader.ResolveString(1243302973)
        GetTabPage5().Size = New System.Drawing.Size(352, 331)
        GetTabPage5().TabIndex = 17
        GetTabPage5().Text = ResourceLoader.ResolveString(1243302956)
        GetTabPage5().UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        GetGroupBox10().Controls.Add(GetLabel5())
        GetGroupBox10().Controls.Add(GetRegionName())
        GetGroupBox10().Location = New System.Drawing.Point(4, 2)
        GetGroupBox10().Name = ResourceLoader.ResolveString(1243303387)
        GetGroupBox10().Size = New System.Drawing.Size(344, 78)
        GetGroupBox10().TabIndex = 25
        GetGroupBox10().TabStop = False
        GetGroupBox10().Text = ResourceLoader.ResolveString(1243302956)
        '
        'Label5
        '
        GetLabel5().AutoSize = True
        GetLabel5().Location = New System.Drawing.Point(16, 24)
        GetLabel5().Name = ResourceLoader.ResolveString(1243303372)
        GetLabel5().Size = New System.Drawing.Size(85, 13)
        GetLabel5().TabIndex = 13
        GetLabel5().Text = ResourceLoader.ResolveString(1243303417)
        '
        'RegionName
        '
        GetRegionName().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        GetRegionName().ItemHeight = 13
        GetRegionName().Location = New System.Drawing.Point(16, 40)
        GetRegionName().Name = ResourceLoader.ResolveString(1243303405)
        GetRegionName().Size = New System.Drawing.Size(200, 21)
        GetRegionName().TabIndex = 0
        '
        'RegionalDescriptionGroup
        '
        GetRegionalDescriptionGroup().Controls.Add(GetDescriptionRegional())
        GetRegionalDescriptionGroup().Location = New System.Drawing.Point(4, 88)
        GetRegionalDescriptionGroup().Name = ResourceLoader.ResolveString(1243303313)
        GetRegionalDescriptionGroup().Size = New System.Drawing.Size(344, 240)
        GetRegionalDescriptionGroup().TabIndex = 24
        GetRegionalDescriptionGroup().TabStop = False
        GetRegionalDescriptionGroup().Text = ResourceLoader.ResolveString(1243283604)
        '
        'DescriptionRegional
        '
        GetDescriptionRegional().Location = New System.Drawing.Point(8, 16)
        GetDescriptionRegional().Name = ResourceLoader.ResolveString(1243303298)
        GetDescriptionRegional().Size = New System.Drawing.Size(320, 120)
        GetDescriptionRegional().TabIndex = 5
        '
        'frmSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        ' The client width of 512 is the tab control's x of 152 plus its width of 360. The 384 px
        ' height leaves 8 px below the tree and buttons, which end at 376.
        Me.ClientSize = New System.Drawing.Size(512, 384)
        ' Controls added earlier sit above later ones in z-order. CmdApply and HideLabel are
        ' therefore drawn over SettingsTabs, while Cancel, OK and the tree lie beneath it.
        ' Changing the Add order changes which control is on top where bounds overlap.
        Me.Controls.Add(GetCmdApply())
        Me.Controls.Add(GetHideLabel())
        Me.Controls.Add(GetSettingsTabs())
        Me.Controls.Add(GetCancelButton())
        Me.Controls.Add(GetOkButton())
        Me.Controls.Add(GetTreeOptions())
        ' Controls that set no font of their own inherit this one. EmailPassword and
        ' CaptionLabel14 set their own fonts, so a change here does not reach those two.
        Me.Font = New System.Drawing.Font(ResourceLoader.ResolveString(1243284707), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = ResourceLoader.ResolveString(1243303343)
        ' With ShowInTaskbar off, the window has no taskbar button of its own while open.
        Me.ShowInTaskbar = False
        ' CenterScreen centres the window on the screen, not on the window that opens it.
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceLoader.ResolveString(1243292529)
        ' ResumeLayout(False) lifts the suspension without forcing a layout pass. The form's own
        ' Me.ResumeLayout(False) comes last, after every child container has been resumed.
        GetTabPage9().ResumeLayout(False)
        GetGroupBox18().ResumeLayout(False)
        GetGroupBox19().ResumeLayout(False)
        ' PerformLayout follows only for containers whose children size themselves, such as
        ' AutoSize labels, text boxes whose height follows the font, and combo boxes. This lets
        ' those children be measured before the form first paints. A container that gains such a
        ' child needs the same call.
        GetGroupBox19().PerformLayout()
        GetTabPage3().ResumeLayout(False)
        GetGroupBox5().ResumeLayout(False)
        GetGroupBox6().ResumeLayout(False)
        GetGroupBox6().PerformLayout()
        GetTabPage11().ResumeLayout(False)
        GetGroupBox22().ResumeLayout(False)
        GetGroupBox23().ResumeLayout(False)
        GetGroupBox23().PerformLayout()
        GetTabPage13().ResumeLayout(False)
        GetGroupBox27().ResumeLayout(False)
        GetGroupBox28().ResumeLayout(False)
        GetTemplatesPage().ResumeLayout(False)
        GetGroupBox14().ResumeLayout(False)
        GetGroupBox15().ResumeLayout(False)
        GetGroupBox15().PerformLayout()
        GetSettingsPage1().ResumeLayout(False)
        GetOptionsGroup18().ResumeLayout(False)
        GetOptionsGroup19().ResumeLayout(False)
        GetOptionsGroup19().PerformLayout()
        GetSettingsPage2().ResumeLayout(False)
        GetOptionsGroup1().ResumeLayout(False)
        GetOptionsGroup2().ResumeLayout(False)
        GetSettingsPage3().ResumeLayout(False)
        GetOptionsGroup3().ResumeLayout(False)
        GetOptionsGroup4().ResumeLayout(False)
        GetOptionsGroup4().PerformLayout()
        GetSettingsPage4().ResumeLayout(False)
        GetOptionsGroup5().ResumeLayout(False)
        GetOptionsGroup6().ResumeLayout(False)
        GetSettingsPage5().ResumeLayout(False)
        GetOptionsGroup7().ResumeLayout(False)
        GetOptionsGroup8().ResumeLayout(False)
        GetOptionsGroup8().PerformLayout()
        GetSettingsPage6().ResumeLayout(False)
        GetOptionsGroup9().ResumeLayout(False)
        GetOptionsGroup9().PerformLayout()
        GetOptionsGroup10().ResumeLayout(False)
        GetOptionsGroup11().ResumeLayout(False)
        GetSettingsPage7().ResumeLayout(False)
        GetOptionsGroup12().ResumeLayout(False)
        GetOptionsGroup13().ResumeLayout(False)
        GetOptionsGroup13().PerformLayout()
        GetSettingsPage8().ResumeLayout(False)
        GetOptionsGroup14().ResumeLayout(False)
        GetOptionsGroup15().ResumeLayout(False)
        GetOptionsGroup15().PerformLayout()
        GetSettingsPage9().ResumeLayout(False)
        GetOptionsGroup16().ResumeLayout(False)
        GetOptionsGroup16().PerformLayout()
        GetOptionsGroup17().ResumeLayout(False)
        GetSettingsTabs().ResumeLayout(False)
        GetTabPage5().ResumeLayout(False)
        GetGroupBox10().ResumeLayout(False)
        GetGroupBox10().PerformLayout()
        GetRegionalDescriptionGroup().ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
