' Reads and writes one configuration byte at a time, at the address held as item data by the entry
' chosen in C_ConfigBytes. Choosing an entry reads its value through PicComms.ReadConfig and shows
' it as two hex digits. Send parses the box as hex and passes the byte to PicComms.WriteConfig. A
' user close only hides the form, so the instance and its state stay available for reuse.
Imports Microsoft.VisualBasic.Compatibility.VB6.Support

Friend Class dWriteFuses
	Inherits System.Windows.Forms.Form
	
	Private Sub C_ConfigBytes_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles C_ConfigBytes.SelectedIndexChanged
		Dim ConfigReg As Integer
		Dim Address As Integer
		
		Address = GetItemData(C_ConfigBytes, C_ConfigBytes.SelectedIndex)
		ConfigReg = PicComms.ReadConfig(Address)
		' A negative read result leaves the box showing its previous value.
		If ConfigReg < 0 Then Exit Sub
		Text1.Text = PicComms.Dec2Hex(ConfigReg, 2)
	End Sub
	
	Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_Renamed.Click
		Me.Hide()
	End Sub
	
	Private Sub dWriteFuses_FormClosing(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		If eventArgs.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
			eventArgs.Cancel = True
			Me.Hide()
		End If
	End Sub
	
	Private Sub SendButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendButton.Click
		Dim Address As Integer
		Dim ConfigByte As Byte
		
		Address = GetItemData(C_ConfigBytes, C_ConfigBytes.SelectedIndex)
		' Typed input keeps at most two hex digits, the last two, so for example "F3" gives 243.
		' Pasted text is held to the same rule here.
		Text1.Text = Strings.Right(Text1.Text, 2)
		' At most two hex digits reach here, so the value fits a Byte, at most 255.
		ConfigByte = CByte(Val("&H" & Text1.Text))
		PicComms.WriteConfig(Address, ConfigByte)
	End Sub
	
	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim KeyPressOkay As Boolean
		KeyPressOkay = KeyAscii >= Asc("0") And KeyAscii <= Asc("9")
		KeyPressOkay = KeyPressOkay Or (KeyAscii >= Asc("A") And KeyAscii <= Asc("F"))
		KeyPressOkay = KeyPressOkay Or (KeyAscii >= Asc("a") And KeyAscii <= Asc("f"))
		If KeyPressOkay = False Then
			' Any non-hex key becomes 0, which is marked handled below so it never reaches the
			' box.
			KeyAscii = 0
		Else
			' With no selection and two characters present, the first is dropped so the new key
			' becomes the second digit: "3F" then "A" gives "FA".
			If Text1.SelectionLength = 0 Then
				If Len(Text1.Text) > 1 Then
					Text1.Text = Mid(Text1.Text, 2, 1)
					Text1.SelectionStart = Len(Text1.Text)
				End If
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub Text1_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.DoubleClick
		' Selecting everything makes the next key replace the text, since the trimming above runs
		' only when nothing is selected.
		Text1.SelectionStart = 0
		Text1.SelectionLength = Len(Text1.Text)
	End Sub
End Class
