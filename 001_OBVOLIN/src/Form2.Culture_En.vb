' Loads English text from the En resources into the form's toolbar items, buttons, tab captions,
' labels and web browser panes, and into string fields that are kept for later display. Culture_En
' reads each resource property and writes it straight to a control or field, so nothing is
' computed and the assignments do not depend on one another. Values stored in fields change
' nothing on screen by themselves; they matter only where the form later reads those fields. Three
' browser panes are pointed at addresses taken from the resources.
Imports System.Drawing.Imaging

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each statement copies one resource string, so calling it again just rewrites the same text.
    ''' Every control and tab index named here must exist before the call runs, so it belongs after
    ''' the form's controls are created.
    ''' </summary>
    Private Sub Culture_En()

        ' The toolbar captions come first, but their position in the method has no effect because
        ' none of the assignments reads a value set earlier.
        ToolStrip_Open.Text = My.Resources.En.Open
        ToolStrip_Save.Text = My.Resources.En.Save
        ToolStrip_txtFirm.Text = My.Resources.En.Firm
        ToolStrip_txtStatus.Text = My.Resources.En.Status
        ToolStrip_instr.Text = My.Resources.En.Manual

        ' Only the button captions change here; tooltip text for these buttons is stored in
        ' Tip_Update_Btn and Tip_Clean further down.
        Clean.Text = My.Resources.En.Clean_Btn
        Update_Btn.Text = My.Resources.En.Update_Btn

        ' Clean_MSG is a plain field, not a control, so this text appears only where other code of
        ' the form shows it, for example when Clean is used.
        Clean_MSG = My.Resources.En.Clean_MSG

        ' Tab indices are zero-based, so Main_Group needs at least twelve tabs (0 to 11). Resource
        ' keys for tabs 1 to 9 use two digits: tab 3 reads Main_group_03, while tab 0 reads
        ' Main_group_0 and tab 10 reads Main_group_10.
        Main_Group.Tabs(0).Text = My.Resources.En.Main_group_0
        Main_Group.Tabs(1).Text = My.Resources.En.Main_group_01
        Main_Group.Tabs(2).Text = My.Resources.En.Main_group_02
        Main_Group.Tabs(3).Text = My.Resources.En.Main_group_03
        Main_Group.Tabs(4).Text = My.Resources.En.Main_group_04
        Main_Group.Tabs(5).Text = My.Resources.En.Main_group_05
        Main_Group.Tabs(6).Text = My.Resources.En.Main_group_06
        Main_Group.Tabs(7).Text = My.Resources.En.Main_group_07
        Main_Group.Tabs(8).Text = My.Resources.En.Main_group_08
        Main_Group.Tabs(9).Text = My.Resources.En.Main_group_09
        Main_Group.Tabs(10).Text = My.Resources.En.Main_group_10
        Main_Group.Tabs(11).Text = My.Resources.En.Main_group_11

        ' The line group is expected to have five tabs (0 to 4), and its keys use single digits
        ' with no padding.
        Line_Tab_Group.Tabs(0).Text = My.Resources.En.Line_group_0
        Line_Tab_Group.Tabs(1).Text = My.Resources.En.Line_group_1
        Line_Tab_Group.Tabs(2).Text = My.Resources.En.Line_group_2
        Line_Tab_Group.Tabs(3).Text = My.Resources.En.Line_group_3
        Line_Tab_Group.Tabs(4).Text = My.Resources.En.Line_group_4

        ' Six tabs (0 to 5) are captioned here, so adding or removing a tab means adding or
        ' removing a matching line and resource key.
        NO_Balance_Sys_Group.Tabs(0).Text = My.Resources.En.NO_group_0
        NO_Balance_Sys_Group.Tabs(1).Text = My.Resources.En.NO_group_1
        NO_Balance_Sys_Group.Tabs(2).Text = My.Resources.En.NO_group_2
        NO_Balance_Sys_Group.Tabs(3).Text = My.Resources.En.NO_group_3
        NO_Balance_Sys_Group.Tabs(4).Text = My.Resources.En.NO_group_4
        NO_Balance_Sys_Group.Tabs(5).Text = My.Resources.En.NO_group_5

        ' The group's name is used exactly as declared on the form; its four tabs (0 to 3) read
        ' the Me_group_ keys.
        Mechical_Gruop.Tabs(0).Text = My.Resources.En.Me_group_0
        Mechical_Gruop.Tabs(1).Text = My.Resources.En.Me_group_1
        Mechical_Gruop.Tabs(2).Text = My.Resources.En.Me_group_2
        Mechical_Gruop.Tabs(3).Text = My.Resources.En.Me_group_3

        Ele_Group.Tabs(0).Text = My.Resources.En.Ele_group_0
        Ele_Group.Tabs(1).Text = My.Resources.En.Ele_group_1

        ' Nine tabs (0 to 8) get captions. This is the largest sub-group in the method, and a tab
        ' with no line here keeps its designer text.
        Tail_Gyro_Group.Tabs(0).Text = My.Resources.En.Tail_Gyro_group_0
        Tail_Gyro_Group.Tabs(1).Text = My.Resources.En.Tail_Gyro_group_1
        Tail_Gyro_Group.Tabs(2).Text = My.Resources.En.Tail_Gyro_group_2
        Tail_Gyro_Group.Tabs(3).Text = My.Resources.En.Tail_Gyro_group_3
        Tail_Gyro_Group.Tabs(4).Text = My.Resources.En.Tail_Gyro_group_4
        Tail_Gyro_Group.Tabs(5).Text = My.Resources.En.Tail_Gyro_group_5
        Tail_Gyro_Group.Tabs(6).Text = My.Resources.En.Tail_Gyro_group_6
        Tail_Gyro_Group.Tabs(7).Text = My.Resources.En.Tail_Gyro_group_7
        Tail_Gyro_Group.Tabs(8).Text = My.Resources.En.Tail_Gyro_group_8


        ' The servo group has two tabs, and the speed and flight-style groups below have three and
        ' six, all indexed from 0.
        Tail_Servo_Group.Tabs(0).Text = My.Resources.En.Tail_Servo_group_0
        Tail_Servo_Group.Tabs(1).Text = My.Resources.En.Tail_Servo_group_1

        Set_Speed_Group.Tabs(0).Text = My.Resources.En.Set_Speed_group_0
        Set_Speed_Group.Tabs(1).Text = My.Resources.En.Set_Speed_group_1
        Set_Speed_Group.Tabs(2).Text = My.Resources.En.Set_Speed_group_2

        Fly_style_setting.Tabs(0).Text = My.Resources.En.Fly_style_setting_group_0
        Fly_style_setting.Tabs(1).Text = My.Resources.En.Fly_style_setting_group_1
        Fly_style_setting.Tabs(2).Text = My.Resources.En.Fly_style_setting_group_2
        Fly_style_setting.Tabs(3).Text = My.Resources.En.Fly_style_setting_group_3
        Fly_style_setting.Tabs(4).Text = My.Resources.En.Fly_style_setting_group_4
        Fly_style_setting.Tabs(5).Text = My.Resources.En.Fly_style_setting_group_5

        ' Main_1_L1 is the only control whose font this method changes. Every other label keeps
        ' the font set in the designer.
        Main_1_L1.Text = My.Resources.En.Main_1_L1
        ' A new Courier New 11-point bold font replaces the label's current font each time the
        ' method runs.
        Main_1_L1.Font = New Font("courier new", 11, Drawing.FontStyle.Bold)
        ' The resource holds the address as text, and New Uri parses it before navigation. A value
        ' that is not an absolute URI makes the Uri constructor throw, which stops this method
        ' before any later assignment runs. Navigate starts the page load and returns without
        ' waiting for it.
        WebBrowser1.Navigate(New Uri(My.Resources.En.Main_1_L2))

        ' The Main_2 controls mix labels with two more browser panes. Items _1 and _2 put their
        ' second string into WebBrowser2 and WebBrowser3 as addresses instead of into a label.
        Main_2_0_L1.Text = My.Resources.En.Main_2_0_L1
        Main_2_0_L2.Text = My.Resources.En.Main_2_0_L2
        Main_2_1_L1.Text = My.Resources.En.Main_2_1_L1
        ' The same Uri parsing rule as for WebBrowser1 applies here and to WebBrowser3 below.
        WebBrowser2.Navigate(New Uri(My.Resources.En.Main_2_1_L2))
        Main_2_2_L1.Text = My.Resources.En.Main_2_2_L1
        WebBrowser3.Navigate(New Uri(My.Resources.En.Main_2_2_L2))
        Main_2_3_L1.Text = My.Resources.En.Main_2_3_L1
        Main_2_3_L2.Text = My.Resources.En.Main_2_3_L2
        Main_2_4_L1.Text = My.Resources.En.Main_2_4_L1
        Main_2_4_L2.Text = My.Resources.En.Main_2_4_L2

        ' The Main_n_m_L1/L2 pairs are filled one to one from resource keys with the same names,
        ' so a renamed control needs a resource key of the same new name.
        Main_3_1_L1.Text = My.Resources.En.Main_3_1_L1
        Main_3_1_L2.Text = My.Resources.En.Main_3_1_L2
        Main_3_2_1_L1.Text = My.Resources.En.Main_3_2_1_L1
        Main_3_2_1_L2.Text = My.Resources.En.Main_3_2_1_L2
        Main_3_2_2_L1.Text = My.Resources.En.Main_3_2_2_L1
        Main_3_2_2_L2.Text = My.Resources.En.Main_3_2_2_L2
        Main_3_2_3_L1.Text = My.Resources.En.Main_3_2_3_L1
        Main_3_2_3_L2.Text = My.Resources.En.Main_3_2_3_L2
        Main_3_2_4_L1.Text = My.Resources.En.Main_3_2_4_L1
        Main_3_2_4_L2.Text = My.Resources.En.Main_3_2_4_L2
        Main_3_3_1_L1.Text = My.Resources.En.Main_3_3_1_L1
        Main_3_3_1_L2.Text = My.Resources.En.Main_3_3_1_L2
        Main_3_3_2_L1.Text = My.Resources.En.Main_3_3_2_L1
        Main_3_3_2_L2.Text = My.Resources.En.Main_3_3_2_L2
        Main_3_4_L1.Text = My.Resources.En.Main_3_4_L1
        Main_3_4_L2.Text = My.Resources.En.Main_3_4_L2
        Main_3_5_L1.Text = My.Resources.En.Main_3_5_L1
        Main_3_5_L2.Text = My.Resources.En.Main_3_5_L2
        Main_3_6_L1.Text = My.Resources.En.Main_3_6_L1
        Main_3_6_L2.Text = My.Resources.En.Main_3_6_L2

        Main_4_1_L1.Text = My.Resources.En.Main_4_1_L1
        Main_4_1_L2.Text = My.Resources.En.Main_4_1_L2
        Main_4_2_L1.Text = My.Resources.En.Main_4_2_L1
        Main_4_2_L2.Text = My.Resources.En.Main_4_2_L2
        Main_4_3_L1.Text = My.Resources.En.Main_4_3_L1
        Main_4_3_L2.Text = My.Resources.En.Main_4_3_L2
        Main_4_4_L1.Text = My.Resources.En.Main_4_4_L1
        Main_4_4_L2.Text = My.Resources.En.Main_4_4_L2
        Main_4_5_L1.Text = My.Resources.En.Main_4_5_L1
        Main_4_5_L2.Text = My.Resources.En.Main_4_5_L2
        Main_4_6_1_L1.Text = My.Resources.En.Main_4_6_1_L1
        Main_4_6_1_L2.Text = My.Resources.En.Main_4_6_1_L2
        Main_4_6_2_L1.Text = My.Resources.En.Main_4_6_2_L1
        Main_4_6_2_L2.Text = My.Resources.En.Main_4_6_2_L2
        Main_4_7_1_L1.Text = My.Resources.En.Main_4_7_1_L1
        Main_4_7_1_L2.Text = My.Resources.En.Main_4_7_1_L2
        Main_4_8_L1.Text = My.Resources.En.Main_4_8_L1
        Main_4_8_L2.Text = My.Resources.En.Main_4_8_L2
        Main_4_9_L1.Text = My.Resources.En.Main_4_9_L1
        Main_4_9_L2.Text = My.Resources.En.Main_4_9_L2

        ' Main_5_2 has three extra controls, R1 to R3, filled in the same way as the L1/L2 pairs.
        Main_5_0_L1.Text = My.Resources.En.Main_5_0_L1
        Main_5_0_L2.Text = My.Resources.En.Main_5_0_L2
        Main_5_1_L1.Text = My.Resources.En.Main_5_1_L1
        Main_5_1_L2.Text = My.Resources.En.Main_5_1_L2
        Main_5_2_L1.Text = My.Resources.En.Main_5_2_L1
        Main_5_2_L2.Text = My.Resources.En.Main_5_2_L2
        Main_5_2_R1.Text = My.Resources.En.Main_5_2_R1
        Main_5_2_R2.Text = My.Resources.En.Main_5_2_R2
        Main_5_2_R3.Text = My.Resources.En.Main_5_2_R3

        Main_6_0_L1.Text = My.Resources.En.Main_6_0_L1
        Main_6_0_L2.Text = My.Resources.En.Main_6_0_L2
        Main_6_1_L1.Text = My.Resources.En.Main_6_1_L1
        Main_6_1_L2.Text = My.Resources.En.Main_6_1_L2
        Main_6_2_L1.Text = My.Resources.En.Main_6_2_L1
        Main_6_2_L2.Text = My.Resources.En.Main_6_2_L2
        Main_6_3_L1.Text = My.Resources.En.Main_6_3_L1
        Main_6_3_L2.Text = My.Resources.En.Main_6_3_L2
        Main_6_4_L1.Text = My.Resources.En.Main_6_4_L1
        Main_6_4_L2.Text = My.Resources.En.Main_6_4_L2
        Main_6_5_L1.Text = My.Resources.En.Main_6_5_L1
        Main_6_5_L2.Text = My.Resources.En.Main_6_5_L2

        ' The labels for individual parameters get their captions here, and their tooltip strings
        ' are stored separately in the Tip_ fields below.
        Label_Note.Text = My.Resources.En.Label_Note
        Label_Ele_Cmd.Text = My.Resources.En.Label_Ele_Cmd
        Label_Roll_Cmd.Text = My.Resources.En.Label_Roll_Cmd
        Label_Ale_Outring.Text = My.Resources.En.Label_Ale_Outring
        Label_Ele_Outring.Text = My.Resources.En.Label_Ele_Outring
        Label_Pit_Soft.Text = My.Resources.En.Label_Pit_Soft
        Label_Cyclic_Soft.Text = My.Resources.En.Label_Cyclic_Soft
        Label_Pit_Pump.Text = My.Resources.En.Label_Pit_Pump
        Label_Cyclic_Pump.Text = My.Resources.En.Label_Cyclic_Pump
        Label_Ele_Comp.Text = My.Resources.En.Label_Ele_Comp
        Label_Ale_Comp.Text = My.Resources.En.Label_Ale_Comp
        Label_Back.Text = My.Resources.En.Label_Back
        Label_Roll_Exp_Level.Text = My.Resources.En.Label_Roll_Exp_Level
        Label_Bell_Delay.Text = My.Resources.En.Label_Bell_Delay
        Label_Piro_Opt.Text = My.Resources.En.Label_Piro_Opt
        Label_Piro_Flag.Text = My.Resources.En.Label_Piro_Flag
        Label_Yaw_I.Text = My.Resources.En.Label_Yaw_I
        Label_Yaw_P.Text = My.Resources.En.Label_Yaw_P
        ' The label field Label_Rud_ACC reads the resource key Label_Rud_Acc, so the field name
        ' and the key differ only in letter case.
        Label_Rud_ACC.Text = My.Resources.En.Label_Rud_Acc
        Label_RPM_Gain.Text = My.Resources.En.Label_RPM_Gain
        Label_Yaw_D.Text = My.Resources.En.Label_Yaw_D

        ' These two strings and the Main_12_*_str_* pairs below are stored in fields, not
        ' controls, so they take effect only where other code reads them.
        Main_9_8_0_str = My.Resources.En.Main_9_8_0_str
        Main_9_8_1_str = My.Resources.En.Main_9_8_1_str

        Main_11_1.Text = My.Resources.En.Main_11_1
        Main_11_2.Text = My.Resources.En.Main_11_2
        Main_11_3.Text = My.Resources.En.Main_11_3
        Main_11_4.Text = My.Resources.En.Main_11_4

        ' The assignments run in the order 1, 10 to 16, then 2 to 9. They are independent of one
        ' another, so this order has no effect on the result.
        Main_12_1.Text = My.Resources.En.Main_12_1
        Main_12_10.Text = My.Resources.En.Main_12_10
        Main_12_11.Text = My.Resources.En.Main_12_11
        Main_12_12.Text = My.Resources.En.Main_12_12
        Main_12_13.Text = My.Resources.En.Main_12_13
        Main_12_14.Text = My.Resources.En.Main_12_14
        Main_12_15.Text = My.Resources.En.Main_12_15
        Main_12_16.Text = My.Resources.En.Main_12_16
        Main_12_2.Text = My.Resources.En.Main_12_2
        Main_12_3.Text = My.Resources.En.Main_12_3
        Main_12_4.Text = My.Resources.En.Main_12_4
        Main_12_5.Text = My.Resources.En.Main_12_5
        Main_12_6.Text = My.Resources.En.Main_12_6
        Main_12_7.Text = My.Resources.En.Main_12_7
        Main_12_8.Text = My.Resources.En.Main_12_8
        Main_12_9.Text = My.Resources.En.Main_12_9

        ' Each numbered item has a _0 and a _1 string, and items 1 to 4 are stored.
        Main_12_1_str_0 = My.Resources.En.Main_12_1_str_0
        Main_12_1_str_1 = My.Resources.En.Main_12_1_str_1
        Main_12_2_str_0 = My.Resources.En.Main_12_2_str_0
        Main_12_2_str_1 = My.Resources.En.Main_12_2_str_1
        Main_12_3_str_0 = My.Resources.En.Main_12_3_str_0
        Main_12_3_str_1 = My.Resources.En.Main_12_3_str_1
        Main_12_4_str_0 = My.Resources.En.Main_12_4_str_0
        Main_12_4_str_1 = My.Resources.En.Main_12_4_str_1

        Main_13_1.Text = My.Resources.En.Main_13_1
        Main_13_2.Text = My.Resources.En.Main_13_2

        ' The Tip_ fields hold tooltip text for later use; setting them here does not attach
        ' anything to a control.
        Tip_Ele_Cmd = My.Resources.En.Tip_Ele_Cmd
        Tip_Roll_Cmd = My.Resources.En.Tip_Roll_Cmd
        Tip_Ele_outring = My.Resources.En.Tip_Ele_Outring
        Tip_Ale_outring = My.Resources.En.Tip_Ale_Outring
        Tip_Pit_soft = My.Resources.En.Tip_Pit_Soft
        Tip_Cyclic_soft = My.Resources.En.Tip_Cyclic_Soft
        Tip_Pit_pump = My.Resources.En.Tip_Pit_Pump
        Tip_Cyclic_pump = My.Resources.En.Tip_Cyclic_Pump
        Tip_Ele_comp = My.Resources.En.Tip_Ele_Comp
        Tip_Ale_comp = My.Resources.En.Tip_Ale_Comp
        Tip_Back = My.Resources.En.Tip_Back
        Tip_Roll_EXP_Level = My.Resources.En.Tip_Roll_EXP_Level
        Tip_Bell_Delay = My.Resources.En.Tip_Bell_Delay
        Tip_Piro_Opt = My.Resources.En.Tip_Piro_Opt

        Tip_Bell_Delay_Flg = My.Resources.En.Tip_Bell_Delay_Flg
        Tip_PB_3 = My.Resources.En.Tip_PB_3
        Tip_Flight_Style = My.Resources.En.Tip_Flight_Style
        Tip_Yaw_I = My.Resources.En.Tip_Yaw_I
        Tip_Yaw_P = My.Resources.En.Tip_Yaw_P
        ' Tip_Rud_Acc is filled from the resource key Tip_Rud_Acc_2, not from a key of the same
        ' name.
        Tip_Rud_Acc = My.Resources.En.Tip_Rud_Acc_2
        Tip_RPM_Gain = My.Resources.En.Tip_RPM_Gain
        Tip_Roll_Rate = My.Resources.En.Tip_Roll_Rate
        Tip_Pit_Rate = My.Resources.En.Tip_Pit_Rate
        Tip_Ele_Rate = My.Resources.En.Tip_Ele_Rate
        Tip_Yaw_Rate = My.Resources.En.Tip_Yaw_Rate
        Tip_Ail_Limit = My.Resources.En.Tip_Ail_Limit
        Tip_Roll_Gain = My.Resources.En.Tip_Roll_Gain
        Tip_Ele_Limit = My.Resources.En.Tip_Ele_Limit
        Tip_Ele_Gain = My.Resources.En.Tip_Ele_Gain
        Tip_Yaw_LLimit = My.Resources.En.Tip_Yaw_LLimit
        Tip_Yaw_RLimit = My.Resources.En.Tip_Yaw_RLimit
        Tip_Yaw_Dly = My.Resources.En.Tip_Yaw_Dly
        Tip_Yaw_Gain = My.Resources.En.Tip_Yaw_Gain
        Tip_Roll_Rev = My.Resources.En.Tip_Roll_Rev
        Tip_Ele_Rev = My.Resources.En.Tip_Ele_Rev
        Tip_CCPM_Normal = My.Resources.En.Tip_CCPM_Normal
        Tip_Version = My.Resources.En.Tip_Version
        Tip_Half_PWM = My.Resources.En.Tip_Half_PWM
        Tip_Digital = My.Resources.En.Tip_Digital
        Tip_Yaw_Rev = My.Resources.En.Tip_Yaw_Rev
        Tip_E250 = My.Resources.En.Tip_E250
        Tip_Update_Btn = My.Resources.En.Tip_Update_Btn
        Tip_Clean = My.Resources.En.Tip_Clean_Btn
        ' Field names and resource key names do not always match (here Tip_Remem_Lang reads
        ' Tip_Remen_Lang), so a rename must follow the resource key exactly as it is spelled.
        Tip_Remem_Lang = My.Resources.En.Tip_Remen_Lang
        Tip_Read = My.Resources.En.Tip_Read
        Tip_Write = My.Resources.En.Tip_Write
        ' Tip_Default reads the key as it is spelled in the resources, Tip_Deflaut.
        Tip_Default = My.Resources.En.Tip_Deflaut

        ' Tip_Yaw_D is set after the rest of the tooltip block, next to the Label_Yaw_D caption
        ' that was set earlier in the label section.
        Tip_Yaw_D = My.Resources.En.Tip_Yaw_D



    End Sub

End Class
