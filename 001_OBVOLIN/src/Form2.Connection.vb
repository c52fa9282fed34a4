' Manages the settings form's serial link to a USB device and the data it exchanges. On load it
' applies the chosen language, offers newer-version pages, restores four sign checkboxes from a
' comma-separated file, loads a default settings file and starts Timer1. Each tick calls
' connectBtn_Click, which looks up the COM port of the first FTDI device, opens RS232 at 115200
' 8N1 and, on success, asks for the device settings through rec_setting_Click. rec_data then reads
' framed packets while working is set, checks a one-byte sum and clamps twelve 16-bit values into
' textboxes and sliders. Pro_value_Click checks the inputs, runs a character handshake, writes a
' 26-byte settings block with a sum byte, and on confirmation starts rec_data. RS232, check_USB
' and the Apply and rec_setting buttons are shared across all of these.
Imports System.IO
Imports System.IO.File
Imports System.Threading
Imports System.IO.Ports

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "Form & combobox show"
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Connecting is driven by Timer1, so the connect, file and manual-send controls start
        ' hidden; CheckBox5 is the one control here that is made visible.
        P1Input.Visible = False : TextBox1.Visible = False : cmbCOM.Visible = False : recall.Visible = False : cmbCOM.Visible = False : P1Input.Visible = False : Pro_value.Visible = False : rec_setting.Visible = False : ComboBox1.Visible = False : Save.Visible = False : connectBtn.Visible = False : recall.Visible = False : Open_setting.Visible = False : ComboBox2.Visible = False : Button8.Visible = False : Update_Btn.Visible = False : Clean.Visible = False : CheckBox5.Visible = True
        Update_Btn.Enabled = False : Clean.Enabled = False : Piro_Flag.Visible = False : Bell_Delay_Flag.Visible = False
        Roll_EXP_Level.Text = 0 : Rud_ACC.Text = 0 : PictureBox_Yaw_D_Flg.Visible = True : Main_Group.Tabs(6).Visible = True : Main_Group.Tabs(7).Visible = True : Main_Group.Tabs(8).Visible = True : Main_Group.Tabs(9).Visible = True : Label14.Visible = False
        Dim myFile As String = "C:\My_setting\3GX\MiteTor\Update\lang.txt"

        ' Each language choice 1 to 4 writes its number to lang.txt and applies that culture.
        ' Choice 3 leaves Manual_select unchanged, and any other value writes nothing and applies
        ' no culture.
        remenber_lang_int = Form0.lang_select
        Select Case Form0.lang_select
            Case 1
                System.IO.File.WriteAllText(myFile, "1")
                Manual_select = "C:\My_setting\3GX\MiteTor\Manual.mht"
                Culture_Tw()
            Case 2
                System.IO.File.WriteAllText(myFile, "2")
                Manual_select = "C:\My_setting\3GX\MiteTor\Manual.mht"
                Culture_En()
            Case 3
                System.IO.File.WriteAllText(myFile, "3")
                Culture_Pl()
            Case 4
                System.IO.File.WriteAllText(myFile, "4")
                Manual_select = "C:\My_setting\3GX\MiteTor\Manual_ch.mht"
                Culture_Ch()
        End Select

        '更新視窗
        Dim result As Object
        ' The version strings are compared as whole numbers, so "12" counts as newer than "9",
        ' which a text comparison would not give. Yes opens a page and closes the form only for
        ' languages 1 and 2; for any other language the load simply continues.
        If CInt(Form0.Now_3GX_Update_Version_Str) > CInt(Form0._3GX_Update_Version_Str) Then
            result = MsgBox("3GX Update has new Version", vbYesNo)
            If result = vbYes Then
                Select Case Form0.lang_select
                    Case 1 : Process.Start("http://www.vendor.example/html/CH/3gx_update/3gx_update.html") : Close()
                    Case 2 : Process.Start("http://www.vendor.example/html/3gx_update/3gx_update.html") : Close()
                    Case Else
                End Select
            End If
        End If

        ' This second check uses the program's own version strings, so both prompts can appear
        ' during one load.
        If CInt(Form0.Now_3GX_Version_Str) > CInt(Form0._3GX_Version_Str) Then
            result = MsgBox("3GX has new Version", vbYesNo)
            If result = vbYes Then
                Select Case Form0.lang_select
                    Case 1 : Process.Start("http://www.vendor.example/html/CH/3gx_update/3gx_update.html") : Close()
                    Case 2 : Process.Start("http://www.vendor.example/html/3gx_update/3gx_update.html") : Close()
                    Case Else
                End Select
            End If
        End If

        InitializeToolTips()
        ' The file must hold at least four comma-separated fields that read as Booleans. Fields 0
        ' to 3 go to CheckBox1, CheckBox3, CheckBox2 and CheckBox4, which rec_data later uses to
        ' flip the sign of the roll, elevator, yaw and pitch sliders.
        Dim Rev_value As String = System.IO.File.ReadAllText("C:\My_setting\3GX\MiteTor\rev_v1.2.txt")
        Dim Split_value() As String = Rev_value.Split(",".ToCharArray)

        If Split_value(0) = False Then
            CheckBox1.Checked = False
        End If
        If Split_value(0) = True Then
            CheckBox1.Checked = True
        End If

        If Split_value(1) = False Then
            CheckBox3.Checked = False
        End If
        If Split_value(1) = True Then
            CheckBox3.Checked = True
        End If

        If Split_value(2) = False Then
            CheckBox2.Checked = False
        End If
        If Split_value(2) = True Then
            CheckBox2.Checked = True
        End If

        If Split_value(3) = False Then
            CheckBox4.Checked = False
        End If
        If Split_value(3) = True Then
            CheckBox4.Checked = True
        End If
        ' fname holds the default path only while Open_setting_Click runs, so that handler loads
        ' this file; it is cleared afterwards so a later call does not see this path.
        fname = "C:\My_setting\3GX\MiteTor\default_1175.txt" : Open_setting_Click(sender, e) : fname = ""
        ' The send buttons stay off until rec_data has read a full frame, which turns them back
        ' on.
        Apply.Enabled = False : rec_setting.Enabled = False
        Bell_Delay_Flag_TextChanged(sender, e)

        ' The first connect attempt comes two seconds after the form loads.
        Timer1.Enabled = True
        Timer1.Interval = 2000
    End Sub
#End Region
#Region "auto load rec_setting"  'timer1
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer first means no tick can start a second connect while this one is
        ' running and pumping messages.
        Timer1.Enabled = False : Timer1.Dispose()
        Call connectBtn_Click(sender, e)
        Timer1.Enabled = True
    End Sub

#End Region
    ''' <summary>
    ''' connectBtn_Click has no Handles clause; it is reached from Timer1_Tick and, after the unplug
    ''' warning below, from itself.
    ''' </summary>
    Private Sub connectBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim status As FT_STATUS
        Dim devID As Short
        ToolStrip_Status.BackgroundImage = My.Resources.Status_Yellow
        ToolStrip_Status.Text = "Linking..."
        ToolStrip_txtStatus.Image = My.Resources._3GX_c
        Try
            ' Only the first FTDI device (index 0) is tried. Its handle is used just to look up
            ' the COM number and is closed before SerialPort opens the same device. A link counts
            ' only while the device is found and its port opens.
            check_USB = False
            status = FT_Open(0, m_hPort)
            If status = FT_STATUS.FT_OK Then
                FT_GetComPortNumber(m_hPort, devID)
                ' The device number becomes the port name, e.g. a devID of 5 gives "COM5".
                mPortName = ("COM" + devID.ToString())
                FT_Close(m_hPort)

                Try
                    'connect RS232
                    mBaudRate = 115200
                    mParity = Parity.None
                    mDataBit = 8
                    mStopbit = StopBits.One
                    ' A port still open from an earlier link is closed first, so the device is
                    ' held once.
                    rs232close()
                    RS232 = New SerialPort(mPortName, mBaudRate, mParity, mDataBit, mStopbit)
                    RS232.Encoding = System.Text.Encoding.ASCII
                    If RS232.IsOpen = False Then
                        RS232.Open()
                    Else : End
                    End If
                    ' check_USB turns True only once Open has returned. An exception from Open is
                    ' caught silently and leaves it False, so the call ends in the no-device
                    ' branch.
                    check_USB = True
                Catch ex As Exception
                End Try

                ' Timer1 is stopped once a device answers, but Timer1_Tick still turns it back on
                ' when this call returns.
                Timer1.Enabled = False
            End If
        Catch ex As Exception
            ' Only failures outside the inner Try are shown here, such as an error raised by the
            ' FTDI calls.
            MsgBox(ex.Message)
        End Try

        ' check_BT is never set in this file, so here a link means FT_Open succeeded and the port
        ' opened.
        If check_BT = True Or check_USB = True Then
            ' These flags are reset before rec_setting_Click fetches the device's current
            ' settings.
            P6box_flg = True
            User_Change_Data_Flg = False
            PIC_Change_Data_Flg = False
            Call rec_setting_Click(sender, e)
            ToolStrip_Status.BackgroundImage = My.Resources.Status_Yellow
            ToolStrip_Status.Text = "Check USB device"

            ' update_noClick works once: when it is set it is cleared, and this connect ends
            ' without the checks below.
            If update_noClick = True Then
                update_noClick = False
                Exit Sub
            End If


            Try

                ' If neither down_grade nor down_chk_2 is set, the user is warned, the port is
                ' released and connecting starts again right away through recursion, so every pass
                ' through here shows the warning again. down_chk_2 is also cleared after one use.
                If down_grade = False And down_chk_2 = False Then
                    MsgBox("Do not unplug the device while 3GX program is running.")
                    RS232.Dispose() : Call connectBtn_Click(sender, e)
                    Exit Sub
                End If
                If down_chk_2 = True Then
                    down_chk_2 = False : Exit Sub
                End If
            Catch ex As Exception
                MsgBox(ex.ToString())
            End Try

        Else
            Try
                ' link_chk_flg marks that this attempt found no device.
                link_chk_flg = True
                ToolStrip_Status.Text = "Check USB device"
                Update_Btn.Enabled = False
                Clean.Enabled = False
                check_BT = False
                check_USB = False

                ' With no device found, the flags are cleared and the port is released. The
                ' connect is tried again when Timer1, which Timer1_Tick enables after every
                ' connect, next ticks.
                RS232.Dispose()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' TimeDelay waits DT milliseconds while still pumping messages. For example, TimeDelay(10)
    ''' returns once TickCount has moved on by at least 10. Other handlers, timer ticks included,
    ''' can run during the wait.
    ''' </summary>
    Private Sub TimeDelay(ByVal DT As Integer)
        Dim Ti As Integer
        Ti = Environment.TickCount() '程式剛執行時的時鐘刻度
        Do Until Environment.TickCount() - Ti >= DT
            Windows.Forms.Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Textbox1New moves the caret to the end of the log so the newest line is in view.
    ''' </summary>
    Public Sub Textbox1New()
        TextBox1.SelectionStart = TextBox1.Text.Length
        TextBox1.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' rec_data reads frames for as long as working is True. Each frame is '#', two marker bytes
    ''' and then bytes 3 to 36, where byte 36 must equal the low 8 bits of the sum of bytes 0 to 35.
    ''' For example, if bytes 0 to 35 add up to &amp;H1234, byte 36 must be &amp;H34.
    ''' </summary>
    Public Sub rec_data()
        ' Counter only counts frames and goes back to 0 once it passes 100000.
        Dim Counter As UInt64 = 0
        Try
            While working
                My.Application.DoEvents()
                Dim aryData(36) As Byte
                ' A timeout while hunting for '#' closes the port and returns without a message. A
                ' timeout in any later read reaches the outer Catch instead, which logs "Fail to
                ' connect...." and closes the port.
                RS232.ReadTimeout = 6000

                Try
                    Do
                        Windows.Forms.Application.DoEvents()
                        aryData(0) = RS232.ReadChar()
                    Loop While aryData(0) <> Asc("#")

                Catch ex As Exception
                    rs232close()
                    Exit Sub
                End Try


                aryData(1) = RS232.ReadChar()
                aryData(2) = RS232.ReadChar()
                ' After '#', the frame must carry &H44 then &H41. A mismatch, or a checksum
                ' mismatch, drops the frame and goes back to hunting for the next '#'.
                If aryData(1) <> &H44 Or aryData(2) <> &H41 Then
                    Continue While
                End If
                RS232.ReadTimeout = 6000

                For LoopIndex As Integer = 3 To 36
                    ' The payload is read with ReadByte, which returns the raw byte value without
                    ' going through the port's text encoding.
                    aryData(LoopIndex) = RS232.ReadByte()
                Next

                Counter = Counter + 1
                ' The buttons are enabled once a frame has been read in full, before its checksum
                ' is checked.
                Apply.Enabled = True
                rec_setting.Enabled = True

                If Counter > 100000 Then
                    Counter = 0
                End If

                Dim Checksum As UInt32 = 0

                For j As Integer = 0 To 35
                    Checksum = Checksum + aryData(j)
                Next
                Checksum = Checksum And &HFF

                If Checksum <> aryData(36) Then
                    Continue While
                End If
                ' Byte 10 carries the version in tenths, so a value of 12 is shown as "1.2".
                Version.Text = CSng(aryData(10) / 10).ToString()


                ' Word n is built by BitConverter from bytes n*2+10 and n*2+11, so word 1 comes
                ' from bytes 12 and 13 and word 12 from bytes 34 and 35.
                For wordc As Integer = 1 To 12
                    Dim rt_byte(1) As Byte
                    Dim rt_value As Int16
                    Array.Copy(aryData, wordc * 2 + 10, rt_byte, 0, 2)
                    rt_value = BitConverter.ToInt16(rt_byte, 0)

                    Select Case wordc
                        Case 1
                            ' The roll rate is clamped to ±300. A checked CheckBox1 negates only
                            ' the slider value, so a raw 350 shows as 300 in the text and -300 on
                            ' the slider. The slider's range has to accept both signs.
                            If rt_value >= 300 Then
                                rt_value = 300
                            End If
                            If rt_value <= -300 Then
                                rt_value = -300
                            End If
                            Roll_Rate.Text = rt_value
                            If CheckBox1.Checked = False Then
                                slide_Roll_Rate.Value = rt_value
                            Else
                                slide_Roll_Rate.Value = rt_value * -1
                            End If

                        ' The elevator rate is handled the same way, with CheckBox3 as its sign
                        ' switch.
                        Case 2
                            If rt_value >= 300 Then
                                rt_value = 300
                            End If
                            If rt_value <= -300 Then
                                rt_value = -300
                            End If
                            Ele_Rate.Text = rt_value
                            If CheckBox3.Checked = False Then
                                slide_Ele_Rate.Value = rt_value
                            Else
                                slide_Ele_Rate.Value = rt_value * -1
                            End If

                        ' The pitch rate is clamped to ±120, and CheckBox4 flips the slider.
                        Case 3
                            If rt_value >= 120 Then
                                rt_value = 120
                            End If
                            If rt_value <= -120 Then
                                rt_value = -120
                            End If
                            Pit_Rate.Text = rt_value
                            If CheckBox4.Checked = False Then
                                slide_Pit_Rate.Value = rt_value
                            Else
                                slide_Pit_Rate.Value = rt_value * -1
                            End If

                        ' The yaw rate has the widest range, ±600, and CheckBox2 flips the slider.
                        Case 4
                            If rt_value >= 600 Then
                                rt_value = 600
                            End If
                            If rt_value <= -600 Then
                                rt_value = -600
                            End If
                            Yaw_Rate.Text = rt_value
                            If CheckBox2.Checked = False Then
                                slide_Yaw_Rate.Value = rt_value
                            Else
                                slide_Yaw_Rate.Value = rt_value * -1
                            End If

                        ' Words 5 to 8 are clamped to 0 to 120 and shown without any sign change.
                        Case 5
                            If rt_value >= 120 Then
                                rt_value = 120
                            End If
                            If rt_value <= 0 Then
                                rt_value = 0
                            End If
                            Yaw_Dly.Text = rt_value
                            slide_Yaw_Dly.Value = rt_value
                        Case 6
                            If rt_value >= 120 Then
                                rt_value = 120
                            End If
                            If rt_value <= 0 Then
                                rt_value = 0
                            End If
                            Ele_Gain.Text = rt_value
                            slide_Ele_Gain.Value = rt_value
                        Case 7
                            If rt_value >= 120 Then
                                rt_value = 120
                            End If
                            If rt_value <= 0 Then
                                rt_value = 0
                            End If
                            Roll_Gain.Text = rt_value
                            slide_Roll_Gain.Value = rt_value
                        Case 8
                            If rt_value >= 120 Then
                                rt_value = 120
                            End If
                            If rt_value <= 0 Then
                                rt_value = 0
                            End If
                            Yaw_RLimit.Text = rt_value
                            slide_Yaw_Rlimit.Value = rt_value
                        ' Word 9 is negated before it is clamped to the range -120 to 0. A raw 50
                        ' becomes -50, while a raw -10 becomes 10 and is then clamped to 0.
                        Case 9
                            rt_value = rt_value * -1
                            If rt_value >= 0 Then
                                rt_value = 0
                            End If
                            If rt_value <= -120 Then
                                rt_value = -120
                            End If
                            Yaw_LLimit.Text = rt_value
                            slide_Yaw_LLimit.Value = rt_value
                        ' Words 10 and 11 write to the same Roll_Gain and Ele_Gain controls as
                        ' words 7 and 6, with a wider 0 to 200 range. Because they are handled
                        ' later in the loop, their values are the ones left on screen.
                        Case 10
                            If rt_value >= 200 Then
                                rt_value = 200
                            End If
                            If rt_value <= 0 Then
                                rt_value = 0
                            End If

                            Roll_Gain.Text = rt_value
                            slide_Roll_Gain.Value = rt_value
                        Case 11
                            If rt_value >= 200 Then
                                rt_value = 200
                            End If
                            If rt_value <= 0 Then
                                rt_value = 0
                            End If

                            Ele_Gain.Text = rt_value
                            slide_Ele_Gain.Value = rt_value
                        ' Word 12, the yaw gain, is clamped to 0 to 120.
                        Case 12
                            If rt_value >= 120 Then
                                rt_value = 120
                            End If
                            If rt_value <= 0 Then
                                rt_value = 0
                            End If
                            Yaw_Gain.Text = rt_value
                            slide_Yaw_Gain.Value = rt_value
                    End Select
                Next
            End While
        Catch ex As Exception
            TextBox1.Text = ""
            TextBox1.Text = "Fail to connect...."
            rs232close()
            Exit Sub
        End Try
        ' Focus only moves here when the loop ends because working has turned False; every error
        ' path has already returned.
        connectBtn.Focus()


    End Sub

    ''' <summary>
    ''' rec_data_25byte reads 26 bytes with a 5 second timeout per byte and shows any read error in
    ''' a message box.
    ''' </summary>
    Public Sub rec_data_25byte()

        TextBox1.Text = ""
        Try

            Dim rec_bytes(25) As Byte
            RS232.ReadTimeout = 5000

            For LoopIndex As Integer = 0 To 25
                rec_bytes(LoopIndex) = RS232.ReadByte()
                My.Application.DoEvents()
            Next

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

#Region "Online value"
    Private Sub Pro_value_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim TimeOutTimer As Integer
        Const maxWait As Integer = 6
        Dim originalData(25) As Byte
        Dim error_text(25) As String

        ' Error text is collected from each validated input; the slot numbers only hold the
        ' messages. Slots left unset stay Nothing, which VB treats as equal to "", so only a real
        ' error message stops the send.
        error_text(0) = ErrorProvider1.GetError(Roll_EXP_Level)
        error_text(3) = ErrorProvider1.GetError(P1Input)
        error_text(4) = ErrorProvider1.GetError(Back)
        error_text(6) = ErrorProvider1.GetError(Ale_Outring)
        error_text(7) = ErrorProvider1.GetError(Ele_Outring)
        error_text(8) = ErrorProvider1.GetError(Roll_Cmd)
        error_text(13) = ErrorProvider1.GetError(Ele_Cmd)
        error_text(17) = ErrorProvider1.GetError(Bell_Delay)
        error_text(18) = ErrorProvider1.GetError(Yaw_Cmd)
        error_text(19) = ErrorProvider1.GetError(Yaw_P)
        error_text(20) = ErrorProvider1.GetError(Yaw_I)
        error_text(21) = ErrorProvider1.GetError(Yaw_D)
        error_text(23) = ErrorProvider1.GetError(Rud_ACC)
        error_text(24) = ErrorProvider1.GetError(Piro_Opt)
        For k As UInt16 = 0 To 25
            If error_text(k) <> "" Then
                Apply.Enabled = False
                MsgBox("Error setting value.Check again!")
                Exit Sub
            End If
        Next

        TextBox1.Text = TextBox1.Text + "Searcheing..." + vbCrLf
        Dim nextChar As String
        ' Reading whatever is waiting clears stale input before the handshake starts.
        nextChar = RS232.ReadExisting()
        TimeOutTimer = Environment.TickCount
        Dim G_char As Integer
        G_char = 0
        ' The handshake sends '$', waits for 'G', then sends '#' and 'R'. The reply to 'R' is
        ' logged with "__02" after it.
        RS232.Write("$")
        TimeDelay(10)
        Do
            ' Only this first handshake has a 6 second (maxWait) limit. On expiry the port is
            ' closed and both send buttons are disabled. A character is read only once one has
            ' arrived, so a silent device cannot hold the loop past that limit.
            If (Environment.TickCount - TimeOutTimer) / 1000 > maxWait Then
                rs232close() : Apply.Enabled = False : rec_setting.Enabled = False
                Exit Sub
            End If
            If RS232.BytesToRead > 0 Then G_char = RS232.ReadChar()
            Windows.Forms.Application.DoEvents()
        Loop Until Chr(G_char) = "G"
        RS232.Write("#")
        TimeDelay(10)
        nextChar = RS232.ReadExisting()
        RS232.Write("R")
        TimeDelay(10)
        nextChar = RS232.ReadExisting()
        If nextChar.Length > 0 Then
            TextBox1.Text = TextBox1.Text + nextChar + "__02" + vbCrLf
            Call Textbox1New()
        End If

        ' The 26-byte block uses fixed positions, and bytes 1, 10 to 13, 15 to 17 and 22 are sent
        ' as zero. Each text must convert to a value from 0 to 255, or CByte throws here, outside
        ' any Try.
        originalData(0) = CByte(Roll_EXP_Level.Text)
        originalData(2) = CByte(Piro_Flag.Text)
        originalData(3) = CByte(Bell_Delay_Flag.Text)
        originalData(4) = check_update
        originalData(5) = CByte(Back.Text)
        originalData(6) = CByte(Ale_Outring.Text)
        originalData(7) = CByte(Ele_Outring.Text)
        originalData(8) = CByte(Rud_ACC.Text)
        originalData(9) = CByte(Roll_Cmd.Text)
        originalData(14) = CByte(Ele_Cmd.Text)
        originalData(18) = CByte(Yaw_Cmd.Text)
        originalData(19) = CByte(Yaw_P.Text)
        originalData(20) = CByte(Yaw_I.Text)
        originalData(21) = CByte(Yaw_D.Text)
        originalData(23) = CByte(Piro_Opt.Text)
        originalData(24) = CByte(Bell_Delay.Text)

        Dim sum_originalData As UInt32
        sum_originalData = 0
        For i As Integer = 0 To 24
            ' And binds more loosely than +, so the sum is cut to 8 bits at each step. For
            ' example, 250 plus 10 becomes 4, which leaves byte 25 as the sum of bytes 0 to 24 mod
            ' 256.
            sum_originalData = sum_originalData + originalData(i) And &HFF
        Next i
        originalData(25) = sum_originalData

        ' The block is written one byte at a time, in order from 0 to 25.
        For p1 As Integer = 0 To 25

            RS232.Write(originalData, p1, 1)
        Next
        FoneBlack()

        Try
            ' Confirmation sends '$', then '#', then 'K'. Only a final reply of 71, the character
            ' 'G', starts the live read in rec_data; any other reply or any exception logs
            ' "Fail...".
            RS232.Write("$")
            TimeDelay(500)
            Do
                G_char = RS232.ReadChar() : Windows.Forms.Application.DoEvents()
            Loop Until Chr(G_char) = "G"
            RS232.Write("#")
            TimeDelay(10)
            RS232.ReadTimeout = 6000
            G_char = RS232.ReadChar()
            RS232.Write("K")
            TimeDelay(10)
            RS232.ReadTimeout = 6000
            G_char = RS232.ReadChar()
            If G_char = 71 Then
                Pro_value.Focus()
                rec_data()
            Else
                TextBox1.Text = TextBox1.Text + "Fail..." + vbCrLf
                Exit Sub
            End If
            ' This line runs only after rec_data has returned.
            Call Textbox1New()
        Catch ex As Exception
            TextBox1.Text = TextBox1.Text + "Fail..." + vbCrLf
            Exit Sub
        End Try
        connectBtn.Focus()

    End Sub
#End Region

End Class
