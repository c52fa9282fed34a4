' Closing Form2 ends the whole program (its FormClosing handler calls End), so the jobs that close
' it run in a child test run of their own, and each test reads what its child left.
Public Class ClosingTests
    Public Sub New()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("RUN_FOLDER")
    End Sub

    ' Runs the test named Method in a child test run and waits for it to end well.
    Private Sub RunChild(ByVal Method As String)
        Dim Runner As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe")
        Dim Child As New ProcessStartInfo("mono", """" & Runner & """ """ & GetType(ClosingTests).Assembly.Location & """ -noshadow -method OBVOLIN.Tests.ClosingTests." & Method) With {.UseShellExecute = False}
        Child.EnvironmentVariables("CLOSING_CHILD") = "1"
        Dim Run As Process = Process.Start(Child)
        Assert.True(Run.WaitForExit(60000))
        Assert.Equal(0, Run.ExitCode)
    End Sub

    <Fact>
    Public Sub ClosingForm2SavesThePreferences()
        RunChild("ChildClosesForm2")
        Assert.Equal("False,True,True,False,3,True", IO.File.ReadAllText("C:\My_setting\3GX\MiteTor\rev_v1.2.txt"))
    End Sub

    ' The child: Form2 in Polish, the check boxes changed, then closed as the user closes it.
    <Fact>
    Public Sub ChildClosesForm2()
        If Environment.GetEnvironmentVariable("CLOSING_CHILD") <> "1" Then Return
        Dim Form As Form2 = NewForm2(3)
        Form.CheckBox1.Checked = False
        Form.CheckBox3.Checked = True
        Form.CheckBox5.Checked = True
        Form.Close()
    End Sub

    <Fact>
    Public Sub UpdateRunsTheChosenUpdaterAndEnds()
        WriteProgram("C:/My_setting/3GX/MiteTor/Update/Current/updater.exe", "updater-ran")
        RunChild("ChildChoosesAnUpdater")
        Assert.True(Appears("updater-ran"))
    End Sub

    ' The child: Update, and the updater chosen by its name in the folder the dialog opens.
    <Fact>
    Public Sub ChildChoosesAnUpdater()
        If Environment.GetEnvironmentVariable("CLOSING_CHILD") <> "1" Then Return
        Dim Form As Form2 = NewForm2(2)
        RunSteps(20, Function() Click(Form.Update_Btn), Function() AnswerFileDialog("updater.exe"))
        Assert.Fail("Update left the program running")
    End Sub
End Class
