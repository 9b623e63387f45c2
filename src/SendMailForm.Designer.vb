<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendMailForm
	Inherits System.Windows.Forms.Form
	
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	Private components As System.ComponentModel.IContainer
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.label1 = New System.Windows.Forms.Label
		Me.toTextBox = New System.Windows.Forms.TextBox
		Me.label2 = New System.Windows.Forms.Label
		Me.subjectTextBox = New System.Windows.Forms.TextBox
		Me.messageTextBox = New System.Windows.Forms.TextBox
		Me.sendButton = New System.Windows.Forms.Button
		Me.cancelEmailButton = New System.Windows.Forms.Button
		Me.SuspendLayout()
		' 
		' label1
		' 
		Me.label1.AutoSize = True
		Me.label1.Location = New System.Drawing.Point(12, 15)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(23, 13)
		Me.label1.TabIndex = 0
		Me.label1.Text = "To:"
		' 
		' toTextBox
		' 
		Me.toTextBox.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right)
		Me.toTextBox.Location = New System.Drawing.Point(72, 12)
		Me.toTextBox.Name = "toTextBox"
		Me.toTextBox.Size = New System.Drawing.Size(398, 20)
		Me.toTextBox.TabIndex = 1
		' 
		' label2
		' 
		Me.label2.AutoSize = True
		Me.label2.Location = New System.Drawing.Point(12, 41)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(46, 13)
		Me.label2.TabIndex = 2
		Me.label2.Text = "Subject:"
		' 
		' subjectTextBox
		' 
		Me.subjectTextBox.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right)
		Me.subjectTextBox.Location = New System.Drawing.Point(72, 38)
		Me.subjectTextBox.Name = "subjectTextBox"
		Me.subjectTextBox.Size = New System.Drawing.Size(398, 20)
		Me.subjectTextBox.TabIndex = 3
		' 
		' messageTextBox
		' 
		Me.messageTextBox.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right)
		Me.messageTextBox.Location = New System.Drawing.Point(12, 64)
		Me.messageTextBox.Multiline = True
		Me.messageTextBox.Name = "messageTextBox"
		Me.messageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.messageTextBox.Size = New System.Drawing.Size(458, 238)
		Me.messageTextBox.TabIndex = 4
		' 
		' sendButton
		' 
		Me.sendButton.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.sendButton.Location = New System.Drawing.Point(314, 308)
		Me.sendButton.Name = "sendButton"
		Me.sendButton.Size = New System.Drawing.Size(75, 23)
		Me.sendButton.TabIndex = 5
		Me.sendButton.Text = "&Send"
		Me.sendButton.UseVisualStyleBackColor = True
		' 
		' cancelEmailButton
		' 
		Me.cancelEmailButton.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.cancelEmailButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cancelEmailButton.Location = New System.Drawing.Point(395, 308)
		Me.cancelEmailButton.Name = "cancelEmailButton"
		Me.cancelEmailButton.Size = New System.Drawing.Size(75, 23)
		Me.cancelEmailButton.TabIndex = 6
		Me.cancelEmailButton.Text = "Cancel"
		Me.cancelEmailButton.UseVisualStyleBackColor = True
		' 
		' SendMailForm
		' 
		Me.AcceptButton = Me.sendButton
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6F, 13F)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.cancelEmailButton
		Me.ClientSize = New System.Drawing.Size(482, 343)
		Me.Controls.Add(Me.label1)
		Me.Controls.Add(Me.toTextBox)
		Me.Controls.Add(Me.label2)
		Me.Controls.Add(Me.subjectTextBox)
		Me.Controls.Add(Me.messageTextBox)
		Me.Controls.Add(Me.sendButton)
		Me.Controls.Add(Me.cancelEmailButton)
		Me.Name = "SendMailForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Email List"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	Private WithEvents label1 As System.Windows.Forms.Label
	Private WithEvents toTextBox As System.Windows.Forms.TextBox
	Private WithEvents label2 As System.Windows.Forms.Label
	Private WithEvents subjectTextBox As System.Windows.Forms.TextBox
	Private WithEvents messageTextBox As System.Windows.Forms.TextBox
	Private WithEvents sendButton As System.Windows.Forms.Button
	Private WithEvents cancelEmailButton As System.Windows.Forms.Button
End Class
