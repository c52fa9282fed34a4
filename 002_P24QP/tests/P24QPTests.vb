''' <summary>
''' xUnit tests of the device dialog, the fuse dialog, key filtering and the settings reader.
''' NewFuseDialog builds and shows a fuse dialog with its address list. StartDevice links
''' PicBootDevice.exe to the port named in the settings file, so that PicComms' serial packets reach
''' it. The tests share PicComms.PicBootS and the settings file.
''' </summary>
Public Class P24QPTests
	Private Shared Function NewFuseDialog() As dWriteFuses
		Dim Fuses As New dWriteFuses()
		AddConfigAddresses(Fuses)
		Fuses.Show()
		Return Fuses
	End Function

	' Links the device stand-in to the settings file's port through a pseudo-terminal.
	Private Shared Function StartDevice() As Process
		Dim Port As String = P24QP.FileAccess.GetSetting("COMM", "PORT")
		' socat makes a pseudo-terminal at the port path and runs the device under mono, with the
		' device's standard input and output on the far side.
		Dim Device As Process = Process.Start("socat", "PTY,link=" & Port & ",raw,echo=0 EXEC:""mono " & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PicBootDevice.exe") & """")
		' Waits up to about five seconds (100 × 50 ms) for the link; if the link never appears,
		' the device is returned anyway.
		For Wait As Integer = 1 To 100
			If IO.File.Exists(Port) Then Exit For
			Threading.Thread.Sleep(50)
		Next
		Return Device
	End Function

	<Fact>
	Public Sub SelectingADeviceGivesItsOwnNameAndKey()
		Using Dialog As New dSelectDevice()
			Dialog.Show()
			Assert.Equal(6, Dialog.Cm_DevList.Items.Count)
			Assert.Equal("Auto Detect Device", Dialog.Cm_DevList.Items(0).ToString())
			Dialog.Cm_DevList.SelectedIndex = 2
			Dialog.C_Select.PerformClick()
			Assert.Equal(1, PicComms.PicBootS.DeviceMode)
			Assert.Equal("PIC18F252", PicComms.PicBootS.DeviceName)
			Assert.Equal("1088", PicComms.PicBootS.DeviceCode)
		End Using
		Using Dialog As New dSelectDevice()
			Dialog.Show()
			' With the default selection left unchanged, the dialog gives mode 0.
			Dialog.C_Select.PerformClick()
			Assert.Equal(0, PicComms.PicBootS.DeviceMode)
		End Using
	End Sub

	<Fact>
	Public Sub FuseIsReadAndWrittenThroughTheDevice()
		Dim Device As Process = StartDevice()
		Try
			Using Fuses As dWriteFuses = NewFuseDialog()
				' Selecting entry 1 (0x300001) reads that byte from the device, which starts out
				' as 22.
				Fuses.C_ConfigBytes.SelectedIndex = 1
				Assert.Equal("22", Fuses.Text1.Text)
				Fuses.Text1.SelectAll()
				Fuses.Text1.Paste("1F3")
				Fuses.SendButton.PerformClick()
				Assert.Equal("F3", Fuses.Text1.Text)
				' Rereading both entries shows that only the written byte changed.
				Fuses.C_ConfigBytes.SelectedIndex = 0
				Assert.Equal("FF", Fuses.Text1.Text)
				Fuses.C_ConfigBytes.SelectedIndex = 1
				Assert.Equal("F3", Fuses.Text1.Text)
			End Using
		Finally
			' Ended with SIGTERM, socat removes the link and ends the device.
			Process.Start("kill", Device.Id.ToString()).WaitForExit()
			Device.WaitForExit()
		End Try
	End Sub

	<Fact>
	Public Sub ReadWithNoDeviceFailsAndKeepsTheBox()
		' With no device linked, ReadConfig gives -1, and selecting an entry leaves the typed
		' text.
		Assert.Equal(-1, PicComms.ReadConfig(&H300001))
		Using Fuses As dWriteFuses = NewFuseDialog()
			Fuses.Text1.Text = "5A"
			Fuses.C_ConfigBytes.SelectedIndex = 1
			Assert.Equal("5A", Fuses.Text1.Text)
		End Using
	End Sub

	<Fact>
	Public Sub KeyPressTakesHexDigitsOnlyAndKeepsTwo()
		Using Fuses As New dWriteFuses()
			' OnKeyPress is protected, so it is called by reflection to feed single keys.
			Dim OnKeyPress As Reflection.MethodInfo = GetType(TextBox).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
			Dim Refused As New KeyPressEventArgs("x"c)
			OnKeyPress.Invoke(Fuses.Text1, New Object() {Refused})
			Assert.True(Refused.Handled)
			Assert.Equal("FF", Fuses.Text1.Text)
			Dim Taken As New KeyPressEventArgs("3"c)
			OnKeyPress.Invoke(Fuses.Text1, New Object() {Taken})
			Assert.False(Taken.Handled)
			Assert.Equal("F", Fuses.Text1.Text)
		End Using
	End Sub

	<Fact>
	Public Sub SettingsReaderFindsKeysInTheirSectionOnly()
		Assert.Equal("PIC18F452", P24QP.FileAccess.GetSetting("DEVICELIST", "1056"))
		' Section names match regardless of case, and a key read from a different section gives
		' "".
		Assert.Equal("COM7", P24QP.FileAccess.GetSetting("comm", "PORT"))
		Assert.Equal("", P24QP.FileAccess.GetSetting("COMM", "1056"))
		Assert.Equal("", P24QP.FileAccess.GetSetting("DEVICELIST", "1057"))
	End Sub
End Class
