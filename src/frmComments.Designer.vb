<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComments
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdCommentAdd = New System.Windows.Forms.Button
        Me.cmdCommentRemove = New System.Windows.Forms.Button
        Me.cmdCommentModify = New System.Windows.Forms.Button
        Me.lstComments = New System.Windows.Forms.ListBox
        Me.groupType = New System.Windows.Forms.GroupBox
        Me.GroupLocation = New System.Windows.Forms.GroupBox
        Me.cboLocation = New System.Windows.Forms.ComboBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.chkSelling = New System.Windows.Forms.CheckBox
        Me.chkBuying = New System.Windows.Forms.CheckBox
        Me.groupType.SuspendLayout()
        Me.GroupLocation.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCommentAdd
        '
        Me.cmdCommentAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCommentAdd.Location = New System.Drawing.Point(12, 191)
        Me.cmdCommentAdd.Name = "cmdCommentAdd"
        Me.cmdCommentAdd.Size = New System.Drawing.Size(64, 24)
        Me.cmdCommentAdd.TabIndex = 0
        Me.cmdCommentAdd.Text = "Add..."
        '
        'cmdCommentRemove
        '
        Me.cmdCommentRemove.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCommentRemove.Location = New System.Drawing.Point(84, 191)
        Me.cmdCommentRemove.Name = "cmdCommentRemove"
        Me.cmdCommentRemove.Size = New System.Drawing.Size(64, 24)
        Me.cmdCommentRemove.TabIndex = 1
        Me.cmdCommentRemove.Text = "Remove"
        '
        'cmdCommentModify
        '
        Me.cmdCommentModify.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCommentModify.Location = New System.Drawing.Point(156, 191)
        Me.cmdCommentModify.Name = "cmdCommentModify"
        Me.cmdCommentModify.Size = New System.Drawing.Size(64, 24)
        Me.cmdCommentModify.TabIndex = 2
        Me.cmdCommentModify.Text = "Modify..."
        '
        'lstComments
        '
        Me.lstComments.Location = New System.Drawing.Point(12, 12)
        Me.lstComments.Name = "lstComments"
        Me.lstComments.Size = New System.Drawing.Size(500, 173)
        Me.lstComments.Sorted = True
        Me.lstComments.TabIndex = 7
        '
        'groupType
        '
        Me.groupType.Controls.Add(Me.chkBuying)
        Me.groupType.Controls.Add(Me.chkSelling)
        Me.groupType.Location = New System.Drawing.Point(526, 12)
        Me.groupType.Name = "groupType"
        Me.groupType.Size = New System.Drawing.Size(214, 101)
        Me.groupType.TabIndex = 3
        Me.groupType.TabStop = False
        Me.groupType.Text = "Type"
        '
        'GroupLocation
        '
        Me.GroupLocation.Controls.Add(Me.cboLocation)
        Me.GroupLocation.Location = New System.Drawing.Point(526, 125)
        Me.GroupLocation.Name = "GroupLocation"
        Me.GroupLocation.Size = New System.Drawing.Size(214, 60)
        Me.GroupLocation.TabIndex = 4
        Me.GroupLocation.TabStop = False
        Me.GroupLocation.Text = "Location"
        '
        'cboLocation
        '
        Me.cboLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocation.FormattingEnabled = True
        Me.cboLocation.Location = New System.Drawing.Point(12, 23)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(191, 21)
        Me.cboLocation.TabIndex = 0
        '
        'cmdOK
        '
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdOK.Location = New System.Drawing.Point(606, 191)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(64, 24)
        Me.cmdOK.TabIndex = 5
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCancel.Location = New System.Drawing.Point(676, 191)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(64, 24)
        Me.cmdCancel.TabIndex = 6
        Me.cmdCancel.Text = "Cancel"
        '
        'chkSelling
        '
        Me.chkSelling.AutoSize = True
        Me.chkSelling.Location = New System.Drawing.Point(22, 20)
        Me.chkSelling.Name = "chkSelling"
        Me.chkSelling.Size = New System.Drawing.Size(59, 17)
        Me.chkSelling.TabIndex = 8
        Me.chkSelling.Text = "Selling"
        Me.chkSelling.UseVisualStyleBackColor = True
        '
        'chkBuying
        '
        Me.chkBuying.AutoSize = True
        Me.chkBuying.Location = New System.Drawing.Point(22, 43)
        Me.chkBuying.Name = "chkBuying"
        Me.chkBuying.Size = New System.Drawing.Size(61, 17)
        Me.chkBuying.TabIndex = 9
        Me.chkBuying.Text = "Buying"
        Me.chkBuying.UseVisualStyleBackColor = True
        '
        'frmComments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 225)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.GroupLocation)
        Me.Controls.Add(Me.groupType)
        Me.Controls.Add(Me.cmdCommentAdd)
        Me.Controls.Add(Me.cmdCommentRemove)
        Me.Controls.Add(Me.cmdCommentModify)
        Me.Controls.Add(Me.lstComments)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmComments"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comments"
        Me.groupType.ResumeLayout(False)
        Me.groupType.PerformLayout()
        Me.GroupLocation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCommentAdd As System.Windows.Forms.Button
    Friend WithEvents cmdCommentRemove As System.Windows.Forms.Button
    Friend WithEvents cmdCommentModify As System.Windows.Forms.Button
    Friend WithEvents lstComments As System.Windows.Forms.ListBox
    Friend WithEvents groupType As System.Windows.Forms.GroupBox
    Friend WithEvents GroupLocation As System.Windows.Forms.GroupBox
    Friend WithEvents cboLocation As System.Windows.Forms.ComboBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents chkBuying As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelling As System.Windows.Forms.CheckBox
End Class
