' Stand-in for the 3GX gyro unit on its USB serial line (a device, not to be had here). It talks
' on its standard input and output: "X" is answered with "#C3G" and the 120-byte settings block;
' "#C3G" followed by a 120-byte block is stored when its last byte is the low byte of the sum of
' the other 119, and answered with "OK". The block is kept in the file named by the first
' argument, so the unit keeps its settings across links.
Module Unit
	Dim Input As IO.Stream = Console.OpenStandardInput()
	Dim Output As IO.Stream = Console.OpenStandardOutput()
	Dim Block(119) As Byte

	Sub Main(ByVal Args() As String)
		If IO.File.Exists(Args(0)) Then Block = IO.File.ReadAllBytes(Args(0)) Else FactoryBlock()
		Do
			Select Case Input.ReadByte()
				Case -1
					Exit Sub
				Case AscW("X")
					Send(Text.Encoding.ASCII.GetBytes("#C3G"))
					Send(Block)
				Case AscW("#")
					If ReadBytes(3) <> "C3G" Then Continue Do
					Dim Received(119) As Byte
					For I As Integer = 0 To 119
						Dim B As Integer = Input.ReadByte()
						If B < 0 Then Exit Sub
						Received(I) = CByte(B)
					Next
					If Received(119) = CheckSum(Received) Then
						Block = Received
						IO.File.WriteAllBytes(Args(0), Block)
						Send(Text.Encoding.ASCII.GetBytes("OK"))
					End If
			End Select
		Loop
	End Sub

	Function ReadBytes(ByVal Count As Integer) As String
		Dim Text As String = ""
		For I As Integer = 1 To Count
			Text &= ChrW(Input.ReadByte())
		Next
		Return Text
	End Function

	Function CheckSum(ByVal Data() As Byte) As Byte
		Dim Sum As Integer
		For I As Integer = 0 To 118
			Sum += Data(I)
		Next
		Return CByte(Sum And &HFF)
	End Function

	Sub Send(ByVal Data() As Byte)
		Output.Write(Data, 0, Data.Length)
		Output.Flush()
	End Sub

	' A plausible block as the unit leaves the factory, laid out as the host's Data_Str reads it:
	' 23 setting bytes, then RPM gain (word), the four stick rates (signed words), the aileron and
	' elevator limits (words, 50 times the shown value), roll and elevator gain (words), the tail
	' gain, delay and limits, the servo and direction flags, the firmware version in tenths and
	' the RPM command (word).
	Sub FactoryBlock()
		Dim Settings() As Byte = {2, 1, 0, 50, 40, 40, 50, 60, 80, 80, 20, 30, 60, 50, 50, 30, 70, 50, 50, 80, 40, 30, 20}
		Settings.CopyTo(Block, 0)
		PutWord(23, 50)
		PutWord(33, 5000)
		PutWord(35, 5000)
		PutWord(37, 100)
		PutWord(39, 100)
		Dim Bytes() As Byte = {80, 20, 100, 100, 0, 1, 0, 0, 0, 1, 0, 31}
		Bytes.CopyTo(Block, 41)
		PutWord(53, 2000)
		Block(119) = CheckSum(Block)
	End Sub

	Sub PutWord(ByVal Offset As Integer, ByVal Value As Integer)
		Block(Offset) = CByte(Value And &HFF)
		Block(Offset + 1) = CByte(Value >> 8)
	End Sub
End Module
