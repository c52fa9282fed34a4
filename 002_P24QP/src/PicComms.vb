Module PicComms
	Public Structure PicBootStatus
		Public DeviceMode As Integer
		Public DeviceName As String
		Public DeviceCode As String
	End Structure

	Public PicBootS As PicBootStatus

	' Bootloader packets: STX STX <data> <checksum> ETX, with DLE before any STX, ETX or DLE inside
	' data and checksum. Data is <command> <length> <addrL> <addrH> <addrU> [bytes].
	Private Const STX As Byte = &HF
	Private Const ETX As Byte = &H4
	Private Const DLE As Byte = &H5
	Private Const RD_CONFIG As Byte = &H6
	Private Const WT_CONFIG As Byte = &H7

	' Returns the configuration byte at Address, or -1 when the read fails.
	Public Function ReadConfig(ByVal Address As Integer) As Integer
		Dim Reply() As Byte = SendGetPacket(New Byte() {RD_CONFIG, 1, CByte(Address And &HFF), CByte((Address >> 8) And &HFF), CByte((Address >> 16) And &HFF)})
		If Reply Is Nothing OrElse Reply.Length < 6 OrElse Reply(0) <> RD_CONFIG Then Return -1
		Return Reply(5)
	End Function

	' Writes one configuration byte; returns 0, or -1 when the write fails.
	Public Function WriteConfig(ByVal Address As Integer, ByVal ConfigByte As Byte) As Integer
		Dim Reply() As Byte = SendGetPacket(New Byte() {WT_CONFIG, 1, CByte(Address And &HFF), CByte((Address >> 8) And &HFF), CByte((Address >> 16) And &HFF), ConfigByte})
		If Reply Is Nothing OrElse Reply.Length < 1 OrElse Reply(0) <> WT_CONFIG Then Return -1
		Return 0
	End Function

	Public Function Dec2Hex(ByVal Value As Integer, ByVal Digits As Integer) As String
		Return Right(New String("0"c, Digits) & Hex(Value), Digits)
	End Function

	' Sends one packet on the port named in the settings file and returns the data of the answer
	' (checksum removed), or Nothing when no valid answer comes.
	Private Function SendGetPacket(ByVal Data() As Byte) As Byte()
		Dim Packet As New List(Of Byte)(New Byte() {STX, STX})
		Dim Sum As Integer
		For Each B As Byte In Data
			Sum += B
			AddEscaped(Packet, B)
		Next
		AddEscaped(Packet, CByte((256 - (Sum And &HFF)) And &HFF))
		Packet.Add(ETX)
		Try
			Using Port As New System.IO.Ports.SerialPort(FileAccess.GetSetting("COMM", "PORT"), CInt(FileAccess.GetSetting("COMM", "BAUD")))
				Port.ReadTimeout = 1000
				Port.Open()
				Port.Write(Packet.ToArray(), 0, Packet.Count)
				Dim Reply As New List(Of Byte)
				Dim StxCount As Integer
				Do While StxCount < 2
					If Port.ReadByte() = STX Then StxCount += 1 Else StxCount = 0
				Loop
				Do
					Dim B As Integer = Port.ReadByte()
					If B = ETX Then Exit Do
					If B = DLE Then B = Port.ReadByte()
					Reply.Add(CByte(B))
				Loop
				Sum = 0
				For Each B As Byte In Reply
					Sum += B
				Next
				If Reply.Count < 2 Or (Sum And &HFF) <> 0 Then Return Nothing
				Reply.RemoveAt(Reply.Count - 1)
				Return Reply.ToArray()
			End Using
		Catch ex As Exception
			Return Nothing
		End Try
	End Function

	Private Sub AddEscaped(ByVal Packet As List(Of Byte), ByVal B As Byte)
		If B = STX Or B = ETX Or B = DLE Then Packet.Add(DLE)
		Packet.Add(B)
	End Sub
End Module
