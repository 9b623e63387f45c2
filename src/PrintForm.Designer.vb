<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintForm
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
		Me.printDocument = New System.Drawing.Printing.PrintDocument
		Me.printPreviewControl = New System.Windows.Forms.PrintPreviewControl
		Me.printDialog = New System.Windows.Forms.PrintDialog
		Me.printButton = New System.Windows.Forms.Button
		Me.closeButton = New System.Windows.Forms.Button
		Me.SuspendLayout()
		' 
		' printPreviewControl
		' 
		Me.printPreviewControl.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right)
		Me.printPreviewControl.Document = Me.printDocument
		Me.printPreviewControl.Location = New System.Drawing.Point(12, 12)
		Me.printPreviewControl.Name = "printPreviewControl"
		Me.printPreviewControl.Size = New System.Drawing.Size(458, 490)
		Me.printPreviewControl.TabIndex = 0
		' 
		' printDialog
		' 
		Me.printDialog.Document = Me.printDocument
		Me.printDialog.UseEXDialog = True
		' 
		' printButton
		' 
		Me.printButton.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.printButton.Location = New System.Drawing.Point(314, 508)
		Me.printButton.Name = "printButton"
		Me.printButton.Size = New System.Drawing.Size(75, 23)
		Me.printButton.TabIndex = 1
		Me.printButton.Text = "&Print..."
		Me.printButton.UseVisualStyleBackColor = True
		' 
		' closeButton
		' 
		Me.closeButton.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.closeButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.closeButton.Location = New System.Drawing.Point(395, 508)
		Me.closeButton.Name = "closeButton"
		Me.closeButton.Size = New System.Drawing.Size(75, 23)
		Me.closeButton.TabIndex = 2
		Me.closeButton.Text = "&Close"
		Me.closeButton.UseVisualStyleBackColor = True
		' 
		' PrintForm
		' 
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6F, 13F)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.closeButton
		Me.ClientSize = New System.Drawing.Size(482, 543)
		Me.Controls.Add(Me.printPreviewControl)
		Me.Controls.Add(Me.printButton)
		Me.Controls.Add(Me.closeButton)
		Me.Name = "PrintForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Print List"
		Me.ResumeLayout(False)
	End Sub
	Private WithEvents printDocument As System.Drawing.Printing.PrintDocument
	Private WithEvents printPreviewControl As System.Windows.Forms.PrintPreviewControl
	Private WithEvents printDialog As System.Windows.Forms.PrintDialog
	Private WithEvents printButton As System.Windows.Forms.Button
	Private WithEvents closeButton As System.Windows.Forms.Button
End Class
