Imports System.Drawing.Printing
Public Class PrintFormTests
	
	' Prints the list through PrintForm's document to a preview, as its preview control does.
	Private Shared Function PageCount(ByVal gifts As Integer) As Integer
		Dim kList = New List()
		For kGift = 1 To gifts
			kList.Items.Add(New WishListItem With {.Name = "Gift " & kGift})
		Next
		Using kForm = New PrintForm(kList)
			Dim kDocument = MainFormTests.Find(Of PrintPreviewControl)(kForm, "printPreviewControl").Document
			Dim kController = New PreviewPrintController()
			kDocument.PrintController = kController
			kDocument.Print()
			' A second printing starts again from the first gift.
			kDocument.Print()
			Return kController.GetPreviewPageInfo().Length
		End Using
	End Function
	
	<Fact>
	Public Sub AShortListPrintsOnOnePage()
		Assert.Equal(1, PageCount(2))
	End Sub
	
	<Fact>
	Public Sub ALongListGoesOnToASecondPage()
		Assert.Equal(2, PageCount(20))
	End Sub
End Class
