' The jobs that talk to the unit, through Form2 and the driver stand-in, against the unit
' stand-in on a pseudo-terminal.
Public Class UnitTests
    Public Sub New()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("RUN_FOLDER")
        ' With no unit.bin, GyroUnit answers with a block of its own (version 3.1, roll command
        ' 60) and creates the file only when a block is written to it.
        IO.File.Delete("unit.bin")
    End Sub

    <Fact>
    Public Sub ConnectsAndShowsTheUnitsSettings()
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
        ' The first step waits for the USB status and the version. StopPolling then ends the
        ' polling loop so that RunSteps can return.
        Assert.True(RunSteps(20, Function() Form.ToolStrip_Status.Text = "USB" AndAlso Form.Version.Text = "3.1",
                             Function() StopPolling(Form)))
        Assert.Equal("3.1", Form.ToolStrip_Firm.Text)
        Assert.Equal("60", Form.Roll_Cmd.Text)
        Assert.Equal("59", Form.Roll_Gain.Text)
        StopUnit(Unit, Form)
    End Sub

    ' Once connected, types RollCommand into its box, presses Button and gives the message shown.
    Private Function EditAndPress(ByVal RollCommand As String, ByVal Press As Func(Of Form2, Button)) As String
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
        Dim Message As String = Nothing
        ' The steps wait for the link, then edit the box and click, then close the resulting
        ' message box, then stop polling.
        Assert.True(RunSteps(20, Function() Form.Version.Text = "3.1",
                             Function()
                                 Form.Roll_Cmd.Text = RollCommand
                                 Return Click(Press(Form))
                             End Function,
                             Function()
                                 Message = CloseMessageBox()
                                 Return Message IsNot Nothing
                             End Function,
                             Function() StopPolling(Form)))
        StopUnit(Unit, Form)
        ' The result joins the message and the box's text after the job, for example "Write OK!
        ' 66".
        EditAndPress = Message & " " & Form.Roll_Cmd.Text
    End Function

    <Fact>
    Public Sub ApplyWritesToTheUnit()
        Assert.Equal("Write OK! 66", EditAndPress("66", Function(Form) Form.Apply))
        ' The written roll command lands at byte 7 of the block the unit keeps.
        Assert.Equal(66, IO.File.ReadAllBytes("unit.bin")(7))
        ' The roll gain is written back as the unit gave it, not as shown.
        Assert.Equal(100, BitConverter.ToUInt16(IO.File.ReadAllBytes("unit.bin"), 37))
    End Sub

    ' With a box edited, and with none ("60" is the unit's own value).
    <Theory>
    <InlineData("12")>
    <InlineData("60")>
    Public Sub ReadShowsTheUnitsValues(ByVal RollCommand As String)
        ' Read replaces an edited 12 with the unit's 60, and leaves an unedited 60 as it was.
        Assert.Equal("Read OK! 60", EditAndPress(RollCommand, Function(Form) Form.Read_Btn))
    End Sub

    <Fact>
    Public Sub ApplyWithABoxThatIsNotANumberWritesNothing()
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
        Dim Messages As New List(Of String)
        Assert.True(RunSteps(20, Function() Form.Version.Text = "3.1",
                             Function()
                                 Form.Roll_Cmd.Text = "abc"
                                 Form.Back.Text = "60"
                                 Return Click(Form.Apply)
                             End Function,
                             Function()
                                 ' Message boxes are collected for more than 40 ticks, so a second
                                 ' message would appear in the list.
                                 Messages.Add(CloseMessageBox())
                                 Return Messages.Count > 40
                             End Function,
                             Function() StopPolling(Form)))
        StopUnit(Unit, Form)
        Assert.Equal({"Please, Check All Data."}, Messages.Where(Function(Text) Text IsNot Nothing))
        ' No unit.bin exists afterwards, so nothing at all was written to the unit.
        Assert.False(IO.File.Exists("unit.bin"))
    End Sub

    ' Clean asks first: No leaves the unit alone; Yes writes the block with Empty cleared, ends the
    ' polling without the unplug warning, and the next Update opens the Former folder.
    <Fact>
    Public Sub CleanClearsTheUnitAndUpdateOffersFormerVersions()
        Dim Block(119) As Byte
        ' Byte 55 is the byte Clean must clear. Unlike the block in the wrong-checksum test, byte
        ' 119 here is 32, and this block is shown.
        Block(52) = 31
        Block(55) = 1
        Block(119) = 32
        IO.File.WriteAllBytes("unit.bin", Block)
        ' A file in Former lets the test see which folder Update's dialog opens.
        IO.File.WriteAllText("C:/My_setting/3GX/MiteTor/Update/Former/former.exe", "")
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
        Dim Asked As String = Nothing, Warning As String = Nothing
        Dim Listed() As String = Nothing
        Dim Polls As Integer
        Dim StaysOpen As Boolean
        ' Step 4 clicks Clean again only after the unit's block is still unchanged following the
        ' No answer. Step 6 waits until byte 55 is zero and neither flag is set, which shows the
        ' polling ended without the warning path.
        Dim Done As Boolean = RunSteps(30, Function() Form.Clean.Enabled AndAlso Click(Form.Clean),
                                       Function()
                                           Asked = CloseMessageBox("No")
                                           Return Asked IsNot Nothing
                                       End Function,
                                       Function()
                                           Polls += 1
                                           Return Polls > 20
                                       End Function,
                                       Function() IO.File.ReadAllBytes("unit.bin").SequenceEqual(Block) AndAlso Click(Form.Clean),
                                       Function() CloseMessageBox("Yes") IsNot Nothing,
                                       Function() IO.File.ReadAllBytes("unit.bin")(55) = 0 AndAlso Not Form.down_grade AndAlso Not Form.down_chk_2,
                                       Function()
                                           Warning = CloseMessageBox()
                                           Return Click(Form.Update_Btn)
                                       End Function,
                                       Function() AnswerFileDialog(Nothing, Listed),
                                       Function()
                                           StaysOpen = Form.Visible
                                           Return StopPolling(Form)
                                       End Function)
        StopUnit(Unit, Form)
        Assert.True(Done)
        Assert.Equal(Form.Clean_MSG, Asked)
        ' No message box was open after Clean, so the unplug warning never appeared.
        Assert.Null(Warning)
        Assert.Equal({"former.exe"}, Listed)
        ' Cancelling Update's dialog leaves the program running, unlike choosing an updater.
        Assert.True(StaysOpen)
    End Sub

    ' A block with a wrong checksum, and a unit that sends the header and then nothing.
    <Theory>
    <InlineData(120)>
    <InlineData(0)>
    Public Sub BlockWithAWrongChecksumIsNotShown(ByVal Length As Integer)
        Dim Block(119) As Byte
        Block(52) = 31
        Block(119) = 1
        ' Length 120 sends a whole block whose byte 119 is wrong. Length 0 sends an empty file, so
        ' the unit gives the header and then nothing.
        IO.File.WriteAllBytes("unit.bin", Block.Take(Length).ToArray())
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
        Dim Until As Date
        Assert.True(RunSteps(20, Function()
                                     ' Until is pushed forward on every tick until the status
                                     ' reads Linking..., so the five-second wait counts from the
                                     ' first tick that sees it.
                                     Until = Now.AddSeconds(5)
                                     Return Form.ToolStrip_Status.Text = "Linking..."
                                 End Function,
                             Function() Now > Until,
                             Function() StopPolling(Form)))
        StopUnit(Unit, Form)
        ' Nothing from the block reaches the form: the version stays empty and Roll_Cmd keeps its
        ' unlinked 55.
        Assert.Equal("", Form.Version.Text)
        Assert.Equal("55", Form.Roll_Cmd.Text)
    End Sub

    <Fact>
    Public Sub AUnitThatStopsAnsweringIsLinkedAgain()
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
        ' SIGSTOP freezes the unit process so that it stops answering, and SIGCONT lets it answer
        ' again. The pattern matches the mono command line that StartUnit's socat starts.
        Assert.True(RunSteps(30, Function() Form.Version.Text = "3.1",
                             Function() Process.Start("pkill", "-STOP -f ""^mono .*GyroUnit.exe""").WaitForExit(5000),
                             Function() Form.ToolStrip_Status.Text = "Linking...",
                             Function() Process.Start("pkill", "-CONT -f ""^mono .*GyroUnit.exe""").WaitForExit(5000),
                             Function() Form.ToolStrip_Status.Text = "USB" AndAlso Not Form.link_chk_flg,
                             Function() PortHandles() = 1,
                             Function() StopPolling(Form)))
        StopUnit(Unit, Form)
    End Sub

    ' Unplugged, the unit is warned of once, and linked again once it is back.
    <Fact>
    Public Sub AnUnpluggedUnitIsLinkedAgainWhenBack()
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
        Dim Messages As New List(Of String)
        Assert.True(RunSteps(30, Function() Form.Version.Text = "3.1",
                             Function() Process.Start("kill", Unit.Id.ToString()).WaitForExit(5000),
                             Function()
                                 Messages.Add(CloseMessageBox())
                                 ' More than 60 ticks of polling would show any repeated warning
                                 ' before the status is checked.
                                 Return Messages.Count > 60 AndAlso Form.ToolStrip_Status.Text = "Check USB device"
                             End Function,
                             Function()
                                 ' Unit is reassigned so that StopUnit ends the new process.
                                 Unit = StartUnit("unit.bin")
                                 Return True
                             End Function,
                             Function() Form.ToolStrip_Status.Text = "USB",
                             Function() StopPolling(Form)))
        StopUnit(Unit, Form)
        Assert.Equal({"Do not unplug the device while 3GX program is running."}, Messages.Where(Function(Text) Text IsNot Nothing))
    End Sub

    ' A device whose port does not open is no link and brings no warning; the unit is linked once
    ' its port opens.
    <Fact>
    Public Sub APortThatDoesNotOpenIsNoLink()
        ' A plain empty file makes COM3 exist without being a port that opens.
        IO.File.WriteAllText("COM3", "")
        Dim Form As Form2 = NewForm2(2)
        Dim Unit As Process = Nothing
        Dim Messages As New List(Of String)
        Dim Status As String = Nothing, Linking As Boolean
        ' For 80 ticks the test records the status and the link flag, and gathers any message box.
        Assert.True(RunSteps(20, Function()
                                     Messages.Add(CloseMessageBox())
                                     Status = Form.ToolStrip_Status.Text
                                     Linking = Form.link_chk_flg
                                     Return Messages.Count > 80
                                 End Function,
                             Function()
                                 ' The file is replaced by a linked unit so the same form can be
                                 ' seen reaching USB.
                                 IO.File.Delete("COM3")
                                 Unit = StartUnit("unit.bin")
                                 Return True
                             End Function,
                             Function()
                                 Messages.Add(CloseMessageBox())
                                 Return Form.ToolStrip_Status.Text = "USB"
                             End Function,
                             Function() StopPolling(Form)))
        StopUnit(Unit, Form)
        Assert.Equal("Check USB device", Status)
        Assert.True(Linking)
        ' Across both phases no message box appeared, even though the status read Check USB
        ' device.
        Assert.Empty(Messages.Where(Function(Text) Text IsNot Nothing))
    End Sub
End Class
