Imports System.Windows.Forms

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only when disposing is True, meaning a caller rather than the finalizer, is the component
    ''' container released; a finalizer must not touch other managed objects.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing when the form holds no non-visual components, so it is
        ' checked before use.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call always runs, so the form's own window handle and child controls are
        ' released even without a container.
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Builds every control of the settings window, sets its bounds and captions, and places it in
    ''' its container. DebuggerStepThrough makes the debugger step over this method rather than into
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeControls()
        ' Each field gets its new control here, before the first line that configures it.
        ' Assigning a field again would replace the control that the later lines configure.
        Me.treeOptions = New System.Windows.Forms.TreeView
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblHide = New System.Windows.Forms.Label
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog
        Me.cmdApply = New System.Windows.Forms.Button
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionLog = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.txtLogLines = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionIntervals = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cboIntervals = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionSystemTray = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.cboSystemTrayDoubleClick = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionBlacklist = New System.Windows.Forms.Label
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.lstBlacklist = New System.Windows.Forms.ListView
        Me.cmdBlacklistAdd = New System.Windows.Forms.Button
        Me.cmdBlacklistRemove = New System.Windows.Forms.Button
        Me.cmdBlacklistModify = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionTemplates = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.chkUseTemplate = New System.Windows.Forms.CheckBox
        Me.cmdTestTemplate = New System.Windows.Forms.Button
        Me.cmdBrowseTemplate = New System.Windows.Forms.Button
        Me.cmdEditTemplate = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTemplateFilename = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionEmail = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.chkMailEnableSSL = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtEmailServerPort = New System.Windows.Forms.TextBox
        Me.cmdTestMailServer = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtEmailServer = New System.Windows.Forms.TextBox
        Me.txtEmailPassword = New System.Windows.Forms.TextBox
        Me.txtEmailUsername = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtEmailAddress = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtEmailName = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionNotifications = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lstNotifications = New System.Windows.Forms.CheckedListBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionProxy = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.lblProxyPort = New System.Windows.Forms.Label
        Me.chkUseProxy = New System.Windows.Forms.CheckBox
        Me.txtProxyPort = New System.Windows.Forms.TextBox
        Me.txtProxyAddress = New System.Windows.Forms.TextBox
        Me.lblProxyAddress = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionGeneral = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lstGeneral = New System.Windows.Forms.CheckedListBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionRequesting = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.cmdTestTemplateRequesting = New System.Windows.Forms.Button
        Me.cmdBrowseTemplateRequesting = New System.Windows.Forms.Button
        Me.cmdEditTemplateRequesting = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtTemplateFilenameRequesting = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.chkPostTitleAsComment = New System.Windows.Forms.CheckBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboDefaultBuyingComment = New System.Windows.Forms.ComboBox
        Me.chkRandomFeedback = New System.Windows.Forms.CheckBox
        Me.cboDefaultSellingComment = New System.Windows.Forms.ComboBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblDescriptioneBayAccounts = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.cmdTestAccount = New System.Windows.Forms.Button
        Me.chkAdultLogin = New System.Windows.Forms.CheckBox
        Me.cmdAccountAdd = New System.Windows.Forms.Button
        Me.cmdAccountRemove = New System.Windows.Forms.Button
        Me.cmdAccountModify = New System.Windows.Forms.Button
        Me.lsteBayAccounts = New System.Windows.Forms.ListBox
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionReplies = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.chkFollowupIncludeTitle = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtFollowupPrefix = New System.Windows.Forms.TextBox
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionWithdrawals = New System.Windows.Forms.Label
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.chkAutoMutualWithdrawal = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtAutoMutualWithdrawalMessage = New System.Windows.Forms.TextBox
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmdConnected = New System.Windows.Forms.Button
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionInternet = New System.Windows.Forms.Label
        Me.Pane = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboRegionName = New System.Windows.Forms.ComboBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.lblDescriptionRegional = New System.Windows.Forms.Label
        ' Layout is suspended on every container before children are added and bounds are set, so
        ' each one lays out once at the Resume calls instead of after every property change. Every
        ' SuspendLayout here needs its ResumeLayout below, because a container left suspended
        ' stops arranging its children.
        Me.TabPage9.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.Pane.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'treeOptions
        '
        Me.treeOptions.Location = New System.Drawing.Point(8, 8)
        ' Control names and texts are resolved from ResourceLoader by numeric id. Where the same
        ' id appears on several controls they share one string, so editing that string changes
        ' every one of them.
        Me.treeOptions.Name = ResourceLoader.ResolveString(1243299347)
        ' The tree ends at 8 + 368 = 376, the same bottom edge as the 24 px buttons placed at y
        ' 352.
        Me.treeOptions.Size = New System.Drawing.Size(136, 368)
        Me.treeOptions.TabIndex = 0
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(278, 352)
        Me.cmdOK.Name = ResourceLoader.ResolveString(1243284681)
        Me.cmdOK.Size = New System.Drawing.Size(72, 24)
        ' The buttons are 72 px wide. OK ends at 350, Cancel at 358 + 72 = 430, and Apply at 436 +
        ' 72 = 508, 4 px short of the 512 px client width.
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = ResourceLoader.ResolveString(1243284677)
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(358, 352)
        Me.cmdCancel.Name = ResourceLoader.ResolveString(1243284268)
        Me.cmdCancel.Size = New System.Drawing.Size(72, 24)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = ResourceLoader.ResolveString(1243284700)
        '
        'lblHide
        '
        Me.lblHide.Location = New System.Drawing.Point(472, 360)
        ' No Text is set here, so this label shows nothing until code assigns one.
        Me.lblHide.Name = ResourceLoader.ResolveString(1243299333)
        Me.lblHide.Size = New System.Drawing.Size(32, 16)
        Me.lblHide.TabIndex = 8
        '
        'cmdApply
        '
        Me.cmdApply.Location = New System.Drawing.Point(436, 352)
        Me.cmdApply.Name = ResourceLoader.ResolveString(1243299379)
        Me.cmdApply.Size = New System.Drawing.Size(72, 24)
        Me.cmdApply.TabIndex = 4
        Me.cmdApply.Text = ResourceLoader.ResolveString(1243299362)
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox18)
        Me.TabPage9.Controls.Add(Me.GroupBox19)
        ' A TabControl sets the bounds of its pages itself. This location and size repeat what it
        ' computes, so editing them does not move or resize the page.
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = ResourceLoader.ResolveString(1243299806)
        Me.TabPage9.Size = New System.Drawing.Size(352, 331)
        Me.TabPage9.TabIndex = 16
        Me.TabPage9.Text = ResourceLoader.ResolveString(1243299789)
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.lblDescriptionLog)
        Me.GroupBox18.Location = New System.Drawing.Point(4, 65)
        Me.GroupBox18.Name = ResourceLoader.ResolveString(1243299783)
        ' Every description group ends at y 328, for example 65 + 264 = 329 is avoided by using 64
        ' + 264, and 240 + 88 or 136 + 192 give the same. That leaves 3 px above the 331 px page
        ' bottom. Moving a group down requires shrinking it by the same amount.
        Me.GroupBox18.Size = New System.Drawing.Size(344, 264)
        Me.GroupBox18.TabIndex = 12
        Me.GroupBox18.TabStop = False
        ' This id is the caption of every description group on every page. Changing the one string
        ' it resolves to relabels all of them at once.
        Me.GroupBox18.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionLog
        '
        Me.lblDescriptionLog.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionLog.Name = ResourceLoader.ResolveString(1243299816)
        Me.lblDescriptionLog.Size = New System.Drawing.Size(320, 224)
        Me.lblDescriptionLog.TabIndex = 5
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.txtLogLines)
        Me.GroupBox19.Controls.Add(Me.Label19)
        Me.GroupBox19.Location = New System.Drawing.Point(4, 1)
        Me.GroupBox19.Name = ResourceLoader.ResolveString(1243299728)
        Me.GroupBox19.Size = New System.Drawing.Size(344, 55)
        Me.GroupBox19.TabIndex = 11
        Me.GroupBox19.TabStop = False
        ' The upper group on each page resolves the same id as its page tab, so the group heading
        ' and the tab text always match. The same pairing repeats on every page.
        Me.GroupBox19.Text = ResourceLoader.ResolveString(1243299789)
        '
        'txtLogLines
        '
        Me.txtLogLines.Location = New System.Drawing.Point(200, 22)
        Me.txtLogLines.Name = ResourceLoader.ResolveString(1243299713)
        Me.txtLogLines.Size = New System.Drawing.Size(48, 21)
        Me.txtLogLines.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        ' AutoSize recomputes this label's size from the resolved text, so 178 x 13 is only the
        ' measured size. The label ends at 8 + 178 = 186 and txtLogLines starts at 200, leaving 14
        ' px before a longer text runs under the box.
        Me.Label19.Location = New System.Drawing.Point(8, 24)
        Me.Label19.Name = ResourceLoader.ResolveString(1243299763)
        Me.Label19.Size = New System.Drawing.Size(178, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = ResourceLoader.ResolveString(1243299745)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = ResourceLoader.ResolveString(1243299707)
        Me.TabPage3.Size = New System.Drawing.Size(352, 331)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = ResourceLoader.ResolveString(1243299690)
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblDescriptionIntervals)
        Me.GroupBox5.Location = New System.Drawing.Point(4, 64)
        Me.GroupBox5.Name = ResourceLoader.ResolveString(1243299610)
        Me.GroupBox5.Size = New System.Drawing.Size(344, 264)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionIntervals
        '
        Me.lblDescriptionIntervals.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionIntervals.Name = ResourceLoader.ResolveString(1243299594)
        Me.lblDescriptionIntervals.Size = New System.Drawing.Size(320, 224)
        Me.lblDescriptionIntervals.TabIndex = 5
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cboIntervals)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Location = New System.Drawing.Point(4, 1)
        Me.GroupBox6.Name = ResourceLoader.ResolveString(1243299624)
        Me.GroupBox6.Size = New System.Drawing.Size(344, 55)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = ResourceLoader.ResolveString(1243299690)
        '
        'cboIntervals
        '
        Me.cboIntervals.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIntervals.ItemHeight = 13
        Me.cboIntervals.Location = New System.Drawing.Point(184, 21)
        Me.cboIntervals.Name = ResourceLoader.ResolveString(1243300056)
        Me.cboIntervals.Size = New System.Drawing.Size(88, 21)
        Me.cboIntervals.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        ' The label ends at 8 + 160 = 168 and cboIntervals starts at 184, a 16 px gap. A longer
        ' resolved text grows the label toward the combo box.
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = ResourceLoader.ResolveString(1243300043)
        Me.Label3.Size = New System.Drawing.Size(160, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = ResourceLoader.ResolveString(1243300088)
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox22)
        Me.TabPage11.Controls.Add(Me.GroupBox23)
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Name = ResourceLoader.ResolveString(1243299996)
        Me.TabPage11.Size = New System.Drawing.Size(352, 331)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = ResourceLoader.ResolveString(1243299980)
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.lblDescriptionSystemTray)
        Me.GroupBox22.Location = New System.Drawing.Point(4, 64)
        Me.GroupBox22.Name = ResourceLoader.ResolveString(1243300030)
        Me.GroupBox22.Size = New System.Drawing.Size(344, 264)
        Me.GroupBox22.TabIndex = 12
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionSystemTray
        '
        Me.lblDescriptionSystemTray.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionSystemTray.Name = ResourceLoader.ResolveString(1243300015)
        Me.lblDescriptionSystemTray.Size = New System.Drawing.Size(320, 224)
        Me.lblDescriptionSystemTray.TabIndex = 5
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.cboSystemTrayDoubleClick)
        Me.GroupBox23.Controls.Add(Me.Label6)
        Me.GroupBox23.Location = New System.Drawing.Point(4, 1)
        Me.GroupBox23.Name = ResourceLoader.ResolveString(1243299918)
        Me.GroupBox23.Size = New System.Drawing.Size(344, 55)
        Me.GroupBox23.TabIndex = 11
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = ResourceLoader.ResolveString(1243299980)
        '
        'cboSystemTrayDoubleClick
        '
        Me.cboSystemTrayDoubleClick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSystemTrayDoubleClick.ItemHeight = 13
        Me.cboSystemTrayDoubleClick.Location = New System.Drawing.Point(160, 21)
        Me.cboSystemTrayDoubleClick.Name = ResourceLoader.ResolveString(1243299967)
        Me.cboSystemTrayDoubleClick.Size = New System.Drawing.Size(173, 21)
        Me.cboSystemTrayDoubleClick.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        ' The label ends at 8 + 144 = 152 and the combo box starts at 160, leaving only 8 px for a
        ' longer resolved text.
        Me.Label6.Location = New System.Drawing.Point(8, 24)
        Me.Label6.Name = ResourceLoader.ResolveString(1243299870)
        Me.Label6.Size = New System.Drawing.Size(144, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = ResourceLoader.ResolveString(1243299851)
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox27)
        Me.TabPage13.Controls.Add(Me.GroupBox28)
        Me.TabPage13.Location = New System.Drawing.Point(4, 25)
        Me.TabPage13.Name = ResourceLoader.ResolveString(1243299887)
        Me.TabPage13.Size = New System.Drawing.Size(352, 331)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = ResourceLoader.ResolveString(1243285280)
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.lblDescriptionBlacklist)
        Me.GroupBox27.Location = New System.Drawing.Point(4, 240)
        Me.GroupBox27.Name = ResourceLoader.ResolveString(1243300319)
        Me.GroupBox27.Size = New System.Drawing.Size(344, 88)
        Me.GroupBox27.TabIndex = 17
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionBlacklist
        '
        Me.lblDescriptionBlacklist.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionBlacklist.Name = ResourceLoader.ResolveString(1243300288)
        Me.lblDescriptionBlacklist.Size = New System.Drawing.Size(320, 64)
        Me.lblDescriptionBlacklist.TabIndex = 5
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.lstBlacklist)
        Me.GroupBox28.Controls.Add(Me.cmdBlacklistAdd)
        Me.GroupBox28.Controls.Add(Me.cmdBlacklistRemove)
        Me.GroupBox28.Controls.Add(Me.cmdBlacklistModify)
        Me.GroupBox28.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox28.Name = ResourceLoader.ResolveString(1243300334)
        Me.GroupBox28.Size = New System.Drawing.Size(344, 230)
        Me.GroupBox28.TabIndex = 16
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = ResourceLoader.ResolveString(1243285280)
        '
        'lstBlacklist
        '
        Me.lstBlacklist.FullRowSelect = True
        ' HideSelection False keeps the selected row highlighted when focus moves to the Add,
        ' Remove and Modify buttons. MultiSelect False means at most one row is selected when
        ' those buttons act.
        Me.lstBlacklist.HideSelection = False
        Me.lstBlacklist.Location = New System.Drawing.Point(8, 16)
        Me.lstBlacklist.MultiSelect = False
        Me.lstBlacklist.Name = ResourceLoader.ResolveString(1243300255)
        Me.lstBlacklist.Size = New System.Drawing.Size(328, 168)
        ' Ascending sorting orders rows by their first-column text, so a row's index changes as
        ' other rows are added. Remove and Modify have to find a row by its selected item, not by
        ' a stored position.
        Me.lstBlacklist.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lstBlacklist.TabIndex = 0
        Me.lstBlacklist.UseCompatibleStateImageBehavior = False
        ' Details view shows rows only under column headers, and no columns are added in this
        ' method.
        Me.lstBlacklist.View = System.Windows.Forms.View.Details
        '
        'cmdBlacklistAdd
        '
        Me.cmdBlacklistAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdBlacklistAdd.Location = New System.Drawing.Point(8, 192)
        Me.cmdBlacklistAdd.Name = ResourceLoader.ResolveString(1243300226)
        Me.cmdBlacklistAdd.Size = New System.Drawing.Size(64, 24)
        Me.cmdBlacklistAdd.TabIndex = 1
        Me.cmdBlacklistAdd.Text = ResourceLoader.ResolveString(1243290974)
        '
        'cmdBlacklistRemove
        '
        Me.cmdBlacklistRemove.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdBlacklistRemove.Location = New System.Drawing.Point(80, 192)
        Me.cmdBlacklistRemove.Name = ResourceLoader.ResolveString(1243300264)
        Me.cmdBlacklistRemove.Size = New System.Drawing.Size(64, 24)
        Me.cmdBlacklistRemove.TabIndex = 2
        Me.cmdBlacklistRemove.Text = ResourceLoader.ResolveString(1243291007)
        '
        'cmdBlacklistModify
        '
        Me.cmdBlacklistModify.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdBlacklistModify.Location = New System.Drawing.Point(152, 192)
        Me.cmdBlacklistModify.Name = ResourceLoader.ResolveString(1243300177)
        Me.cmdBlacklistModify.Size = New System.Drawing.Size(64, 24)
        Me.cmdBlacklistModify.TabIndex = 3
        Me.cmdBlacklistModify.Text = ResourceLoader.ResolveString(1243290899)
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox14)
        Me.TabPage7.Controls.Add(Me.GroupBox15)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = ResourceLoader.ResolveString(1243300218)
        Me.TabPage7.Size = New System.Drawing.Size(352, 331)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = ResourceLoader.ResolveString(1243300201)
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.lblDescriptionTemplates)
        Me.GroupBox14.Location = New System.Drawing.Point(4, 136)
        Me.GroupBox14.Name = ResourceLoader.ResolveString(1243300199)
        Me.GroupBox14.Size = New System.Drawing.Size(344, 192)
        Me.GroupBox14.TabIndex = 16
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionTemplates
        '
        Me.lblDescriptionTemplates.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionTemplates.Name = ResourceLoader.ResolveString(1243300104)
        Me.lblDescriptionTemplates.Size = New System.Drawing.Size(320, 168)
        Me.lblDescriptionTemplates.TabIndex = 5
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.chkUseTemplate)
        Me.GroupBox15.Controls.Add(Me.cmdTestTemplate)
        Me.GroupBox15.Controls.Add(Me.cmdBrowseTemplate)
        Me.GroupBox15.Controls.Add(Me.cmdEditTemplate)
        Me.GroupBox15.Controls.Add(Me.Label2)
        Me.GroupBox15.Controls.Add(Me.txtTemplateFilename)
        Me.GroupBox15.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox15.Name = ResourceLoader.ResolveString(1243300150)
        Me.GroupBox15.Size = New System.Drawing.Size(344, 126)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = ResourceLoader.ResolveString(1243300135)
        '
        'chkUseTemplate
        '
        Me.chkUseTemplate.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkUseTemplate.Location = New System.Drawing.Point(8, 24)
        Me.chkUseTemplate.Name = ResourceLoader.ResolveString(1243300548)
        Me.chkUseTemplate.Size = New System.Drawing.Size(328, 16)
        Me.chkUseTemplate.TabIndex = 0
        Me.chkUseTemplate.Text = ResourceLoader.ResolveString(1243300585)
        '
        'cmdTestTemplate
        '
        Me.cmdTestTemplate.Location = New System.Drawing.Point(144, 84)
        Me.cmdTestTemplate.Name = ResourceLoader.ResolveString(1243300522)
        Me.cmdTestTemplate.Size = New System.Drawing.Size(56, 24)
        Me.cmdTestTemplate.TabIndex = 2
        Me.cmdTestTemplate.Text = ResourceLoader.ResolveString(1243300432)
        '
        'cmdBrowseTemplate
        '
        Me.cmdBrowseTemplate.Location = New System.Drawing.Point(208, 84)
        Me.cmdBrowseTemplate.Name = ResourceLoader.ResolveString(1243300427)
        Me.cmdBrowseTemplate.Size = New System.Drawing.Size(56, 24)
        Me.cmdBrowseTemplate.TabIndex = 3
        Me.cmdBrowseTemplate.Text = ResourceLoader.ResolveString(1243300467)
        '
        'cmdEditTemplate
        '
        Me.cmdEditTemplate.Location = New System.Drawing.Point(272, 84)
        Me.cmdEditTemplate.Name = ResourceLoader.ResolveString(1243300448)
        Me.cmdEditTemplate.Size = New System.Drawing.Size(56, 24)
        Me.cmdEditTemplate.TabIndex = 4
        Me.cmdEditTemplate.Text = ResourceLoader.ResolveString(1243300374)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 58)
        Me.Label2.Name = ResourceLoader.ResolveString(1243290772)
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = ResourceLoader.ResolveString(1243300353)
        ' A 72 px right-aligned caption at x 8 ends at 80, 8 px before its box at x 88. Every
        ' caption and label beside a text box on these pages follows this rule.
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTemplateFilename
        '
        Me.txtTemplateFilename.Location = New System.Drawing.Point(88, 56)
        Me.txtTemplateFilename.Name = ResourceLoader.ResolveString(1243300401)
        Me.txtTemplateFilename.Size = New System.Drawing.Size(240, 21)
        Me.txtTemplateFilename.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox36)
        Me.TabPage8.Controls.Add(Me.GroupBox34)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = ResourceLoader.ResolveString(1243300827)
        Me.TabPage8.Size = New System.Drawing.Size(352, 331)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = ResourceLoader.ResolveString(1243300810)
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.lblDescriptionEmail)
        Me.GroupBox36.Location = New System.Drawing.Point(4, 248)
        Me.GroupBox36.Name = ResourceLoader.ResolveString(1243300806)
        Me.GroupBox36.Size = New System.Drawing.Size(344, 80)
        Me.GroupBox36.TabIndex = 21
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionEmail
        '
        Me.lblDescriptionEmail.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionEmail.Name = ResourceLoader.ResolveString(1243300855)
        Me.lblDescriptionEmail.Size = New System.Drawing.Size(320, 60)
        Me.lblDescriptionEmail.TabIndex = 5
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.chkMailEnableSSL)
        Me.GroupBox34.Controls.Add(Me.Label10)
        Me.GroupBox34.Controls.Add(Me.txtEmailServerPort)
        Me.GroupBox34.Controls.Add(Me.cmdTestMailServer)
        Me.GroupBox34.Controls.Add(Me.Label30)
        Me.GroupBox34.Controls.Add(Me.Label31)
        Me.GroupBox34.Controls.Add(Me.Label32)
        Me.GroupBox34.Controls.Add(Me.txtEmailServer)
        Me.GroupBox34.Controls.Add(Me.txtEmailPassword)
        Me.GroupBox34.Controls.Add(Me.txtEmailUsername)
        Me.GroupBox34.Controls.Add(Me.Label28)
        Me.GroupBox34.Controls.Add(Me.txtEmailAddress)
        Me.GroupBox34.Controls.Add(Me.Label29)
        Me.GroupBox34.Controls.Add(Me.txtEmailName)
        Me.GroupBox34.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox34.Name = ResourceLoader.ResolveString(1243300753)
        Me.GroupBox34.Size = New System.Drawing.Size(344, 240)
        Me.GroupBox34.TabIndex = 20
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = ResourceLoader.ResolveString(1243300810)
        '
        'chkMailEnableSSL
        '
        Me.chkMailEnableSSL.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMailEnableSSL.Location = New System.Drawing.Point(88, 179)
        Me.chkMailEnableSSL.Name = ResourceLoader.ResolveString(1243300738)
        Me.chkMailEnableSSL.Size = New System.Drawing.Size(231, 18)
        Me.chkMailEnableSSL.TabIndex = 6
        Me.chkMailEnableSSL.Text = ResourceLoader.ResolveString(1243300777)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 157)
        Me.Label10.Name = ResourceLoader.ResolveString(1243300729)
        Me.Label10.Size = New System.Drawing.Size(69, 18)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = ResourceLoader.ResolveString(1243300727)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEmailServerPort
        '
        Me.txtEmailServerPort.Location = New System.Drawing.Point(88, 154)
        Me.txtEmailServerPort.Name = ResourceLoader.ResolveString(1243300634)
        Me.txtEmailServerPort.Size = New System.Drawing.Size(46, 21)
        Me.txtEmailServerPort.TabIndex = 5
        '
        'cmdTestMailServer
        '
        Me.cmdTestMailServer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdTestMailServer.Location = New System.Drawing.Point(248, 210)
        Me.cmdTestMailServer.Name = ResourceLoader.ResolveString(1243300611)
        Me.cmdTestMailServer.Size = New System.Drawing.Size(80, 24)
        Me.cmdTestMailServer.TabIndex = 7
        Me.cmdTestMailServer.Text = ResourceLoader.ResolveString(1243300651)
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 109)
        Me.Label30.Name = ResourceLoader.ResolveString(1243301087)
        Me.Label30.Size = New System.Drawing.Size(72, 16)
        Me.Label30.TabIndex = 32
        Me.Label30.Text = ResourceLoader.ResolveString(1243301069)
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 133)
        Me.Label31.Name = ResourceLoader.ResolveString(1243301117)
        Me.Label31.Size = New System.Drawing.Size(72, 16)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = ResourceLoader.ResolveString(1243301099)
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 85)
        Me.Label32.Name = ResourceLoader.ResolveString(1243301019)
        Me.Label32.Size = New System.Drawing.Size(72, 16)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = ResourceLoader.ResolveString(1243301001)
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEmailServer
        '
        Me.txtEmailServer.Location = New System.Drawing.Point(88, 83)
        Me.txtEmailServer.Name = ResourceLoader.ResolveString(1243301052)
        Me.txtEmailServer.Size = New System.Drawing.Size(240, 21)
        Me.txtEmailServer.TabIndex = 2
        '
        'txtEmailPassword
        '
        Me.txtEmailPassword.Font = New System.Drawing.Font(ResourceLoader.ResolveString(1243301025), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.txtEmailPassword.Location = New System.Drawing.Point(88, 131)
        Me.txtEmailPassword.Name = ResourceLoader.ResolveString(1243300945)
        ' The mask character is code 108, and the glyph shown for it depends on the font set
        ' above. Changing either the font or this character changes what the masked text looks
        ' like.
        Me.txtEmailPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(108)
        Me.txtEmailPassword.Size = New System.Drawing.Size(240, 20)
        Me.txtEmailPassword.TabIndex = 4
        '
        'txtEmailUsername
        '
        Me.txtEmailUsername.Location = New System.Drawing.Point(88, 107)
        Me.txtEmailUsername.Name = ResourceLoader.ResolveString(1243300984)
        Me.txtEmailUsername.Size = New System.Drawing.Size(240, 21)
        Me.txtEmailUsername.TabIndex = 3
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 50)
        Me.Label28.Name = ResourceLoader.ResolveString(1243300975)
        Me.Label28.Size = New System.Drawing.Size(72, 16)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = ResourceLoader.ResolveString(1243300893)
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.Location = New System.Drawing.Point(88, 48)
        Me.txtEmailAddress.Name = ResourceLoader.ResolveString(1243300876)
        Me.txtEmailAddress.Size = New System.Drawing.Size(240, 21)
        Me.txtEmailAddress.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 26)
        Me.Label29.Name = ResourceLoader.ResolveString(1243300914)
        Me.Label29.Size = New System.Drawing.Size(72, 16)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = ResourceLoader.ResolveString(1243300896)
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEmailName
        '
        Me.txtEmailName.Location = New System.Drawing.Point(88, 24)
        Me.txtEmailName.Name = ResourceLoader.ResolveString(1243301340)
        Me.txtEmailName.Size = New System.Drawing.Size(240, 21)
        ' Tab order in this group runs from top to bottom: name 0, address 1, server 2, username
        ' 3, password 4, port 5, option 6, test button 7. Each label sits 2 px below its box's top
        ' so the texts line up.
        Me.txtEmailName.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = ResourceLoader.ResolveString(1243301327)
        Me.TabPage2.Size = New System.Drawing.Size(352, 331)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = ResourceLoader.ResolveString(1243301374)
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblDescriptionNotifications)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 160)
        Me.GroupBox3.Name = ResourceLoader.ResolveString(1243301346)
        Me.GroupBox3.Size = New System.Drawing.Size(344, 168)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionNotifications
        '
        Me.lblDescriptionNotifications.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionNotifications.Name = ResourceLoader.ResolveString(1243301266)
        Me.lblDescriptionNotifications.Size = New System.Drawing.Size(320, 136)
        Me.lblDescriptionNotifications.TabIndex = 5
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lstNotifications)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 1)
        Me.GroupBox4.Name = ResourceLoader.ResolveString(1243301300)
        Me.GroupBox4.Size = New System.Drawing.Size(344, 151)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ResourceLoader.ResolveString(1243301374)
        '
        'lstNotifications
        '
        Me.lstNotifications.Location = New System.Drawing.Point(8, 16)
        ' CheckOnClick keeps its default of False, so the first click on an item selects it and a
        ' second click toggles its check. The same applies to lstGeneral.
        Me.lstNotifications.Name = ResourceLoader.ResolveString(1243301284)
        Me.lstNotifications.Size = New System.Drawing.Size(328, 116)
        Me.lstNotifications.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox20)
        Me.TabPage10.Controls.Add(Me.GroupBox21)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = ResourceLoader.ResolveString(1243301195)
        Me.TabPage10.Size = New System.Drawing.Size(352, 331)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = ResourceLoader.ResolveString(1243301243)
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.lblDescriptionProxy)
        Me.GroupBox20.Location = New System.Drawing.Point(0, 121)
        Me.GroupBox20.Name = ResourceLoader.ResolveString(1243301239)
        Me.GroupBox20.Size = New System.Drawing.Size(344, 207)
        Me.GroupBox20.TabIndex = 18
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionProxy
        '
        Me.lblDescriptionProxy.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionProxy.Name = ResourceLoader.ResolveString(1243301144)
        Me.lblDescriptionProxy.Size = New System.Drawing.Size(320, 104)
        Me.lblDescriptionProxy.TabIndex = 5
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.lblProxyPort)
        Me.GroupBox21.Controls.Add(Me.chkUseProxy)
        Me.GroupBox21.Controls.Add(Me.txtProxyPort)
        Me.GroupBox21.Controls.Add(Me.txtProxyAddress)
        Me.GroupBox21.Controls.Add(Me.lblProxyAddress)
        Me.GroupBox21.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox21.Name = ResourceLoader.ResolveString(1243301122)
        Me.GroupBox21.Size = New System.Drawing.Size(344, 113)
        Me.GroupBox21.TabIndex = 17
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = ResourceLoader.ResolveString(1243301243)
        '
        'lblProxyPort
        '
        Me.lblProxyPort.Location = New System.Drawing.Point(8, 82)
        Me.lblProxyPort.Name = ResourceLoader.ResolveString(1243301171)
        Me.lblProxyPort.Size = New System.Drawing.Size(72, 16)
        Me.lblProxyPort.TabIndex = 17
        Me.lblProxyPort.Text = ResourceLoader.ResolveString(1243301158)
        Me.lblProxyPort.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkUseProxy
        '
        Me.chkUseProxy.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkUseProxy.Location = New System.Drawing.Point(9, 24)
        Me.chkUseProxy.Name = ResourceLoader.ResolveString(1243301586)
        Me.chkUseProxy.Size = New System.Drawing.Size(167, 16)
        Me.chkUseProxy.TabIndex = 0
        Me.chkUseProxy.Text = ResourceLoader.ResolveString(1243301572)
        '
        'txtProxyPort
        '
        Me.txtProxyPort.Location = New System.Drawing.Point(88, 80)
        Me.txtProxyPort.Name = ResourceLoader.ResolveString(1243301605)
        Me.txtProxyPort.Size = New System.Drawing.Size(48, 21)
        Me.txtProxyPort.TabIndex = 2
        '
        'txtProxyAddress
        '
        Me.txtProxyAddress.Location = New System.Drawing.Point(88, 56)
        Me.txtProxyAddress.Name = ResourceLoader.ResolveString(1243301512)
        Me.txtProxyAddress.Size = New System.Drawing.Size(240, 21)
        Me.txtProxyAddress.TabIndex = 1
        '
        'lblProxyAddress
        '
        Me.lblProxyAddress.Location = New System.Drawing.Point(8, 58)
        Me.lblProxyAddress.Name = ResourceLoader.ResolveString(1243301566)
        Me.lblProxyAddress.Size = New System.Drawing.Size(72, 16)
        Me.lblProxyAddress.TabIndex = 4
        ' This caption resolves the same text id as Label28 on the mail page.
        Me.lblProxyAddress.Text = ResourceLoader.ResolveString(1243300893)
        Me.lblProxyAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = ResourceLoader.ResolveString(1243301540)
        Me.TabPage1.Size = New System.Drawing.Size(352, 331)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = ResourceLoader.ResolveString(1243301459)
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblDescriptionGeneral)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 201)
        Me.GroupBox2.Name = ResourceLoader.ResolveString(1243301441)
        Me.GroupBox2.Size = New System.Drawing.Size(344, 127)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionGeneral
        '
        Me.lblDescriptionGeneral.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionGeneral.Name = ResourceLoader.ResolveString(1243301489)
        Me.lblDescriptionGeneral.Size = New System.Drawing.Size(320, 101)
        Me.lblDescriptionGeneral.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lstGeneral)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 1)
        Me.GroupBox1.Name = ResourceLoader.ResolveString(1243291186)
        Me.GroupBox1.Size = New System.Drawing.Size(344, 194)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ResourceLoader.ResolveString(1243301459)
        '
        'lstGeneral
        '
        Me.lstGeneral.Location = New System.Drawing.Point(8, 16)
        Me.lstGeneral.Name = ResourceLoader.ResolveString(1243301405)
        Me.lstGeneral.Size = New System.Drawing.Size(328, 164)
        Me.lstGeneral.TabIndex = 0
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.GroupBox24)
        Me.TabPage12.Controls.Add(Me.GroupBox25)
        Me.TabPage12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage12.Name = ResourceLoader.ResolveString(1243301390)
        Me.TabPage12.Size = New System.Drawing.Size(352, 331)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = ResourceLoader.ResolveString(1243301438)
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.lblDescriptionRequesting)
        Me.GroupBox24.Location = New System.Drawing.Point(4, 104)
        Me.GroupBox24.Name = ResourceLoader.ResolveString(1243301423)
        Me.GroupBox24.Size = New System.Drawing.Size(344, 224)
        Me.GroupBox24.TabIndex = 18
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionRequesting
        '
        Me.lblDescriptionRequesting.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionRequesting.Name = ResourceLoader.ResolveString(1243301840)
        Me.lblDescriptionRequesting.Size = New System.Drawing.Size(320, 200)
        Me.lblDescriptionRequesting.TabIndex = 5
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.cmdTestTemplateRequesting)
        Me.GroupBox25.Controls.Add(Me.cmdBrowseTemplateRequesting)
        Me.GroupBox25.Controls.Add(Me.cmdEditTemplateRequesting)
        Me.GroupBox25.Controls.Add(Me.Label9)
        Me.GroupBox25.Controls.Add(Me.txtTemplateFilenameRequesting)
        Me.GroupBox25.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox25.Name = ResourceLoader.ResolveString(1243301887)
        Me.GroupBox25.Size = New System.Drawing.Size(344, 94)
        Me.GroupBox25.TabIndex = 17
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = ResourceLoader.ResolveString(1243301856)
        '
        'cmdTestTemplateRequesting
        '
        Me.cmdTestTemplateRequesting.Location = New System.Drawing.Point(144, 56)
        Me.cmdTestTemplateRequesting.Name = ResourceLoader.ResolveString(1243301760)
        Me.cmdTestTemplateRequesting.Size = New System.Drawing.Size(56, 24)
        Me.cmdTestTemplateRequesting.TabIndex = 1
        Me.cmdTestTemplateRequesting.Text = ResourceLoader.ResolveString(1243300432)
        '
        'cmdBrowseTemplateRequesting
        '
        Me.cmdBrowseTemplateRequesting.Location = New System.Drawing.Point(208, 56)
        Me.cmdBrowseTemplateRequesting.Name = ResourceLoader.ResolveString(1243301792)
        Me.cmdBrowseTemplateRequesting.Size = New System.Drawing.Size(56, 24)
        Me.cmdBrowseTemplateRequesting.TabIndex = 2
        Me.cmdBrowseTemplateRequesting.Text = ResourceLoader.ResolveString(1243300467)
        '
        'cmdEditTemplateRequesting
        '
        Me.cmdEditTemplateRequesting.Location = New System.Drawing.Point(272, 56)
        Me.cmdEditTemplateRequesting.Name = ResourceLoader.ResolveString(1243301698)
        Me.cmdEditTemplateRequesting.Size = New System.Drawing.Size(56, 24)
        Me.cmdEditTemplateRequesting.TabIndex = 3
        Me.cmdEditTemplateRequesting.Text = ResourceLoader.ResolveString(1243300374)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 24)
        Me.Label9.Name = ResourceLoader.ResolveString(1243301730)
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = ResourceLoader.ResolveString(1243300353)
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTemplateFilenameRequesting
        '
        Me.txtTemplateFilenameRequesting.Location = New System.Drawing.Point(88, 24)
        Me.txtTemplateFilenameRequesting.Name = ResourceLoader.ResolveString(1243301663)
        Me.txtTemplateFilenameRequesting.Size = New System.Drawing.Size(240, 21)
        Me.txtTemplateFilenameRequesting.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.chkPostTitleAsComment)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = ResourceLoader.ResolveString(1243301683)
        Me.TabPage4.Size = New System.Drawing.Size(352, 331)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = ResourceLoader.ResolveString(1243298299)
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'chkPostTitleAsComment
        '
        Me.chkPostTitleAsComment.FlatStyle = System.Windows.Forms.FlatStyle.System
        ' This check box sits directly on the page between two groups. GroupBox9 ends at 137 +
        ' 99 = 236 and GroupBox7 starts at 263, so the 16 px check box at 241 fits in the
        ' gap.
        Me.chkPostTitleAsComment.Location = New System.Drawing.Point(12, 241)
        Me.chkPostTitleAsComment.Name = ResourceLoader.ResolveString(1243301666)
        Me.chkPostTitleAsComment.Size = New System.Drawing.Size(328, 16)
        Me.chkPostTitleAsComment.TabIndex = 3
        Me.chkPostTitleAsComment.Text = ResourceLoader.ResolveString(1243302094)
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.cboDefaultBuyingComment)
        Me.GroupBox9.Controls.Add(Me.chkRandomFeedback)
        Me.GroupBox9.Controls.Add(Me.cboDefaultSellingComment)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 137)
        Me.GroupBox9.Name = ResourceLoader.ResolveString(1243302030)
        Me.GroupBox9.Size = New System.Drawing.Size(344, 99)
        ' Tab order on this page follows TabIndex, not the order the controls were added. It runs
        ' GroupBox7 (0), GroupBox8 (1), this group (2), then chkPostTitleAsComment (3).
        ' GroupBox7 holds only a label, so focus first lands in the account list.
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = ResourceLoader.ResolveString(1243302078)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 71)
        Me.Label4.Name = ResourceLoader.ResolveString(1243302053)
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = ResourceLoader.ResolveString(1243301970)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        ' Both labels in this group end at x 67 (26 + 41 and 24 + 43), and both combo boxes start
        ' at x 73. AutoSize can widen either label into that 6 px gap.
        Me.Label1.Location = New System.Drawing.Point(26, 46)
        Me.Label1.Name = ResourceLoader.ResolveString(1243290869)
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = ResourceLoader.ResolveString(1243301952)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDefaultBuyingComment
        '
        Me.cboDefaultBuyingComment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDefaultBuyingComment.ItemHeight = 13
        Me.cboDefaultBuyingComment.Location = New System.Drawing.Point(73, 68)
        Me.cboDefaultBuyingComment.Name = ResourceLoader.ResolveString(1243302015)
        Me.cboDefaultBuyingComment.Size = New System.Drawing.Size(265, 21)
        ' Sorted keeps the items in alphabetical order, so an item's index follows its text rather
        ' than the order it was added. Code that stores or restores a choice by index gets a
        ' different entry once items change. cboDefaultSellingComment below behaves the same way.
        Me.cboDefaultBuyingComment.Sorted = True
        Me.cboDefaultBuyingComment.TabIndex = 2
        '
        'chkRandomFeedback
        '
        Me.chkRandomFeedback.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkRandomFeedback.Location = New System.Drawing.Point(10, 19)
        Me.chkRandomFeedback.Name = ResourceLoader.ResolveString(1243301917)
        Me.chkRandomFeedback.Size = New System.Drawing.Size(224, 16)
        Me.chkRandomFeedback.TabIndex = 0
        Me.chkRandomFeedback.Text = ResourceLoader.ResolveString(1243301893)
        '
        'cboDefaultSellingComment
        '
        Me.cboDefaultSellingComment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDefaultSellingComment.ItemHeight = 13
        Me.cboDefaultSellingComment.Location = New System.Drawing.Point(73, 41)
        Me.cboDefaultSellingComment.Name = ResourceLoader.ResolveString(1243302354)
        Me.cboDefaultSellingComment.Size = New System.Drawing.Size(265, 21)
        Me.cboDefaultSellingComment.Sorted = True
        Me.cboDefaultSellingComment.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblDescriptioneBayAccounts)
        Me.GroupBox7.Location = New System.Drawing.Point(4, 263)
        Me.GroupBox7.Name = ResourceLoader.ResolveString(1243302385)
        Me.GroupBox7.Size = New System.Drawing.Size(344, 65)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptioneBayAccounts
        '
        Me.lblDescriptioneBayAccounts.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptioneBayAccounts.Name = ResourceLoader.ResolveString(1243302369)
        Me.lblDescriptioneBayAccounts.Size = New System.Drawing.Size(320, 45)
        Me.lblDescriptioneBayAccounts.TabIndex = 5
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.cmdTestAccount)
        Me.GroupBox8.Controls.Add(Me.chkAdultLogin)
        Me.GroupBox8.Controls.Add(Me.cmdAccountAdd)
        Me.GroupBox8.Controls.Add(Me.cmdAccountRemove)
        Me.GroupBox8.Controls.Add(Me.cmdAccountModify)
        Me.GroupBox8.Controls.Add(Me.lsteBayAccounts)
        Me.GroupBox8.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox8.Name = ResourceLoader.ResolveString(1243302274)
        Me.GroupBox8.Size = New System.Drawing.Size(344, 129)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = ResourceLoader.ResolveString(1243298299)
        '
        'cmdTestAccount
        '
        Me.cmdTestAccount.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdTestAccount.Location = New System.Drawing.Point(272, 96)
        Me.cmdTestAccount.Name = ResourceLoader.ResolveString(1243302322)
        Me.cmdTestAccount.Size = New System.Drawing.Size(64, 24)
        Me.cmdTestAccount.TabIndex = 5
        ' cmdTestAccount resolves the same text id as cmdTestTemplate and
        ' cmdTestTemplateRequesting, so all three always share one caption.
        Me.cmdTestAccount.Text = ResourceLoader.ResolveString(1243300432)
        '
        'chkAdultLogin
        '
        Me.chkAdultLogin.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAdultLogin.Location = New System.Drawing.Point(8, 104)
        Me.chkAdultLogin.Name = ResourceLoader.ResolveString(1243302311)
        Me.chkAdultLogin.Size = New System.Drawing.Size(255, 16)
        Me.chkAdultLogin.TabIndex = 1
        Me.chkAdultLogin.Text = ResourceLoader.ResolveString(1243302219)
        '
        'cmdAccountAdd
        '
        Me.cmdAccountAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdAccountAdd.Location = New System.Drawing.Point(272, 16)
        Me.cmdAccountAdd.Name = ResourceLoader.ResolveString(1243302164)
        Me.cmdAccountAdd.Size = New System.Drawing.Size(64, 24)
        Me.cmdAccountAdd.TabIndex = 2
        ' These three buttons resolve the same text ids as the blacklist Add, Remove and Modify
        ' buttons, in that order. Renaming one pair's string renames both.
        Me.cmdAccountAdd.Text = ResourceLoader.ResolveString(1243290974)
        '
        'cmdAccountRemove
        '
        Me.cmdAccountRemove.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdAccountRemove.Location = New System.Drawing.Point(272, 42)
        Me.cmdAccountRemove.Name = ResourceLoader.ResolveString(1243302200)
        Me.cmdAccountRemove.Size = New System.Drawing.Size(64, 24)
        Me.cmdAccountRemove.TabIndex = 3
        Me.cmdAccountRemove.Text = ResourceLoader.ResolveString(1243291007)
        '
        'cmdAccountModify
        '
        Me.cmdAccountModify.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdAccountModify.Location = New System.Drawing.Point(272, 67)
        Me.cmdAccountModify.Name = ResourceLoader.ResolveString(1243302191)
        Me.cmdAccountModify.Size = New System.Drawing.Size(64, 24)
        Me.cmdAccountModify.TabIndex = 4
        Me.cmdAccountModify.Text = ResourceLoader.ResolveString(1243290899)
        '
        'lsteBayAccounts
        '
        Me.lsteBayAccounts.Location = New System.Drawing.Point(8, 16)
        Me.lsteBayAccounts.Name = ResourceLoader.ResolveString(1243302614)
        ' IntegralHeight keeps its default, so the list box may shrink below 82 px so that it
        ' shows only whole rows.
        Me.lsteBayAccounts.Size = New System.Drawing.Size(258, 82)
        Me.lsteBayAccounts.TabIndex = 0
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox29)
        Me.TabPage14.Controls.Add(Me.GroupBox26)
        Me.TabPage14.Location = New System.Drawing.Point(4, 25)
        Me.TabPage14.Name = ResourceLoader.ResolveString(1243302652)
        Me.TabPage14.Size = New System.Drawing.Size(352, 331)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = ResourceLoader.ResolveString(1243302636)
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.lblDescriptionReplies)
        Me.GroupBox29.Location = New System.Drawing.Point(4, 106)
        Me.GroupBox29.Name = ResourceLoader.ResolveString(1243302554)
        Me.GroupBox29.Size = New System.Drawing.Size(344, 222)
        Me.GroupBox29.TabIndex = 19
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionReplies
        '
        Me.lblDescriptionReplies.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionReplies.Name = ResourceLoader.ResolveString(1243302539)
        Me.lblDescriptionReplies.Size = New System.Drawing.Size(320, 202)
        Me.lblDescriptionReplies.TabIndex = 5
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.chkFollowupIncludeTitle)
        Me.GroupBox26.Controls.Add(Me.Label15)
        Me.GroupBox26.Controls.Add(Me.txtFollowupPrefix)
        Me.GroupBox26.Location = New System.Drawing.Point(4, 1)
        Me.GroupBox26.Name = ResourceLoader.ResolveString(1243302583)
        Me.GroupBox26.Size = New System.Drawing.Size(344, 99)
        Me.GroupBox26.TabIndex = 18
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = ResourceLoader.ResolveString(1243302636)
        '
        'chkFollowupIncludeTitle
        '
        Me.chkFollowupIncludeTitle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkFollowupIncludeTitle.Location = New System.Drawing.Point(16, 67)
        Me.chkFollowupIncludeTitle.Name = ResourceLoader.ResolveString(1243302488)
        Me.chkFollowupIncludeTitle.Size = New System.Drawing.Size(296, 16)
        Me.chkFollowupIncludeTitle.TabIndex = 26
        Me.chkFollowupIncludeTitle.Text = ResourceLoader.ResolveString(1243302470)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 24)
        Me.Label15.Name = ResourceLoader.ResolveString(1243302405)
        Me.Label15.Size = New System.Drawing.Size(269, 13)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = ResourceLoader.ResolveString(1243302451)
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFollowupPrefix
        '
        Me.txtFollowupPrefix.Location = New System.Drawing.Point(16, 40)
        Me.txtFollowupPrefix.Name = ResourceLoader.ResolveString(1243302899)
        Me.txtFollowupPrefix.Size = New System.Drawing.Size(312, 21)
        Me.txtFollowupPrefix.TabIndex = 0
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox31)
        Me.TabPage15.Controls.Add(Me.GroupBox30)
        Me.TabPage15.Location = New System.Drawing.Point(4, 25)
        Me.TabPage15.Name = ResourceLoader.ResolveString(1243302811)
        Me.TabPage15.Size = New System.Drawing.Size(352, 331)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = ResourceLoader.ResolveString(1243302795)
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.lblDescriptionWithdrawals)
        Me.GroupBox31.Location = New System.Drawing.Point(4, 160)
        Me.GroupBox31.Name = ResourceLoader.ResolveString(1243302845)
        Me.GroupBox31.Size = New System.Drawing.Size(344, 168)
        Me.GroupBox31.TabIndex = 17
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionWithdrawals
        '
        Me.lblDescriptionWithdrawals.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionWithdrawals.Name = ResourceLoader.ResolveString(1243302830)
        Me.lblDescriptionWithdrawals.Size = New System.Drawing.Size(320, 132)
        Me.lblDescriptionWithdrawals.TabIndex = 5
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.chkAutoMutualWithdrawal)
        Me.GroupBox30.Controls.Add(Me.Label18)
        Me.GroupBox30.Controls.Add(Me.txtAutoMutualWithdrawalMessage)
        Me.GroupBox30.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox30.Name = ResourceLoader.ResolveString(1243302734)
        Me.GroupBox30.Size = New System.Drawing.Size(344, 150)
        Me.GroupBox30.TabIndex = 16
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = ResourceLoader.ResolveString(1243302795)
        '
        'chkAutoMutualWithdrawal
        '
        Me.chkAutoMutualWithdrawal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAutoMutualWithdrawal.Location = New System.Drawing.Point(8, 24)
        Me.chkAutoMutualWithdrawal.Name = ResourceLoader.ResolveString(1243302783)
        Me.chkAutoMutualWithdrawal.Size = New System.Drawing.Size(296, 16)
        Me.chkAutoMutualWithdrawal.TabIndex = 0
        Me.chkAutoMutualWithdrawal.Text = ResourceLoader.ResolveString(1243302685)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 54)
        Me.Label18.Name = ResourceLoader.ResolveString(1243303131)
        Me.Label18.Size = New System.Drawing.Size(72, 16)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = ResourceLoader.ResolveString(1243303113)
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAutoMutualWithdrawalMessage
        '
        Me.txtAutoMutualWithdrawalMessage.Location = New System.Drawing.Point(32, 72)
        ' MaxLength stops typing and pasting at 200 characters. Text assigned from code is not
        ' limited by it, so a longer stored value still loads in full.
        Me.txtAutoMutualWithdrawalMessage.MaxLength = 200
        Me.txtAutoMutualWithdrawalMessage.Multiline = True
        Me.txtAutoMutualWithdrawalMessage.Name = ResourceLoader.ResolveString(1243303160)
        Me.txtAutoMutualWithdrawalMessage.Size = New System.Drawing.Size(280, 64)
        Me.txtAutoMutualWithdrawalMessage.TabIndex = 1
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GroupBox32)
        Me.TabPage16.Controls.Add(Me.GroupBox33)
        Me.TabPage16.Location = New System.Drawing.Point(4, 25)
        Me.TabPage16.Name = ResourceLoader.ResolveString(1243303069)
        Me.TabPage16.Size = New System.Drawing.Size(352, 331)
        Me.TabPage16.TabIndex = 15
        Me.TabPage16.Text = ResourceLoader.ResolveString(1243303053)
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label21)
        Me.GroupBox32.Controls.Add(Me.cmdConnected)
        Me.GroupBox32.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox32.Name = ResourceLoader.ResolveString(1243303100)
        Me.GroupBox32.Size = New System.Drawing.Size(344, 86)
        Me.GroupBox32.TabIndex = 17
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = ResourceLoader.ResolveString(1243303053)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        ' This label sets its own font name and charset 0 instead of inheriting Me.Font, so a
        ' change to the form font leaves it unchanged.
        Me.Label21.Font = New System.Drawing.Font(ResourceLoader.ResolveString(1243292080), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' ControlText follows the system color scheme rather than a fixed color.
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(16, 24)
        Me.Label21.Name = ResourceLoader.ResolveString(1243303085)
        Me.Label21.Size = New System.Drawing.Size(44, 13)
        Me.Label21.TabIndex = 15
        ' This label resolves the same text id as TabPage1's tab and its GroupBox1
        ' heading.
        Me.Label21.Text = ResourceLoader.ResolveString(1243301459)
        '
        'cmdConnected
        '
        Me.cmdConnected.Location = New System.Drawing.Point(16, 42)
        Me.cmdConnected.Name = ResourceLoader.ResolveString(1243303003)
        Me.cmdConnected.Size = New System.Drawing.Size(112, 24)
        Me.cmdConnected.TabIndex = 0
        Me.cmdConnected.Text = ResourceLoader.ResolveString(1243302990)
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.lblDescriptionInternet)
        Me.GroupBox33.Location = New System.Drawing.Point(4, 96)
        Me.GroupBox33.Name = ResourceLoader.ResolveString(1243303028)
        Me.GroupBox33.Size = New System.Drawing.Size(344, 232)
        Me.GroupBox33.TabIndex = 16
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionInternet
        '
        Me.lblDescriptionInternet.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionInternet.Name = ResourceLoader.ResolveString(1243303013)
        Me.lblDescriptionInternet.Size = New System.Drawing.Size(320, 200)
        Me.lblDescriptionInternet.TabIndex = 5
        '
        'Pane
        '
        Me.Pane.Appearance = System.Windows.Forms.TabAppearance.Buttons
        ' A TabControl shows its pages in the order they are added here, not by their TabIndex
        ' values. TabPage16 is the first page and TabPage5 the last, so SelectedIndex 0 below
        ' opens TabPage16. Reordering these Add calls changes which page every index refers
        ' to.
        Me.Pane.Controls.Add(Me.TabPage16)
        Me.Pane.Controls.Add(Me.TabPage15)
        Me.Pane.Controls.Add(Me.TabPage14)
        Me.Pane.Controls.Add(Me.TabPage4)
        Me.Pane.Controls.Add(Me.TabPage12)
        Me.Pane.Controls.Add(Me.TabPage1)
        Me.Pane.Controls.Add(Me.TabPage10)
        Me.Pane.Controls.Add(Me.TabPage2)
        Me.Pane.Controls.Add(Me.TabPage8)
        Me.Pane.Controls.Add(Me.TabPage7)
        Me.Pane.Controls.Add(Me.TabPage13)
        Me.Pane.Controls.Add(Me.TabPage11)
        Me.Pane.Controls.Add(Me.TabPage3)
        Me.Pane.Controls.Add(Me.TabPage9)
        Me.Pane.Controls.Add(Me.TabPage5)
        ' With button appearance the header row is 21 px high. Pages start at y 25, which is 21
        ' plus a 4 px border. Inside the 360 x 360 control a page is 360 - 4 - 4 = 352 wide and
        ' 360 - 25 - 4 = 331 high, which matches the size given to every page.
        Me.Pane.ItemSize = New System.Drawing.Size(20, 21)
        Me.Pane.Location = New System.Drawing.Point(152, 0)
        Me.Pane.Name = ResourceLoader.ResolveString(1243302914)
        Me.Pane.SelectedIndex = 0
        Me.Pane.Size = New System.Drawing.Size(360, 360)
        Me.Pane.TabIndex = 1
        ' With TabStop off, the Tab key skips the page headers. Focus moves from the tree (0) to
        ' the page contents (1), then OK (2), Cancel (3) and Apply (4).
        Me.Pane.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = ResourceLoader.ResolveString(1243302973)
        Me.TabPage5.Size = New System.Drawing.Size(352, 331)
        Me.TabPage5.TabIndex = 17
        Me.TabPage5.Text = ResourceLoader.ResolveString(1243302956)
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.cboRegionName)
        Me.GroupBox10.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox10.Name = ResourceLoader.ResolveString(1243303387)
        Me.GroupBox10.Size = New System.Drawing.Size(344, 78)
        Me.GroupBox10.TabIndex = 25
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = ResourceLoader.ResolveString(1243302956)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 24)
        Me.Label5.Name = ResourceLoader.ResolveString(1243303372)
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = ResourceLoader.ResolveString(1243303417)
        '
        'cboRegionName
        '
        Me.cboRegionName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegionName.ItemHeight = 13
        Me.cboRegionName.Location = New System.Drawing.Point(16, 40)
        Me.cboRegionName.Name = ResourceLoader.ResolveString(1243303405)
        Me.cboRegionName.Size = New System.Drawing.Size(200, 21)
        Me.cboRegionName.TabIndex = 0
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblDescriptionRegional)
        Me.GroupBox11.Location = New System.Drawing.Point(4, 88)
        Me.GroupBox11.Name = ResourceLoader.ResolveString(1243303313)
        Me.GroupBox11.Size = New System.Drawing.Size(344, 240)
        Me.GroupBox11.TabIndex = 24
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = ResourceLoader.ResolveString(1243283604)
        '
        'lblDescriptionRegional
        '
        Me.lblDescriptionRegional.Location = New System.Drawing.Point(8, 16)
        Me.lblDescriptionRegional.Name = ResourceLoader.ResolveString(1243303298)
        Me.lblDescriptionRegional.Size = New System.Drawing.Size(320, 120)
        Me.lblDescriptionRegional.TabIndex = 5
        '
        'frmSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        ' The client width of 512 is the tab control's x of 152 plus its width of 360. The 384 px
        ' height leaves 8 px below the tree and buttons, which end at 376.
        Me.ClientSize = New System.Drawing.Size(512, 384)
        ' Controls added earlier sit above later ones in z-order. cmdApply and lblHide are
        ' therefore drawn over Pane, while Cancel, OK and the tree lie beneath it.
        ' Changing the Add order changes which control is on top where bounds overlap.
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.lblHide)
        Me.Controls.Add(Me.Pane)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.treeOptions)
        ' Controls that set no font of their own inherit this one. txtEmailPassword and
        ' Label21 set their own fonts, so a change here does not reach those two.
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
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        ' PerformLayout follows only for containers whose children size themselves, such as
        ' AutoSize labels, text boxes whose height follows the font, and combo boxes. This lets
        ' those children be measured before the form first paints. A container that gains such a
        ' child needs the same call.
        Me.GroupBox19.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.Pane.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
