' Fills the form's visible text from UiStrings in one pass: toolbar and button captions, the
' headers of each tab group, label texts, two label fonts, eight label positions and the pages of
' three embedded web browsers. Besides setting control properties directly, it copies many
' strings, such as Clean_MSG and the Tip_ texts, into form fields so that the form's other code
' can use them after this routine has run. Because it writes to controls, it must run after they
' exist. Calling it again overwrites the same properties with the current UiStrings values and
' starts the three browser navigations again.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "Culture"
    ''' <summary>
    ''' Takes no parameters and returns nothing. The displayed language depends on what UiStrings
    ''' returns at the moment of the call.
    ''' </summary>
    Private Sub Culture_Pl()
        ToolStrip_Open.Text = UiStrings.Open
        ToolStrip_Save.Text = UiStrings.Save
        ToolStrip_txtFirm.Text = UiStrings.Firm
        ToolStrip_txtStatus.Text = UiStrings.Status
        Clean.Text = UiStrings.Clean_Btn
        Update_Btn.Text = UiStrings.Update_Btn
        ' Clean_MSG is a field, not a control, so this line only stores the message text and
        ' displays nothing.
        Clean_MSG = UiStrings.Clean_MSG
        'Ustawianie nagłówków PageTab
        Main_Group.Tabs(0).Text = UiStrings.Main_group_0
        Main_Group.Tabs(1).Text = UiStrings.Main_group_01
        Main_Group.Tabs(2).Text = UiStrings.Main_group_02
        Main_Group.Tabs(3).Text = UiStrings.Main_group_03
        Main_Group.Tabs(4).Text = UiStrings.Main_group_04
        Main_Group.Tabs(5).Text = UiStrings.Main_group_05
        Main_Group.Tabs(6).Text = UiStrings.Main_group_06
        Main_Group.Tabs(7).Text = UiStrings.Main_group_07
        Main_Group.Tabs(8).Text = UiStrings.Main_group_08
        Main_Group.Tabs(9).Text = UiStrings.Main_group_09
        Main_Group.Tabs(10).Text = UiStrings.Main_group_10
        Main_Group.Tabs(11).Text = UiStrings.Main_group_11

        ' Same positional rule for this group: five headers, indexes 0 to 4.
        Line_Tab_Group.Tabs(0).Text = UiStrings.Line_group_0
        Line_Tab_Group.Tabs(1).Text = UiStrings.Line_group_1
        Line_Tab_Group.Tabs(2).Text = UiStrings.Line_group_2
        Line_Tab_Group.Tabs(3).Text = UiStrings.Line_group_3
        Line_Tab_Group.Tabs(4).Text = UiStrings.Line_group_4

        ' Six headers, indexes 0 to 5, again matched to tab order.
        NO_Balance_Sys_Group.Tabs(0).Text = UiStrings.NO_group_0
        NO_Balance_Sys_Group.Tabs(1).Text = UiStrings.NO_group_1
        NO_Balance_Sys_Group.Tabs(2).Text = UiStrings.NO_group_2
        NO_Balance_Sys_Group.Tabs(3).Text = UiStrings.NO_group_3
        NO_Balance_Sys_Group.Tabs(4).Text = UiStrings.NO_group_4
        NO_Balance_Sys_Group.Tabs(5).Text = UiStrings.NO_group_5

        ' Four headers, indexes 0 to 3.
        Mechical_Gruop.Tabs(0).Text = UiStrings.Me_group_0
        Mechical_Gruop.Tabs(1).Text = UiStrings.Me_group_1
        Mechical_Gruop.Tabs(2).Text = UiStrings.Me_group_2
        Mechical_Gruop.Tabs(3).Text = UiStrings.Me_group_3

        ' Two headers, indexes 0 and 1.
        Ele_Group.Tabs(0).Text = UiStrings.Ele_group_0
        Ele_Group.Tabs(1).Text = UiStrings.Ele_group_1

        ' Nine headers, indexes 0 to 8, the largest group after Main_Group.
        Tail_Gyro_Group.Tabs(0).Text = UiStrings.Tail_Gyro_group_0
        Tail_Gyro_Group.Tabs(1).Text = UiStrings.Tail_Gyro_group_1
        Tail_Gyro_Group.Tabs(2).Text = UiStrings.Tail_Gyro_group_2
        Tail_Gyro_Group.Tabs(3).Text = UiStrings.Tail_Gyro_group_3
        Tail_Gyro_Group.Tabs(4).Text = UiStrings.Tail_Gyro_group_4
        Tail_Gyro_Group.Tabs(5).Text = UiStrings.Tail_Gyro_group_5
        Tail_Gyro_Group.Tabs(6).Text = UiStrings.Tail_Gyro_group_6
        Tail_Gyro_Group.Tabs(7).Text = UiStrings.Tail_Gyro_group_7
        Tail_Gyro_Group.Tabs(8).Text = UiStrings.Tail_Gyro_group_8

        ' Two headers, indexes 0 and 1.
        Tail_Servo_Group.Tabs(0).Text = UiStrings.Tail_Servo_group_0
        Tail_Servo_Group.Tabs(1).Text = UiStrings.Tail_Servo_group_1

        ' Three headers, indexes 0 to 2. After this group the routine moves from tab headers to
        ' label texts.
        Set_Speed_Group.Tabs(0).Text = UiStrings.Set_Speed_group_0
        Set_Speed_Group.Tabs(1).Text = UiStrings.Set_Speed_group_1
        Set_Speed_Group.Tabs(2).Text = UiStrings.Set_Speed_group_2
        Main_1_L1.Text = UiStrings.Main_1_L1
        ' A new Font object is created for this label on each call, replacing the inherited font
        ' with a fixed 10 point bold Courier New face.
        Main_1_L1.Font = New Font("courier new", 10.0F, FontStyle.Bold)
        ' New Uri needs a well-formed absolute URI, otherwise it throws UriFormatException before
        ' Navigate runs. Navigate only starts loading, so the page may not be ready when this
        ' method returns. Here the L2 entry is used as an address, not as a caption.
        WebBrowser1.Navigate(New Uri(UiStrings.Main_1_L2))
        Main_2_0_L1.Text = UiStrings.Main_2_0_L1
        Main_2_0_L2.Text = UiStrings.Main_2_0_L2
        Main_2_1_L1.Text = UiStrings.Main_2_1_L1
        ' Same URI rule as WebBrowser1 applies to this entry.
        WebBrowser2.Navigate(New Uri(UiStrings.Main_2_1_L2))
        Main_2_2_L1.Text = UiStrings.Main_2_2_L1
        ' Third browser, same rule; a bad address here stops the rest of the routine, leaving
        ' every later label with its old text.
        WebBrowser3.Navigate(New Uri(UiStrings.Main_2_2_L2))
        Main_2_3_L1.Text = UiStrings.Main_2_3_L1
        Main_2_3_L2.Text = UiStrings.Main_2_3_L2
        Main_2_4_L1.Text = UiStrings.Main_2_4_L1
        Main_2_4_L2.Text = UiStrings.Main_2_4_L2
        Main_3_1_L1.Text = UiStrings.Main_3_1_L1
        ' Same fixed bold Courier New font as Main_1_L1, again as a new Font object.
        Main_3_1_L1.Font = New Font("courier new", 10.0F, FontStyle.Bold)
        Main_3_1_L2.Text = UiStrings.Main_3_1_L2
        Main_3_2_1_L1.Text = UiStrings.Main_3_2_1_L1
        Main_3_2_1_L2.Text = UiStrings.Main_3_2_1_L2
        Main_3_2_2_L1.Text = UiStrings.Main_3_2_2_L1
        Main_3_2_2_L2.Text = UiStrings.Main_3_2_2_L2
        Main_3_2_3_L1.Text = UiStrings.Main_3_2_3_L1
        Main_3_2_3_L2.Text = UiStrings.Main_3_2_3_L2
        Main_3_2_4_L1.Text = UiStrings.Main_3_2_4_L1
        Main_3_2_4_L2.Text = UiStrings.Main_3_2_4_L2
        Main_3_3_1_L1.Text = UiStrings.Main_3_3_1_L1
        Main_3_3_1_L2.Text = UiStrings.Main_3_3_1_L2
        Main_3_3_2_L1.Text = UiStrings.Main_3_3_2_L1
        Main_3_3_2_L2.Text = UiStrings.Main_3_3_2_L2
        Main_3_4_L1.Text = UiStrings.Main_3_4_L1
        Main_3_4_L2.Text = UiStrings.Main_3_4_L2
        Main_3_5_L1.Text = UiStrings.Main_3_5_L1
        Main_3_5_L2.Text = UiStrings.Main_3_5_L2
        Main_3_6_L1.Text = UiStrings.Main_3_6_L1
        Main_3_6_L2.Text = UiStrings.Main_3_6_L2

        Main_4_1_L1.Text = UiStrings.Main_4_1_L1
        Main_4_1_L2.Text = UiStrings.Main_4_1_L2
        Main_4_2_L1.Text = UiStrings.Main_4_2_L1
        Main_4_2_L2.Text = UiStrings.Main_4_2_L2
        Main_4_3_L1.Text = UiStrings.Main_4_3_L1
        Main_4_3_L2.Text = UiStrings.Main_4_3_L2
        Main_4_4_L1.Text = UiStrings.Main_4_4_L1
        Main_4_4_L2.Text = UiStrings.Main_4_4_L2
        Main_4_5_L1.Text = UiStrings.Main_4_5_L1
        Main_4_5_L2.Text = UiStrings.Main_4_5_L2
        Main_4_6_1_L1.Text = UiStrings.Main_4_6_1_L1
        Main_4_6_1_L2.Text = UiStrings.Main_4_6_1_L2
        Main_4_6_2_L1.Text = UiStrings.Main_4_6_2_L1
        Main_4_6_2_L2.Text = UiStrings.Main_4_6_2_L2
        Main_4_7_1_L1.Text = UiStrings.Main_4_7_1_L1
        Main_4_7_1_L2.Text = UiStrings.Main_4_7_1_L2

        Main_4_8_L1.Text = UiStrings.Main_4_8_L1
        Main_4_8_L2.Text = UiStrings.Main_4_8_L2
        Main_4_9_L1.Text = UiStrings.Main_4_9_L1
        Main_4_9_L2.Text = UiStrings.Main_4_9_L2
        Main_5_0_L1.Text = UiStrings.Main_5_0_L1
        Main_5_0_L2.Text = UiStrings.Main_5_0_L2
        Main_5_1_L1.Text = UiStrings.Main_5_1_L1
        Main_5_1_L2.Text = UiStrings.Main_5_1_L2
        Main_5_2_L1.Text = UiStrings.Main_5_2_L1
        Main_5_2_L2.Text = UiStrings.Main_5_2_L2
        Main_5_2_R1.Text = UiStrings.Main_5_2_R1
        Main_5_2_R2.Text = UiStrings.Main_5_2_R2
        Main_5_2_R3.Text = UiStrings.Main_5_2_R3
        ' From here control names no longer follow the string keys. For example, Label_Roll_Cmd
        ' takes Main_7_1, so the pairing is defined only by these lines.
        Label_Roll_Cmd.Text = UiStrings.Main_7_1
        Label_Roll_Exp_Level.Text = UiStrings.Main_7_5
        Label_Yaw_Cmd.Text = UiStrings.Main_9_1
        Label_Yaw_P.Text = UiStrings.Main_9_2
        Label_Yaw_I.Text = UiStrings.Main_9_3
        Label_Rud_ACC.Text = UiStrings.Main_9_6
        ' These two strings go into fields rather than controls, so they are kept for later use
        ' and not shown here.
        Main_9_8_0_str = UiStrings.Main_9_8_0
        Main_9_8_1_str = UiStrings.Main_9_8_1
        ' The Main_10_x keys are not consecutive here: 1, 2, 3, 5 and 6 are assigned, and 4 is
        ' not.
        Label_Ale_Outring.Text = UiStrings.Main_10_1
        Label_Ele_Outring.Text = UiStrings.Main_10_2
        Label_Back.Text = UiStrings.Main_10_3
        Label_Piro_Opt.Text = UiStrings.Main_10_5
        Label_Bell_Delay.Text = UiStrings.Main_10_6
        Main_11_1.Text = UiStrings.Main_11_1
        Main_11_2.Text = UiStrings.Main_11_2
        Main_11_3.Text = UiStrings.Main_11_3
        Main_11_4.Text = UiStrings.Main_11_4

        ' The Main_12 labels are assigned in string-key order (1, 10 to 16, then 2 to 8), not
        ' numeric order. The order does not matter because each line is independent.
        Main_12_1.Text = UiStrings.Main_12_1
        Main_12_10.Text = UiStrings.Main_12_10
        Main_12_11.Text = UiStrings.Main_12_11
        Main_12_12.Text = UiStrings.Main_12_12
        Main_12_13.Text = UiStrings.Main_12_13
        Main_12_14.Text = UiStrings.Main_12_14
        Main_12_15.Text = UiStrings.Main_12_15
        Main_12_16.Text = UiStrings.Main_12_16
        Main_12_2.Text = UiStrings.Main_12_2
        Main_12_3.Text = UiStrings.Main_12_3
        Main_12_4.Text = UiStrings.Main_12_4
        Main_12_5.Text = UiStrings.Main_12_5
        Main_12_6.Text = UiStrings.Main_12_6
        Main_12_7.Text = UiStrings.Main_12_7
        Main_12_8.Text = UiStrings.Main_12_8
        ' Positions are set after the texts in the parent's client coordinates, with X fixed at
        ' 35. The Y gaps are 70, 68 and 70 for the first four labels, then 82 to the fifth and
        ' about 28 between the last four, so moving one label means checking the spacing of its
        ' neighbours.
        Main_12_1.Location = New Point(35, 44)
        Main_12_2.Location = New Point(35, 114)
        Main_12_3.Location = New Point(35, 182)
        Main_12_4.Location = New Point(35, 252)
        Main_12_5.Location = New Point(35, 334)
        Main_12_6.Location = New Point(35, 361)
        Main_12_7.Location = New Point(35, 389)
        Main_12_8.Location = New Point(35, 418)
        ' Main_12_9 gets new text but keeps its existing position, unlike Main_12_1 to Main_12_8.
        Main_12_9.Text = UiStrings.Main_12_9
        ' Each of Main_12_1 to Main_12_4 gets a pair of stored strings ending in _0 and _1.
        ' Nothing here chooses between them; both are only kept in fields.
        Main_12_1_str_0 = UiStrings.Main_12_1_str_0
        Main_12_1_str_1 = UiStrings.Main_12_1_str_1
        Main_12_2_str_0 = UiStrings.Main_12_2_str_0
        Main_12_2_str_1 = UiStrings.Main_12_2_str_1
        Main_12_3_str_0 = UiStrings.Main_12_3_str_0
        Main_12_3_str_1 = UiStrings.Main_12_3_str_1
        Main_12_4_str_0 = UiStrings.Main_12_4_str_0
        Main_12_4_str_1 = UiStrings.Main_12_4_str_1

        Main_13_1.Text = UiStrings.Main_13_1
        Main_13_2.Text = UiStrings.Main_13_2

        ' Assigning these Tip_ fields changes no control by itself. Any tooltip that shows them
        ' must read the field after this method has run.
        Tip_Roll_Cmd = UiStrings.Tip_Roll_Cmd
        Tip_Roll_P = UiStrings.Tip_Roll_P
        Tip_Roll_I = UiStrings.Tip_Roll_I
        Tip_Roll_D = UiStrings.Tip_Roll_D
        Tip_Roll_EXP_Level = UiStrings.Tip_Roll_EXP_Level
        Tip_Ele_Cmd = UiStrings.Tip_Ele_Cmd
        Tip_Ele_P = UiStrings.Tip_Ele_P
        Tip_Ele_I = UiStrings.Tip_Ele_I
        Tip_Ele_D = UiStrings.Tip_Ele_D
        ' Tip_slide32 follows the same pattern, with its name taken as it stands from the string
        ' key.
        Tip_slide32 = UiStrings.Tip_slide32
        Tip_Yaw_Cmd = UiStrings.Tip_Yaw_Cmd
        Tip_Yaw_P = UiStrings.Tip_Yaw_P
        Tip_Yaw_I = UiStrings.Tip_Yaw_I
        Tip_Yaw_D = UiStrings.Tip_Yaw_D
        Tip_Yaw_Comp = UiStrings.Tip_Yaw_Comp
        Tip_Rud_Acc_2 = UiStrings.Tip_Rud_Acc_2

        Tip_Hiller = UiStrings.Tip_Hiller
        Tip_Bell = UiStrings.Tip_Bell
        Tip_Back = UiStrings.Tip_Back
        Tip_Roll_Ele_Comp = UiStrings.Tip_Roll_Ele_Comp
        Tip_Piro_Opt = UiStrings.Tip_Piro_Opt
        Tip_Bell_Delay = UiStrings.Tip_Bell_Delay

        Tip_PB_3 = UiStrings.Tip_PB_3
        Tip_PB_4 = UiStrings.Tip_PB_4

        ' Field and key names do not always match: Tip_Exper takes Tip_Expert, so renaming either
        ' side means editing this line.
        Tip_Exper = UiStrings.Tip_Expert
        Tip_Normal = UiStrings.Tip_Normal
        Tip_Beginner = UiStrings.Tip_Beginner
        Tip_User = UiStrings.Tip_User
        Tip_Flight_Style = UiStrings.Tip_Flight_Style
        Tip_Write = UiStrings.Tip_Write
        Tip_Read = UiStrings.Tip_Read

        ' These rate, gain and limit texts are plain field copies, like the others, with no
        ' validation or formatting applied.
        Tip_Pit_Rate = UiStrings.Tip_Pit_Rate
        Tip_Roll_Rate = UiStrings.Tip_Roll_Rate
        Tip_Ele_Rate = UiStrings.Tip_Ele_Rate
        Tip_Yaw_Rate = UiStrings.Tip_Yaw_Rate
        Tip_RPM_Gain = UiStrings.Tip_RPM_Gain
        Tip_Ail_Limit = UiStrings.Tip_Ail_Limit
        Tip_Roll_Gain = UiStrings.Tip_Roll_Gain
        Tip_Ele_Limit = UiStrings.Tip_Ele_Limit
        Tip_Ele_Gain = UiStrings.Tip_Ele_Gain

        ' Separate left and right limit texts are kept, so each can carry its own wording.
        Tip_Yaw_LLimit = UiStrings.Tip_Yaw_LLimit
        Tip_Yaw_RLimit = UiStrings.Tip_Yaw_RLimit
        Tip_Yaw_Dly = UiStrings.Tip_Yaw_Dly
        Tip_Yaw_Gain = UiStrings.Tip_Yaw_Gain

        ' The reverse, mode and version tips are also stored only as strings.
        Tip_Roll_Rev = UiStrings.Tip_Roll_Rev
        Tip_Ele_Rev = UiStrings.Tip_Ele_Rev
        Tip_CCPM_Normal = UiStrings.Tip_CCPM_Normal
        Tip_Version = UiStrings.Tip_Version
        Tip_Half_PWM = UiStrings.Tip_Half_PWM
        Tip_Digital = UiStrings.Tip_Digital
        Tip_Yaw_Rev = UiStrings.Tip_Yaw_Rev
        Tip_E250 = UiStrings.Tip_E250

        ' Tip_Clean takes the Tip_Clean_Btn entry, and Tip_Remem_Lang below takes Tip_Remen_Lang,
        ' another case where field and key names differ.
        Tip_Update_Btn = UiStrings.Tip_Update_Btn
        Tip_Clean = UiStrings.Tip_Clean_Btn
        Tip_Remem_Lang = UiStrings.Tip_Remen_Lang

    End Sub
#End Region

End Class
