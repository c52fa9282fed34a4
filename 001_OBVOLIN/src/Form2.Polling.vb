' Polls a serial link for a fixed 120-byte settings frame, checks its checksum, maps it onto the
' Data_Str structure and shows its values. It also writes the user's edits back in the same framed
' form. rec_setting_Click runs the whole loop while the port is open and keeps the form responsive
' with DoEvents. It calls Show_Joystick_And_Setting and show_setting to fill the controls, and
' Collect_User_Data to gather edits before a write. Apply_Click only raises send_flg; the write
' then happens in the loop on the next pass that reads a block in full. All of these methods share
' _Data_Str and the flags send_flg, down_grade, Read_Btn_Click and User_Change_Data_Flg.
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each pass sends "X", waits for the header "#C3G", reads the 120-byte body and shows it if
    ''' the checksum matches, then sends any pending write. The loop ends when the port closes or
    ''' after a down-grade write. DoEvents is called throughout, so clicks such as Apply or Read are
    ''' handled while this method is still running, and they only set flags that this loop reads.
    ''' </summary>
    Public Sub rec_setting_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Slots 1 to 3 are refreshed only after a "#" arrives, so the Loop Until test can pass
        ' only when a "#" is followed directly by "C", "3" and "G".
        Dim rec_str(3) As Char


        Dim rec_msg_byte(119) As Byte
        ' Counts header polls that failed in a row; it is reset to 0 only once a full header is
        ' received.
        Dim n_link_chk As UInt16 = 0

        While RS232.IsOpen

                ' Each try sends one "X" request and reads one character with a 1 s timeout; any
                ' character other than "#" simply leads to another request.
                Do
                    My.Application.DoEvents()
                    If Not RS232.IsOpen Then
                        Exit While
                    End If
                    Try
                        RS232.ReadTimeout = 1000
                        RS232.WriteTimeout = 1000
                        RS232.Write("X")
                        rec_str(0) = Chr(RS232.ReadChar)

                        If rec_str(0) = "#" Then
                            rec_str(1) = Chr(RS232.ReadChar)
                            rec_str(2) = Chr(RS232.ReadChar)
                            rec_str(3) = Chr(RS232.ReadChar)

                        End If

                    Catch ex As Exception
                        n_link_chk += 1

                        ' Update and Clean stay disabled from the first failed poll until a frame
                        ' passes its checksum and they are enabled again further down.
                        link_chk_flg = True
                        Update_Btn.Enabled = False
                        Clean.Enabled = False
                        rec_str(0) = Nothing
                        ' A closed port leaves the whole method here, not just the inner loop.
                        If Not RS232.IsOpen Then
                            ToolStrip_Status.BackgroundImage = My.Resources.Status_Yellow
                            ToolStrip_Status.Text = "Linking."
                            Exit Sub
                        Else
                            ' From the fifth failure in a row (count 5 > 4), connectBtn_Click is
                            ' called; the count is not reset here, so each later failure calls it
                            ' again until a header arrives.
                            If n_link_chk > 4 Then
                                ToolStrip_Status.BackgroundImage = My.Resources.Status_Yellow
                                ToolStrip_Status.Text = "Linking."
                                connectBtn_Click(sender, e)

                            End If
                        End If
                        ' Continue Do retests Loop Until with slot 0 cleared, so the test fails
                        ' and another "X" is sent.
                        Continue Do
                    End Try
                    My.Application.DoEvents()
                Loop Until (rec_str(0) = "#" And rec_str(1) = "C" And rec_str(2) = "3" And rec_str(3) = "G")
                n_link_chk = 0
                link_chk_flg = False
                ' The body gets a 2 s timeout per byte; the acknowledgement reads in the write
                ' step below run with this timeout as well.
                RS232.ReadTimeout = 2000
                ' ReDim gives a fresh zeroed array on every pass, so no byte from the previous
                ' frame survives into this one.
                ReDim rec_msg_byte(119)


                Try
                    For i = 0 To rec_msg_byte.Length - 1


                        rec_msg_byte(i) = RS232.ReadByte
                        My.Application.DoEvents()
                    Next
                Catch ex As Exception
                    ' With the port still open, a block cut short is dropped and the next pass
                    ' asks again.
                    If Not RS232.IsOpen Then
                        Exit While
                    End If
                    Continue While
                End Try
                ' The last of the 120 bytes is the checksum: the low 8 bits of the sum of the
                ' other 119. A sum of 300 gives 300 And 255 = 44, so byte 119 must be 44. On a
                ' mismatch nothing is shown, but the write step below still runs with the current
                ' _Data_Str.
                Dim uc_bSum As Byte = rec_msg_byte(rec_msg_byte.Length - 1)
                Dim uc_chk_sum As ULong = 0
                For ud_sdx = 0 To rec_msg_byte.Length - 2
                    uc_chk_sum += rec_msg_byte(ud_sdx)
                Next
                uc_chk_sum = uc_chk_sum And 255

                If uc_chk_sum = uc_bSum Then

                    Try
                        ToolStrip_Status.BackgroundImage = My.Resources.Status_Green
                        If check_USB = True Then
                            ToolStrip_Status.Text = "USB"
                        ElseIf check_BT = True Then
                            ToolStrip_Status.Text = "BlueTooth"
                        End If


                        ' Pinning stops the garbage collector from moving the array while
                        ' PtrToStructure reads from its address; Free releases the pin afterwards.
                        Dim handle As GCHandle = GCHandle.Alloc(rec_msg_byte, _
                            GCHandleType.Pinned)

                        ' The field layout declared in Data_Str decides which bytes of the frame
                        ' land in which field.
                        _Data_Str = DirectCast(Marshal.PtrToStructure _
                           (handle.AddrOfPinnedObject(), GetType(Data_Str)), _
                           Data_Str)
                        handle.Free()


                        ' This call clamps Yaw_Gain, Yaw_Dly and Yaw_RLimit, and scales Roll_Gain
                        ' and Ele_Gain, inside _Data_Str itself. The block as read is put back
                        ' after it, so a write sends the unit's own values and not these display
                        ' values.
                        Dim read_Data_Str As Data_Str = _Data_Str
                        Show_Joystick_And_Setting()
                        _Data_Str = read_Data_Str

                        ' While the user has unsaved edits, the settings fields are not
                        ' overwritten by each poll. After a Read click they are shown below,
                        ' with the confirmation.
                        If User_Change_Data_Flg = 0 And Not Read_Btn_Click Then
                            FoneBlack()
                            show_setting()
                        End If

                        ' An E250 value of 1 greys out and disables the rudder acceleration slider
                        ' and its field; any other value enables them.
                        If _Data_Str.E250 = 1 Then
                            slide_Rud_ACC.Appearance.BackColor = Color.LightGray
                            slide_Rud_ACC.Appearance.BackColor2 = Color.WhiteSmoke
                            slide_Rud_ACC.Enabled = False
                            Rud_ACC.Enabled = False
                        Else
                            slide_Rud_ACC.Appearance.BackColor = Color.DodgerBlue
                            slide_Rud_ACC.Appearance.BackColor2 = Color.MidnightBlue
                            slide_Rud_ACC.Enabled = True
                            Rud_ACC.Enabled = True
                        End If

                        Update_Btn.Enabled = True
                        Clean.Enabled = True

                        Select_Heli_Type()
                        ' show_setting runs here while Read_Btn_Click is still True, so its Yaw_D
                        ' on/off branch is applied on a Read.
                        If Read_Btn_Click = True Then
                            show_setting()
                            MsgBox("Read OK!")
                        End If

                        Read_Btn_Click = False


                        ' The RPM panel is refreshed only while the third tab (index 2) is active.
                        ' Main_rmp is RPM_Cmd divided by the gear rate and rounded by CInt, so
                        ' 2400 with a rate of 8 shows 300.
                        If Set_Speed_Group.ActiveTab.Index = 2 Then
                            Try

                                If Not Gear_rate.Text = "" Then
                                    Rpm_cmd.Text = _Data_Str.RPM_Cmd.ToString


                                    Dim RPM_Gear_D As Single
                                    RPM_Gear_D = Gear_rate.Text

                                    Main_rmp.Text = CInt(_Data_Str.RPM_Cmd / RPM_Gear_D).ToString

                                End If
                            Catch ex As Exception

                                Main_rmp.Text = ""
                                ' A non-numeric gear rate, or a rate of 0 (the quotient is
                                ' infinite and CInt throws), lands here. The write step below
                                ' still runs.
                            End Try

                        End If
                    Catch ex As Exception
                        ToolStrip_Status.BackgroundImage = My.Resources.Status_Red
                        ToolStrip_Status.Text = "Fail..."
                    End Try

                End If

                ' The write step needs only a full 120-byte read on this pass, not a matching
                ' checksum.
                If send_flg Then

                    ' If any text fails to parse, this shows a message and returns False. Nothing
                    ' is then written, a Clean request included, and the edits stay for the user
                    ' to mend.
                    If Not Collect_User_Data() Then
                        send_flg = 0 : down_grade = False : clean_flg = False
                        Continue While
                    End If
                    ' For a down-grade write the Empty field is zeroed before the frame is built.
                    If down_grade Then
                        _Data_Str.Empty = 0
                    End If
                    ' The buffer is as long as the marshalled structure. Copy fills every byte but
                    ' the last, and the last slot then gets a checksum computed the same way as on
                    ' the read side.
                    Dim rec_buff_byte(Marshal.SizeOf(_Data_Str) - 1) As Byte
                    Dim block_ptr As IntPtr = Marshal.AllocCoTaskMem(Marshal.SizeOf(_Data_Str))

                    Marshal.StructureToPtr(_Data_Str, block_ptr, False)
                    Marshal.Copy(block_ptr, rec_buff_byte, 0, Marshal.SizeOf(_Data_Str) - 1)
                    Marshal.FreeCoTaskMem(block_ptr)

                    Dim g_bSum_Data As ULong = 0
                    For g_k = 0 To rec_buff_byte.Length - 2
                        g_bSum_Data = g_bSum_Data + rec_buff_byte(g_k)
                    Next
                    g_bSum_Data = g_bSum_Data And 255

                    rec_buff_byte(rec_buff_byte.Length - 1) = g_bSum_Data

                    ' The frame goes out as the same four-character header followed by the body,
                    ' one byte per Write call.
                    RS232.Write("#C3G")
                    Dim k_check_number As UInteger = 0
                    For k_check_number = 0 To rec_buff_byte.Length - 1
                        RS232.Write(rec_buff_byte, k_check_number, 1)
                    Next
                    TimeDelay(100)
                    Dim rec_str2(1) As Char
                    Dim k_check_fail As Byte = 0
                    ' Waits for "O" followed by "K". Characters other than "O" are read and
                    ' dropped without counting as failures. Only a read timeout counts, and each
                    ' one resends the whole frame; the loop gives up after the fourth timeout
                    ' (count 4 > 3).
                    While 1
                        Try

                            rec_str2(0) = Chr(RS232.ReadChar)
                            If rec_str2(0) = "O" Then
                                rec_str2(1) = Chr(RS232.ReadChar)
                            End If

                        Catch ex As Exception
                            k_check_fail += 1
                            RS232.Write("#C3G")
                            For k_check_number = 0 To rec_buff_byte.Length - 1
                                RS232.Write(rec_buff_byte, k_check_number, 1)
                            Next
                            If k_check_fail > 3 Then
                                Exit While
                            End If
                            If rec_str2(0) = "O" And rec_str2(1) = "K" Then
                                Exit While
                            End If
                            Continue While

                        End Try
                        Windows.Forms.Application.DoEvents()
                        If rec_str2(0) = "O" And rec_str2(1) = "K" Then

                            Exit While
                        End If
                        If k_check_fail > 3 Then

                            Exit While
                        End If
                        If rec_str2(0) = "O" And rec_str2(1) = "K" Then
                            Exit While
                        End If

                    End While

                    ' These flags are cleared whether or not "OK" came back, so a failed write is
                    ' retried only through another Apply.
                    User_Change_Data_Flg = 0
                    Read_Btn_Click = False
                    send_flg = 0
                    If down_grade = False Then
                        ' Success needs the whole acknowledgement, "OK".
                        If rec_str2(0) = "O" And rec_str2(1) = "K" Then

                            MsgBox("Write OK!")
                        Else
                            MsgBox("Fail, Try again")
                        End If

                    Else
                        ' After a down-grade write, down_chk_2 is set and Exit While ends the
                        ' polling loop whatever the reply was; no message is shown.
                        down_chk_2 = True
                        down_grade = False
                        Exit While
                    End If


                End If
                My.Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Copies the stored settings into their text fields, converting the few values that are stored
    ''' in a coded form.
    ''' </summary>
    Public Sub show_setting()

        Try
            Roll_EXP_Level.Text = _Data_Str.Setting.index0.ToString

            Piro_Flag.Text = _Data_Str.Setting.index1.ToString
            Bell_Delay_Flag.Text = _Data_Str.Setting.index2.ToString
            Back.Text = _Data_Str.Setting.index3.ToString
            Cyclic_Pump.Text = _Data_Str.Setting.index4.ToString
            Pit_Pump.Text = _Data_Str.Setting.index5.ToString
            Rud_ACC.Text = _Data_Str.Setting.index6.ToString
            Roll_Cmd.Text = _Data_Str.Setting.index7.ToString
            Ale_Outring.Text = _Data_Str.Setting.index8.ToString
            Ele_Outring.Text = _Data_Str.Setting.index9.ToString
            Ele_D.Text = _Data_Str.Setting.index10.ToString
            Ele_Comp.Text = _Data_Str.Setting.index11.ToString
            Ele_Cmd.Text = _Data_Str.Setting.index12.ToString
            Cyclic_Soft.Text = _Data_Str.Setting.index13.ToString
            Pit_Soft.Text = _Data_Str.Setting.index14.ToString
            Ale_Comp.Text = _Data_Str.Setting.index15.ToString
            Yaw_Cmd.Text = _Data_Str.Setting.index16.ToString
            Yaw_P.Text = _Data_Str.Setting.index17.ToString
            Yaw_I.Text = _Data_Str.Setting.index18.ToString
            Yaw_D.Text = _Data_Str.Setting.index19.ToString
            Yaw_Comp.Text = _Data_Str.Setting.index20.ToString
            ' Piro_Opt is shown as 100 minus the stored value, so 70 shows as 30;
            ' Collect_User_Data maps 30 back to 70.
            Piro_Opt.Text = (-1 * (_Data_Str.Setting.index21 - 100)).ToString
            Bell_Delay.Text = _Data_Str.Setting.index22.ToString
            ' RPM_Gain also carries an on/off state: 0 to 100 means on and is shown as stored,
            ' while 1000 to 1100 means off and is shown less 1000, so 1050 shows 50 with the
            ' switch off. A value outside both ranges leaves the text and both flags unchanged.
            If _Data_Str.RPM_Gain >= 0 And _Data_Str.RPM_Gain <= 100 Then
                RPM_Gain.Text = (_Data_Str.RPM_Gain).ToString
                PictureBox39.BackgroundImage = My.Resources._on
                Label_RPM_Gain_2.Text = Main_9_8_0_str
                _on_off_flg = True
                RPM_Gain_On_Flg = True
            ElseIf _Data_Str.RPM_Gain >= 1000 And _Data_Str.RPM_Gain <= 1100 Then
                RPM_Gain.Text = (_Data_Str.RPM_Gain - 1000).ToString
                PictureBox39.BackgroundImage = My.Resources.off
                Label_RPM_Gain_2.Text = Main_9_8_1_str
                _on_off_flg = False
                RPM_Gain_On_Flg = False
            End If


            ' Runs only on a Read: a Yaw_D of "110" marks the D term as off, and Collect_User_Data
            ' writes 110 back while Yaw_D_Off is set. Both branches clear Read_Btn_Click.
            If Read_Btn_Click And Yaw_D.Text <> "110" Then

                PictureBox_Yaw_D_Flg.BackgroundImage = My.Resources._on
                slide_Yaw_D.Appearance.BackColor = Color.DodgerBlue
                slide_Yaw_D.Appearance.BackColor2 = Color.MidnightBlue
                slide_Yaw_D.Enabled = True
                Yaw_D.Enabled = True
                Yaw_D_Off = 0
                Read_Btn_Click = False
                Label14.Visible = False
            ElseIf Read_Btn_Click And Yaw_D.Text = "110" Then

                PictureBox_Yaw_D_Flg.BackgroundImage = My.Resources.off
                slide_Yaw_D.Appearance.BackColor = Color.LightGray
                slide_Yaw_D.Appearance.BackColor2 = Color.WhiteSmoke
                slide_Yaw_D.Enabled = False
                Yaw_D.Enabled = False
                Yaw_D_Off = 1
                Read_Btn_Click = False
                Label14.Visible = True
            End If
            User_Change_Data_Flg = 0
        Catch ex As Exception
            ' The flag is cleared on failure too; fields set before the exception keep their new
            ' text and the rest keep their old text.
            User_Change_Data_Flg = 0
        End Try


    End Sub

    ''' <summary>
    ''' Fills the rate, limit, gain and flag controls from _Data_Str, clamping each value to its
    ''' slider's range. Some of these values are written back into _Data_Str itself.
    ''' </summary>
    Public Sub Show_Joystick_And_Setting()
        Dim shown_Ail_Limit As Integer
        Dim shown_Ele_Limit As Integer

        Dim shown_Yaw_LLimit As Short

        Dim shown_Rate As Short

        shown_Rate = _Data_Str.Pit_Rate
        If shown_Rate >= 120 Then
            shown_Rate = 120
        End If
        If shown_Rate <= -120 Then
            shown_Rate = -120
        End If
        Pit_Rate.Text = shown_Rate.ToString


        ' Checked compared with 0 is true when the box is unchecked. When the box is checked, the
        ' slider shows the negated value while the text keeps the sign: a Pit_Rate of 150 is held
        ' at 120, and the slider shows -120.
        If CheckBox4.Checked = 0 Then
            slide_Pit_Rate.Value = shown_Rate
        End If
        If CheckBox4.Checked = True Then
            slide_Pit_Rate.Value = shown_Rate * -1
        End If

        shown_Rate = _Data_Str.Roll_Rate
        If shown_Rate >= 300 Then
            shown_Rate = 300
        End If
        If shown_Rate <= -300 Then
            shown_Rate = -300
        End If
        Roll_Rate.Text = shown_Rate.ToString

        If CheckBox1.Checked = 0 Then
            slide_Roll_Rate.Value = shown_Rate
        End If
        If CheckBox1.Checked = True Then
            slide_Roll_Rate.Value = shown_Rate * -1
        End If

        shown_Rate = _Data_Str.Ele_Rate
        If shown_Rate >= 300 Then
            shown_Rate = 300
        End If
        If shown_Rate <= -300 Then
            shown_Rate = -300
        End If
        Ele_Rate.Text = shown_Rate.ToString

        If CheckBox3.Checked = 0 Then
            slide_Ele_Rate.Value = shown_Rate
        End If
        If CheckBox3.Checked = True Then
            slide_Ele_Rate.Value = shown_Rate * -1
        End If


        shown_Rate = _Data_Str.Yaw_Rate
        If shown_Rate >= 600 Then
            shown_Rate = 600
        End If
        If shown_Rate <= -600 Then
            shown_Rate = -600
        End If
        Yaw_Rate.Text = shown_Rate.ToString

        If CheckBox2.Checked = 0 Then
            slide_Yaw_Rate.Value = shown_Rate
        End If
        If CheckBox2.Checked = True Then
            slide_Yaw_Rate.Value = shown_Rate * -1
        End If

        ' "/" yields a Double and the Integer assignment rounds it, so 5000 becomes 100; any
        ' result above 200 is held at 200, and any result below 0 is held at 0.
        shown_Ail_Limit = _Data_Str.Ail_Limit / 50
        If shown_Ail_Limit >= 200 Then
            shown_Ail_Limit = 200
        End If
        If shown_Ail_Limit <= 0 Then
            shown_Ail_Limit = 0
        End If
        Ail_Limit.Text = shown_Ail_Limit.ToString
        slide_Ail_Limit.Value = (Int(Ail_Limit.Text))


        shown_Ele_Limit = _Data_Str.Ele_Limit / 50
        If shown_Ele_Limit >= 200 Then
            shown_Ele_Limit = 200
        End If
        If shown_Ele_Limit <= 0 Then
            shown_Ele_Limit = 0
        End If
        Ele_Limit.Text = shown_Ele_Limit.ToString
        slide_Ele_Limit.Value = (Int(Ele_Limit.Text))

        ' E250 values of 0 and 1 both apply the same scaling: Roll_Gain × 0.59 and Ele_Gain ×
        ' 0.69, each clamped to 0–200, so a Roll_Gain of 200 becomes 118. Any other E250 value
        ' leaves both gains and their controls as they were.
        If _Data_Str.E250 = 0 Then


            _Data_Str.Roll_Gain = _Data_Str.Roll_Gain * 0.59
            If _Data_Str.Roll_Gain >= 200 Then
                _Data_Str.Roll_Gain = 200
            End If
            If _Data_Str.Roll_Gain <= 0 Then
                _Data_Str.Roll_Gain = 0
            End If
            Roll_Gain.Text = _Data_Str.Roll_Gain.ToString
            slide_Roll_Gain.Value = (Int(Roll_Gain.Text))


            _Data_Str.Ele_Gain = _Data_Str.Ele_Gain * 0.69
            If _Data_Str.Ele_Gain >= 200 Then
                _Data_Str.Ele_Gain = 200
            End If
            If _Data_Str.Ele_Gain <= 0 Then
                _Data_Str.Ele_Gain = 0
            End If
            Ele_Gain.Text = _Data_Str.Ele_Gain.ToString
            slide_Ele_Gain.Value = (Int(Ele_Gain.Text))
        ElseIf _Data_Str.E250 = 1 Then

            _Data_Str.Roll_Gain = _Data_Str.Roll_Gain * 0.59
            If _Data_Str.Roll_Gain >= 200 Then
                _Data_Str.Roll_Gain = 200
            End If
            If _Data_Str.Roll_Gain <= 0 Then
                _Data_Str.Roll_Gain = 0
            End If
            Roll_Gain.Text = _Data_Str.Roll_Gain.ToString
            slide_Roll_Gain.Value = (Int(Roll_Gain.Text))

            _Data_Str.Ele_Gain = _Data_Str.Ele_Gain * 0.69
            If _Data_Str.Ele_Gain >= 200 Then
                _Data_Str.Ele_Gain = 200
            End If
            If _Data_Str.Ele_Gain <= 0 Then
                _Data_Str.Ele_Gain = 0
            End If
            Ele_Gain.Text = _Data_Str.Ele_Gain.ToString
            slide_Ele_Gain.Value = (Int(Ele_Gain.Text))
        End If

        ' Yaw_Gain, Yaw_Dly and Yaw_RLimit are each held to 0–120 in place before they are shown.
        If _Data_Str.Yaw_Gain >= 120 Then
            _Data_Str.Yaw_Gain = 120
        End If
        If _Data_Str.Yaw_Gain <= 0 Then
            _Data_Str.Yaw_Gain = 0
        End If
        Yaw_Gain.Text = _Data_Str.Yaw_Gain.ToString
        slide_Yaw_Gain.Value = (Int(Yaw_Gain.Text))

        If _Data_Str.Yaw_Dly >= 120 Then
            _Data_Str.Yaw_Dly = 120
        End If
        If _Data_Str.Yaw_Dly <= 0 Then
            _Data_Str.Yaw_Dly = 0
        End If
        Yaw_Dly.Text = _Data_Str.Yaw_Dly.ToString
        slide_Yaw_Dly.Value = (Int(Yaw_Dly.Text))


        If _Data_Str.Yaw_RLimit >= 120 Then
            _Data_Str.Yaw_RLimit = 120
        End If
        If _Data_Str.Yaw_RLimit <= 0 Then
            _Data_Str.Yaw_RLimit = 0
        End If
        Yaw_RLimit.Text = _Data_Str.Yaw_RLimit.ToString
        slide_Yaw_Rlimit.Value = (Int(Yaw_RLimit.Text))

        ' Yaw_LLimit is shown negated and held to -120..0. A stored 50 shows as -50, 200 shows as
        ' -120, and any negative stored value shows as 0.
        shown_Yaw_LLimit = _Data_Str.Yaw_LLimit * -1
        If shown_Yaw_LLimit >= 0 Then
            shown_Yaw_LLimit = 0
        End If
        If shown_Yaw_LLimit <= -120 Then
            shown_Yaw_LLimit = -120
        End If
        Yaw_LLimit.Text = shown_Yaw_LLimit
        slide_Yaw_LLimit.Value = (Int(Yaw_LLimit.Text))


        Half_PWM.Text = _Data_Str.Half_PWM.ToString
        Digital.Text = _Data_Str.Digital.ToString
        E250.Text = _Data_Str.E250.ToString
        Yaw_Rev.Text = _Data_Str.Yaw_Rev.ToString
        Roll_Rev.Text = _Data_Str.Roll_Rev.ToString
        Ele_Rev.Text = _Data_Str.Ele_Rev.ToString
        CCPM_Normal.Text = _Data_Str.CCPM_Normal.ToString
        Version.Text = _Data_Str.Version.ToString

        ' These lines replace the raw numbers set just above with texts, but only for the values 0
        ' and 1; any other value keeps its number. Ele_Rev pairs its values with the opposite
        ' texts to Roll_Rev and Yaw_Rev.
        If _Data_Str.Roll_Rev = 1 Then
            Roll_Rev.Text = Main_12_1_str_1
        End If
        If _Data_Str.Roll_Rev = 0 Then
            Roll_Rev.Text = Main_12_1_str_0
        End If

        If _Data_Str.Ele_Rev = 1 Then
            Ele_Rev.Text = Main_12_1_str_0
        End If
        If _Data_Str.Ele_Rev = 0 Then
            Ele_Rev.Text = Main_12_1_str_1
        End If
        If _Data_Str.Yaw_Rev = 1 Then
            Yaw_Rev.Text = Main_12_1_str_1
        End If
        If _Data_Str.Yaw_Rev = 0 Then
            Yaw_Rev.Text = Main_12_1_str_0
        End If
        If _Data_Str.E250 = 1 Then
            E250.Text = Main_12_2_str_0
        End If
        If _Data_Str.E250 = 0 Then
            E250.Text = Main_12_2_str_1
        End If
        If _Data_Str.Digital = 1 Then
            Digital.Text = Main_12_3_str_0
        End If
        If _Data_Str.Digital = 0 Then
            Digital.Text = Main_12_3_str_1
        End If
        ' A Half_PWM of 1 is shown as 760 and a Half_PWM of 0 as 1520.
        If _Data_Str.Half_PWM = 1 Then
            Half_PWM.Text = "760"
        End If
        If _Data_Str.Half_PWM = 0 Then
            Half_PWM.Text = "1520"
        End If

        If _Data_Str.CCPM_Normal = 1 Then
            CCPM_Normal.Text = Main_12_4_str_0
        End If
        If _Data_Str.CCPM_Normal = 0 Then

            CCPM_Normal.Text = Main_12_4_str_1
        End If
        ' Version is stored in tenths, so 12 shows as "1.2". A stored 20 gives "2", which gets
        ' ".0" appended to make "2.0"; only one-character results get the suffix, so 100 shows as
        ' "10".
        Version.Text = CSng(_Data_Str.Version / 10)
        If Version.Text.Length = 1 Then
            Version.Text = Version.Text & ".0"
        End If

        ToolStrip_Firm.Text = Version.Text

    End Sub


    ''' <summary>
    ''' Only raises the flag; rec_setting_Click builds and sends the frame on its next full read.
    ''' </summary>
    Private Sub Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Apply.Click
        send_flg = True

    End Sub

    ''' <summary>
    ''' CInt throws on any text that is not a number, and rounds fractions. On the first failure a
    ''' message is shown and the function returns its default False; fields parsed before the
    ''' failure keep their new values in _Data_Str. Every successful call also sets Garbage_01 to 1.
    ''' </summary>
    Public Function Collect_User_Data() As Boolean
        Try


            _Data_Str.Setting.index0 = CInt(Roll_EXP_Level.Text)
            _Data_Str.Setting.index1 = CInt(Piro_Flag.Text)
            _Data_Str.Setting.index2 = CInt(Bell_Delay_Flag.Text)
            _Data_Str.Setting.index3 = CInt(Back.Text)
            _Data_Str.Setting.index4 = CInt(Cyclic_Pump.Text)
            _Data_Str.Setting.index5 = CInt(Pit_Pump.Text)
            _Data_Str.Setting.index6 = CInt(Rud_ACC.Text)
            _Data_Str.Setting.index7 = CInt(Roll_Cmd.Text)
            _Data_Str.Setting.index8 = CInt(Ale_Outring.Text)
            _Data_Str.Setting.index9 = CInt(Ele_Outring.Text)
            _Data_Str.Setting.index10 = CInt(Ele_D.Text)
            _Data_Str.Setting.index11 = CInt(Ele_Comp.Text)
            _Data_Str.Setting.index12 = CInt(Ele_Cmd.Text)
            _Data_Str.Setting.index13 = CInt(Cyclic_Soft.Text)
            _Data_Str.Setting.index14 = CInt(Pit_Soft.Text)
            _Data_Str.Setting.index15 = CInt(Ale_Comp.Text)
            _Data_Str.Setting.index16 = CInt(Yaw_Cmd.Text)
            _Data_Str.Setting.index17 = CInt(Yaw_P.Text)
            _Data_Str.Setting.index18 = CInt(Yaw_I.Text)
            _Data_Str.Setting.index19 = CInt(Yaw_D.Text)
            _Data_Str.Setting.index20 = CInt(Yaw_Comp.Text)
            _Data_Str.Setting.index21 = CInt(Piro_Opt.Text) * -1 + 100
            _Data_Str.Setting.index22 = CInt(Bell_Delay.Text)
            ' When the switch is off, 1000 is added back, the reverse of show_setting. CUShort
            ' throws on negative text, which is then reported the same way as a parse failure.
            If _on_off_flg = False Then
                _Data_Str.RPM_Gain = CUShort(RPM_Gain.Text) + 1000
            Else
                _Data_Str.RPM_Gain = CUShort(RPM_Gain.Text)

            End If
            If Yaw_D_Off Then
                _Data_Str.Setting.index19 = 110

            End If
            _Data_Str.Garbage_01 = 1
            Collect_User_Data = True
        Catch ex As Exception
            MsgBox("Please, Check All Data.")
            Exit Function
        End Try
    End Function

    Public Sub Select_Heli_Type()
    End Sub

End Class
