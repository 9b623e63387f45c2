Imports System.Xml.Serialization
Imports System.IO
Public Partial Class MainForm
	Inherits Form

	Private _list As List
	
	Private _userInitiatedClose As Boolean
	
	Private _haveShownBalloonTip As Boolean
	
	Public Sub New()
		
		Dim kListXml As String = My.Settings.ListXml
		' An empty setting starts a new list; malformed XML makes Deserialize throw out of the
		' constructor.
		If String.IsNullOrEmpty(kListXml) Then
			_list = New List()
		Else
			Dim kSerializer = New XmlSerializer(GetType(List))
			Dim kReader = New StringReader(kListXml)
			_list = CType(kSerializer.Deserialize(kReader), List)
		End If
		
		InitializeComponent()
		
		' Must follow InitializeComponent, which creates bindingSource; binding _list.Items makes
		' grid and text box edits change _list.
		bindingSource.DataSource = _list.Items
		notifyIcon.Text = Application.ProductName
		' Mono's Binding constructor drops formattingEnabled; with it set, a Price that is not a
		' number is refused and reported to priceBinding_BindingComplete.
		Dim kPriceBinding = priceTextBox.DataBindings("Text")
		kPriceBinding.FormattingEnabled = True
		AddHandler kPriceBinding.BindingComplete, AddressOf priceBinding_BindingComplete
	End Sub
	
	' Puts the gift's price back in place of a refused Price.
	Private Sub priceBinding_BindingComplete(ByVal sender As Object, ByVal e As BindingCompleteEventArgs)
		If e.BindingCompleteState <> BindingCompleteState.Success Then
			e.Binding.ReadValue()
		End If
	End Sub
	
	Private Sub deleteButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles deleteButton.Click
		bindingSource.RemoveCurrent()
	End Sub
	
	Private Sub addButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles addButton.Click
		bindingSource.Add(New WishListItem())
		' Makes the new item current so the detail text boxes edit it.
		bindingSource.MoveLast()
		' Mono's grid does not select the first row added to an empty list by itself.
		dataGridView.CurrentCell = dataGridView.Rows(bindingSource.Position).Cells(0)
		nameTextBox.Focus()
	End Sub
	
	Private Sub goButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles goButton.Click
		Try
			If Environment.OSVersion.Platform = PlatformID.Unix Then
				' Debian's Mono does not hand a URL on to the desktop itself; New Uri refuses a bad
				' or empty one.
				Process.Start("xdg-open", """" & New Uri(urlTextBox.Text.Trim()).AbsoluteUri & """")
			Else
				Process.Start(urlTextBox.Text.Trim())
			End If
		Catch ex As Exception
			MessageBox.Show("An exception occurred while trying to launch the URL:" & vbLf & vbLf & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub closeMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles closeMenuItem.Click
		_userInitiatedClose = True
		Close()
	End Sub
	
	Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
		' If the user clicks the X button then intercept the close and
		' instead minimize the window to minimize to the tray.
		e.Cancel = Not _userInitiatedClose AndAlso e.CloseReason = CloseReason.UserClosing
		
		' Hiding keeps the form and tray icon alive; other close reasons, such as Windows
		' shutdown, are not cancelled and still reach OnClosed.
		If e.Cancel Then
			Me.Hide()
			
			If Not _haveShownBalloonTip Then
				_haveShownBalloonTip = True
				notifyIcon.ShowBalloonTip(5000, Application.ProductName, "Wish List is still running. Right-click this icon to re-open or close it.", ToolTipIcon.Info)
			End If
		End If
	End Sub
	
	Protected Overrides Sub OnClosed(ByVal e As EventArgs)
		' The list is saved only here, so edits persist only when a close goes through.
		My.Settings.ListXml = _list.ToXml()
		My.Settings.Save()
		' Once the balloon tip has shown, Mono hangs at exit if the tray icon is left to its finalizer.
		notifyIcon.Dispose()
	End Sub
	
	Private Sub showWishListMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles showWishListMenuItem.Click
		Me.Show()
	End Sub
	
	Private Sub notifyIcon_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles notifyIcon.DoubleClick
		Me.Show()
	End Sub
	
	Private Sub emailListButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles emailListButton.Click
		Dim kEmailForm = New SendMailForm(_list)
		kEmailForm.ShowDialog()
		kEmailForm.Dispose()
	End Sub
	
	Private Sub printListButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles printListButton.Click
		Dim kPrintForm = New PrintForm(_list)
		kPrintForm.ShowDialog()
		kPrintForm.Dispose()
	End Sub
	
	Private Sub dataGridView_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dataGridView.SelectionChanged
		deleteButton.Enabled = dataGridView.SelectedRows.Count > 0
		selectedGiftGroupBox.Enabled = deleteButton.Enabled
	End Sub
End Class
