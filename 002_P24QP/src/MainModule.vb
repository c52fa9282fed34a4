Imports Microsoft.VisualBasic.Compatibility.VB6.Support

Module MainModule
	Public Sub Main()
		dSelectDevice.ShowDialog()
		Console.WriteLine("DeviceMode=" & PicComms.PicBootS.DeviceMode)
		Console.WriteLine("DeviceName=" & PicComms.PicBootS.DeviceName)
		Console.WriteLine("DeviceCode=" & PicComms.PicBootS.DeviceCode)
		For Address As Integer = &H300000 To &H30000D
			dWriteFuses.C_ConfigBytes.Items.Add(Hex(Address))
			SetItemData(dWriteFuses.C_ConfigBytes, dWriteFuses.C_ConfigBytes.Items.Count - 1, Address)
		Next
		dWriteFuses.ShowDialog()
	End Sub
End Module
