<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportEmailDatabase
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
        Me.CmdOk = New System.Windows.Forms.Button
        Me.CmdCancel = New System.Windows.Forms.Button
        Me.FieldOptionsGroup = New System.Windows.Forms.GroupBox
        Me.ChkSellersAccount = New System.Windows.Forms.CheckBox
        Me.ChkItemNumber = New System.Windows.Forms.CheckBox
        Me.ChkEmailAddress = New System.Windows.Forms.CheckBox
        Me.chkUserID = New System.Windows.Forms.CheckBox
        Me.FieldOptionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'CmdOk
        '
        Me.CmdOk.Location = New System.Drawing.Point(79, 159)
        Me.CmdOk.Name = "cmdOK"
        Me.CmdOk.Size = New System.Drawing.Size(62, 23)
        Me.CmdOk.TabIndex = 1
        Me.CmdOk.Text = "OK"
        Me.CmdOk.UseVisualStyleBackColor = True
        '
        'CmdCancel
        '
        Me.CmdCancel.Location = New System.Drawing.Point(147, 159)
        Me.CmdCancel.Name = "cmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(63, 23)
        Me.CmdCancel.TabIndex = 2
        Me.CmdCancel.Text = "Cancel"
        Me.CmdCancel.UseVisualStyleBackColor = True
        '
        'FieldOptionsGroup
        '
        Me.FieldOptionsGroup.Controls.Add(Me.ChkSellersAccount)
        Me.FieldOptionsGroup.Controls.Add(Me.ChkItemNumber)
        Me.FieldOptionsGroup.Controls.Add(Me.ChkEmailAddress)
        Me.FieldOptionsGroup.Controls.Add(Me.chkUserID)
        Me.FieldOptionsGroup.Location = New System.Drawing.Point(12, 12)
        Me.FieldOptionsGroup.Name = "GroupBox1"
        Me.FieldOptionsGroup.Size = New System.Drawing.Size(198, 134)
        Me.FieldOptionsGroup.TabIndex = 10
        Me.FieldOptionsGroup.TabStop = False
        Me.FieldOptionsGroup.Text = "Fields to Export"
        '
        'ChkSellersAccount
        '
        Me.ChkSellersAccount.AutoSize = True
        Me.ChkSellersAccount.Checked = True
        Me.ChkSellersAccount.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSellersAccount.Location = New System.Drawing.Point(22, 94)
        Me.ChkSellersAccount.Name = "chkSellersAccount"
        Me.ChkSellersAccount.Size = New System.Drawing.Size(104, 17)
        Me.ChkSellersAccount.TabIndex = 13
        Me.ChkSellersAccount.Text = "Sellers Account"
        Me.ChkSellersAccount.UseVisualStyleBackColor = True
        '
        'ChkItemNumber
        '
        Me.ChkItemNumber.AutoSize = True
        Me.ChkItemNumber.Checked = True
        Me.ChkItemNumber.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkItemNumber.Location = New System.Drawing.Point(22, 71)
        Me.ChkItemNumber.Name = "chkItemNumber"
        Me.ChkItemNumber.Size = New System.Drawing.Size(91, 17)
        Me.ChkItemNumber.TabIndex = 12
        Me.ChkItemNumber.Text = "Item Number"
        Me.ChkItemNumber.UseVisualStyleBackColor = True
        '
        'ChkEmailAddress
        '
        Me.ChkEmailAddress.AutoSize = True
        Me.ChkEmailAddress.Checked = True
        Me.ChkEmailAddress.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkEmailAddress.Location = New System.Drawing.Point(22, 48)
        Me.ChkEmailAddress.Name = "chkEmailAddress"
        Me.ChkEmailAddress.Size = New System.Drawing.Size(95, 17)
        Me.ChkEmailAddress.TabIndex = 11
        Me.ChkEmailAddress.Text = "Email Address"
        Me.ChkEmailAddress.UseVisualStyleBackColor = True
        '
        'chkUserID
        '
        Me.chkUserID.AutoSize = True
        Me.chkUserID.Checked = True
        Me.chkUserID.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUserID.Location = New System.Drawing.Point(22, 25)
        Me.chkUserID.Name = "chkUserID"
        Me.chkUserID.Size = New System.Drawing.Size(65, 17)
        Me.chkUserID.TabIndex = 10
        Me.chkUserID.Text = "User ID"
        Me.chkUserID.UseVisualStyleBackColor = True
        '
        'frmExportEmailDatabase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(221, 187)
        Me.Controls.Add(Me.FieldOptionsGroup)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdOk)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExportEmailDatabase"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export Email Database"
        Me.FieldOptionsGroup.ResumeLayout(False)
        Me.FieldOptionsGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdOk As System.Windows.Forms.Button
    Friend WithEvents CmdCancel As System.Windows.Forms.Button
    Friend WithEvents FieldOptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ChkSellersAccount As System.Windows.Forms.CheckBox
    Friend WithEvents ChkItemNumber As System.Windows.Forms.CheckBox
    Friend WithEvents ChkEmailAddress As System.Windows.Forms.CheckBox
    Friend WithEvents chkUserID As System.Windows.Forms.CheckBox
End Class
