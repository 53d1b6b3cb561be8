Partial Public Class frmManualFeedback
	Inherits System.Windows.Forms.Form

	Dim components As System.ComponentModel.IContainer

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If components Is Nothing = False Then
				components.Dispose()
			End If

		End If
		MyBase.Dispose(disposing)
	End Sub

	Friend WithEvents LstAuctions As System.Windows.Forms.ListView
	Friend WithEvents VisualStyleProvider As Skybound.VisualStyles.VisualStyleProvider
	Friend WithEvents CmdEmail As System.Windows.Forms.Button
	Friend WithEvents CmdPostComments As System.Windows.Forms.Button
	Friend WithEvents LblSearch As System.Windows.Forms.Label
	Friend WithEvents ImgIcons As System.Windows.Forms.ImageList
	Friend WithEvents CmdRequestFeedback As System.Windows.Forms.Button
	Friend WithEvents CmdMutualWithdrawal As System.Windows.Forms.Button
	Friend WithEvents CmdView As System.Windows.Forms.Button
	Friend WithEvents ChkAll As System.Windows.Forms.CheckBox

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManualFeedback))
		Me.LstAuctions = New System.Windows.Forms.ListView
		Me.ImgIcons = New System.Windows.Forms.ImageList(Me.components)
		Me.VisualStyleProvider = New Skybound.VisualStyles.VisualStyleProvider
		Me.CmdPostComments = New System.Windows.Forms.Button
		Me.LblSearch = New System.Windows.Forms.Label
		Me.CmdRequestFeedback = New System.Windows.Forms.Button
		Me.CmdMutualWithdrawal = New System.Windows.Forms.Button
		Me.CmdEmail = New System.Windows.Forms.Button
		Me.ChkAll = New System.Windows.Forms.CheckBox
		Me.CmdView = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'LstAuctions
		'
		Me.LstAuctions.CheckBoxes = True
		Me.LstAuctions.FullRowSelect = True
		Me.LstAuctions.HideSelection = False
		Me.LstAuctions.Location = New System.Drawing.Point(16, 35)
		Me.LstAuctions.MultiSelect = False
		Me.LstAuctions.Name = "lstAuctions"
		Me.LstAuctions.Size = New System.Drawing.Size(668, 300)
		Me.LstAuctions.SmallImageList = Me.ImgIcons
		Me.LstAuctions.TabIndex = 0
		Me.LstAuctions.UseCompatibleStateImageBehavior = False
		Me.LstAuctions.View = System.Windows.Forms.View.Details
		Me.LstAuctions.Visible = False
		'
		'ImgIcons
		'
		Me.ImgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImgIcons.TransparentColor = System.Drawing.Color.Transparent
		Me.ImgIcons.Images.SetKeyName(0, "Email")
		Me.ImgIcons.Images.SetKeyName(1, "Feedback Request")
		Me.ImgIcons.Images.SetKeyName(2, "Comments")
		'
		'VisualStyleProvider
		'
		'
		'CmdPostComments
		'
		Me.CmdPostComments.Location = New System.Drawing.Point(15, 343)
		Me.CmdPostComments.Name = "cmdPostComments"
		Me.CmdPostComments.Size = New System.Drawing.Size(120, 24)
		Me.CmdPostComments.TabIndex = 0
		Me.CmdPostComments.Text = "Post Comments"
		Me.CmdPostComments.Visible = False
		Me.VisualStyleProvider.SetVisualStyleSupport(Me.CmdPostComments, True)
		'
		'LblSearch
		'
		Me.LblSearch.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblSearch.Location = New System.Drawing.Point(0, 171)
		Me.LblSearch.Name = "lblSearch"
		Me.LblSearch.Size = New System.Drawing.Size(694, 16)
		Me.LblSearch.TabIndex = 5
		Me.LblSearch.Text = "Searching For eBay Feedback"
		Me.LblSearch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.VisualStyleProvider.SetVisualStyleSupport(Me.LblSearch, True)
		'
		'CmdRequestFeedback
		'
		Me.CmdRequestFeedback.Location = New System.Drawing.Point(141, 343)
		Me.CmdRequestFeedback.Name = "cmdRequestFeedback"
		Me.CmdRequestFeedback.Size = New System.Drawing.Size(120, 24)
		Me.CmdRequestFeedback.TabIndex = 1
		Me.CmdRequestFeedback.Text = "Request Feedback"
		Me.CmdRequestFeedback.Visible = False
		Me.VisualStyleProvider.SetVisualStyleSupport(Me.CmdRequestFeedback, True)
		'
		'CmdMutualWithdrawal
		'
		Me.CmdMutualWithdrawal.Location = New System.Drawing.Point(565, 343)
		Me.CmdMutualWithdrawal.Name = "cmdMutualWithdrawal"
		Me.CmdMutualWithdrawal.Size = New System.Drawing.Size(120, 24)
		Me.CmdMutualWithdrawal.TabIndex = 4
		Me.CmdMutualWithdrawal.Text = "Remove Tags"
		Me.CmdMutualWithdrawal.Visible = False
		Me.VisualStyleProvider.SetVisualStyleSupport(Me.CmdMutualWithdrawal, True)
		'
		'CmdEmail
		'
		Me.CmdEmail.Location = New System.Drawing.Point(439, 343)
		Me.CmdEmail.Name = "cmdEmail"
		Me.CmdEmail.Size = New System.Drawing.Size(120, 24)
		Me.CmdEmail.TabIndex = 3
		Me.CmdEmail.Text = "Send Email"
		Me.CmdEmail.Visible = False
		Me.VisualStyleProvider.SetVisualStyleSupport(Me.CmdEmail, True)
		'
		'ChkAll
		'
		Me.ChkAll.AutoSize = True
		Me.ChkAll.Location = New System.Drawing.Point(22, 12)
		Me.ChkAll.Name = "chkAll"
		Me.ChkAll.Size = New System.Drawing.Size(84, 17)
		Me.ChkAll.TabIndex = 5
		Me.ChkAll.Text = "Select All"
		Me.ChkAll.UseVisualStyleBackColor = True
		Me.ChkAll.Visible = False
		Me.VisualStyleProvider.SetVisualStyleSupport(Me.ChkAll, False)
		'
		'CmdView
		'
		Me.CmdView.Location = New System.Drawing.Point(313, 343)
		Me.CmdView.Name = "cmdView"
		Me.CmdView.Size = New System.Drawing.Size(120, 24)
		Me.CmdView.TabIndex = 2
		Me.CmdView.Text = "View Feedback"
		Me.CmdView.Visible = False
		Me.VisualStyleProvider.SetVisualStyleSupport(Me.CmdView, True)
		'
		'frmManualFeedback
		'
		Me.AcceptButton = Me.CmdPostComments
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
		Me.ClientSize = New System.Drawing.Size(696, 380)
		Me.Controls.Add(Me.CmdView)
		Me.Controls.Add(Me.ChkAll)
		Me.Controls.Add(Me.CmdEmail)
		Me.Controls.Add(Me.CmdMutualWithdrawal)
		Me.Controls.Add(Me.CmdRequestFeedback)
		Me.Controls.Add(Me.LblSearch)
		Me.Controls.Add(Me.CmdPostComments)
		Me.Controls.Add(Me.LstAuctions)
		Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmManualFeedback"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Manually Search for New FE Feedback"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
