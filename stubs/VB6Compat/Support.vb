' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which cannot be
' had here: only the three list members the code calls. The item data is kept with each entry.
Public Module Support
	Private Class ItemWithData
		Public Text As String
		Public Data As Integer
		Public Overrides Function ToString() As String
			Return Text
		End Function
	End Class

	Public Sub SetItemData(ByVal List As ComboBox, ByVal Index As Integer, ByVal ItemData As Integer)
		List.Items(Index) = New ItemWithData With {.Text = GetItemString(List, Index), .Data = ItemData}
	End Sub

	Public Function GetItemData(ByVal List As ComboBox, ByVal Index As Integer) As Integer
		Dim Item As ItemWithData = TryCast(List.Items(Index), ItemWithData)
		If Item Is Nothing Then Return 0
		Return Item.Data
	End Function

	Public Function GetItemString(ByVal List As ComboBox, ByVal Index As Integer) As String
		Return List.GetItemText(List.Items(Index))
	End Function
End Module
