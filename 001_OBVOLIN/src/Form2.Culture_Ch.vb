' Switches the form's wording to the Chinese set by copying strings from the CH resource class
' onto controls and into string fields of the form. Culture_Ch does this in one straight pass:
' toolbar items and buttons first, then the captions of each tab group by index, then the label
' pairs of each parameter page, and last the message and tip texts kept in fields. Controls show
' their new text at once, while the fields only store strings and nothing here displays them.
' Three embedded browsers are also pointed at addresses taken from the same resources, so those
' pages start loading as part of the switch.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' There is no branching. If any step throws, for example on a tab index past a group's tab
    ''' count or on a bad address, the remaining assignments are skipped and those controls keep
    ''' their earlier text, so the order of lines decides what stays untranslated.
    ''' </summary>
    Private Sub Culture_Ch()

        ' Each target has its own resource key and the two names need not match, so a renamed
        ' control or key only has to be changed on its own side of the assignment.
        ToolStrip_Open.Text = My.Resources.CH.Open
        ToolStrip_Save.Text = My.Resources.CH.Save
        ToolStrip_txtFirm.Text = My.Resources.CH.Firm
        ToolStrip_txtStatus.Text = My.Resources.CH.Status
        ToolStrip_instr.Text = My.Resources.CH.Manual

        Clean.Text = My.Resources.CH.Clean_Btn
        Update_Btn.Text = My.Resources.CH.Update_Btn
        ' Clean_MSG is a field, not a control, so this changes nothing on screen; a read after
        ' this call gets the Chinese text, and a copy taken earlier keeps the old string.
        Clean_MSG = My.Resources.CH.Clean_MSG
        ' Captions are set by position, so Main_Group must hold at least twelve tabs, indices 0 to
        ' 11. Reordering tabs in the designer shifts which caption lands on which page: if the
        ' fourth tab is moved to the front, it becomes Tabs(0) and receives Main_group_0's text.
        Main_Group.Tabs(0).Text = My.Resources.CH.Main_group_0
        Main_Group.Tabs(1).Text = My.Resources.CH.Main_group_01
        Main_Group.Tabs(2).Text = My.Resources.CH.Main_group_02
        Main_Group.Tabs(3).Text = My.Resources.CH.Main_group_03
        Main_Group.Tabs(4).Text = My.Resources.CH.Main_group_04
        Main_Group.Tabs(5).Text = My.Resources.CH.Main_group_05
        Main_Group.Tabs(6).Text = My.Resources.CH.Main_group_06
        Main_Group.Tabs(7).Text = My.Resources.CH.Main_group_07
        Main_Group.Tabs(8).Text = My.Resources.CH.Main_group_08
        Main_Group.Tabs(9).Text = My.Resources.CH.Main_group_09
        Main_Group.Tabs(10).Text = My.Resources.CH.Main_group_10
        Main_Group.Tabs(11).Text = My.Resources.CH.Main_group_11

        ' Line_Tab_Group needs five tabs, 0 to 4, and its keys drop the leading zero used by
        ' Main_Group, so Line_group_1 pairs with Tabs(1).
        Line_Tab_Group.Tabs(0).Text = My.Resources.CH.Line_group_0
        Line_Tab_Group.Tabs(1).Text = My.Resources.CH.Line_group_1
        Line_Tab_Group.Tabs(2).Text = My.Resources.CH.Line_group_2
        Line_Tab_Group.Tabs(3).Text = My.Resources.CH.Line_group_3
        Line_Tab_Group.Tabs(4).Text = My.Resources.CH.Line_group_4


        '摇杆量度分页
        NO_Balance_Sys_Group.Tabs(0).Text = My.Resources.CH.NO_group_0
        ' Six tabs are expected here, 0 to 5. An index past the group's tab count throws and stops
        ' the method before the later groups are translated.
        NO_Balance_Sys_Group.Tabs(1).Text = My.Resources.CH.NO_group_1
        NO_Balance_Sys_Group.Tabs(2).Text = My.Resources.CH.NO_group_2
        NO_Balance_Sys_Group.Tabs(3).Text = My.Resources.CH.NO_group_3
        NO_Balance_Sys_Group.Tabs(4).Text = My.Resources.CH.NO_group_4
        NO_Balance_Sys_Group.Tabs(5).Text = My.Resources.CH.NO_group_5
        '机械组

        Mechical_Gruop.Tabs(0).Text = My.Resources.CH.Me_group_0
        ' Mechical_Gruop, spelled as declared, takes four captions from the Me_group keys.
        Mechical_Gruop.Tabs(1).Text = My.Resources.CH.Me_group_1
        Mechical_Gruop.Tabs(2).Text = My.Resources.CH.Me_group_2
        Mechical_Gruop.Tabs(3).Text = My.Resources.CH.Me_group_3
        '电子组
        Ele_Group.Tabs(0).Text = My.Resources.CH.Ele_group_0
        ' Ele_Group needs only two tabs.
        Ele_Group.Tabs(1).Text = My.Resources.CH.Ele_group_1

        '尾锆组
        Tail_Gyro_Group.Tabs(0).Text = My.Resources.CH.Tail_Gyro_group_0
        ' Tail_Gyro_Group is the largest group after Main_Group, with nine captions, indices 0 to
        ' 8.
        Tail_Gyro_Group.Tabs(1).Text = My.Resources.CH.Tail_Gyro_group_1
        Tail_Gyro_Group.Tabs(2).Text = My.Resources.CH.Tail_Gyro_group_2
        Tail_Gyro_Group.Tabs(3).Text = My.Resources.CH.Tail_Gyro_group_3
        Tail_Gyro_Group.Tabs(4).Text = My.Resources.CH.Tail_Gyro_group_4
        Tail_Gyro_Group.Tabs(5).Text = My.Resources.CH.Tail_Gyro_group_5
        Tail_Gyro_Group.Tabs(6).Text = My.Resources.CH.Tail_Gyro_group_6
        Tail_Gyro_Group.Tabs(7).Text = My.Resources.CH.Tail_Gyro_group_7
        Tail_Gyro_Group.Tabs(8).Text = My.Resources.CH.Tail_Gyro_group_8

        ' Tail_Servo_Group takes two captions, Set_Speed_Group three and Fly_style_setting six,
        ' each paired with the key of the same index.
        Tail_Servo_Group.Tabs(0).Text = My.Resources.CH.Tail_Servo_group_0
        Tail_Servo_Group.Tabs(1).Text = My.Resources.CH.Tail_Servo_group_1
        '油门读数设置
        Set_Speed_Group.Tabs(0).Text = My.Resources.CH.Set_Speed_group_0
        Set_Speed_Group.Tabs(1).Text = My.Resources.CH.Set_Speed_group_1
        Set_Speed_Group.Tabs(2).Text = My.Resources.CH.Set_Speed_group_2
        '飞行参数设置；
        Fly_style_setting.Tabs(0).Text = My.Resources.CH.Fly_style_setting_group_0
        Fly_style_setting.Tabs(1).Text = My.Resources.CH.Fly_style_setting_group_1
        Fly_style_setting.Tabs(2).Text = My.Resources.CH.Fly_style_setting_group_2
        Fly_style_setting.Tabs(3).Text = My.Resources.CH.Fly_style_setting_group_3
        Fly_style_setting.Tabs(4).Text = My.Resources.CH.Fly_style_setting_group_4
        Fly_style_setting.Tabs(5).Text = My.Resources.CH.Fly_style_setting_group_5


        '参数界面
        Main_1_L1.Text = My.Resources.CH.Main_1_L1
        ' The second string for this page is an address, not text. New System.Uri throws
        ' UriFormatException unless it parses as an absolute URI, and Navigate only starts the
        ' load, so the method goes on without waiting for the page.
        WebBrowser1.Navigate(New System.Uri(My.Resources.CH.Main_1_L2))

        ' Most parameter pages pair an L1 and an L2 control named after the page's position in
        ' Main_Group, and each key name matches its control name one to one.
        Main_2_0_L1.Text = My.Resources.CH.Main_2_0_L1
        Main_2_0_L2.Text = My.Resources.CH.Main_2_0_L2

        Main_2_1_L1.Text = My.Resources.CH.Main_2_1_L1
        ' WebBrowser2 and WebBrowser3 follow the same pattern. Each of the three browser pages
        ' therefore depends on its L2 key holding a valid address, while other pages use L2 as
        ' plain label text.
        WebBrowser2.Navigate(New System.Uri(My.Resources.CH.Main_2_1_L2))

        Main_2_2_L1.Text = My.Resources.CH.Main_2_2_L1
        WebBrowser3.Navigate(New System.Uri(My.Resources.CH.Main_2_2_L2))

        Main_2_3_L1.Text = My.Resources.CH.Main_2_3_L1
        Main_2_3_L2.Text = My.Resources.CH.Main_2_3_L2

        Main_2_4_L1.Text = My.Resources.CH.Main_2_4_L1
        Main_2_4_L2.Text = My.Resources.CH.Main_2_4_L2

        Main_3_1_L1.Text = My.Resources.CH.Main_3_1_L1
        Main_3_1_L2.Text = My.Resources.CH.Main_3_1_L2

        ' Pages with several entries add a third index level, for example Main_3_2_1 to Main_3_2_4
        ' for four entries on one page.
        Main_3_2_1_L1.Text = My.Resources.CH.Main_3_2_1_L1
        Main_3_2_1_L2.Text = My.Resources.CH.Main_3_2_1_L2
        Main_3_2_2_L1.Text = My.Resources.CH.Main_3_2_2_L1
        Main_3_2_2_L2.Text = My.Resources.CH.Main_3_2_2_L2
        Main_3_2_3_L1.Text = My.Resources.CH.Main_3_2_3_L1
        Main_3_2_3_L2.Text = My.Resources.CH.Main_3_2_3_L2
        Main_3_2_4_L1.Text = My.Resources.CH.Main_3_2_4_L1
        Main_3_2_4_L2.Text = My.Resources.CH.Main_3_2_4_L2

        Main_3_3_1_L1.Text = My.Resources.CH.Main_3_3_1_L1
        Main_3_3_1_L2.Text = My.Resources.CH.Main_3_3_1_L2
        Main_3_3_2_L1.Text = My.Resources.CH.Main_3_3_2_L1
        Main_3_3_2_L2.Text = My.Resources.CH.Main_3_3_2_L2

        Main_3_4_L1.Text = My.Resources.CH.Main_3_4_L1
        Main_3_4_L2.Text = My.Resources.CH.Main_3_4_L2

        Main_3_5_L1.Text = My.Resources.CH.Main_3_5_L1
        Main_3_5_L2.Text = My.Resources.CH.Main_3_5_L2

        Main_3_6_L1.Text = My.Resources.CH.Main_3_6_L1
        Main_3_6_L2.Text = My.Resources.CH.Main_3_6_L2

        Main_4_1_L1.Text = My.Resources.CH.Main_4_1_L1
        Main_4_1_L2.Text = My.Resources.CH.Main_4_1_L2

        Main_4_2_L1.Text = My.Resources.CH.Main_4_2_L1
        Main_4_2_L2.Text = My.Resources.CH.Main_4_2_L2

        Main_4_3_L1.Text = My.Resources.CH.Main_4_3_L1
        Main_4_3_L2.Text = My.Resources.CH.Main_4_3_L2

        Main_4_4_L1.Text = My.Resources.CH.Main_4_4_L1
        Main_4_4_L2.Text = My.Resources.CH.Main_4_4_L2

        Main_4_5_L1.Text = My.Resources.CH.Main_4_5_L1
        Main_4_5_L2.Text = My.Resources.CH.Main_4_5_L2

        Main_4_6_1_L1.Text = My.Resources.CH.Main_4_6_1_L1
        Main_4_6_1_L2.Text = My.Resources.CH.Main_4_6_1_L2
        Main_4_6_2_L1.Text = My.Resources.CH.Main_4_6_2_L1
        Main_4_6_2_L2.Text = My.Resources.CH.Main_4_6_2_L2

        Main_4_7_1_L1.Text = My.Resources.CH.Main_4_7_1_L1
        Main_4_7_1_L2.Text = My.Resources.CH.Main_4_7_1_L2
        Main_4_8_L1.Text = My.Resources.CH.Main_4_8_L1
        Main_4_8_L2.Text = My.Resources.CH.Main_4_8_L2
        Main_4_9_L1.Text = My.Resources.CH.Main_4_9_L1
        Main_4_9_L2.Text = My.Resources.CH.Main_4_9_L2

        Main_5_0_L1.Text = My.Resources.CH.Main_5_0_L1
        Main_5_0_L2.Text = My.Resources.CH.Main_5_0_L2
        Main_5_1_L1.Text = My.Resources.CH.Main_5_1_L1
        Main_5_1_L2.Text = My.Resources.CH.Main_5_1_L2
        Main_5_2_L1.Text = My.Resources.CH.Main_5_2_L1
        Main_5_2_L2.Text = My.Resources.CH.Main_5_2_L2
        ' Main_5_2 carries three extra R controls besides its L1 and L2 pair.
        Main_5_2_R1.Text = My.Resources.CH.Main_5_2_R1
        Main_5_2_R2.Text = My.Resources.CH.Main_5_2_R2
        Main_5_2_R3.Text = My.Resources.CH.Main_5_2_R3

        Main_6_0_L1.Text = My.Resources.CH.Main_6_0_L1
        Main_6_0_L2.Text = My.Resources.CH.Main_6_0_L2
        Main_6_1_L1.Text = My.Resources.CH.Main_6_1_L1
        Main_6_1_L2.Text = My.Resources.CH.Main_6_1_L2
        Main_6_2_L1.Text = My.Resources.CH.Main_6_2_L1
        Main_6_2_L2.Text = My.Resources.CH.Main_6_2_L2
        Main_6_3_L1.Text = My.Resources.CH.Main_6_3_L1
        Main_6_3_L2.Text = My.Resources.CH.Main_6_3_L2
        Main_6_4_L1.Text = My.Resources.CH.Main_6_4_L1
        Main_6_4_L2.Text = My.Resources.CH.Main_6_4_L2
        Main_6_5_L1.Text = My.Resources.CH.Main_6_5_L1
        Main_6_5_L2.Text = My.Resources.CH.Main_6_5_L2

        ' Labels named after parameters get their captions here; the Tip_ strings with matching
        ' names are filled into fields further down.
        Label_Note.Text = My.Resources.CH.Label_Note
        Label_Ele_Cmd.Text = My.Resources.CH.Label_Ele_Cmd
        Label_Roll_Cmd.Text = My.Resources.CH.Label_Roll_Cmd
        Label_Ale_Outring.Text = My.Resources.CH.Label_Ale_Outring
        Label_Ele_Outring.Text = My.Resources.CH.Label_Ele_Outring
        Label_Pit_Soft.Text = My.Resources.CH.Label_Pit_Soft
        Label_Cyclic_Soft.Text = My.Resources.CH.Label_Cyclic_Soft
        Label_Pit_Pump.Text = My.Resources.CH.Label_Pit_Pump
        Label_Cyclic_Pump.Text = My.Resources.CH.Label_Cyclic_Pump
        Label_Ele_Comp.Text = My.Resources.CH.Label_Ele_Comp
        Label_Ale_Comp.Text = My.Resources.CH.Label_Ale_Comp
        Label_Back.Text = My.Resources.CH.Label_Back
        Label_Roll_Exp_Level.Text = My.Resources.CH.Label_Roll_Exp_Level
        Label_Bell_Delay.Text = My.Resources.CH.Label_Bell_Delay
        Label_Piro_Opt.Text = My.Resources.CH.Label_Piro_Opt
        Label_Piro_Flag.Text = My.Resources.CH.Label_Piro_Flag
        Label_Yaw_I.Text = My.Resources.CH.Label_Yaw_I
        ' The control Label_Rud_ACC is fed from the key Label_Rud_Acc. The difference in case has
        ' no effect, because Visual Basic identifiers ignore case.
        Label_Rud_ACC.Text = My.Resources.CH.Label_Rud_Acc
        Label_RPM_Gain.Text = My.Resources.CH.Label_RPM_Gain
        ' Main_9_8_0_str and Main_9_8_1_str are fields holding two alternative strings; only their
        ' content changes here, not any displayed control.
        Main_9_8_0_str = My.Resources.CH.Main_9_8_0_str
        Main_9_8_1_str = My.Resources.CH.Main_9_8_1_str

        Main_11_1.Text = My.Resources.CH.Main_11_1
        Main_11_2.Text = My.Resources.CH.Main_11_2
        Main_11_3.Text = My.Resources.CH.Main_11_3
        Main_11_4.Text = My.Resources.CH.Main_11_4

        Main_12_1.Text = My.Resources.CH.Main_12_1
        ' The Main_12 labels are assigned in string order (1, then 10 to 16, then 2 to 9). Order
        ' does not matter because each line is independent of the others.
        Main_12_10.Text = My.Resources.CH.Main_12_10
        Main_12_11.Text = My.Resources.CH.Main_12_11
        Main_12_12.Text = My.Resources.CH.Main_12_12
        Main_12_13.Text = My.Resources.CH.Main_12_13
        Main_12_14.Text = My.Resources.CH.Main_12_14
        Main_12_15.Text = My.Resources.CH.Main_12_15
        Main_12_16.Text = My.Resources.CH.Main_12_16
        Main_12_2.Text = My.Resources.CH.Main_12_2
        Main_12_3.Text = My.Resources.CH.Main_12_3
        Main_12_4.Text = My.Resources.CH.Main_12_4
        Main_12_5.Text = My.Resources.CH.Main_12_5
        Main_12_6.Text = My.Resources.CH.Main_12_6
        Main_12_7.Text = My.Resources.CH.Main_12_7
        Main_12_8.Text = My.Resources.CH.Main_12_8
        Main_12_9.Text = My.Resources.CH.Main_12_9

        ' Main_12_1 to Main_12_4 each get a pair of strings, _str_0 and _str_1, stored in fields
        ' rather than shown on a control.
        Main_12_1_str_0 = My.Resources.CH.Main_12_1_str_0
        Main_12_1_str_1 = My.Resources.CH.Main_12_1_str_1
        Main_12_2_str_0 = My.Resources.CH.Main_12_2_str_0
        Main_12_2_str_1 = My.Resources.CH.Main_12_2_str_1
        Main_12_3_str_0 = My.Resources.CH.Main_12_3_str_0
        Main_12_3_str_1 = My.Resources.CH.Main_12_3_str_1
        Main_12_4_str_0 = My.Resources.CH.Main_12_4_str_0
        Main_12_4_str_1 = My.Resources.CH.Main_12_4_str_1

        Main_13_1.Text = My.Resources.CH.Main_13_1
        Main_13_2.Text = My.Resources.CH.Main_13_2
        '提示

        Tip_Ele_Cmd = My.Resources.CH.Tip_Ele_Cmd
        ' The Tip fields receive strings only. Case differences between field and key names, such
        ' as Tip_Ele_outring and Tip_Ele_Outring, carry no meaning, since Visual Basic identifiers
        ' ignore case.
        Tip_Roll_Cmd = My.Resources.CH.Tip_Roll_Cmd
        Tip_Ele_outring = My.Resources.CH.Tip_Ele_Outring
        Tip_Ale_outring = My.Resources.CH.Tip_Ale_Outring
        Tip_Pit_soft = My.Resources.CH.Tip_Pit_Soft
        Tip_Cyclic_soft = My.Resources.CH.Tip_Cyclic_Soft
        Tip_Pit_pump = My.Resources.CH.Tip_Pit_Pump
        Tip_Cyclic_pump = My.Resources.CH.Tip_Cyclic_Pump
        Tip_Ele_comp = My.Resources.CH.Tip_Ele_Comp
        Tip_Ale_comp = My.Resources.CH.Tip_Ale_Comp
        Tip_Back = My.Resources.CH.Tip_Back
        Tip_Roll_EXP_Level = My.Resources.CH.Tip_Roll_EXP_Level
        Tip_Bell_Delay = My.Resources.CH.Tip_Bell_Delay
        Tip_Piro_Opt = My.Resources.CH.Tip_Piro_Opt
        Tip_Bell_Delay_Flg = My.Resources.CH.Tip_Bell_Delay_Flg
        Tip_PB_3 = My.Resources.CH.Tip_PB_3
        Tip_Flight_Style = My.Resources.CH.Tip_Flight_Style
        Tip_Yaw_I = My.Resources.CH.Tip_Yaw_I
        ' Tip_Rud_Acc is filled from the key Tip_Rud_Acc_2, not from a key of its own name, so
        ' renaming or removing that resource makes this line fail to compile.
        Tip_Rud_Acc = My.Resources.CH.Tip_Rud_Acc_2
        Tip_RPM_Gain = My.Resources.CH.Tip_RPM_Gain

        ' The four rate tips, and the limit and gain tips below, follow the one-field-one-key
        ' pattern with matching names.
        Tip_Roll_Rate = My.Resources.CH.Tip_Roll_Rate
        Tip_Pit_Rate = My.Resources.CH.Tip_Pit_Rate
        Tip_Ele_Rate = My.Resources.CH.Tip_Ele_Rate
        Tip_Yaw_Rate = My.Resources.CH.Tip_Yaw_Rate

        Tip_Ail_Limit = My.Resources.CH.Tip_Ail_Limit
        Tip_Roll_Gain = My.Resources.CH.Tip_Roll_Gain
        Tip_Ele_Limit = My.Resources.CH.Tip_Ele_Limit
        Tip_Ele_Gain = My.Resources.CH.Tip_Ele_Gain
        Tip_Yaw_LLimit = My.Resources.CH.Tip_Yaw_LLimit
        Tip_Yaw_RLimit = My.Resources.CH.Tip_Yaw_RLimit
        Tip_Yaw_Dly = My.Resources.CH.Tip_Yaw_Dly
        Tip_Yaw_Gain = My.Resources.CH.Tip_Yaw_Gain

        Tip_Roll_Rev = My.Resources.CH.Tip_Roll_Rev
        Tip_Ele_Rev = My.Resources.CH.Tip_Ele_Rev
        Tip_CCPM_Normal = My.Resources.CH.Tip_CCPM_Normal
        Tip_Version = My.Resources.CH.Tip_Version
        Tip_Half_PWM = My.Resources.CH.Tip_Half_PWM
        Tip_Digital = My.Resources.CH.Tip_Digital
        Tip_Yaw_Rev = My.Resources.CH.Tip_Yaw_Rev
        Tip_E250 = My.Resources.CH.Tip_E250
        Tip_Update_Btn = My.Resources.CH.Tip_Update_Btn
        ' Tip_Clean is filled from Tip_Clean_Btn, a key whose name differs from the field.
        Tip_Clean = My.Resources.CH.Tip_Clean_Btn

        ' Tip_Remem_Lang is read from the key Tip_Remen_Lang, and Tip_Default further down from
        ' Tip_Deflaut. These key names are used as spelled, and the resource entries must keep
        ' them for this method to compile.
        Tip_Remem_Lang = My.Resources.CH.Tip_Remen_Lang
        Tip_Read = My.Resources.CH.Tip_Read
        Tip_Write = My.Resources.CH.Tip_Write
        Tip_Default = My.Resources.CH.Tip_Deflaut

    End Sub

End Class
