' Drives Form2 as the program does: a Form2 in a chosen language, steps run from a timer so that
' they also run inside the modal dialogs and the polling loop that the program enters, and the
' unit stand-in linked as COM3 in the working directory (the run folder).
Friend Module Harness
    Function NewForm2(ByVal Language As Byte) As Form2
        OBVOLIN.My.MyProject.Forms.Form0.lang_select = Language
        Dim Form As New Form2()
        Form.Show()
        Return Form
    End Function

    ' Each step returns True when it is done; the next one runs on a later tick. Each step has a
    ' timer of its own, since a timer does not tick again while its own handler runs. The timers
    ' are kept for the next test: under Mono, timers made anew after a polling loop do not tick.
    Private ReadOnly Tickers As New List(Of Timer)
    Private Steps() As Func(Of Boolean) = {}
    Private Index As Integer
    Private Deadline As Date

    Function RunSteps(ByVal Seconds As Integer, ByVal ParamArray NewSteps() As Func(Of Boolean)) As Boolean
        Steps = NewSteps
        Index = 0
        Deadline = Now.AddSeconds(Seconds)
        Do While Tickers.Count < Steps.Length
            Dim Current As Integer = Tickers.Count
            Dim Ticker As New Timer With {.Interval = 50}
            AddHandler Ticker.Tick, Sub()
                                        ' Past the deadline the last step (which ends the polling) runs at once.
                                        If Now > Deadline And Index < Steps.Length - 1 Then Index = Steps.Length - 1
                                        If Index <> Current Or Current >= Steps.Length Then Return
                                        Index = Current + 1
                                        If Not Steps(Current)() AndAlso Index = Current + 1 Then Index = Current
                                    End Sub
            Tickers.Add(Ticker)
            Ticker.Start()
        Loop
        Do While Index < Steps.Length And Now < Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        RunSteps = Index >= Steps.Length And Now < Deadline
        Steps = New Func(Of Boolean)() {}
    End Function

    ' Closes the open message box, or presses its button Answer, and gives its text; Nothing while
    ' none is open.
    Function CloseMessageBox(Optional ByVal Answer As String = Nothing) As String
        For Each Open As Form In Application.OpenForms
            If Open.GetType().Name = "MessageBoxForm" Then
                Dim Text As String = Open.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Open)
                If Answer Is Nothing Then Open.Close() Else Open.Controls.OfType(Of Button).First(Function(Button) Button.Text = Answer).PerformClick()
                Return Text
            End If
        Next
        Return Nothing
    End Function

    ' Fills in the open file dialog's name box with FileName and presses its Save or Open button,
    ' or with no FileName presses Cancel. Listed gets the names the dialog shows.
    Function AnswerFileDialog(ByVal FileName As String, Optional ByRef Listed As String() = Nothing) As Boolean
        For Each Open As Form In Application.OpenForms
            If Open.GetType().Name = "DialogForm" Then
                Dim Controls As New List(Of Control) From {Open}
                For Index As Integer = 0 To Integer.MaxValue
                    If Index >= Controls.Count Then Exit For
                    Controls.AddRange(Controls(Index).Controls.Cast(Of Control))
                Next
                Listed = Controls.OfType(Of ListView).First().Items.Cast(Of ListViewItem).Select(Function(Item) Item.Text).ToArray()
                If FileName Is Nothing Then Return Click(Controls.OfType(Of Button).First(Function(Button) Button.Text = "Cancel"))
                Controls.OfType(Of ComboBox).First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                Controls.OfType(Of Button).First(Function(Button) Button.Text = "Save" Or Button.Text = "Open").PerformClick()
                Return True
            End If
        Next
        Return False
    End Function

    ' Writes a program at Path that creates the file Marker in the working folder when it runs.
    Function WriteProgram(ByVal Path As String, ByVal Marker As String) As String
        IO.File.WriteAllText(Path, "#!/bin/sh" & vbLf & "touch '" & IO.Path.GetFullPath(Marker) & "'" & vbLf)
        Process.Start("chmod", "+x """ & Path & """").WaitForExit()
        IO.File.Delete(Marker)
        Return IO.Path.GetFullPath(Path)
    End Function

    ' Whether the file FileName appears within a few seconds.
    Function Appears(ByVal FileName As String) As Boolean
        For Wait As Integer = 1 To 100
            If IO.File.Exists(FileName) Then Return True
            Threading.Thread.Sleep(50)
        Next
        Return False
    End Function

    Function Click(ByVal Target As Control) As Boolean
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Target, New Object() {EventArgs.Empty})
        Return True
    End Function

    Function Press(ByVal Item As ToolStripItem) As Boolean
        Item.PerformClick()
        Return True
    End Function

    ' Links the unit stand-in, keeping its block in Memory, as COM3 in the working directory.
    Function StartUnit(ByVal Memory As String) As Process
        Dim Unit As Process = Process.Start("socat", "PTY,link=COM3,raw,echo=0 EXEC:""mono " & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GyroUnit.exe") & " " & Memory & """")
        Appears("COM3")
        Return Unit
    End Function

    ' Ends the polling loops the way an unplugged cable does, without the warning (down_grade,
    ' which no loop clears as it returns, stands for a pending Clean), and returns.
    Function StopPolling(ByVal Form As Form2) As Boolean
        Form.down_grade = True
        CType(GetType(Form2).GetField("_RS232", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Form), IO.Ports.SerialPort).Close()
        Return True
    End Function

    ' How many files this process holds open on the pseudo-terminal linked as COM3.
    Function PortHandles() As Integer
        Dim Target As String = Output("readlink", "COM3").Trim()
        Return Output("ls", "-l /proc/" & Process.GetCurrentProcess().Id & "/fd").Split(vbLf).Count(Function(Line) Line.EndsWith("-> " & Target))
    End Function

    Function Output(ByVal Command As String, ByVal Arguments As String) As String
        Dim Started As Process = Process.Start(New ProcessStartInfo(Command, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Output = Started.StandardOutput.ReadToEnd()
        Started.WaitForExit()
    End Function

    Sub StopUnit(ByVal Unit As Process, ByVal Form As Form2)
        ' Timer1_Tick disposes Timer1 (which takes it out of the form's components) and enables it
        ' again, so disposing the form alone would leave it ticking.
        Form.Timer1.Enabled = False
        Form.Dispose()
        ' Ended with SIGTERM, socat removes the link and ends the unit.
        Process.Start("kill", Unit.Id.ToString()).WaitForExit()
        Unit.WaitForExit()
    End Sub
End Module
