' Fills Form2's visible texts, and a set of string fields, with Traditional Chinese text from the
' TraditionalChineseResources resource class. Culture_Tw copies one resource string per target.
' Control captions and tab headers receive it through their Text properties, three embedded
' browsers are sent to addresses read from the same resources, and plain string fields hold the
' rest until other form code reads them. The form's controls must already exist when it runs,
' because every line writes to a live control or field. Tab headers are addressed by position, so
' each tab collection must contain at least as many tabs as the highest index used here.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form
#Region "Language_Tw"

    ''' <summary>
    ''' Runs straight through with no checks or error handling, so any exception (a missing tab
    ''' index, a malformed address) stops it and leaves every later target with its previous text.
    ''' Calling it again overwrites the same targets, so repeated calls are harmless. Anything not
    ''' assigned here keeps whatever text it had before.
    ''' </summary>
    Private Sub Culture_Tw()

        ' Toolbar and button captions change on screen as soon as these lines run, because each
        ' one sets Text on an item that already exists.
        ToolStrip_Open.Text = My.Resources.TraditionalChineseResources.Open
        ToolStrip_Save.Text = My.Resources.TraditionalChineseResources.Save
        ToolStrip_txtFirm.Text = My.Resources.TraditionalChineseResources.Firm
        ToolStrip_txtStatus.Text = My.Resources.TraditionalChineseResources.Status
        ToolStrip_instr.Text = My.Resources.TraditionalChineseResources.Manual
        Clean.Text = My.Resources.TraditionalChineseResources.Clean_Btn
        Update_Btn.Text = My.Resources.TraditionalChineseResources.Update_Btn
        ' Clean_MSG is a string field rather than a control, so this line shows nothing by itself.
        ' The message appears only where other form code reads the field, and it holds the text of
        ' whichever language method ran last.
        Clean_MSG = My.Resources.TraditionalChineseResources.Clean_MSG
        '******************************************************************************
        Main_Group.Tabs(0).Text = My.Resources.TraditionalChineseResources.Main_group_0
        ' Main_Group headers are addressed by position from 0 through 11, so twelve tabs must
        ' exist. With only eleven, Tabs(11) would throw and every assignment below it would be
        ' skipped. Reordering tabs in the designer moves each header to a different tab without
        ' any error.
        Main_Group.Tabs(1).Text = My.Resources.TraditionalChineseResources.Main_group_01
        Main_Group.Tabs(2).Text = My.Resources.TraditionalChineseResources.Main_group_02
        Main_Group.Tabs(3).Text = My.Resources.TraditionalChineseResources.Main_group_03
        Main_Group.Tabs(4).Text = My.Resources.TraditionalChineseResources.Main_group_04
        Main_Group.Tabs(5).Text = My.Resources.TraditionalChineseResources.Main_group_05
        Main_Group.Tabs(6).Text = My.Resources.TraditionalChineseResources.Main_group_06
        Main_Group.Tabs(7).Text = My.Resources.TraditionalChineseResources.Main_group_07
        Main_Group.Tabs(8).Text = My.Resources.TraditionalChineseResources.Main_group_08
        Main_Group.Tabs(9).Text = My.Resources.TraditionalChineseResources.Main_group_09
        Main_Group.Tabs(10).Text = My.Resources.TraditionalChineseResources.Main_group_10
        Main_Group.Tabs(11).Text = My.Resources.TraditionalChineseResources.Main_group_11

        ' Line_Tab_Group uses indices 0 through 4, so it needs at least five tabs. Each header is
        ' tied to its key only by this line, not by any naming rule.
        Line_Tab_Group.Tabs(0).Text = My.Resources.TraditionalChineseResources.Line_group_0
        Line_Tab_Group.Tabs(1).Text = My.Resources.TraditionalChineseResources.Line_group_1
        Line_Tab_Group.Tabs(2).Text = My.Resources.TraditionalChineseResources.Line_group_2
        Line_Tab_Group.Tabs(3).Text = My.Resources.TraditionalChineseResources.Line_group_3
        Line_Tab_Group.Tabs(4).Text = My.Resources.TraditionalChineseResources.Line_group_4


        ' NO_Balance_Sys_Group needs at least six tabs, indices 0 through 5, and its resource keys
        ' use the shorter prefix NO_group_.
        NO_Balance_Sys_Group.Tabs(0).Text = My.Resources.TraditionalChineseResources.NO_group_0
        NO_Balance_Sys_Group.Tabs(1).Text = My.Resources.TraditionalChineseResources.NO_group_1
        NO_Balance_Sys_Group.Tabs(2).Text = My.Resources.TraditionalChineseResources.NO_group_2
        NO_Balance_Sys_Group.Tabs(3).Text = My.Resources.TraditionalChineseResources.NO_group_3
        NO_Balance_Sys_Group.Tabs(4).Text = My.Resources.TraditionalChineseResources.NO_group_4
        NO_Balance_Sys_Group.Tabs(5).Text = My.Resources.TraditionalChineseResources.NO_group_5

        ' Mechical_Gruop takes its four headers from keys prefixed Me_group_, so the control name
        ' and the key name do not match. Search by key when changing these texts.
        Mechical_Gruop.Tabs(0).Text = My.Resources.TraditionalChineseResources.Me_group_0
        Mechical_Gruop.Tabs(1).Text = My.Resources.TraditionalChineseResources.Me_group_1
        Mechical_Gruop.Tabs(2).Text = My.Resources.TraditionalChineseResources.Me_group_2
        Mechical_Gruop.Tabs(3).Text = My.Resources.TraditionalChineseResources.Me_group_3

        ' Ele_Group needs only two tabs, indices 0 and 1.
        Ele_Group.Tabs(0).Text = My.Resources.TraditionalChineseResources.Ele_group_0
        Ele_Group.Tabs(1).Text = My.Resources.TraditionalChineseResources.Ele_group_1

        ' Tail_Gyro_Group is the largest tab set after Main_Group, with indices 0 through 8, so
        ' nine tabs must exist before this block runs.
        Tail_Gyro_Group.Tabs(0).Text = My.Resources.TraditionalChineseResources.Tail_Gyro_group_0
        Tail_Gyro_Group.Tabs(1).Text = My.Resources.TraditionalChineseResources.Tail_Gyro_group_1
        Tail_Gyro_Group.Tabs(2).Text = My.Resources.TraditionalChineseResources.Tail_Gyro_group_2
        Tail_Gyro_Group.Tabs(3).Text = My.Resources.TraditionalChineseResources.Tail_Gyro_group_3
        Tail_Gyro_Group.Tabs(4).Text = My.Resources.TraditionalChineseResources.Tail_Gyro_group_4
        Tail_Gyro_Group.Tabs(5).Text = My.Resources.TraditionalChineseResources.Tail_Gyro_group_5
        Tail_Gyro_Group.Tabs(6).Text = My.Resources.TraditionalChineseResources.Tail_Gyro_group_6
        Tail_Gyro_Group.Tabs(7).Text = My.Resources.TraditionalChineseResources.Tail_Gyro_group_7
        Tail_Gyro_Group.Tabs(8).Text = My.Resources.TraditionalChineseResources.Tail_Gyro_group_8

        ' Tail_Servo_Group needs two tabs.
        Tail_Servo_Group.Tabs(0).Text = My.Resources.TraditionalChineseResources.Tail_Servo_group_0
        Tail_Servo_Group.Tabs(1).Text = My.Resources.TraditionalChineseResources.Tail_Servo_group_1

        ' Set_Speed_Group needs three tabs, indices 0 through 2.
        Set_Speed_Group.Tabs(0).Text = My.Resources.TraditionalChineseResources.Set_Speed_group_0
        Set_Speed_Group.Tabs(1).Text = My.Resources.TraditionalChineseResources.Set_Speed_group_1
        Set_Speed_Group.Tabs(2).Text = My.Resources.TraditionalChineseResources.Set_Speed_group_2

        ' Fly_style_setting is accessed through Tabs just like the groups above, despite its
        ' different name, and needs six tabs, indices 0 through 5.
        Fly_style_setting.Tabs(0).Text = My.Resources.TraditionalChineseResources.Fly_style_setting_group_0
        Fly_style_setting.Tabs(1).Text = My.Resources.TraditionalChineseResources.Fly_style_setting_group_1
        Fly_style_setting.Tabs(2).Text = My.Resources.TraditionalChineseResources.Fly_style_setting_group_2
        Fly_style_setting.Tabs(3).Text = My.Resources.TraditionalChineseResources.Fly_style_setting_group_3
        Fly_style_setting.Tabs(4).Text = My.Resources.TraditionalChineseResources.Fly_style_setting_group_4
        Fly_style_setting.Tabs(5).Text = My.Resources.TraditionalChineseResources.Fly_style_setting_group_5

        '******************************************************************************
        Main_1_L1.Text = My.Resources.TraditionalChineseResources.Main_1_L1
        ' New Uri throws UriFormatException when the resource string is not a well-formed absolute
        ' address, and that would end the method here before any later text is set. Navigate only
        ' starts the load, so the page arrives after this method has returned.
        WebBrowser1.Navigate(New Uri(My.Resources.TraditionalChineseResources.Main_1_L2))

        ' Each section is a pair of labels, _L1 and _L2, filled from keys of the same name. In
        ' sections 1, 2_1 and 2_2 the _L2 key holds a browser address instead of a caption.
        Main_2_0_L1.Text = My.Resources.TraditionalChineseResources.Main_2_0_L1
        Main_2_0_L2.Text = My.Resources.TraditionalChineseResources.Main_2_0_L2

        Main_2_1_L1.Text = My.Resources.TraditionalChineseResources.Main_2_1_L1
        ' WebBrowser2 gets its own address key, and the same Uri parsing rule applies: a bad
        ' string throws and stops the method.
        WebBrowser2.Navigate(New Uri(My.Resources.TraditionalChineseResources.Main_2_1_L2))

        Main_2_2_L1.Text = My.Resources.TraditionalChineseResources.Main_2_2_L1
        ' WebBrowser3 is the last browser set here, so any failure on this line leaves every
        ' section from 2_2 onward in its previous language.
        WebBrowser3.Navigate(New Uri(My.Resources.TraditionalChineseResources.Main_2_2_L2))

        Main_2_3_L1.Text = My.Resources.TraditionalChineseResources.Main_2_3_L1
        Main_2_3_L2.Text = My.Resources.TraditionalChineseResources.Main_2_3_L2

        Main_2_4_L1.Text = My.Resources.TraditionalChineseResources.Main_2_4_L1
        Main_2_4_L2.Text = My.Resources.TraditionalChineseResources.Main_2_4_L2

        '******************************************************************************
        Main_3_1_L1.Text = My.Resources.TraditionalChineseResources.Main_3_1_L1
        ' Section 3 has nested subsections, 3_2_1 to 3_2_4 and 3_3_1 to 3_3_2, each again an L1/L2
        ' pair. The numbers in the names only match controls to keys and are never checked at run
        ' time.
        Main_3_1_L2.Text = My.Resources.TraditionalChineseResources.Main_3_1_L2

        Main_3_2_1_L1.Text = My.Resources.TraditionalChineseResources.Main_3_2_1_L1
        Main_3_2_1_L2.Text = My.Resources.TraditionalChineseResources.Main_3_2_1_L2

        Main_3_2_2_L1.Text = My.Resources.TraditionalChineseResources.Main_3_2_2_L1
        Main_3_2_2_L2.Text = My.Resources.TraditionalChineseResources.Main_3_2_2_L2

        Main_3_2_3_L1.Text = My.Resources.TraditionalChineseResources.Main_3_2_3_L1
        Main_3_2_3_L2.Text = My.Resources.TraditionalChineseResources.Main_3_2_3_L2

        Main_3_2_4_L1.Text = My.Resources.TraditionalChineseResources.Main_3_2_4_L1
        Main_3_2_4_L2.Text = My.Resources.TraditionalChineseResources.Main_3_2_4_L2

        Main_3_3_1_L1.Text = My.Resources.TraditionalChineseResources.Main_3_3_1_L1
        Main_3_3_1_L2.Text = My.Resources.TraditionalChineseResources.Main_3_3_1_L2

        Main_3_3_2_L1.Text = My.Resources.TraditionalChineseResources.Main_3_3_2_L1
        Main_3_3_2_L2.Text = My.Resources.TraditionalChineseResources.Main_3_3_2_L2

        Main_3_4_L1.Text = My.Resources.TraditionalChineseResources.Main_3_4_L1
        Main_3_4_L2.Text = My.Resources.TraditionalChineseResources.Main_3_4_L2

        Main_3_5_L1.Text = My.Resources.TraditionalChineseResources.Main_3_5_L1
        Main_3_5_L2.Text = My.Resources.TraditionalChineseResources.Main_3_5_L2

        Main_3_6_L1.Text = My.Resources.TraditionalChineseResources.Main_3_6_L1
        Main_3_6_L2.Text = My.Resources.TraditionalChineseResources.Main_3_6_L2

        '******************************************************************************
        Main_4_1_L1.Text = My.Resources.TraditionalChineseResources.Main_4_1_L1
        ' Section 4 follows the same pairing. Subsection 4_7 has only its first part, 4_7_1,
        ' assigned here.
        Main_4_1_L2.Text = My.Resources.TraditionalChineseResources.Main_4_1_L2

        Main_4_2_L1.Text = My.Resources.TraditionalChineseResources.Main_4_2_L1
        Main_4_2_L2.Text = My.Resources.TraditionalChineseResources.Main_4_2_L2

        Main_4_3_L1.Text = My.Resources.TraditionalChineseResources.Main_4_3_L1
        Main_4_3_L2.Text = My.Resources.TraditionalChineseResources.Main_4_3_L2

        Main_4_4_L1.Text = My.Resources.TraditionalChineseResources.Main_4_4_L1
        Main_4_4_L2.Text = My.Resources.TraditionalChineseResources.Main_4_4_L2

        Main_4_5_L1.Text = My.Resources.TraditionalChineseResources.Main_4_5_L1
        Main_4_5_L2.Text = My.Resources.TraditionalChineseResources.Main_4_5_L2

        Main_4_6_1_L1.Text = My.Resources.TraditionalChineseResources.Main_4_6_1_L1
        Main_4_6_1_L2.Text = My.Resources.TraditionalChineseResources.Main_4_6_1_L2

        Main_4_6_2_L1.Text = My.Resources.TraditionalChineseResources.Main_4_6_2_L1
        Main_4_6_2_L2.Text = My.Resources.TraditionalChineseResources.Main_4_6_2_L2

        Main_4_7_1_L1.Text = My.Resources.TraditionalChineseResources.Main_4_7_1_L1
        Main_4_7_1_L2.Text = My.Resources.TraditionalChineseResources.Main_4_7_1_L2

        Main_4_8_L1.Text = My.Resources.TraditionalChineseResources.Main_4_8_L1
        Main_4_8_L2.Text = My.Resources.TraditionalChineseResources.Main_4_8_L2

        Main_4_9_L1.Text = My.Resources.TraditionalChineseResources.Main_4_9_L1
        Main_4_9_L2.Text = My.Resources.TraditionalChineseResources.Main_4_9_L2

        '******************************************************************************
        Main_5_0_L1.Text = My.Resources.TraditionalChineseResources.Main_5_0_L1
        ' Section 5 adds a second kind of target after its label pairs: Main_5_2_R1 to R3 below
        ' get three separate captions, also through Text.
        Main_5_0_L2.Text = My.Resources.TraditionalChineseResources.Main_5_0_L2

        Main_5_1_L1.Text = My.Resources.TraditionalChineseResources.Main_5_1_L1
        Main_5_1_L2.Text = My.Resources.TraditionalChineseResources.Main_5_1_L2

        Main_5_2_L1.Text = My.Resources.TraditionalChineseResources.Main_5_2_L1
        Main_5_2_L2.Text = My.Resources.TraditionalChineseResources.Main_5_2_L2

        ' The R1 to R3 controls take three independent strings, so each one can be translated
        ' without affecting the others.
        Main_5_2_R1.Text = My.Resources.TraditionalChineseResources.Main_5_2_R1
        Main_5_2_R2.Text = My.Resources.TraditionalChineseResources.Main_5_2_R2
        Main_5_2_R3.Text = My.Resources.TraditionalChineseResources.Main_5_2_R3

        '******************************************************************************
        Main_6_0_L1.Text = My.Resources.TraditionalChineseResources.Main_6_0_L1
        ' Section 6 has six label pairs, 6_0 through 6_5, all set the same way.
        Main_6_0_L2.Text = My.Resources.TraditionalChineseResources.Main_6_0_L2

        Main_6_1_L1.Text = My.Resources.TraditionalChineseResources.Main_6_1_L1
        Main_6_1_L2.Text = My.Resources.TraditionalChineseResources.Main_6_1_L2

        Main_6_2_L1.Text = My.Resources.TraditionalChineseResources.Main_6_2_L1
        Main_6_2_L2.Text = My.Resources.TraditionalChineseResources.Main_6_2_L2

        Main_6_3_L1.Text = My.Resources.TraditionalChineseResources.Main_6_3_L1
        Main_6_3_L2.Text = My.Resources.TraditionalChineseResources.Main_6_3_L2

        Main_6_4_L1.Text = My.Resources.TraditionalChineseResources.Main_6_4_L1
        Main_6_4_L2.Text = My.Resources.TraditionalChineseResources.Main_6_4_L2

        Main_6_5_L1.Text = My.Resources.TraditionalChineseResources.Main_6_5_L1
        Main_6_5_L2.Text = My.Resources.TraditionalChineseResources.Main_6_5_L2

        '******************************************************************************
        Label_Note.Text = My.Resources.TraditionalChineseResources.Label_Note

        ' These Label_ captions name individual setting controls. Their explanatory texts are
        ' loaded into the Tip_ fields further down, so a label and its tip are filled by separate
        ' lines, and a new setting needs both.
        Label_Ele_Cmd.Text = My.Resources.TraditionalChineseResources.Label_Ele_Cmd

        Label_Roll_Cmd.Text = My.Resources.TraditionalChineseResources.Label_Roll_Cmd

        Label_Ale_Outring.Text = My.Resources.TraditionalChineseResources.Label_Ale_Outring

        Label_Ele_Outring.Text = My.Resources.TraditionalChineseResources.Label_Ele_Outring

        Label_Pit_Soft.Text = My.Resources.TraditionalChineseResources.Label_Pit_Soft

        Label_Cyclic_Soft.Text = My.Resources.TraditionalChineseResources.Label_Cyclic_Soft

        Label_Pit_Pump.Text = My.Resources.TraditionalChineseResources.Label_Pit_Pump

        Label_Cyclic_Pump.Text = My.Resources.TraditionalChineseResources.Label_Cyclic_Pump

        Label_Ele_Comp.Text = My.Resources.TraditionalChineseResources.Label_Ele_Comp

        Label_Ale_Comp.Text = My.Resources.TraditionalChineseResources.Label_Ale_Comp

        Label_Back.Text = My.Resources.TraditionalChineseResources.Label_Back

        Label_Roll_Exp_Level.Text = My.Resources.TraditionalChineseResources.Label_Roll_Exp_Level

        Label_Bell_Delay.Text = My.Resources.TraditionalChineseResources.Label_Bell_Delay

        Label_Piro_Opt.Text = My.Resources.TraditionalChineseResources.Label_Piro_Opt

        Label_Piro_Flag.Text = My.Resources.TraditionalChineseResources.Label_Piro_Flag

        Label_Yaw_I.Text = My.Resources.TraditionalChineseResources.Label_Yaw_I

        Label_Yaw_P.Text = My.Resources.TraditionalChineseResources.Label_Yaw_P

        ' The control is spelled Label_Rud_ACC and the key Label_Rud_Acc. Visual Basic ignores
        ' case in identifiers, so both refer to the same names as written.
        Label_Rud_ACC.Text = My.Resources.TraditionalChineseResources.Label_Rud_Acc

        Label_RPM_Gain.Text = My.Resources.TraditionalChineseResources.Label_RPM_Gain

        Label_Yaw_D.Text = My.Resources.TraditionalChineseResources.Label_Yaw_D

        '******************************************************************************
        Main_9_8_0_str = My.Resources.TraditionalChineseResources.Main_9_8_0_str
        ' Main_9_8_0_str and Main_9_8_1_str are stored only as fields, not shown. The _0/_1 pair
        ' keeps two texts ready side by side for other form code.
        Main_9_8_1_str = My.Resources.TraditionalChineseResources.Main_9_8_1_str

        '******************************************************************************
        Main_11_1.Text = My.Resources.TraditionalChineseResources.Main_11_1
        ' Section 11 has four captions with no L1/L2 pairing.
        Main_11_2.Text = My.Resources.TraditionalChineseResources.Main_11_2
        Main_11_3.Text = My.Resources.TraditionalChineseResources.Main_11_3
        Main_11_4.Text = My.Resources.TraditionalChineseResources.Main_11_4

        '******************************************************************************
        Main_12_1.Text = My.Resources.TraditionalChineseResources.Main_12_1
        ' The Main_12 captions appear in text-sort order (1, 10 to 16, then 2 to 9). Each line is
        ' independent, so the order has no effect, and all sixteen Main_12_n controls receive a
        ' text.
        Main_12_10.Text = My.Resources.TraditionalChineseResources.Main_12_10
        Main_12_11.Text = My.Resources.TraditionalChineseResources.Main_12_11
        Main_12_12.Text = My.Resources.TraditionalChineseResources.Main_12_12
        Main_12_13.Text = My.Resources.TraditionalChineseResources.Main_12_13
        Main_12_14.Text = My.Resources.TraditionalChineseResources.Main_12_14
        Main_12_15.Text = My.Resources.TraditionalChineseResources.Main_12_15
        Main_12_16.Text = My.Resources.TraditionalChineseResources.Main_12_16
        Main_12_2.Text = My.Resources.TraditionalChineseResources.Main_12_2
        Main_12_3.Text = My.Resources.TraditionalChineseResources.Main_12_3
        Main_12_4.Text = My.Resources.TraditionalChineseResources.Main_12_4
        Main_12_5.Text = My.Resources.TraditionalChineseResources.Main_12_5
        Main_12_6.Text = My.Resources.TraditionalChineseResources.Main_12_6
        Main_12_7.Text = My.Resources.TraditionalChineseResources.Main_12_7
        Main_12_8.Text = My.Resources.TraditionalChineseResources.Main_12_8
        Main_12_9.Text = My.Resources.TraditionalChineseResources.Main_12_9

        ' Only subsections 1 to 4 of section 12 have _str_0/_str_1 string pairs, eight fields in
        ' all. These are held for other code rather than shown here.
        Main_12_1_str_0 = My.Resources.TraditionalChineseResources.Main_12_1_str_0
        Main_12_1_str_1 = My.Resources.TraditionalChineseResources.Main_12_1_str_1
        Main_12_2_str_0 = My.Resources.TraditionalChineseResources.Main_12_2_str_0
        Main_12_2_str_1 = My.Resources.TraditionalChineseResources.Main_12_2_str_1
        Main_12_3_str_0 = My.Resources.TraditionalChineseResources.Main_12_3_str_0
        Main_12_3_str_1 = My.Resources.TraditionalChineseResources.Main_12_3_str_1
        Main_12_4_str_0 = My.Resources.TraditionalChineseResources.Main_12_4_str_0
        Main_12_4_str_1 = My.Resources.TraditionalChineseResources.Main_12_4_str_1

        '******************************************************************************
        Main_13_1.Text = My.Resources.TraditionalChineseResources.Main_13_1
        ' Section 13 has two captions.
        Main_13_2.Text = My.Resources.TraditionalChineseResources.Main_13_2

        '******************************************************************************

        Tip_Ele_Cmd = My.Resources.TraditionalChineseResources.Tip_Ele_Cmd
        ' Tip_ fields only hold strings, and nothing here attaches them to a tooltip. Their text
        ' becomes visible only when other form code uses them, and they keep the values from the
        ' last language method that ran.
        Tip_Roll_Cmd = My.Resources.TraditionalChineseResources.Tip_Roll_Cmd
        Tip_Ele_outring = My.Resources.TraditionalChineseResources.Tip_Ele_Outring
        Tip_Ale_outring = My.Resources.TraditionalChineseResources.Tip_Ale_Outring
        Tip_Pit_soft = My.Resources.TraditionalChineseResources.Tip_Pit_Soft
        Tip_Cyclic_soft = My.Resources.TraditionalChineseResources.Tip_Cyclic_Soft
        Tip_Pit_pump = My.Resources.TraditionalChineseResources.Tip_Pit_Pump
        Tip_Cyclic_pump = My.Resources.TraditionalChineseResources.Tip_Cyclic_Pump
        Tip_Ele_comp = My.Resources.TraditionalChineseResources.Tip_Ele_Comp
        Tip_Ale_comp = My.Resources.TraditionalChineseResources.Tip_Ale_Comp
        Tip_Back = My.Resources.TraditionalChineseResources.Tip_Back
        Tip_Roll_EXP_Level = My.Resources.TraditionalChineseResources.Tip_Roll_EXP_Level
        Tip_Bell_Delay = My.Resources.TraditionalChineseResources.Tip_Bell_Delay
        Tip_Piro_Opt = My.Resources.TraditionalChineseResources.Tip_Piro_Opt
        Tip_Bell_Delay_Flg = My.Resources.TraditionalChineseResources.Tip_Bell_Delay_Flg
        Tip_PB_3 = My.Resources.TraditionalChineseResources.Tip_PB_3
        Tip_Flight_Style = My.Resources.TraditionalChineseResources.Tip_Flight_Style
        Tip_Yaw_I = My.Resources.TraditionalChineseResources.Tip_Yaw_I
        Tip_Yaw_P = My.Resources.TraditionalChineseResources.Tip_Yaw_P
        ' Tip_Rud_Acc is filled from the key Tip_Rud_Acc_2, not Tip_Rud_Acc, so changing this
        ' tooltip means editing the _2 key.
        Tip_Rud_Acc = My.Resources.TraditionalChineseResources.Tip_Rud_Acc_2
        Tip_RPM_Gain = My.Resources.TraditionalChineseResources.Tip_RPM_Gain

        ' The rate, limit and gain tips follow, one field per key with matching names.
        Tip_Roll_Rate = My.Resources.TraditionalChineseResources.Tip_Roll_Rate
        Tip_Pit_Rate = My.Resources.TraditionalChineseResources.Tip_Pit_Rate
        Tip_Ele_Rate = My.Resources.TraditionalChineseResources.Tip_Ele_Rate
        Tip_Yaw_Rate = My.Resources.TraditionalChineseResources.Tip_Yaw_Rate
        Tip_Ail_Limit = My.Resources.TraditionalChineseResources.Tip_Ail_Limit
        Tip_Roll_Gain = My.Resources.TraditionalChineseResources.Tip_Roll_Gain
        Tip_Ele_Limit = My.Resources.TraditionalChineseResources.Tip_Ele_Limit
        Tip_Ele_Gain = My.Resources.TraditionalChineseResources.Tip_Ele_Gain
        Tip_Yaw_LLimit = My.Resources.TraditionalChineseResources.Tip_Yaw_LLimit
        Tip_Yaw_RLimit = My.Resources.TraditionalChineseResources.Tip_Yaw_RLimit
        Tip_Yaw_Dly = My.Resources.TraditionalChineseResources.Tip_Yaw_Dly

        ' Tip_Yaw_Gain stands alone between the limit tips and the reverse and mode tips. It is
        ' set the same way.
        Tip_Yaw_Gain = My.Resources.TraditionalChineseResources.Tip_Yaw_Gain

        Tip_Roll_Rev = My.Resources.TraditionalChineseResources.Tip_Roll_Rev
        Tip_Ele_Rev = My.Resources.TraditionalChineseResources.Tip_Ele_Rev
        Tip_CCPM_Normal = My.Resources.TraditionalChineseResources.Tip_CCPM_Normal
        Tip_Version = My.Resources.TraditionalChineseResources.Tip_Version
        Tip_Half_PWM = My.Resources.TraditionalChineseResources.Tip_Half_PWM
        Tip_Digital = My.Resources.TraditionalChineseResources.Tip_Digital
        Tip_Yaw_Rev = My.Resources.TraditionalChineseResources.Tip_Yaw_Rev
        Tip_E250 = My.Resources.TraditionalChineseResources.Tip_E250
        Tip_Update_Btn = My.Resources.TraditionalChineseResources.Tip_Update_Btn
        Tip_Clean = My.Resources.TraditionalChineseResources.Tip_Clean_Btn
        ' Tip_Remem_Lang reads the key Tip_Remen_Lang, so the field and the key are spelled
        ' differently. Search by the key to find the text.
        Tip_Remem_Lang = My.Resources.TraditionalChineseResources.Tip_Remen_Lang
        Tip_Read = My.Resources.TraditionalChineseResources.Tip_Read
        Tip_Write = My.Resources.TraditionalChineseResources.Tip_Write
        ' Tip_Default reads the key Tip_Deflaut, another case where the field name and key name
        ' differ.
        Tip_Default = My.Resources.TraditionalChineseResources.Tip_Deflaut
        ' Tip_Yaw_D is the last assignment. A new setting's tip needs its own field on Form2 plus
        ' a line here, or this method leaves that field untouched.
        Tip_Yaw_D = My.Resources.TraditionalChineseResources.Tip_Yaw_D

    End Sub
#End Region
End Class
