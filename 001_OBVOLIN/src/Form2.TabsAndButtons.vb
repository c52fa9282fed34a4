' Drives page navigation and the toolbar and button commands of Form2. Main_Group pages 1 to 5
' each walk through their sub-tabs by a step counter (LineStep, BalanceStep, TailGyroStep,
' SetSpeedStep, FlyStyleStep). Main_Group_SelectedTabChanged resets that counter to 1 on entry,
' and Back_Btn_Click lowers it, or sets it after selecting the previous page, before handing over
' to Conti_Btn_Click. Each sub-tab group records its index before and after a change and switches
' back to the earlier tab, so a sub-tab switch sticks only while Stop_Mouse_Click is True. The
' remaining handlers read settings, open and save a 26-line text file, launch an updater
' executable, open the manual and set the clean flags.
Imports System.IO.Ports

Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    '-----Back_btn-----
    Private Sub Back_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back_Btn.Click

        ' Pages 1 to 5 are handled the same way. On a later sub-tab the page's step counter drops
        ' by 2 and Conti_Btn_Click runs with it, so going back reuses the code that continue runs;
        ' for example, a LineStep of 3 becomes 1 before that call. If the subtraction throws, the
        ' counter is set to 0 instead.
        If Main_Group.ActiveTab.Index = 1 And Line_Tab_Group.ActiveTab.Index > 0 Then
            Try
                LineStep -= 2
            Catch ex As Exception
                LineStep = 0

            End Try
            Conti_Btn_Click(sender, e)
            Exit Sub
        ElseIf Main_Group.ActiveTab.Index = 1 And Line_Tab_Group.ActiveTab.Index = 0 Then
            ' This branch does not exit, so the checks below still run against whichever tab is
            ' active afterwards. The selection also fires Main_Group_SelectedTabChanged, which
            ' sets HomeStep to 1.
            Main_Group.Tabs(0).Selected = True
        End If

        If Main_Group.ActiveTab.Index = 2 And NO_Balance_Sys_Group.ActiveTab.Index > 0 Then
            Try
                BalanceStep -= 2
            Catch ex As Exception
                BalanceStep = 0
            End Try
            Conti_Btn_Click(sender, e)
            Exit Sub
        ElseIf Main_Group.ActiveTab.Index = 2 And NO_Balance_Sys_Group.ActiveTab.Index = 0 Then
            ' Going back from the first sub-tab of page 2 lands on a later step of page 1 rather
            ' than on its start.
            Main_Group.Tabs(1).Selected = True
            ' The step must be assigned after the selection. Selecting tab 1 runs
            ' Main_Group_SelectedTabChanged, which resets LineStep to 1, so assigning it first
            ' would be overwritten.
            LineStep = 4
            Conti_Btn_Click(sender, e)
            Exit Sub
        End If

        If Main_Group.ActiveTab.Index = 3 And Tail_Gyro_Group.ActiveTab.Index > 0 Then
            Try
                TailGyroStep -= 2
            Catch ex As Exception
                TailGyroStep = 0
            End Try
            Conti_Btn_Click(sender, e)
            Exit Sub
        ElseIf Main_Group.ActiveTab.Index = 3 And Tail_Gyro_Group.ActiveTab.Index = 0 Then
            Main_Group.Tabs(2).Selected = True
            ' The order is the same as above: the tab-change handler has just set BalanceStep to
            ' 1, and this line overrides it before Conti_Btn_Click reads it.
            BalanceStep = 9
            Conti_Btn_Click(sender, e)
            Exit Sub

        End If

        If Main_Group.ActiveTab.Index = 4 And Set_Speed_Group.ActiveTab.Index > 0 Then
            Try
                SetSpeedStep -= 2
            Catch ex As Exception
                SetSpeedStep = 0
            End Try
            Conti_Btn_Click(sender, e)
            Exit Sub

        ElseIf Main_Group.ActiveTab.Index = 4 And Set_Speed_Group.ActiveTab.Index = 0 Then
            Main_Group.Tabs(3).Selected = True
            ' TailGyroStep is set after the selection so that it survives the reset to 1 done by
            ' the tab-change handler.
            TailGyroStep = 9
            Conti_Btn_Click(sender, e)
            Exit Sub
        End If

        If Main_Group.ActiveTab.Index = 5 And Fly_style_setting.ActiveTab.Index > 0 Then
            Try
                FlyStyleStep -= 2
            Catch ex As Exception
                FlyStyleStep = 0
            End Try
            Conti_Btn_Click(sender, e)
            Exit Sub
        ElseIf Main_Group.ActiveTab.Index = 5 And Fly_style_setting.ActiveTab.Index = 0 Then
            Main_Group.Tabs(4).Selected = True
            ' SetSpeedStep gets 2 rather than 9. As in the other first-sub-tab cases, it is
            ' assigned after the selection so that it outlives the reset to 1, and Conti_Btn_Click
            ' runs last.
            SetSpeedStep = 2

            Conti_Btn_Click(sender, e)

        End If


    End Sub

    '-----Main Tab Group-----
    Private Sub Main_Group_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles Main_Group.SelectedTabChanged

        ' Both buttons are hidden on every tab change and shown again only by the tab 11 branch
        ' below, so leaving that tab always hides them.
        Update_Btn.Visible = False
        Clean.Visible = False

        ' Tab 0 is the start page: Back is greyed out and disabled, the media player plays and
        ' CheckBox5 is shown. Every other tab reverses these and stops playback.
        If Main_Group.ActiveTab.Index = 0 Then
            Back_Btn.BackgroundImage = My.Resources.back_g
            Back_Btn.Enabled = False
            MediaPlayer0.Ctlcontrols.play()


            CheckBox5.Visible = True

            HomeStep = 1


        Else
            Back_Btn.BackgroundImage = My.Resources.back_b
            Back_Btn.Enabled = True
            CheckBox5.Visible = False
            MediaPlayer0.Ctlcontrols.stop()

        End If

        ' Entering a page from 1 to 5 restarts its step counter at 1. Back_Btn_Click relies on
        ' this by assigning its own step value only after it selects the tab.
        If Main_Group.ActiveTab.Index = 1 Then
            LineStep = 1
        End If
        If Main_Group.ActiveTab.Index = 2 Then
            BalanceStep = 1
        End If
        If Main_Group.ActiveTab.Index = 3 Then
            TailGyroStep = 1
        End If
        If Main_Group.ActiveTab.Index = 4 Then
            SetSpeedStep = 1
        End If
        If Main_Group.ActiveTab.Index = 5 Then
            FlyStyleStep = 1
        End If


        ' Tabs 6 and above have no step sequence, so Continue and Back give way to Apply, Read and
        ' Default.
        If Main_Group.ActiveTab.Index >= 6 Then

            Conti_Btn.Visible = False
            Back_Btn.Visible = False
            Apply.Visible = True
            Read_Btn.Visible = True
            Default_Btn.Visible = True
        Else
            Conti_Btn.Visible = True
            Back_Btn.Visible = True
            Apply.Visible = False
            Read_Btn.Visible = False
            Default_Btn.Visible = False

        End If


        If Main_Group.ActiveTab.Index = 11 Then ' 資訊
            ' Tab 11 hides the three settings buttons again after the branch above showed them.
            Apply.Visible = False
            Read_Btn.Visible = False
            Default_Btn.Visible = False


            ' The update and clean buttons appear only when check_BT is False. Otherwise they stay
            ' hidden and the message box is shown each time this tab is entered.
            If check_BT = False Then


                Update_Btn.Visible = True
                Clean.Visible = True
            Else
                Update_Btn.Visible = False
                Clean.Visible = False


                MsgBox("Do not use the Bluetooth upgrade 3GX")

            End If
        End If
    End Sub
    '-----NO_Balance_Sys Group-----
    Private Sub NO_Balance_Sys_Group_ActiveTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangedEventArgs) Handles NO_Balance_Sys_Group.ActiveTabChanged
        Try
            ' ActiveTabChanging stores the index before a change and ActiveTabChanged stores the
            ' index after it, and SelectedTabChanged compares the two. If ActiveTab cannot be
            ' read, the exception is dropped and the stored index keeps its previous value.
            NO_act_index_2 = NO_Balance_Sys_Group.ActiveTab.Index

        Catch ex As Exception

        End Try

    End Sub
    Private Sub NO_Balance_Sys_Group_ActiveTabChanging(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangingEventArgs) Handles NO_Balance_Sys_Group.ActiveTabChanging

        Try
            ' This is read before the change takes effect, so it holds the tab being left.
            NO_act_index_1 = NO_Balance_Sys_Group.ActiveTab.Index

        Catch ex As Exception

        End Try
    End Sub
    Private Sub NO_Balance_Sys_Group_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles NO_Balance_Sys_Group.SelectedTabChanged
        ' When Stop_Mouse_Click is False and the tab really changed, the first pass sets the flag
        ' and reselects the tab being left, which undoes the switch. If that reselection raises
        ' this event again, the flag is already set, so that pass only clears it and returns, and
        ' the revert does not repeat.
        If Not Stop_Mouse_Click Then

            If NO_act_index_1 <> NO_act_index_2 Then
                If NO_differ_index_flg Then
                    NO_differ_index_flg = False
                    Exit Sub
                Else
                    NO_differ_index_flg = True
                    NO_Balance_Sys_Group.Tabs(NO_act_index_1).Selected = True
                End If

            End If
        End If
    End Sub

    '-----Mechical_Gruop-----
    Private Sub Mechical_Gruop_ActiveTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangedEventArgs) Handles Mechical_Gruop.ActiveTabChanged
        Try
            ' This is the same before-and-after index capture as the NO_Balance_Sys_Group pair,
            ' applied to Mechical_Gruop.
            Mec_act_index_2 = Mechical_Gruop.ActiveTab.Index

        Catch ex As Exception

        End Try

    End Sub
    Private Sub Mechical_Gruop_ActiveTabChanging(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangingEventArgs) Handles Mechical_Gruop.ActiveTabChanging

        Try
            Mec_act_index_1 = Mechical_Gruop.ActiveTab.Index

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is the same revert as in NO_Balance_Sys_Group_SelectedTabChanged, using the Mec_ fields
    ''' and Mec_differ_index_flg.
    ''' </summary>
    Private Sub Mechical_Gruop_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles Mechical_Gruop.SelectedTabChanged
        If Not Stop_Mouse_Click Then

            If Mec_act_index_1 <> Mec_act_index_2 Then


                If Mec_differ_index_flg Then
                    Mec_differ_index_flg = False
                    Exit Sub
                Else
                    Mec_differ_index_flg = True
                    Mechical_Gruop.Tabs(Mec_act_index_1).Selected = True
                End If

            End If
        End If
    End Sub
    '-----Ele_Group-----
    Private Sub Ele_Group_ActiveTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangedEventArgs) Handles Ele_Group.ActiveTabChanged
        Try
            Ele_act_index_2 = Ele_Group.ActiveTab.Index
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Ele_Group_ActiveTabChanging(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangingEventArgs) Handles Ele_Group.ActiveTabChanging

        Try
            Ele_act_index_1 = Ele_Group.ActiveTab.Index
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is the same revert using the Ele_ fields, so an Ele_Group switch is kept only while
    ''' Stop_Mouse_Click is True.
    ''' </summary>
    Private Sub Ele_Group_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles Ele_Group.SelectedTabChanged
        If Not Stop_Mouse_Click Then

            If Ele_act_index_1 <> Ele_act_index_2 Then


                If Ele_differ_index_flg Then
                    Ele_differ_index_flg = False
                    Exit Sub
                Else
                    Ele_differ_index_flg = True
                    Ele_Group.Tabs(Ele_act_index_1).Selected = True
                End If

            End If
        End If
    End Sub
    '-----Tail_Gyro_Group-----
    Private Sub Tail_Gyro_Group_ActiveTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangedEventArgs) Handles Tail_Gyro_Group.ActiveTabChanged
        Try
            Tail_act_index_2 = Tail_Gyro_Group.ActiveTab.Index

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Tail_Gyro_Group_ActiveTabChanging(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangingEventArgs) Handles Tail_Gyro_Group.ActiveTabChanging
        Try
            Tail_act_index_1 = Tail_Gyro_Group.ActiveTab.Index

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' This is the same revert using the Tail_ fields and Tail_differ_index_flg.
    ''' </summary>
    Private Sub Tail_Gyro_Group_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles Tail_Gyro_Group.SelectedTabChanged
        If Not Stop_Mouse_Click Then

            If Tail_act_index_1 <> Tail_act_index_2 Then
                If Tail_differ_index_flg Then
                    Tail_differ_index_flg = False
                    Exit Sub
                Else
                    Tail_differ_index_flg = True
                    Tail_Gyro_Group.Tabs(Tail_act_index_1).Selected = True
                End If

            End If
        End If
    End Sub


    '-----Tail_Servo_Group-----
    Private Sub Tail_Servo_Group_ActiveTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangedEventArgs) Handles Tail_Servo_Group.ActiveTabChanged
        Try
            TailServo_act_index_2 = Tail_Servo_Group.ActiveTab.Index

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Tail_Servo_Group_ActiveTabChanging(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangingEventArgs) Handles Tail_Servo_Group.ActiveTabChanging

        Try
            TailServo_act_index_1 = Tail_Servo_Group.ActiveTab.Index

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' This is the same revert for Tail_Servo_Group, using the TailServo_ fields.
    ''' </summary>
    Private Sub Tail_Servo_Group_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles Tail_Servo_Group.SelectedTabChanged
        If Not Stop_Mouse_Click Then

            If TailServo_act_index_1 <> TailServo_act_index_2 Then
                If TailServo_differ_index_flg Then
                    TailServo_differ_index_flg = False
                    Exit Sub
                Else
                    TailServo_differ_index_flg = True
                    Tail_Servo_Group.Tabs(TailServo_act_index_1).Selected = True
                End If

            End If
        End If
    End Sub
    '-----Fly_style_Group-----
    Private Sub Fly_style_ActiveTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangedEventArgs) Handles Fly_style_setting.ActiveTabChanged
        Try
            Fly_style_index_2 = Fly_style_setting.ActiveTab.Index

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Fly_style_ActiveTabChanging(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangingEventArgs) Handles Fly_style_setting.ActiveTabChanging

        Try
            Fly_style_index_1 = Fly_style_setting.ActiveTab.Index

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is the same revert for Fly_style_setting, using the Fly_style_ fields.
    ''' </summary>
    Private Sub Fly_style_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles Fly_style_setting.SelectedTabChanged
        If Not Stop_Mouse_Click Then

            If Fly_style_index_1 <> Fly_style_index_2 Then
                If Fly_style_differ_index_flg Then
                    Fly_style_differ_index_flg = False
                    Exit Sub
                Else
                    Fly_style_differ_index_flg = True
                    Fly_style_setting.Tabs(Fly_style_index_1).Selected = True
                End If

            End If

        End If

    End Sub
    '-----Set_Speed_Group-----
    Private Sub Set_Speed_Group_ActiveTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangedEventArgs) Handles Set_Speed_Group.ActiveTabChanged
        Try
            SetSpeed_act_index_2 = Set_Speed_Group.ActiveTab.Index

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Set_Speed_Group_ActiveTabChanging(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.ActiveTabChangingEventArgs) Handles Set_Speed_Group.ActiveTabChanging

        Try
            SetSpeed_act_index_1 = Set_Speed_Group.ActiveTab.Index

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is the same revert for Set_Speed_Group, using the SetSpeed_ fields.
    ''' </summary>
    Private Sub Set_Speed_Group_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles Set_Speed_Group.SelectedTabChanged
        If Not Stop_Mouse_Click Then

            If SetSpeed_act_index_1 <> SetSpeed_act_index_2 Then
                If SetSpeed_differ_index_flg Then
                    SetSpeed_differ_index_flg = False
                    Exit Sub
                Else
                    SetSpeed_differ_index_flg = True
                    Set_Speed_Group.Tabs(SetSpeed_act_index_1).Selected = True
                End If

            End If
        End If
    End Sub

    '-----Fly_style_setting-----
    Private Sub Fly_style_setting_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs)

    End Sub


    '-----Reald_btn-----
    Private Sub Readl_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_Btn.Click
        show_adv_setting_only() '-----read data only and not move directory-----

        ' Both flags are set after the read returns, so show_adv_setting_only runs with their
        ' earlier values.
        Read_Btn_Click = True

        read_btn_click_for_user_Flg = True
    End Sub

    '-----Print_btn-----
    Private Sub ToolStrip_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_Open.Click
        User_Click_Openfile_Flg = True
        User_Change_Data_Flg = True '----- the change data flg must be modified in the followinf fuction before pressing print_btn to call "Open_setting" the data can be updated-----
        Open_setting_Click(sender, e)
        ' Only the open-file flag is cleared afterwards; User_Change_Data_Flg stays True once the
        ' call returns.
        User_Click_Openfile_Flg = False
    End Sub
    '-----Save_btn-----
    Private Sub ToolStrip_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_Save.Click

        ' This copies the current controls into _Data_Str first, so the file gets what is on
        ' screen. Text that does not parse stops the save after its message.
        If Not Collect_User_Data() Then Exit Sub

        ' save_line has 26 slots (0 to 25). Slots 23 and 25 are never filled, and VB string
        ' concatenation treats Nothing as empty, so each is written as a bare ';' line.
        Dim save_line(25) As String
        Dim File_save As String
        Dim save_text As String
        Dim SaveFileDialog1 As SaveFileDialog
        Try

            ' Slots 0 to 22 take the 23 settings values in order, and each value's position in the
            ' file is the only thing that identifies it.
            save_line(0) = _Data_Str.Setting.index0.ToString
            save_line(1) = _Data_Str.Setting.index1.ToString
            save_line(2) = _Data_Str.Setting.index2.ToString
            save_line(3) = _Data_Str.Setting.index3.ToString
            save_line(4) = _Data_Str.Setting.index4.ToString
            save_line(5) = _Data_Str.Setting.index5.ToString
            save_line(6) = _Data_Str.Setting.index6.ToString
            save_line(7) = _Data_Str.Setting.index7.ToString
            save_line(8) = _Data_Str.Setting.index8.ToString
            save_line(9) = _Data_Str.Setting.index9.ToString
            save_line(10) = _Data_Str.Setting.index10.ToString
            save_line(11) = _Data_Str.Setting.index11.ToString
            save_line(12) = _Data_Str.Setting.index12.ToString
            save_line(13) = _Data_Str.Setting.index13.ToString
            save_line(14) = _Data_Str.Setting.index14.ToString
            save_line(15) = _Data_Str.Setting.index15.ToString
            save_line(16) = _Data_Str.Setting.index16.ToString
            save_line(17) = _Data_Str.Setting.index17.ToString
            save_line(18) = _Data_Str.Setting.index18.ToString
            save_line(19) = _Data_Str.Setting.index19.ToString
            save_line(20) = _Data_Str.Setting.index20.ToString
            save_line(21) = _Data_Str.Setting.index21.ToString
            save_line(22) = _Data_Str.Setting.index22.ToString
            ' Slot 24 keeps RPM_Gain as typed when _on_off_flg is True; otherwise 1000 is added,
            ' so '45' is saved as '1045'. Text that CUShort cannot convert (non-numeric, negative
            ' or above 65535) throws, and the Catch shows 'Error Value' before any dialog opens.
            If _on_off_flg = True Then
                save_line(24) = RPM_Gain.Text
            Else
                save_line(24) = (CUShort(RPM_Gain.Text) + 1000).ToString
            End If


            SaveFileDialog1 = New SaveFileDialog()
            SaveFileDialog1.Reset()                                                                       '初始化檔案對話方塊
            SaveFileDialog1.InitialDirectory = "C:\My_setting\3GX"                                       '開啟根目錄
            SaveFileDialog1.Filter = "txt檔(*.txt)|*.txt"                                                 '檔案過濾
            SaveFileDialog1.RestoreDirectory = True                                                       '顯示最近開啟檔案
            SaveFileDialog1.ShowDialog()                                                                  '顯示檔案開啟對話方塊
            File_save = SaveFileDialog1.FileName
            ' The text is built even when no file is chosen. Each value sits on its own
            ' CRLF-separated line ending in ';', with no line break after the last one.
            save_text = save_line(0) + ";" + vbCrLf _
            + save_line(1) + ";" + vbCrLf _
            + save_line(2) + ";" + vbCrLf _
            + save_line(3) + ";" + vbCrLf _
            + save_line(4) + ";" + vbCrLf _
            + save_line(5) + ";" + vbCrLf _
            + save_line(6) + ";" + vbCrLf _
            + save_line(7) + ";" + vbCrLf _
            + save_line(8) + ";" + vbCrLf _
            + save_line(9) + ";" + vbCrLf _
            + save_line(10) + ";" + vbCrLf _
            + save_line(11) + ";" + vbCrLf _
            + save_line(12) + ";" + vbCrLf _
            + save_line(13) + ";" + vbCrLf _
            + save_line(14) + ";" + vbCrLf _
            + save_line(15) + ";" + vbCrLf _
            + save_line(16) + ";" + vbCrLf _
            + save_line(17) + ";" + vbCrLf _
            + save_line(18) + ";" + vbCrLf _
            + save_line(19) + ";" + vbCrLf _
            + save_line(20) + ";" + vbCrLf _
            + save_line(21) + ";" + vbCrLf _
            + save_line(22) + ";" + vbCrLf _
            + save_line(23) + ";" + vbCrLf _
            + save_line(24) + ";" + vbCrLf _
            + save_line(25) + ";"

            ' Cancelling the dialog leaves FileName empty, so this test alone skips the write.
            ' WriteAllText replaces any existing file with the same name.
            If SaveFileDialog1.FileName <> "" Then                                                         '旗號判斷辨識有沒有檔案路徑

                System.IO.File.WriteAllText(File_save, save_text)                                             '儲存檔案

            End If

        Catch ex As Exception

            MsgBox("Error Value")
        End Try

    End Sub

    Private Sub Update_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Update_Btn.Click
        ' The path is relative, so the file is looked up in the process's current directory.
        getInfo = My.Computer.FileSystem.GetFileInfo("3GX.exe")
        ' The serial port is closed before the updater is chosen, and it stays closed even if the
        ' dialog is then cancelled.
        If RS232 IsNot Nothing AndAlso RS232.IsOpen Then
            RS232.Close()


        End If
        Dim UpdateName As String
        OpenFileDialog1.Reset()
        ' After Clean has set clean_flg, exactly one Update click starts in the Former folder. The
        ' flag is cleared here so that later clicks go back to Current.
        If clean_flg Then
            OpenFileDialog1.InitialDirectory = "C:\My_setting\3GX\MiteTor\Update\Former"

            clean_flg = False
        Else
            OpenFileDialog1.InitialDirectory = "C:\My_setting\3GX\MiteTor\Update\Current"
        End If
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "exe檔(*.exe)|*.exe"

        DialogResult = OpenFileDialog1.ShowDialog()              '開啟檔案對話方塊

        UpdateName = OpenFileDialog1.FileName
        ' An empty name or Cancel only sets update_noClick and leaves the form open.
        If UpdateName = Nothing Or DialogResult = Windows.Forms.DialogResult.Cancel Then
            update_noClick = True
        Else
            ' Quoting the path keeps any spaces in it from splitting the command. With Wait set to
            ' False, Shell returns at once and the form then closes.
            Shell(Chr(34) & UpdateName & Chr(34), AppWinStyle.NormalFocus, False)

            Close()
        End If

    End Sub

    Private Sub ToolStrip_instr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_instr.Click
        ' Manual_select is passed to the shell as it stands, so it opens with whatever program is
        ' registered for it.
        Process.Start(Manual_select)
    End Sub

    ' Yes sends the block with Empty zeroed on the next polling pass, which then ends the polling,
    ' and the next Update opens the Former folder.
    Private Sub Clean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clean.Click
        If MsgBox(Clean_MSG, vbYesNo) = vbYes Then
            ' Answering No leaves all three flags as they were.
            clean_flg = True : down_grade = True : send_flg = True
        End If
    End Sub
End Class
