' Stand-in for the FTDI D2XX driver (a Windows DLL, not to be had here) with its attached device:
' the USB serial device is a serial node named COM<n> in the working directory, where Mono's
' SerialPort looks for "COM<n>". A device's handle is its port number n.
Public Enum FT_STATUS
	FT_OK = 0
	FT_DEVICE_NOT_FOUND = 2
End Enum

Public Module FTD2XX
	Public Function FT_Open(ByVal DeviceNumber As Integer, ByRef Handle As Integer) As FT_STATUS
		Dim Ports As New System.Collections.Generic.List(Of Integer)
		For Each Node As String In System.IO.Directory.GetFiles(".", "COM*")
			Dim Port As Integer
			If Integer.TryParse(System.IO.Path.GetFileName(Node).Substring(3), Port) Then Ports.Add(Port)
		Next
		If DeviceNumber >= Ports.Count Then Return FT_STATUS.FT_DEVICE_NOT_FOUND
		Ports.Sort()
		Handle = Ports(DeviceNumber)
		Return FT_STATUS.FT_OK
	End Function

	Public Function FT_GetComPortNumber(ByVal Handle As Integer, ByRef PortNumber As Short) As FT_STATUS
		PortNumber = CShort(Handle)
		Return FT_STATUS.FT_OK
	End Function

	Public Function FT_Close(ByVal Handle As Integer) As FT_STATUS
		Return FT_STATUS.FT_OK
	End Function
End Module
