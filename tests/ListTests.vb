Imports System.Xml.Serialization
Public Class ListTests
	
	''' <summary>
	''' One gift has every field set and one has only a name, so both filled and unset fields are
	''' covered.
	''' </summary>
	Private Shared Function TwoGifts() As List
		Dim kList = New List()
		kList.Items.Add(New WishListItem With {.Name = "Kite", .Price = 12.5D, .Url = "http://localhost/kite", .Description = "Red"})
		kList.Items.Add(New WishListItem With {.Name = "Ball"})
		Return kList
	End Function
	
	<Fact>
	Public Sub ToXmlReadsBackAsMainFormReadsIt()
		' Round-trips through ToXml and a new XmlSerializer for List.
		Dim kList = CType(New XmlSerializer(GetType(List)).Deserialize(New StringReader(TwoGifts().ToXml())), List)
		Assert.Equal(2, kList.Items.Count)
		Dim kKite = kList.Items(0)
		' The price is compared as invariant text, so 12.5 reads "12.5" whatever the machine's
		' culture.
		Assert.Equal({"Kite", "12.5", "http://localhost/kite", "Red"}, {kKite.Name, kKite.Price.ToString(Globalization.CultureInfo.InvariantCulture), kKite.Url, kKite.Description})
		Assert.Equal("Ball", kList.Items(1).Name)
	End Sub
	
	<Fact>
	Public Sub ToTextWritesEachGiftsNamePriceUrlAndDescription()
		Dim kText = TwoGifts().ToText()
		' The price is formatted in the current culture, as ToText does, so the decimal separator
		' matches.
		For Each kPart In {"Kite", 12.5D.ToString("0.00"), "http://localhost/kite", "Red", "Ball"}
			Assert.Contains(kPart, kText)
		Next
	End Sub
End Class
