''' <summary>
''' Gift list whose adds, removes and edits notify bound controls.
''' </summary>
Public Class WishListItemCollection
	Inherits BindingList(Of WishListItem)
End Class
