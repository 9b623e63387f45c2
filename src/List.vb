Imports System.Xml.Serialization
Imports System.IO
Public Class List
	
	Public Property Items As New WishListItemCollection()
	
	Public Function ToXml() As String
		Dim kSerializer = New XmlSerializer(GetType(List))
		Dim kWriter = New StringWriter()
		kSerializer.Serialize(kWriter, Me)
		Return kWriter.ToString()
	End Function
	
	' The list written out as text, one block of lines a gift; the e-mail's message and the
	' printout both use it.
	Public Function ToText() As String
		Dim kText = New StringWriter()
		For Each kItem In Items
			kText.WriteLine(kItem.Name)
			kText.WriteLine("Price: " & kItem.Price.ToString("0.00"))
			kText.WriteLine("URL: " & kItem.Url)
			kText.WriteLine("Description: " & kItem.Description)
			kText.WriteLine()
		Next
		Return kText.ToString()
	End Function
End Class
