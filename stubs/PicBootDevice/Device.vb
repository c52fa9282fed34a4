' Stand-in for the PIC18 device with its bootloader, which cannot be had here. It holds the 14
' configuration bytes at 0x300000 to 0x30000D and answers the bootloader's framed packets on its
' standard input and output: STX STX <data> <checksum> ETX, DLE escaping STX, ETX and DLE, the
' checksum making the data's sum zero. RD_CONFIG (6) is answered with its header and the bytes
' read, WT_CONFIG (7) stores the bytes and is answered with the command byte.
Module Device
	Const STX As Integer = &HF, ETX As Integer = &H4, DLE As Integer = &H5
	Dim Config() As Byte = {&HFF, &H22, &HF, &HE, &HFF, &H1, &H85, &HFF, &HF, &HC0, &HF, &HE0, &HF, &H40}
	Dim Input As IO.Stream = Console.OpenStandardInput()
	Dim Output As IO.Stream = Console.OpenStandardOutput()

	Sub Main()
		Do
			Dim Data As List(Of Byte) = ReadPacket()
			If Data Is Nothing Then Exit Sub
			If Data.Count < 5 Then Continue Do
			Dim Offset As Integer = (Data(2) Or (CInt(Data(3)) << 8) Or (CInt(Data(4)) << 16)) - &H300000
			If Offset < 0 Or Offset + Data(1) > Config.Length Then Continue Do
			If Data(0) = 6 Then
				Dim Reply As List(Of Byte) = Data.GetRange(0, 5)
				For I As Integer = 0 To Data(1) - 1
					Reply.Add(Config(Offset + I))
				Next
				WritePacket(Reply)
			ElseIf Data(0) = 7 And Data.Count >= 5 + Data(1) Then
				Data.CopyTo(5, Config, Offset, Data(1))
				WritePacket(New List(Of Byte) From {7})
			End If
		Loop
	End Sub

	' The data of the next packet whose checksum holds; Nothing at the end of the input.
	Function ReadPacket() As List(Of Byte)
		Do
			Dim Previous As Integer, B As Integer = 0
			Do Until Previous = STX And B = STX
				Previous = B
				B = Input.ReadByte()
				If B < 0 Then Return Nothing
			Loop
			Dim Data As New List(Of Byte)
			Dim Sum As Integer
			B = Input.ReadByte()
			Do Until B = ETX Or B < 0
				If B = DLE Then B = Input.ReadByte()
				If B < 0 Then Return Nothing
				Data.Add(CByte(B))
				Sum += B
				B = Input.ReadByte()
			Loop
			If B < 0 Then Return Nothing
			If Data.Count > 0 And (Sum And &HFF) = 0 Then
				Data.RemoveAt(Data.Count - 1)
				Return Data
			End If
		Loop
	End Function

	Sub WritePacket(ByVal Data As List(Of Byte))
		Dim Packet As New List(Of Byte) From {STX, STX}
		Dim Sum As Integer
		For Each B As Byte In Data
			Sum += B
		Next
		Data.Add(CByte((256 - (Sum And &HFF)) And &HFF))
		For Each B As Byte In Data
			If B = STX Or B = ETX Or B = DLE Then Packet.Add(DLE)
			Packet.Add(B)
		Next
		Packet.Add(ETX)
		Output.Write(Packet.ToArray(), 0, Packet.Count)
		Output.Flush()
	End Sub
End Module
