Imports System.Reflection
' The forms run on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainFormTests
	Implements IDisposable
	
	''' <summary>
	''' xUnit creates a new instance of the class for each test, so each test gets its own form,
	''' freed in Dispose.
	''' </summary>
	Private ReadOnly _form As New MainForm()
	
	Public Sub New()
		_form.Show()
		' The last test shows that a new MainForm loads the list saved before it, so every gift is
		' deleted here to give each test an empty grid.
		While Grid.Rows.Count > 0
			Find(Of Button)(_form, "deleteButton").PerformClick()
		End While
	End Sub
	
	Public Sub Dispose() Implements IDisposable.Dispose
		_form.Dispose()
	End Sub
	
	Friend Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
		' Searching all children finds controls inside group boxes and panels; indexing throws if
		' no control has that name, and the cast throws if its type differs.
		Return CType(form.Controls.Find(name, True)(0), T)
	End Function
	
	' A designer field that is no control, such as a menu item, by its WithEvents backing field.
	Friend Shared Function Field(Of T)(ByVal form As Form, ByVal name As String) As T
		' GetField looks only at the form's own type, so the field must be declared there; if none
		' is found, GetField returns Nothing and the call on it fails.
		Return CType(form.GetType().GetField("_" & name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), T)
	End Function
	
	' Runs the action and closes the form of the named type that it opens; returns that form, or Nothing.
	Friend Shared Function CloseForm(ByVal typeName As String, ByVal action As Action) As Form
		Dim kClosed As Form = Nothing
		' A Forms timer ticks through the message loop, so it still runs while action() waits in a
		' modal dialog or message box; every 200 ms it looks for the form to close.
		Dim kTimer = New Timer With {.Interval = 200}
		AddHandler kTimer.Tick, Sub()
			For Each kForm As Form In Application.OpenForms
				If kForm.GetType().Name = typeName Then
					kClosed = kForm
					kForm.Close()
					' Only the first form that matches is closed on each tick.
					Exit For
				End If
			Next
		End Sub
		kTimer.Start()
		action()
		' Disposing stops the timer, so no tick reaches a later test.
		kTimer.Dispose()
		Return kClosed
	End Function
	
	Private ReadOnly Property Grid As DataGridView
		Get
			Return Find(Of DataGridView)(_form, "dataGridView")
		End Get
	End Property
	
	''' <summary>
	''' ValidateChildren commits the typed text to the bound gift, as leaving the box would.
	''' </summary>
	Private Sub AddGift(ByVal name As String, Optional ByVal url As String = "")
		Find(Of Button)(_form, "addButton").PerformClick()
		Find(Of TextBox)(_form, "nameTextBox").Text = name
		Find(Of TextBox)(_form, "urlTextBox").Text = url
		_form.ValidateChildren()
	End Sub
	
	<Fact>
	Public Sub AddGiftSelectsTheNewGiftAndTheGridShowsItsEdits()
		AddGift("Kite")
		Assert.Equal(1, Grid.Rows.Count)
		Assert.True(Find(Of GroupBox)(_form, "selectedGiftGroupBox").Enabled)
		Assert.Equal("Kite", Grid.Rows(0).Cells(0).FormattedValue)
		Dim kPrice = Find(Of TextBox)(_form, "priceTextBox")
		kPrice.Text = "12.50"
		_form.ValidateChildren()
		' An unparsable price is rejected: the gift keeps 12.5 and the box goes back to "12.50".
		kPrice.Text = "twelve"
		_form.ValidateChildren()
		Assert.Equal(12.5D, CDec(Grid.Rows(0).Cells(1).Value))
		Assert.Equal("12.50", kPrice.Text)
	End Sub
	
	<Fact>
	Public Sub DeleteGiftRemovesTheSelectedGiftAndDisablesItselfOnAnEmptyList()
		AddGift("Kite")
		AddGift("Ball")
		Dim kDelete = Find(Of Button)(_form, "deleteButton")
		' AddGift selects the new gift, so this removes Ball and leaves Kite.
		kDelete.PerformClick()
		Assert.Equal("Kite", Grid.Rows(0).Cells(0).FormattedValue)
		kDelete.PerformClick()
		Assert.Equal(0, Grid.Rows.Count)
		Assert.False(kDelete.Enabled)
		Assert.False(Find(Of GroupBox)(_form, "selectedGiftGroupBox").Enabled)
	End Sub
	
	<Fact>
	Public Sub GoOpensTheUrlAndShowsAnErrorForABadOne()
		' A stand-in xdg-open on PATH writes down what it is asked to open.
		Dim kBin = Path.Combine(Path.GetTempPath(), "WishList.Tests.bin")
		Dim kOpened = Path.Combine(kBin, "opened")
		Directory.CreateDirectory(kBin)
		File.Delete(kOpened)
		' The script writes its first argument to the file "opened"; chmod makes it executable,
		' and the directory goes first on PATH so this script is found.
		File.WriteAllText(Path.Combine(kBin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & kOpened & """" & vbLf)
		Process.Start("chmod", "+x " & Path.Combine(kBin, "xdg-open")).WaitForExit()
		Environment.SetEnvironmentVariable("PATH", kBin & ":" & Environment.GetEnvironmentVariable("PATH"))
		AddGift("Kite", "http://localhost/kite")
		Find(Of Button)(_form, "goButton").PerformClick()
		' The opener runs as its own process, so the test waits up to 50 times 100 ms, about five
		' seconds, for the file.
		For kTry = 1 To 50
			If File.Exists(kOpened) Then Exit For
			Threading.Thread.Sleep(100)
		Next
		Assert.Equal("http://localhost/kite", File.ReadAllText(kOpened).Trim())
		Find(Of TextBox)(_form, "urlTextBox").Text = "not a url"
		' A URL that cannot be opened shows a box titled "Error"; CloseForm closes it and returns
		' it so its caption can be checked.
		Assert.Equal("Error", CloseForm("MessageBoxForm", Sub() Find(Of Button)(_form, "goButton").PerformClick()).Text)
	End Sub
	
	<Fact>
	Public Sub EmailListAndPrintListDisposeTheirDialogsWhenClosed()
		' Each button opens a dialog that blocks until CloseForm closes it; the test requires that
		' the dialog is disposed afterwards.
		Assert.True(CloseForm("SendMailForm", Sub() Find(Of Button)(_form, "emailListButton").PerformClick()).IsDisposed)
		Assert.True(CloseForm("PrintForm", Sub() Find(Of Button)(_form, "printListButton").PerformClick()).IsDisposed)
	End Sub
	
	<Fact>
	Public Sub CloseBoxHidesToTheTrayAndTheTrayShowsAndClosesTheWindowAndSavesTheList()
		AddGift("Saved gift")
		' The close box only hides the window; the form stays undisposed.
		_form.Close()
		Assert.False(_form.Visible)
		Assert.False(_form.IsDisposed)
		' NotifyIcon has no public way to raise a double click, so its non-public OnDoubleClick is
		' called through reflection.
		GetType(NotifyIcon).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Field(Of NotifyIcon)(_form, "notifyIcon"), New Object() {EventArgs.Empty})
		Assert.True(_form.Visible)
		_form.Hide()
		Field(Of ToolStripMenuItem)(_form, "showWishListMenuItem").PerformClick()
		Assert.True(_form.Visible)
		' The menu's close item really closes the form and saves the list.
		Field(Of ToolStripMenuItem)(_form, "closeMenuItem").PerformClick()
		Assert.True(_form.IsDisposed)
		' A new form loads the saved list, so its first row is the gift added above.
		Using kNext = New MainForm()
			kNext.Show()
			Assert.Equal("Saved gift", Find(Of DataGridView)(kNext, "dataGridView").Rows(0).Cells(0).FormattedValue)
		End Using
	End Sub
End Class
