Imports System.Drawing.Printing
Public Partial Class PrintForm
	Inherits Form
	
	Private _lines As String()
	
	' The line the next page starts with; BeginPrint sets it back, since the preview and the
	' printer each print the document from its first page.
	Private _nextLine As Integer
	
	Public Sub New(ByVal list As List)
		InitializeComponent()
		_lines = list.ToText().TrimEnd().Split(New String() {Environment.NewLine}, StringSplitOptions.None)
	End Sub
	
	Private Sub printDocument_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles printDocument.BeginPrint
		_nextLine = 0
	End Sub
	
	Private Sub printDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles printDocument.PrintPage
		Dim kBounds As RectangleF = e.MarginBounds
		Dim kTop = kBounds.Top
		' Without NoClip, libgdiplus draws no text in a rectangle on a printer's page.
		Dim kFormat = New StringFormat(StringFormatFlags.NoClip)
		While _nextLine < _lines.Length
			' A line longer than the page is wrapped; a page takes lines while they fit, but at
			' least one, so that a line taller than the page cannot hold up the printout.
			Dim kHeight = e.Graphics.MeasureString(_lines(_nextLine), Font, CInt(kBounds.Width)).Height
			If kTop + kHeight > kBounds.Bottom AndAlso kTop > kBounds.Top Then
				Exit While
			End If
			e.Graphics.DrawString(_lines(_nextLine), Font, Brushes.Black, New RectangleF(kBounds.Left, kTop, kBounds.Width, kHeight), kFormat)
			kTop += kHeight
			_nextLine += 1
		End While
		e.HasMorePages = _nextLine < _lines.Length
	End Sub
	
	Private Sub printButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles printButton.Click
		If printDialog.ShowDialog() = DialogResult.OK Then
			' Mono's preview leaves a controller on the document that only draws the preview again.
			printDocument.PrintController = New PrintControllerWithStatusDialog(New StandardPrintController())
			printDocument.Print()
		End If
	End Sub
End Class
