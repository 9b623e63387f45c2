' Raises PropertyChanged so that the grid shows an edit made in the detail text boxes at once.
Public Class WishListItem
	Implements INotifyPropertyChanged
	
	''' <summary>
	''' Backing fields for the four properties; each setter stores the new value before raising
	''' PropertyChanged, so a handler reading the property sees it.
	''' </summary>
	Private _name As String
	
	Private _price As Decimal
	
	Private _url As String
	
	Private _description As String
	
	''' <summary>
	''' A BindingList of this type listens to this event and passes it on as an item change.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Public Property Name As String
		Get
			Return _name
		End Get
		Set(ByVal value As String)
			_name = value
			' The name passed must match the property's name exactly, or a binding on that
			' property misses the change.
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Name"))
		End Set
	End Property
	
	Public Property Price As Decimal
		Get
			Return _price
		End Get
		Set(ByVal value As Decimal)
			_price = value
			' Raised on every set, even when the value equals the old one.
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Price"))
		End Set
	End Property
	
	Public Property Url As String
		Get
			Return _url
		End Get
		Set(ByVal value As String)
			_url = value
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Url"))
		End Set
	End Property
	
	Public Property Description As String
		Get
			Return _description
		End Get
		Set(ByVal value As String)
			_description = value
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Description"))
		End Set
	End Property
End Class
