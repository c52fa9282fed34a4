Imports System.Runtime.InteropServices

''' <summary>
''' Drives Form2, and Form0 that opens it, through their controls: each test builds a form in a
''' chosen language, sets box text or clicks controls, and reads back boxes, sliders, error texts
''' and the files the program writes. When a click opens a modal message box, confirmation dialog or
''' file dialog, the test hands RunSteps the click and then the answer, so that the answer runs from
''' a timer inside that dialog's loop. Several tests depend on the preferences file, lang.txt and
''' version.txt in the run folder, and one test rewrites version.txt and restores it in a Finally.
''' The first test needs no form and checks only the byte layout that Data_Str marshals to.
''' </summary>
Public Class Form2Tests
    ' The tests run in the run folder that the test command lays out, where the code's
    ' C:\My_setting\... paths resolve.
    Public Sub New()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("RUN_FOLDER")
    End Sub

    <Fact>
    Public Sub SettingsBlockIs120BytesAndUnpacksAsPacked()
        ' Packing into a 120-byte buffer and unpacking again checks each field's offset and width,
        ' not only the total size.
        Assert.Equal(120, Marshal.SizeOf(GetType(Data_Str)))
        ' The values mix a negative number with numbers above 255, so a field with the wrong width
        ' or sign would not come back equal.
        Dim Packed As New Data_Str With {.RPM_Gain = 1045, .Pit_Rate = -120, .Yaw_Rate = 600, .Ail_Limit = 10000, .Version = 31, .RPM_Cmd = 2000, .Garbage_01 = 1, .Reserved = New Byte(61) {}}
        Packed.Setting.index21 = 30
        Dim Block(119) As Byte
        ' The buffer is pinned so that its address stays fixed while StructureToPtr writes to it
        ' and PtrToStructure reads from it. It is freed once both calls are done.
        Dim Handle As GCHandle = GCHandle.Alloc(Block, GCHandleType.Pinned)
        ' False because the buffer is freshly zeroed and holds nothing that would need freeing
        ' before the write.
        Marshal.StructureToPtr(Packed, Handle.AddrOfPinnedObject(), False)
        Dim Unpacked As Data_Str = Marshal.PtrToStructure(Handle.AddrOfPinnedObject(), GetType(Data_Str))
        Handle.Free()
        Assert.Equal(30, Block(21))
        ' RPM_Gain 1045 is 0x0415, and it is stored low byte first: 0x15 at byte 23, then 0x04 at
        ' byte 24.
        Assert.Equal(New Byte() {&H15, &H4}, New Byte() {Block(23), Block(24)})
        Assert.Equal(1045, Unpacked.RPM_Gain)
        Assert.Equal(-120, Unpacked.Pit_Rate)
        Assert.Equal(600, Unpacked.Yaw_Rate)
        Assert.Equal(10000, Unpacked.Ail_Limit)
        Assert.Equal(31, Unpacked.Version)
        Assert.Equal(2000, Unpacked.RPM_Cmd)
        Assert.Equal(30, Unpacked.Setting.index21)
    End Sub

    <Fact>
    Public Sub LanguageChosenOnForm0ReachesForm2()
        ' The fifth field is stored one above the list index, so the stored 4 must preselect index
        ' 3.
        IO.File.WriteAllText("C:\My_setting\3GX\MiteTor\rev_v1.2.txt", "True,False,True,False,4,True")
        Dim Start As Form0 = OBVOLIN.My.MyProject.Forms.Form0
        Start.Show()
        Assert.Equal(3, Start.Lang_List.SelectedIndex)
        Start.Lang_List.SelectedIndex = 2
        ' Choosing index 2 opens Form2 in language 3, and that language's number is what lang.txt
        ' must hold.
        Start.Start_Btn.PerformClick()
        Dim Shown As Form2 = OBVOLIN.My.MyProject.Forms.Form2
        Assert.Equal(OBVOLIN.My.Resources.UiStrings.Main_group_0, Shown.Main_Group.Tabs(0).Text)
        Assert.Equal("3", IO.File.ReadAllText("C:\My_setting\3GX\MiteTor\Update\lang.txt"))
        ' Disposing the My.Forms default instances makes the next test's access build fresh ones.
        Shown.Dispose()
        Start.Dispose()
    End Sub

    <Fact>
    Public Sub NewerUpdateIsOfferedAndNoLoadsAsUsual()
        ' A first number of 11, above the 10 restored below, makes Form0 offer the update.
        IO.File.WriteAllText("C:\My_setting\3GX\MiteTor\Update\version.txt", "11,30")
        Dim Start As Form0 = OBVOLIN.My.MyProject.Forms.Form0
        Start.Show()
        Dim Prompt As String = Nothing
        Try
            ' Start_Btn's click does not return while the message box is open. The second step
            ' therefore runs on its own timer inside the box's loop, presses No and captures the
            ' box's text.
            Assert.True(RunSteps(10, Function() Click(Start.Start_Btn),
                                 Function()
                                     Prompt = CloseMessageBox("No")
                                     Return Prompt IsNot Nothing
                                 End Function))
        Finally
            ' Restoring the file in Finally keeps later tests from meeting the same prompt if an
            ' assert fails.
            IO.File.WriteAllText("C:\My_setting\3GX\MiteTor\Update\version.txt", "10,30")
        End Try
        Dim Shown As Form2 = OBVOLIN.My.MyProject.Forms.Form2
        Assert.Equal("3GX Update has new Version", Prompt)
        Assert.True(Shown.Visible)
        ' After No the form loads as usual, and 55 is the roll command it shows with no unit
        ' linked.
        Assert.Equal("55", Shown.Roll_Cmd.Text)
        ' Timer1 is stopped first, for the reason StopUnit gives.
        Shown.Timer1.Enabled = False
        Shown.Dispose()
        Start.Dispose()
    End Sub

    <Fact>
    Public Sub EditingABoxValidatesItAndMovesItsSlider()
        Using Form As Form2 = NewForm2(2)
            Form.Main_Group.Tabs(6).Selected = True
            ' A valid value moves the slider to 66, turns the text red and enables Apply.
            Form.Roll_Cmd.Text = "66"
            Assert.Equal(66, Form.slide_Roll_Cmd.Value)
            Assert.Equal(Drawing.Color.Red, Form.Roll_Cmd.ForeColor)
            Assert.True(Form.Apply.Enabled)
            ' A non-number and a value one past the upper bound of 100 each set an error text and
            ' disable Apply. Only the out-of-range value also shows the alarm.
            Form.Roll_Cmd.Text = "abc"
            Assert.Equal("Not a numeric value.", Form.ErrorProvider1.GetError(Form.Roll_Cmd))
            Assert.False(Form.Apply.Enabled)
            Form.Roll_Cmd.Text = "101"
            Assert.Equal("Over Range.", Form.ErrorProvider1.GetError(Form.Roll_Cmd))
            Assert.True(Form.alarm_Roll_Cmd.Visible)
            Assert.False(Form.Apply.Enabled)
            ' The link also works backwards: moving the slider writes "40" into the box and clears
            ' its error.
            Form.slide_Roll_Cmd.Value = 40
            Assert.Equal("40", Form.Roll_Cmd.Text)
            Assert.Equal("", Form.ErrorProvider1.GetError(Form.Roll_Cmd))
        End Using
    End Sub

    <Fact>
    Public Sub RangeRulesHoldAtTheirBounds()
        Using Form As Form2 = NewForm2(2)
            ' Each row holds a box, the lowest value it accepts and the highest.
            For Each Range In New Object()() {
                    New Object() {Form.Roll_Cmd, 0, 100}, New Object() {Form.Yaw_D, 60, 100}, New Object() {Form.Yaw_Cmd, 30, 100},
                    New Object() {Form.Yaw_I, 30, 100}, New Object() {Form.Roll_EXP_Level, 0, 5}, New Object() {Form.Piro_Opt, 0, 100},
                    New Object() {Form.Bell_Delay, 0, 100}, New Object() {Form.Cyclic_Pump, 0, 100}, New Object() {Form.Piro_Flag, 0, 1}}
                Dim Box As TextBox = Range(0)
                For Each Value As Integer In {Range(1), Range(2)}
                    ' The integer converts to its decimal text when assigned, which fires the same
                    ' validation as typing.
                    Box.Text = Value
                    Assert.Equal("", Form.ErrorProvider1.GetError(Box))
                Next
                ' One below the range, one above it, and 70000, which does not fit in 16 bits,
                ' must all give Over Range.
                For Each Value As Integer In {Range(1) - 1, Range(2) + 1, 70000}
                    Box.Text = Value
                    Assert.Equal("Over Range.", Form.ErrorProvider1.GetError(Box))
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PicturesToggleTheirFlags()
        Using Form As Form2 = NewForm2(2)
            ' Each click on a picture flips the text of its flag box. Bell_Delay is editable only
            ' while its flag reads "1".
            Dim Bell As String = Form.Bell_Delay_Flag.Text
            Click(Form.PictureBox4)
            Assert.NotEqual(Bell, Form.Bell_Delay_Flag.Text)
            Assert.Equal(Form.Bell_Delay_Flag.Text = "1", Form.Bell_Delay.Enabled)
            Dim Piro As String = Form.Piro_Flag.Text
            Click(Form.PictureBox3)
            Assert.NotEqual(Piro, Form.Piro_Flag.Text)
            ' The Yaw_D picture sets 85 on its first click and 110 on its second. 110 lies above
            ' the 100 that the box accepts when typed, and the box is disabled while it holds that
            ' value.
            Click(Form.PictureBox_Yaw_D_Flg)
            Assert.Equal("85", Form.Yaw_D.Text)
            Click(Form.PictureBox_Yaw_D_Flg)
            Assert.Equal("110", Form.Yaw_D.Text)
            Assert.False(Form.Yaw_D.Enabled)
            ' PictureBox39 switches the RPM gain label between its two texts on each click.
            Click(Form.PictureBox39)
            Assert.Equal(Form.Main_9_8_0_str, Form.Label_RPM_Gain_2.Text)
            Click(Form.PictureBox39)
            Assert.Equal(Form.Main_9_8_1_str, Form.Label_RPM_Gain_2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DefaultLoadsTheFactorySettingsOnlyAfterYes()
        Using Form As Form2 = NewForm2(2)
            Dim Dialog As Form_CH_Msg_01 = OBVOLIN.My.MyProject.Forms.Form_CH_Msg_01
            ' The second step waits until the dialog and its No button are visible, because
            ' AndAlso stops before Click while they are hidden.
            Assert.True(RunSteps(10, Function() Click(Form.Default_Btn),
                                 Function() Dialog.Visible AndAlso Dialog.No_Btn.Visible AndAlso Click(Dialog.No_Btn)))
            ' No leaves the shown values as they were.
            Assert.Equal("55", Form.Roll_Cmd.Text)
            Assert.True(RunSteps(10, Function() Click(Form.Default_Btn),
                                 Function() Dialog.Visible AndAlso Click(Dialog.Yes_Btn)))
            ' Factory entries map by position: 7 to Roll_Cmd, 16 to Yaw_Cmd and 24 to RPM_Gain.
            Dim Factory() As String = OBVOLIN.My.Resources.Resources._default.Split(","c)
            Assert.Equal(Factory(7), Form.Roll_Cmd.Text)
            Assert.Equal(Factory(16), Form.Yaw_Cmd.Text)
            Assert.Equal(Factory(24), Form.RPM_Gain.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ContinueAndBackStepThroughTheWizard()
        Using Form As Form2 = NewForm2(2)
            ' The wizard on tab 1 starts on page 0. Each Continue moves one page forward and Back
            ' moves one page back.
            Form.Main_Group.Tabs(1).Selected = True
            Assert.Equal(0, Form.Line_Tab_Group.ActiveTab.Index)
            Form.Conti_Btn.PerformClick()
            Assert.Equal(1, Form.Line_Tab_Group.ActiveTab.Index)
            Form.Conti_Btn.PerformClick()
            Assert.Equal(2, Form.Line_Tab_Group.ActiveTab.Index)
            Form.Back_Btn.PerformClick()
            Assert.Equal(1, Form.Line_Tab_Group.ActiveTab.Index)
        End Using
    End Sub

    <Fact>
    Public Sub ADirectClickOnASetupTabIsUndone()
        Using Form As Form2 = NewForm2(2)
            Form.Main_Group.Tabs(2).Selected = True
            Dim Left As Integer = Form.NO_Balance_Sys_Group.ActiveTab.Index
            ' Selecting page 3 directly is undone, so the group stays on the page it showed
            ' before.
            Form.NO_Balance_Sys_Group.Tabs(3).Selected = True
            Assert.Equal(Left, Form.NO_Balance_Sys_Group.ActiveTab.Index)
            Form.Conti_Btn.PerformClick()
            Form.Conti_Btn.PerformClick()
            Assert.Equal(1, Form.NO_Balance_Sys_Group.ActiveTab.Index)
        End Using
    End Sub

    <Fact>
    Public Sub ManualRunsTheLanguagesManual()
        Using Form As Form2 = NewForm2(2)
            ' WriteProgram gives the full path of a script that creates manual-shown, and the
            ' Manual item runs whatever path Manual_select holds.
            Form.Manual_select = WriteProgram("manual", "manual-shown")
            Form.ToolStrip_instr.PerformClick()
            Assert.True(Appears("manual-shown"))
        End Using
    End Sub

    <Fact>
    Public Sub SavedSettingsFileOpensAgain()
        Using Form As Form2 = NewForm2(2)
            Dim Saved As String = IO.Path.Combine(Environment.CurrentDirectory, "saved.txt")
            IO.File.Delete(Saved)
            ' Text that is not a number stops the save at its message.
            Form.Roll_Cmd.Text = "abc"
            Dim Offered As Boolean
            Dim Ticks As Integer
            ' Press is used because ToolStrip items are not Controls. The third step runs for 20
            ' ticks, recording whether a file dialog ever opens and cancelling it if one does.
            Assert.True(RunSteps(10, Function() Press(Form.ToolStrip_Save),
                                 Function() CloseMessageBox() IsNot Nothing,
                                 Function()
                                     Offered = Offered Or AnswerFileDialog(Nothing)
                                     Ticks += 1
                                     Return Ticks > 20
                                 End Function))
            Assert.False(Offered)
            Form.Roll_Cmd.Text = "66"
            ' With valid text the save goes on, and the file dialog is answered with the full
            ' path.
            Assert.True(RunSteps(20, Function() Press(Form.ToolStrip_Save), Function() AnswerFileDialog(Saved)))
            Dim Lines() As String = IO.File.ReadAllLines(Saved)
            ' The file holds one "value;" line per entry, 26 in all, and entry 7 is Roll_Cmd.
            Assert.Equal(26, Lines.Length)
            Assert.Equal("66;", Lines(7))
            Form.Roll_Cmd.Text = "10"
            ' Open reads the file named by fname, so no file dialog step is needed here.
            Form.fname = Saved
            Form.ToolStrip_Open.PerformClick()
            Assert.Equal("66", Form.Roll_Cmd.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsFilesOpenInBothFormsAndStopAtANonNumber()
        Using Form As Form2 = NewForm2(2)
            Dim Lines As New List(Of String)
            ' The older format has 24 lines, numbered 1 to 24, so entry 7 holds 8. With this
            ' layout the RPM label shows its first text.
            For Entry As Integer = 0 To 23
                Lines.Add((Entry + 1) & ";")
            Next
            IO.File.WriteAllLines("old.txt", Lines)
            Form.fname = "old.txt"
            Form.ToolStrip_Open.PerformClick()
            Assert.Equal("8", Form.Roll_Cmd.Text)
            Assert.Equal(Form.Main_9_8_0_str, Form.Label_RPM_Gain_2.Text)
            ' Grown to 26 lines, with entry 24 set to 1040. Entry 12, which is Ele_Cmd, holds "x".
            Lines(23) = "1;"
            Lines.AddRange({"1040;", "0;"})
            Lines(7) = "9;"
            Lines(12) = "x;"
            IO.File.WriteAllLines("new.txt", Lines)
            Form.fname = "new.txt"
            Assert.True(RunSteps(10, Function() Press(Form.ToolStrip_Open),
                                 Function() CloseMessageBox() IsNot Nothing))
            ' Loading stops at entry 12 with a message. Entry 7 has already taken 9, while Ele_Cmd
            ' keeps the 13 from the earlier file.
            Assert.Equal("9", Form.Roll_Cmd.Text)
            Assert.Equal("13", Form.Ele_Cmd.Text)
            Lines(12) = "14;"
            IO.File.WriteAllLines("new.txt", Lines)
            Form.fname = "new.txt"
            Form.ToolStrip_Open.PerformClick()
            Assert.Equal("14", Form.Ele_Cmd.Text)
            ' Once entry 12 is fixed the whole file loads. A gain of 1040 is shown as 40, with the
            ' label's second text.
            Assert.Equal("40", Form.RPM_Gain.Text)
            Assert.Equal(Form.Main_9_8_1_str, Form.Label_RPM_Gain_2.Text)
        End Using
    End Sub
End Class
