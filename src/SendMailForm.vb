Imports System.Net.Mail
Public Partial Class SendMailForm
	Inherits Form
	
	''' <summary>
	''' Puts the list's text form into an editable box, so the user can change the body before it is
	''' sent.
	''' </summary>
	Public Sub New(ByVal list As List)
		InitializeComponent()
		messageTextBox.Text = list.ToText()
	End Sub
	
	Private Sub sendButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sendButton.Click
		' The server and the sender's address come from the system.net/mailSettings/smtp
		' section of the program's configuration file.
		Try
			Using kMessage = New MailMessage()
				' The typed address is trimmed first; MailAddressCollection.Add throws on a
				' malformed address, and the Catch below then shows the error box.
				kMessage.To.Add(toTextBox.Text.Trim())
				kMessage.Subject = subjectTextBox.Text
				kMessage.Body = messageTextBox.Text
				Using kClient = New SmtpClient()
					kClient.Send(kMessage)
				End Using
			End Using
			' Reached only after a successful send, so a failed one keeps the form and its text
			' open.
			Close()
		Catch ex As Exception
			MessageBox.Show("An exception occurred while trying to send the e-mail:" & vbLf & vbLf & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
End Class
