<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
		Me.groupBox2 = New System.Windows.Forms.GroupBox
		Me.tableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
		Me.tableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
		Me.printListButton = New System.Windows.Forms.Button
		Me.emailListButton = New System.Windows.Forms.Button
		Me.tableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
		Me.deleteButton = New System.Windows.Forms.Button
		Me.addButton = New System.Windows.Forms.Button
		Me.dataGridView = New System.Windows.Forms.DataGridView
		Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.bindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.selectedGiftGroupBox = New System.Windows.Forms.GroupBox
		Me.tableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
		Me.textBox1 = New System.Windows.Forms.TextBox
		Me.tableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
		Me.urlTextBox = New System.Windows.Forms.TextBox
		Me.goButton = New System.Windows.Forms.Button
		Me.label1 = New System.Windows.Forms.Label
		Me.label2 = New System.Windows.Forms.Label
		Me.nameTextBox = New System.Windows.Forms.TextBox
		Me.label3 = New System.Windows.Forms.Label
		Me.priceTextBox = New System.Windows.Forms.TextBox
		Me.label4 = New System.Windows.Forms.Label
		Me.notifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
		Me.contextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.showWishListMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.closeMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.groupBox2.SuspendLayout()
		Me.tableLayoutPanel3.SuspendLayout()
		Me.tableLayoutPanel8.SuspendLayout()
		Me.tableLayoutPanel6.SuspendLayout()
		CType(Me.dataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.bindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.selectedGiftGroupBox.SuspendLayout()
		Me.tableLayoutPanel1.SuspendLayout()
		Me.tableLayoutPanel2.SuspendLayout()
		Me.contextMenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		' 
		' groupBox2
		' 
		Me.groupBox2.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right)
		Me.groupBox2.Controls.Add(Me.tableLayoutPanel3)
		Me.groupBox2.Location = New System.Drawing.Point(12, 12)
		Me.groupBox2.Name = "groupBox2"
		Me.groupBox2.Size = New System.Drawing.Size(456, 205)
		Me.groupBox2.TabIndex = 7
		Me.groupBox2.TabStop = False
		Me.groupBox2.Text = "Gifts"
		' 
		' tableLayoutPanel3
		' 
		Me.tableLayoutPanel3.ColumnCount = 2
		Me.tableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F))
		Me.tableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F))
		Me.tableLayoutPanel3.Controls.Add(Me.tableLayoutPanel8, 0, 1)
		Me.tableLayoutPanel3.Controls.Add(Me.tableLayoutPanel6, 1, 1)
		Me.tableLayoutPanel3.Controls.Add(Me.dataGridView, 0, 0)
		Me.tableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.tableLayoutPanel3.Location = New System.Drawing.Point(3, 16)
		Me.tableLayoutPanel3.Name = "tableLayoutPanel3"
		Me.tableLayoutPanel3.RowCount = 2
		Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F))
		Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
		Me.tableLayoutPanel3.Size = New System.Drawing.Size(450, 186)
		Me.tableLayoutPanel3.TabIndex = 5
		' 
		' tableLayoutPanel8
		' 
		Me.tableLayoutPanel8.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.tableLayoutPanel8.AutoSize = True
		Me.tableLayoutPanel8.ColumnCount = 2
		Me.tableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F))
		Me.tableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F))
		Me.tableLayoutPanel8.Controls.Add(Me.printListButton, 0, 0)
		Me.tableLayoutPanel8.Controls.Add(Me.emailListButton, 1, 0)
		Me.tableLayoutPanel8.Location = New System.Drawing.Point(3, 154)
		Me.tableLayoutPanel8.Name = "tableLayoutPanel8"
		Me.tableLayoutPanel8.RowCount = 1
		Me.tableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50F))
		Me.tableLayoutPanel8.Size = New System.Drawing.Size(162, 29)
		Me.tableLayoutPanel8.TabIndex = 8
		' 
		' printListButton
		' 
		Me.printListButton.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.printListButton.Location = New System.Drawing.Point(3, 3)
		Me.printListButton.Name = "printListButton"
		Me.printListButton.Size = New System.Drawing.Size(75, 23)
		Me.printListButton.TabIndex = 0
		Me.printListButton.TabStop = False
		Me.printListButton.Text = "&Print List"
		Me.printListButton.UseVisualStyleBackColor = True
		' 
		' emailListButton
		' 
		Me.emailListButton.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.emailListButton.Location = New System.Drawing.Point(84, 3)
		Me.emailListButton.Name = "emailListButton"
		Me.emailListButton.Size = New System.Drawing.Size(75, 23)
		Me.emailListButton.TabIndex = 1
		Me.emailListButton.TabStop = False
		Me.emailListButton.Text = "&Email List..."
		Me.emailListButton.UseVisualStyleBackColor = True
		' 
		' tableLayoutPanel6
		' 
		Me.tableLayoutPanel6.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.tableLayoutPanel6.AutoSize = True
		Me.tableLayoutPanel6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.tableLayoutPanel6.ColumnCount = 2
		Me.tableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
		Me.tableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
		Me.tableLayoutPanel6.Controls.Add(Me.deleteButton, 0, 0)
		Me.tableLayoutPanel6.Controls.Add(Me.addButton, 1, 0)
		Me.tableLayoutPanel6.Location = New System.Drawing.Point(288, 154)
		Me.tableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
		Me.tableLayoutPanel6.Name = "tableLayoutPanel6"
		Me.tableLayoutPanel6.RowCount = 1
		Me.tableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle)
		Me.tableLayoutPanel6.Size = New System.Drawing.Size(162, 29)
		Me.tableLayoutPanel6.TabIndex = 7
		' 
		' deleteButton
		' 
		Me.deleteButton.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.deleteButton.Enabled = False
		Me.deleteButton.Location = New System.Drawing.Point(3, 3)
		Me.deleteButton.Name = "deleteButton"
		Me.deleteButton.Size = New System.Drawing.Size(75, 23)
		Me.deleteButton.TabIndex = 5
		Me.deleteButton.TabStop = False
		Me.deleteButton.Text = "&Delete Gift"
		Me.deleteButton.UseVisualStyleBackColor = True
		' 
		' addButton
		' 
		Me.addButton.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.addButton.Location = New System.Drawing.Point(84, 3)
		Me.addButton.Name = "addButton"
		Me.addButton.Size = New System.Drawing.Size(75, 23)
		Me.addButton.TabIndex = 0
		Me.addButton.Text = "&Add Gift"
		Me.addButton.UseVisualStyleBackColor = True
		' 
		' dataGridView
		' 
		Me.dataGridView.AllowUserToAddRows = False
		Me.dataGridView.AllowUserToDeleteRows = False
		Me.dataGridView.AllowUserToResizeRows = False
		Me.dataGridView.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right)
		Me.dataGridView.AutoGenerateColumns = False
		Me.dataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
		Me.dataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn})
		Me.tableLayoutPanel3.SetColumnSpan(Me.dataGridView, 2)
		Me.dataGridView.DataSource = Me.bindingSource
		Me.dataGridView.Location = New System.Drawing.Point(3, 3)
		Me.dataGridView.MultiSelect = False
		Me.dataGridView.Name = "dataGridView"
		Me.dataGridView.ReadOnly = True
		Me.dataGridView.RowHeadersVisible = False
		Me.dataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.dataGridView.Size = New System.Drawing.Size(444, 145)
		Me.dataGridView.TabIndex = 9
		' 
		' NameDataGridViewTextBoxColumn
		' 
		Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
		Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
		Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
		Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
		Me.NameDataGridViewTextBoxColumn.ReadOnly = True
		' 
		' PriceDataGridViewTextBoxColumn
		' 
		Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
		Me.PriceDataGridViewTextBoxColumn.HeaderText = "Price"
		Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
		Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
		' 
		' DescriptionDataGridViewTextBoxColumn
		' 
		Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
		Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
		Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
		Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
		' 
		' bindingSource
		' 
		Me.bindingSource.DataSource = GetType(WishList.WishListItemCollection)
		' 
		' selectedGiftGroupBox
		' 
		Me.selectedGiftGroupBox.Anchor = ((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right)
		Me.selectedGiftGroupBox.Controls.Add(Me.tableLayoutPanel1)
		Me.selectedGiftGroupBox.Enabled = False
		Me.selectedGiftGroupBox.Location = New System.Drawing.Point(12, 223)
		Me.selectedGiftGroupBox.Name = "selectedGiftGroupBox"
		Me.selectedGiftGroupBox.Size = New System.Drawing.Size(455, 106)
		Me.selectedGiftGroupBox.TabIndex = 8
		Me.selectedGiftGroupBox.TabStop = False
		Me.selectedGiftGroupBox.Text = "Selected Gift"
		' 
		' tableLayoutPanel1
		' 
		Me.tableLayoutPanel1.AutoSize = True
		Me.tableLayoutPanel1.ColumnCount = 4
		Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
		Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F))
		Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
		Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F))
		Me.tableLayoutPanel1.Controls.Add(Me.textBox1, 1, 2)
		Me.tableLayoutPanel1.Controls.Add(Me.tableLayoutPanel2, 1, 1)
		Me.tableLayoutPanel1.Controls.Add(Me.label1, 0, 0)
		Me.tableLayoutPanel1.Controls.Add(Me.label2, 0, 1)
		Me.tableLayoutPanel1.Controls.Add(Me.nameTextBox, 1, 0)
		Me.tableLayoutPanel1.Controls.Add(Me.label3, 2, 0)
		Me.tableLayoutPanel1.Controls.Add(Me.priceTextBox, 3, 0)
		Me.tableLayoutPanel1.Controls.Add(Me.label4, 0, 2)
		Me.tableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
		Me.tableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
		Me.tableLayoutPanel1.Name = "tableLayoutPanel1"
		Me.tableLayoutPanel1.RowCount = 3
		Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
		Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
		Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
		Me.tableLayoutPanel1.Size = New System.Drawing.Size(449, 81)
		Me.tableLayoutPanel1.TabIndex = 0
		' 
		' textBox1
		' 
		Me.textBox1.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.tableLayoutPanel1.SetColumnSpan(Me.textBox1, 3)
		Me.textBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bindingSource, "Description", True))
		Me.textBox1.Location = New System.Drawing.Point(72, 58)
		Me.textBox1.Name = "textBox1"
		Me.textBox1.Size = New System.Drawing.Size(374, 20)
		Me.textBox1.TabIndex = 3
		' 
		' tableLayoutPanel2
		' 
		Me.tableLayoutPanel2.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.tableLayoutPanel2.AutoSize = True
		Me.tableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.tableLayoutPanel2.ColumnCount = 2
		Me.tableLayoutPanel1.SetColumnSpan(Me.tableLayoutPanel2, 3)
		Me.tableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F))
		Me.tableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
		Me.tableLayoutPanel2.Controls.Add(Me.urlTextBox, 0, 0)
		Me.tableLayoutPanel2.Controls.Add(Me.goButton, 1, 0)
		Me.tableLayoutPanel2.Location = New System.Drawing.Point(69, 26)
		Me.tableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
		Me.tableLayoutPanel2.Name = "tableLayoutPanel2"
		Me.tableLayoutPanel2.RowCount = 1
		Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100F))
		Me.tableLayoutPanel2.Size = New System.Drawing.Size(380, 29)
		Me.tableLayoutPanel2.TabIndex = 2
		' 
		' urlTextBox
		' 
		Me.urlTextBox.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.urlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bindingSource, "Url", True))
		Me.urlTextBox.Location = New System.Drawing.Point(3, 4)
		Me.urlTextBox.Name = "urlTextBox"
		Me.urlTextBox.Size = New System.Drawing.Size(337, 20)
		Me.urlTextBox.TabIndex = 0
		' 
		' goButton
		' 
		Me.goButton.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.goButton.AutoSize = True
		Me.goButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.goButton.Location = New System.Drawing.Point(346, 3)
		Me.goButton.Name = "goButton"
		Me.goButton.Size = New System.Drawing.Size(31, 23)
		Me.goButton.TabIndex = 0
		Me.goButton.TabStop = False
		Me.goButton.Text = "Go"
		Me.goButton.UseVisualStyleBackColor = True
		' 
		' label1
		' 
		Me.label1.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.label1.AutoSize = True
		Me.label1.Location = New System.Drawing.Point(3, 6)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(63, 13)
		Me.label1.TabIndex = 0
		Me.label1.Text = "Name:"
		' 
		' label2
		' 
		Me.label2.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.label2.AutoSize = True
		Me.label2.Location = New System.Drawing.Point(3, 34)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(63, 13)
		Me.label2.TabIndex = 2
		Me.label2.Text = "URL:"
		' 
		' nameTextBox
		' 
		Me.nameTextBox.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bindingSource, "Name", True))
		Me.nameTextBox.Location = New System.Drawing.Point(72, 3)
		Me.nameTextBox.Name = "nameTextBox"
		Me.nameTextBox.Size = New System.Drawing.Size(164, 20)
		Me.nameTextBox.TabIndex = 0
		' 
		' label3
		' 
		Me.label3.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.label3.AutoSize = True
		Me.label3.Location = New System.Drawing.Point(242, 6)
		Me.label3.Name = "label3"
		Me.label3.Size = New System.Drawing.Size(34, 13)
		Me.label3.TabIndex = 0
		Me.label3.Text = "Price:"
		' 
		' priceTextBox
		' 
		Me.priceTextBox.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.priceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bindingSource, "Price", True))
		Me.priceTextBox.Location = New System.Drawing.Point(282, 3)
		Me.priceTextBox.Name = "priceTextBox"
		Me.priceTextBox.Size = New System.Drawing.Size(164, 20)
		Me.priceTextBox.TabIndex = 1
		' 
		' label4
		' 
		Me.label4.Anchor = (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.label4.AutoSize = True
		Me.label4.Location = New System.Drawing.Point(3, 61)
		Me.label4.Name = "label4"
		Me.label4.Size = New System.Drawing.Size(63, 13)
		Me.label4.TabIndex = 1
		Me.label4.Text = "Description:"
		' 
		' notifyIcon
		' 
		Me.notifyIcon.ContextMenuStrip = Me.contextMenuStrip1
		Me.notifyIcon.Icon = (CType(resources.GetObject("notifyIcon.Icon"), System.Drawing.Icon))
		Me.notifyIcon.Text = "notifyIcon1"
		Me.notifyIcon.Visible = True
		' 
		' contextMenuStrip1
		' 
		Me.contextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.showWishListMenuItem, Me.closeMenuItem})
		Me.contextMenuStrip1.Name = "contextMenuStrip"
		Me.contextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
		Me.contextMenuStrip1.ShowImageMargin = False
		Me.contextMenuStrip1.Size = New System.Drawing.Size(144, 48)
		' 
		' showWishListMenuItem
		' 
		Me.showWishListMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold)
		Me.showWishListMenuItem.Name = "showWishListMenuItem"
		Me.showWishListMenuItem.Size = New System.Drawing.Size(143, 22)
		Me.showWishListMenuItem.Text = "Show Wish List"
		' 
		' closeMenuItem
		' 
		Me.closeMenuItem.Name = "closeMenuItem"
		Me.closeMenuItem.Size = New System.Drawing.Size(143, 22)
		Me.closeMenuItem.Text = "Close"
		' 
		' MainForm
		' 
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6F, 13F)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(482, 343)
		Me.Controls.Add(Me.selectedGiftGroupBox)
		Me.Controls.Add(Me.groupBox2)
		Me.Icon = (CType(resources.GetObject("$this.Icon"), System.Drawing.Icon))
		Me.Name = "MainForm"
		Me.Text = "MainForm"
		Me.groupBox2.ResumeLayout(False)
		Me.tableLayoutPanel3.ResumeLayout(False)
		Me.tableLayoutPanel3.PerformLayout()
		Me.tableLayoutPanel8.ResumeLayout(False)
		Me.tableLayoutPanel6.ResumeLayout(False)
		CType(Me.dataGridView, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.selectedGiftGroupBox.ResumeLayout(False)
		Me.selectedGiftGroupBox.PerformLayout()
		Me.tableLayoutPanel1.ResumeLayout(False)
		Me.tableLayoutPanel1.PerformLayout()
		Me.tableLayoutPanel2.ResumeLayout(False)
		Me.tableLayoutPanel2.PerformLayout()
		Me.contextMenuStrip1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
	Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
	Private WithEvents tableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
	Private WithEvents tableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
	Private WithEvents printListButton As System.Windows.Forms.Button
	Private WithEvents emailListButton As System.Windows.Forms.Button
	Private WithEvents tableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
	Private WithEvents deleteButton As System.Windows.Forms.Button
	Private WithEvents addButton As System.Windows.Forms.Button
	Private WithEvents dataGridView As System.Windows.Forms.DataGridView
	Private WithEvents selectedGiftGroupBox As System.Windows.Forms.GroupBox
	Private WithEvents tableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
	Private WithEvents textBox1 As System.Windows.Forms.TextBox
	Private WithEvents tableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
	Private WithEvents urlTextBox As System.Windows.Forms.TextBox
	Private WithEvents goButton As System.Windows.Forms.Button
	Private WithEvents label1 As System.Windows.Forms.Label
	Private WithEvents label2 As System.Windows.Forms.Label
	Private WithEvents nameTextBox As System.Windows.Forms.TextBox
	Private WithEvents label3 As System.Windows.Forms.Label
	Private WithEvents priceTextBox As System.Windows.Forms.TextBox
	Private WithEvents label4 As System.Windows.Forms.Label
	Private WithEvents notifyIcon As System.Windows.Forms.NotifyIcon
	Private WithEvents bindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Private WithEvents contextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
	Private WithEvents showWishListMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private WithEvents closeMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
