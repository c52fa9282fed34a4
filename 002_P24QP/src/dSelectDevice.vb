' Lets the user choose either auto-detection or one named device, and records the choice in the
' DeviceMode, DeviceName and DeviceCode fields of PicComms.PicBootS. Load fills the list from the
' "DEVICELIST" settings. Each entry keeps its settings key number as item data, and Select reads
' that number back as the device code.
Imports Microsoft.VisualBasic.Compatibility.VB6.Support

Friend Class dSelectDevice
	Inherits System.Windows.Forms.Form
	
	Private Sub C_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles C_Cancel.Click
		' Cancel always leaves DeviceMode at 0, auto-detect, discarding any earlier choice.
		PicComms.PicBootS.DeviceMode = 0
		Me.Close()
	End Sub
	
	Private Sub C_Select_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles C_Select.Click
		' Index 0 is the auto-detect entry, which load always adds first. With no entry chosen
		' (index -1) the device is auto-detected too.
		If Cm_DevList.SelectedIndex <= 0 Then
			PicComms.PicBootS.DeviceMode = 0
		Else
			PicComms.PicBootS.DeviceMode = 1
			PicComms.PicBootS.DeviceName = GetItemString(Cm_DevList, Cm_DevList.SelectedIndex)
			' The code is the settings key under which the name was stored.
			PicComms.PicBootS.DeviceCode = CStr(GetItemData(Cm_DevList, Cm_DevList.SelectedIndex))
		End If
		Me.Close()
	End Sub
	
	Private Sub dSelectDevice_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		System.Windows.Forms.Application.DoEvents()
		Cm_DevList.Items.Clear()
		Cm_DevList.Items.Add("Auto Detect Device")
		Dim DeviceIndex As Object = 1
		Dim CurrentDevice As Object
		Dim DevListFreeIndex As Object
        For DevListFreeIndex = 1024 To 8196 Step 1
            CurrentDevice = FileAccess.GetSetting("DEVICELIST", CStr(DevListFreeIndex))
            ' StrComp is nonzero only when the setting differs from "", so empty keys are skipped;
            ' with names at keys 1024 and 1030 they become list indexes 1 and 2 holding item data
            ' 1024 and 1030.
            If StrComp(CurrentDevice, "") Then
                Cm_DevList.Items.Add(CurrentDevice)
                Call SetItemData(Cm_DevList, DeviceIndex, DevListFreeIndex)
                DeviceIndex = DeviceIndex + 1
            End If
        Next DevListFreeIndex
	End Sub
End Class
