Imports Microsoft.VisualBasic.Compatibility.VB6.Support

''' <summary>
''' Main shows dSelectDevice, writes the DeviceMode, DeviceName and DeviceCode it leaves in
''' PicComms.PicBootS to the console, then lists the configuration addresses in dWriteFuses and
''' shows it. AddConfigAddresses adds each address as hex text and keeps the number itself as the
''' entry's item data.
''' </summary>
Module MainModule
	Public Sub Main()
		dSelectDevice.ShowDialog()
		Console.WriteLine("DeviceMode=" & PicComms.PicBootS.DeviceMode)
		Console.WriteLine("DeviceName=" & PicComms.PicBootS.DeviceName)
		Console.WriteLine("DeviceCode=" & PicComms.PicBootS.DeviceCode)
		AddConfigAddresses(dWriteFuses)
		dWriteFuses.ShowDialog()
	End Sub

	' Lists the configuration addresses 0x300000 to 0x30000D, each entry's item data its address.
	Public Sub AddConfigAddresses(ByVal Fuses As dWriteFuses)
		For Address As Integer = &H300000 To &H30000D
			Fuses.C_ConfigBytes.Items.Add(Hex(Address))
			SetItemData(Fuses.C_ConfigBytes, Fuses.C_ConfigBytes.Items.Count - 1, Address)
		Next
	End Sub
End Module
