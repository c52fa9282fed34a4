' Closing Form2 ends the whole program (its FormClosing handler calls End), so the close runs in a
' child test run of its own, and this test reads what it left.
Public Class ClosingTests
    Public Sub New()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("RUN_FOLDER")
    End Sub

    <Fact>
    Public Sub ClosingForm2SavesThePreferences()
        Dim Runner As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe")
        Dim Child As New ProcessStartInfo("mono", """" & Runner & """ """ & GetType(ClosingTests).Assembly.Location & """ -noshadow -method OBVOLIN.Tests.ClosingTests.ChildClosesForm2") With {.UseShellExecute = False}
        Child.EnvironmentVariables("CLOSING_CHILD") = "1"
        Dim Run As Process = Process.Start(Child)
        Assert.True(Run.WaitForExit(60000))
        Assert.Equal(0, Run.ExitCode)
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
End Class
