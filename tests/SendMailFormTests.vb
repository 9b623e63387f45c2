Imports System.Net.Sockets
Public Class SendMailFormTests
	
	''' <summary>
	''' Shows a form for a two-gift list, types the address and clicks Send; it returns the form so
	''' the caller can check whether it closed.
	''' </summary>
	Private Shared Function Send(ByVal address As String) As SendMailForm
		Dim kList = New List()
		kList.Items.Add(New WishListItem With {.Name = "Kite"})
		kList.Items.Add(New WishListItem With {.Name = "Ball"})
		Dim kForm = New SendMailForm(kList)
		kForm.Show()
		MainFormTests.Find(Of TextBox)(kForm, "toTextBox").Text = address
		MainFormTests.Find(Of Button)(kForm, "sendButton").PerformClick()
		Return kForm
	End Function
	
	<Fact>
	Public Sub SendMailsTheListAndCloses()
		' The SMTP server's stand-in, on the port that the test's App.config names, prints each
		' message it receives.
		Dim kServer = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:2526") With {.UseShellExecute = False, .RedirectStandardOutput = True})
		Dim kMail As String
		Try
			' The server needs time to start listening, so each refused connection raises
			' SocketException and the loop tries again, up to 50 times 100 ms apart.
			For kTry = 1 To 50
				Try
					Using kProbe = New TcpClient("127.0.0.1", 2526)
					End Using
					Exit For
				Catch ex As SocketException
					Threading.Thread.Sleep(100)
				End Try
			Next
			' A successful send closes the form, and closing a form opened with Show disposes it.
			Assert.True(Send("friend@localhost").IsDisposed)
		Finally
			' Once the server is killed its output ends, so ReadToEnd returns all it printed
			' rather than waiting for more.
			kServer.Kill()
			kMail = kServer.StandardOutput.ReadToEnd()
		End Try
		Assert.Contains("To: friend@localhost", kMail)
		Assert.Contains("Kite", kMail)
		Assert.Contains("Ball", kMail)
	End Sub
	
	<Fact>
	Public Sub AMalformedAddressShowsAnErrorAndTheDialogStays()
		Dim kForm As SendMailForm = Nothing
		' The malformed address throws inside the click, so the error box opens; CloseForm closes
		' it and returns it.
		Assert.Equal("Error", MainFormTests.CloseForm("MessageBoxForm", Sub() kForm = Send("not an address")).Text)
		' After a failed send the form stays open, so the test disposes it itself.
		Assert.False(kForm.IsDisposed)
		kForm.Dispose()
	End Sub
End Class
