Public Class WishListItem
	
	Public Property Name As String
	
	Public Property Price As Decimal
	
	Public Property Url As String
	
	Public Property Description As String
End Class
