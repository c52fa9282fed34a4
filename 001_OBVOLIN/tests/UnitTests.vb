' The jobs that talk to the unit, through Form2 and the driver stand-in, against the unit
' stand-in on a pseudo-terminal.
Public Class UnitTests
    Public Sub New()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("RUN_FOLDER")
        IO.File.Delete("unit.bin")
    End Sub

    <Fact>
    Public Sub ConnectsAndShowsTheUnitsSettings()
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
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
        EditAndPress = Message & " " & Form.Roll_Cmd.Text
    End Function

    <Fact>
    Public Sub ApplyWritesToTheUnit()
        Assert.Equal("Write OK! 66", EditAndPress("66", Function(Form) Form.Apply))
        Assert.Equal(66, IO.File.ReadAllBytes("unit.bin")(7))
    End Sub

    <Fact>
    Public Sub ReadShowsTheUnitsValues()
        Assert.Equal("Read OK! 60", EditAndPress("12", Function(Form) Form.Read_Btn))
    End Sub

    <Fact>
    Public Sub BlockWithAWrongChecksumIsNotShown()
        Dim Block(119) As Byte
        Block(52) = 31
        Block(119) = 1
        IO.File.WriteAllBytes("unit.bin", Block)
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
        Dim Polls As Integer
        Assert.True(RunSteps(20, Function() Form.ToolStrip_Status.Text = "Linking...",
                             Function()
                                 Polls += 1
                                 Return Polls > 40
                             End Function,
                             Function() StopPolling(Form)))
        StopUnit(Unit, Form)
        Assert.Equal("", Form.Version.Text)
        Assert.Equal("55", Form.Roll_Cmd.Text)
    End Sub

    <Fact>
    Public Sub AUnitThatStopsAnsweringIsLinkedAgain()
        Dim Unit As Process = StartUnit("unit.bin")
        Dim Form As Form2 = NewForm2(2)
        Assert.True(RunSteps(30, Function() Form.Version.Text = "3.1",
                             Function() Process.Start("pkill", "-STOP -f ""^mono .*GyroUnit.exe""").WaitForExit(5000),
                             Function() Form.link_chk_flg,
                             Function() Process.Start("pkill", "-CONT -f ""^mono .*GyroUnit.exe""").WaitForExit(5000),
                             Function() Form.ToolStrip_Status.Text = "USB" AndAlso Not Form.link_chk_flg,
                             Function() StopPolling(Form)))
        StopUnit(Unit, Form)
    End Sub
End Class
