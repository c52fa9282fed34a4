Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Creates the controls that the code uses, each on the tab page it belongs to.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Main_Group = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl11 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl12 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Line_Tab_Group = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl13 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl14 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl15 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl16 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl18 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.NO_Balance_Sys_Group = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl19 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl20 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl21 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl22 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl23 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl24 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Mechical_Gruop = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl25 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl26 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl27 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl28 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Ele_Group = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl29 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl30 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Tail_Gyro_Group = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl31 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl32 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl33 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl34 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl35 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl36 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl37 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl38 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl39 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Tail_Servo_Group = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl40 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl41 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Set_Speed_Group = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl42 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl43 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl44 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Fly_style_setting = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl45 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl46 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl47 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl48 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl49 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl50 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Main_1_L1 = New System.Windows.Forms.Label
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.MediaPlayer0 = New AxWMPLib.AxWindowsMediaPlayer
        Me.Main_2_0_L1 = New System.Windows.Forms.Label
        Me.Main_2_0_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_2_1_L1 = New System.Windows.Forms.Label
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
        Me.Main_2_2_L1 = New System.Windows.Forms.Label
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser
        Me.Main_2_3_L1 = New System.Windows.Forms.Label
        Me.Main_2_3_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_2_4_L1 = New System.Windows.Forms.Label
        Me.Main_2_4_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_1_L1 = New System.Windows.Forms.Label
        Me.Main_3_1_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_4_L1 = New System.Windows.Forms.Label
        Me.Main_3_4_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_5_L1 = New System.Windows.Forms.Label
        Me.Main_3_5_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_6_L1 = New System.Windows.Forms.Label
        Me.Main_3_6_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_2_1_L1 = New System.Windows.Forms.Label
        Me.Main_3_2_1_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_2_2_L1 = New System.Windows.Forms.Label
        Me.Main_3_2_2_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_2_3_L1 = New System.Windows.Forms.Label
        Me.Main_3_2_3_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_2_4_L1 = New System.Windows.Forms.Label
        Me.Main_3_2_4_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_3_1_L1 = New System.Windows.Forms.Label
        Me.Main_3_3_1_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_3_3_2_L1 = New System.Windows.Forms.Label
        Me.Main_3_3_2_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_1_L1 = New System.Windows.Forms.Label
        Me.Main_4_1_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_2_L1 = New System.Windows.Forms.Label
        Me.Main_4_2_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_3_L1 = New System.Windows.Forms.Label
        Me.Main_4_3_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_4_L1 = New System.Windows.Forms.Label
        Me.Main_4_4_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_5_L1 = New System.Windows.Forms.Label
        Me.Main_4_5_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_6_1_L1 = New System.Windows.Forms.Label
        Me.Main_4_6_1_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_6_2_L1 = New System.Windows.Forms.Label
        Me.Main_4_6_2_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_7_1_L1 = New System.Windows.Forms.Label
        Me.Main_4_7_1_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_8_L1 = New System.Windows.Forms.Label
        Me.Main_4_8_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_4_9_L1 = New System.Windows.Forms.Label
        Me.Main_4_9_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_5_0_L1 = New System.Windows.Forms.Label
        Me.Main_5_0_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_5_1_L1 = New System.Windows.Forms.Label
        Me.Main_5_1_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_5_2_L1 = New System.Windows.Forms.Label
        Me.Main_5_2_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_5_2_R1 = New System.Windows.Forms.Label
        Me.Gear_rate = New System.Windows.Forms.TextBox
        Me.Main_5_2_R2 = New System.Windows.Forms.Label
        Me.Rpm_cmd = New System.Windows.Forms.TextBox
        Me.Main_5_2_R3 = New System.Windows.Forms.Label
        Me.Main_rmp = New System.Windows.Forms.TextBox
        Me.Main_6_0_L1 = New System.Windows.Forms.Label
        Me.Main_6_0_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_6_1_L1 = New System.Windows.Forms.Label
        Me.Main_6_1_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_6_2_L1 = New System.Windows.Forms.Label
        Me.Main_6_2_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_6_3_L1 = New System.Windows.Forms.Label
        Me.Main_6_3_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_6_4_L1 = New System.Windows.Forms.Label
        Me.Main_6_4_L2 = New System.Windows.Forms.RichTextBox
        Me.Main_6_5_L1 = New System.Windows.Forms.Label
        Me.Main_6_5_L2 = New System.Windows.Forms.RichTextBox
        Me.Label_Roll_Cmd = New System.Windows.Forms.Label
        Me.Roll_Cmd = New System.Windows.Forms.TextBox
        Me.slide_Roll_Cmd = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Roll_Cmd = New System.Windows.Forms.Label
        Me.Label_Ele_Cmd = New System.Windows.Forms.Label
        Me.Ele_Cmd = New System.Windows.Forms.TextBox
        Me.slide_Ele_Cmd = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Ele_Cmd = New System.Windows.Forms.Label
        Me.Ele_D = New System.Windows.Forms.TextBox
        Me.Label_Roll_Exp_Level = New System.Windows.Forms.Label
        Me.Roll_EXP_Level = New System.Windows.Forms.TextBox
        Me.slide_Roll_EXP_Level = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Roll_Exp_Level = New System.Windows.Forms.Label
        Me.Label_Pit_Soft = New System.Windows.Forms.Label
        Me.Pit_Soft = New System.Windows.Forms.TextBox
        Me.slide_Pit_Soft = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Pit_Soft = New System.Windows.Forms.Label
        Me.Label_Cyclic_Soft = New System.Windows.Forms.Label
        Me.Cyclic_Soft = New System.Windows.Forms.TextBox
        Me.slide_Cyclic_Soft = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Cyclic_Soft = New System.Windows.Forms.Label
        Me.Label_Pit_Pump = New System.Windows.Forms.Label
        Me.Pit_Pump = New System.Windows.Forms.TextBox
        Me.slide_Pit_Pump = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Pit_Pump = New System.Windows.Forms.Label
        Me.Label_Cyclic_Pump = New System.Windows.Forms.Label
        Me.Cyclic_Pump = New System.Windows.Forms.TextBox
        Me.slide_Cyclic_Pump = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Cyclic_Pump = New System.Windows.Forms.Label
        Me.Label_Ale_Comp = New System.Windows.Forms.Label
        Me.Ale_Comp = New System.Windows.Forms.TextBox
        Me.slide_Ale_Comp = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Ale_Comp = New System.Windows.Forms.Label
        Me.Label_Ele_Comp = New System.Windows.Forms.Label
        Me.Ele_Comp = New System.Windows.Forms.TextBox
        Me.slide_Ele_Comp = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Ele_Comp = New System.Windows.Forms.Label
        Me.Label_Yaw_Cmd = New System.Windows.Forms.Label
        Me.Yaw_Cmd = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Cmd = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Yaw_cmd = New System.Windows.Forms.Label
        Me.Label_Yaw_P = New System.Windows.Forms.Label
        Me.Yaw_P = New System.Windows.Forms.TextBox
        Me.slide_Yaw_P = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Yaw_P = New System.Windows.Forms.Label
        Me.Label_Yaw_I = New System.Windows.Forms.Label
        Me.Yaw_I = New System.Windows.Forms.TextBox
        Me.slide_Yaw_I = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Yaw_I = New System.Windows.Forms.Label
        Me.Label_Yaw_D = New System.Windows.Forms.Label
        Me.Yaw_D = New System.Windows.Forms.TextBox
        Me.slide_Yaw_D = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Yaw_D = New System.Windows.Forms.Label
        Me.Yaw_Comp = New System.Windows.Forms.TextBox
        Me.Label_Rud_ACC = New System.Windows.Forms.Label
        Me.Rud_ACC = New System.Windows.Forms.TextBox
        Me.slide_Rud_ACC = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Rud_ACC = New System.Windows.Forms.Label
        Me.Label_RPM_Gain = New System.Windows.Forms.Label
        Me.RPM_Gain = New System.Windows.Forms.TextBox
        Me.slide_RPM_Gain = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_RPM_Gain = New System.Windows.Forms.Label
        Me.Label_Ale_Outring = New System.Windows.Forms.Label
        Me.Ale_Outring = New System.Windows.Forms.TextBox
        Me.slide_Ale_Outring = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Ale_Outring = New System.Windows.Forms.Label
        Me.Label_Ele_Outring = New System.Windows.Forms.Label
        Me.Ele_Outring = New System.Windows.Forms.TextBox
        Me.slide_Ele_Outring = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Ele_Outring = New System.Windows.Forms.Label
        Me.Label_Back = New System.Windows.Forms.Label
        Me.Back = New System.Windows.Forms.TextBox
        Me.slide_Back = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Back = New System.Windows.Forms.Label
        Me.Label_Piro_Opt = New System.Windows.Forms.Label
        Me.Piro_Opt = New System.Windows.Forms.TextBox
        Me.slide_Piro_Opt = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Piro_Opt = New System.Windows.Forms.Label
        Me.Label_Bell_Delay = New System.Windows.Forms.Label
        Me.Bell_Delay = New System.Windows.Forms.TextBox
        Me.slide_Bell_Delay = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.alarm_Bell_Delay = New System.Windows.Forms.Label
        Me.PictureBox_Yaw_D_Flg = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.Label_RPM_Gain_2 = New System.Windows.Forms.Label
        Me.Label_Piro_Flag = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Piro_Flag = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Bell_Delay_Flag = New System.Windows.Forms.TextBox
        Me.Label_Note = New System.Windows.Forms.Label
        Me.Main_11_1 = New System.Windows.Forms.Label
        Me.Roll_Rate = New System.Windows.Forms.TextBox
        Me.slide_Roll_Rate = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Main_11_2 = New System.Windows.Forms.Label
        Me.Ele_Rate = New System.Windows.Forms.TextBox
        Me.slide_Ele_Rate = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Main_11_3 = New System.Windows.Forms.Label
        Me.Yaw_Rate = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Rate = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Main_11_4 = New System.Windows.Forms.Label
        Me.Pit_Rate = New System.Windows.Forms.TextBox
        Me.slide_Pit_Rate = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Main_12_1 = New System.Windows.Forms.Label
        Me.Roll_Rev = New System.Windows.Forms.TextBox
        Me.Main_12_2 = New System.Windows.Forms.Label
        Me.E250 = New System.Windows.Forms.TextBox
        Me.Main_12_3 = New System.Windows.Forms.Label
        Me.Digital = New System.Windows.Forms.TextBox
        Me.Main_12_4 = New System.Windows.Forms.Label
        Me.CCPM_Normal = New System.Windows.Forms.TextBox
        Me.Main_12_5 = New System.Windows.Forms.Label
        Me.Ele_Rev = New System.Windows.Forms.TextBox
        Me.Main_12_6 = New System.Windows.Forms.Label
        Me.Yaw_Rev = New System.Windows.Forms.TextBox
        Me.Main_12_7 = New System.Windows.Forms.Label
        Me.Half_PWM = New System.Windows.Forms.TextBox
        Me.Main_12_8 = New System.Windows.Forms.Label
        Me.Version = New System.Windows.Forms.TextBox
        Me.Main_12_9 = New System.Windows.Forms.Label
        Me.Ail_Limit = New System.Windows.Forms.TextBox
        Me.slide_Ail_Limit = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_10 = New System.Windows.Forms.Label
        Me.Ele_Limit = New System.Windows.Forms.TextBox
        Me.slide_Ele_Limit = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_11 = New System.Windows.Forms.Label
        Me.Roll_Gain = New System.Windows.Forms.TextBox
        Me.slide_Roll_Gain = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_12 = New System.Windows.Forms.Label
        Me.Ele_Gain = New System.Windows.Forms.TextBox
        Me.slide_Ele_Gain = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_13 = New System.Windows.Forms.Label
        Me.Yaw_Gain = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Gain = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_14 = New System.Windows.Forms.Label
        Me.Yaw_Dly = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Dly = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_15 = New System.Windows.Forms.Label
        Me.Yaw_RLimit = New System.Windows.Forms.TextBox
        Me.slide_Yaw_Rlimit = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_12_16 = New System.Windows.Forms.Label
        Me.Yaw_LLimit = New System.Windows.Forms.TextBox
        Me.slide_Yaw_LLimit = New Infragistics.Win.UltraWinEditors.UltraTrackBar
        Me.Main_13_1 = New System.Windows.Forms.Label
        Me.Main_13_2 = New System.Windows.Forms.RichTextBox
        Me.Update_Btn = New System.Windows.Forms.Button
        Me.Clean = New System.Windows.Forms.Button
        Me.Back_Btn = New System.Windows.Forms.Button
        Me.Conti_Btn = New System.Windows.Forms.Button
        Me.Apply = New System.Windows.Forms.Button
        Me.Read_Btn = New System.Windows.Forms.Button
        Me.Default_Btn = New System.Windows.Forms.Button
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.P1Input = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.cmbCOM = New System.Windows.Forms.ComboBox
        Me.recall = New System.Windows.Forms.Button
        Me.Pro_value = New System.Windows.Forms.Button
        Me.rec_setting = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Save = New System.Windows.Forms.Button
        Me.connectBtn = New System.Windows.Forms.Button
        Me.Open_setting = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStrip_Open = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip_Save = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip_instr = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip_txtStatus = New System.Windows.Forms.ToolStripLabel
        Me.ToolStrip_Status = New System.Windows.Forms.ToolStripLabel
        Me.ToolStrip_txtFirm = New System.Windows.Forms.ToolStripLabel
        Me.ToolStrip_Firm = New System.Windows.Forms.ToolStripLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.SuspendLayout()
        '
        'Main_Group
        '
        Me.Main_Group.Location = New System.Drawing.Point(0, 28)
        Me.Main_Group.Size = New System.Drawing.Size(1000, 600)
        Me.Main_Group.Name = "Main_Group"
        Me.Main_Group.TabIndex = 1
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Text = "0"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Text = "1"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Text = "2"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Text = "3"
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Text = "4"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Text = "5"
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Text = "6"
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Text = "7"
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Text = "8"
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Text = "9"
        '
        'UltraTabPageControl11
        '
        Me.UltraTabPageControl11.Name = "UltraTabPageControl11"
        Me.UltraTabPageControl11.Text = "10"
        '
        'UltraTabPageControl12
        '
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.Text = "11"
        '
        'Line_Tab_Group
        '
        Me.Line_Tab_Group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line_Tab_Group.Name = "Line_Tab_Group"
        Me.Line_Tab_Group.TabIndex = 2
        '
        'UltraTabPageControl13
        '
        Me.UltraTabPageControl13.Name = "UltraTabPageControl13"
        Me.UltraTabPageControl13.Text = "0"
        '
        'UltraTabPageControl14
        '
        Me.UltraTabPageControl14.Name = "UltraTabPageControl14"
        Me.UltraTabPageControl14.Text = "1"
        '
        'UltraTabPageControl15
        '
        Me.UltraTabPageControl15.Name = "UltraTabPageControl15"
        Me.UltraTabPageControl15.Text = "2"
        '
        'UltraTabPageControl16
        '
        Me.UltraTabPageControl16.Name = "UltraTabPageControl16"
        Me.UltraTabPageControl16.Text = "3"
        '
        'UltraTabPageControl18
        '
        Me.UltraTabPageControl18.Name = "UltraTabPageControl18"
        Me.UltraTabPageControl18.Text = "4"
        '
        'NO_Balance_Sys_Group
        '
        Me.NO_Balance_Sys_Group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NO_Balance_Sys_Group.Name = "NO_Balance_Sys_Group"
        Me.NO_Balance_Sys_Group.TabIndex = 3
        '
        'UltraTabPageControl19
        '
        Me.UltraTabPageControl19.Name = "UltraTabPageControl19"
        Me.UltraTabPageControl19.Text = "0"
        '
        'UltraTabPageControl20
        '
        Me.UltraTabPageControl20.Name = "UltraTabPageControl20"
        Me.UltraTabPageControl20.Text = "1"
        '
        'UltraTabPageControl21
        '
        Me.UltraTabPageControl21.Name = "UltraTabPageControl21"
        Me.UltraTabPageControl21.Text = "2"
        '
        'UltraTabPageControl22
        '
        Me.UltraTabPageControl22.Name = "UltraTabPageControl22"
        Me.UltraTabPageControl22.Text = "3"
        '
        'UltraTabPageControl23
        '
        Me.UltraTabPageControl23.Name = "UltraTabPageControl23"
        Me.UltraTabPageControl23.Text = "4"
        '
        'UltraTabPageControl24
        '
        Me.UltraTabPageControl24.Name = "UltraTabPageControl24"
        Me.UltraTabPageControl24.Text = "5"
        '
        'Mechical_Gruop
        '
        Me.Mechical_Gruop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mechical_Gruop.Name = "Mechical_Gruop"
        Me.Mechical_Gruop.TabIndex = 4
        '
        'UltraTabPageControl25
        '
        Me.UltraTabPageControl25.Name = "UltraTabPageControl25"
        Me.UltraTabPageControl25.Text = "0"
        '
        'UltraTabPageControl26
        '
        Me.UltraTabPageControl26.Name = "UltraTabPageControl26"
        Me.UltraTabPageControl26.Text = "1"
        '
        'UltraTabPageControl27
        '
        Me.UltraTabPageControl27.Name = "UltraTabPageControl27"
        Me.UltraTabPageControl27.Text = "2"
        '
        'UltraTabPageControl28
        '
        Me.UltraTabPageControl28.Name = "UltraTabPageControl28"
        Me.UltraTabPageControl28.Text = "3"
        '
        'Ele_Group
        '
        Me.Ele_Group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ele_Group.Name = "Ele_Group"
        Me.Ele_Group.TabIndex = 5
        '
        'UltraTabPageControl29
        '
        Me.UltraTabPageControl29.Name = "UltraTabPageControl29"
        Me.UltraTabPageControl29.Text = "0"
        '
        'UltraTabPageControl30
        '
        Me.UltraTabPageControl30.Name = "UltraTabPageControl30"
        Me.UltraTabPageControl30.Text = "1"
        '
        'Tail_Gyro_Group
        '
        Me.Tail_Gyro_Group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tail_Gyro_Group.Name = "Tail_Gyro_Group"
        Me.Tail_Gyro_Group.TabIndex = 6
        '
        'UltraTabPageControl31
        '
        Me.UltraTabPageControl31.Name = "UltraTabPageControl31"
        Me.UltraTabPageControl31.Text = "0"
        '
        'UltraTabPageControl32
        '
        Me.UltraTabPageControl32.Name = "UltraTabPageControl32"
        Me.UltraTabPageControl32.Text = "1"
        '
        'UltraTabPageControl33
        '
        Me.UltraTabPageControl33.Name = "UltraTabPageControl33"
        Me.UltraTabPageControl33.Text = "2"
        '
        'UltraTabPageControl34
        '
        Me.UltraTabPageControl34.Name = "UltraTabPageControl34"
        Me.UltraTabPageControl34.Text = "3"
        '
        'UltraTabPageControl35
        '
        Me.UltraTabPageControl35.Name = "UltraTabPageControl35"
        Me.UltraTabPageControl35.Text = "4"
        '
        'UltraTabPageControl36
        '
        Me.UltraTabPageControl36.Name = "UltraTabPageControl36"
        Me.UltraTabPageControl36.Text = "5"
        '
        'UltraTabPageControl37
        '
        Me.UltraTabPageControl37.Name = "UltraTabPageControl37"
        Me.UltraTabPageControl37.Text = "6"
        '
        'UltraTabPageControl38
        '
        Me.UltraTabPageControl38.Name = "UltraTabPageControl38"
        Me.UltraTabPageControl38.Text = "7"
        '
        'UltraTabPageControl39
        '
        Me.UltraTabPageControl39.Name = "UltraTabPageControl39"
        Me.UltraTabPageControl39.Text = "8"
        '
        'Tail_Servo_Group
        '
        Me.Tail_Servo_Group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tail_Servo_Group.Name = "Tail_Servo_Group"
        Me.Tail_Servo_Group.TabIndex = 7
        '
        'UltraTabPageControl40
        '
        Me.UltraTabPageControl40.Name = "UltraTabPageControl40"
        Me.UltraTabPageControl40.Text = "0"
        '
        'UltraTabPageControl41
        '
        Me.UltraTabPageControl41.Name = "UltraTabPageControl41"
        Me.UltraTabPageControl41.Text = "1"
        '
        'Set_Speed_Group
        '
        Me.Set_Speed_Group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Set_Speed_Group.Name = "Set_Speed_Group"
        Me.Set_Speed_Group.TabIndex = 8
        '
        'UltraTabPageControl42
        '
        Me.UltraTabPageControl42.Name = "UltraTabPageControl42"
        Me.UltraTabPageControl42.Text = "0"
        '
        'UltraTabPageControl43
        '
        Me.UltraTabPageControl43.Name = "UltraTabPageControl43"
        Me.UltraTabPageControl43.Text = "1"
        '
        'UltraTabPageControl44
        '
        Me.UltraTabPageControl44.Name = "UltraTabPageControl44"
        Me.UltraTabPageControl44.Text = "2"
        '
        'Fly_style_setting
        '
        Me.Fly_style_setting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fly_style_setting.Name = "Fly_style_setting"
        Me.Fly_style_setting.TabIndex = 9
        '
        'UltraTabPageControl45
        '
        Me.UltraTabPageControl45.Name = "UltraTabPageControl45"
        Me.UltraTabPageControl45.Text = "0"
        '
        'UltraTabPageControl46
        '
        Me.UltraTabPageControl46.Name = "UltraTabPageControl46"
        Me.UltraTabPageControl46.Text = "1"
        '
        'UltraTabPageControl47
        '
        Me.UltraTabPageControl47.Name = "UltraTabPageControl47"
        Me.UltraTabPageControl47.Text = "2"
        '
        'UltraTabPageControl48
        '
        Me.UltraTabPageControl48.Name = "UltraTabPageControl48"
        Me.UltraTabPageControl48.Text = "3"
        '
        'UltraTabPageControl49
        '
        Me.UltraTabPageControl49.Name = "UltraTabPageControl49"
        Me.UltraTabPageControl49.Text = "4"
        '
        'UltraTabPageControl50
        '
        Me.UltraTabPageControl50.Name = "UltraTabPageControl50"
        Me.UltraTabPageControl50.Text = "5"
        '
        'Main_1_L1
        '
        Me.Main_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_1_L1.Name = "Main_1_L1"
        Me.Main_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_1_L1.TabIndex = 10
        Me.Main_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(10, 40)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(940, 460)
        Me.WebBrowser1.TabIndex = 11
        '
        'MediaPlayer0
        '
        Me.MediaPlayer0.Location = New System.Drawing.Point(10, 506)
        Me.MediaPlayer0.Name = "MediaPlayer0"
        Me.MediaPlayer0.Size = New System.Drawing.Size(120, 40)
        Me.MediaPlayer0.TabIndex = 12
        '
        'Main_2_0_L1
        '
        Me.Main_2_0_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_2_0_L1.Name = "Main_2_0_L1"
        Me.Main_2_0_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_2_0_L1.TabIndex = 13
        Me.Main_2_0_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_2_0_L2
        '
        Me.Main_2_0_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_2_0_L2.Name = "Main_2_0_L2"
        Me.Main_2_0_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_2_0_L2.TabIndex = 14
        Me.Main_2_0_L2.ReadOnly = True
        Me.Main_2_0_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_2_1_L1
        '
        Me.Main_2_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_2_1_L1.Name = "Main_2_1_L1"
        Me.Main_2_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_2_1_L1.TabIndex = 15
        Me.Main_2_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(10, 40)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(940, 484)
        Me.WebBrowser2.TabIndex = 16
        '
        'Main_2_2_L1
        '
        Me.Main_2_2_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_2_2_L1.Name = "Main_2_2_L1"
        Me.Main_2_2_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_2_2_L1.TabIndex = 17
        Me.Main_2_2_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Location = New System.Drawing.Point(10, 40)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Size = New System.Drawing.Size(940, 484)
        Me.WebBrowser3.TabIndex = 18
        '
        'Main_2_3_L1
        '
        Me.Main_2_3_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_2_3_L1.Name = "Main_2_3_L1"
        Me.Main_2_3_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_2_3_L1.TabIndex = 19
        Me.Main_2_3_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_2_3_L2
        '
        Me.Main_2_3_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_2_3_L2.Name = "Main_2_3_L2"
        Me.Main_2_3_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_2_3_L2.TabIndex = 20
        Me.Main_2_3_L2.ReadOnly = True
        Me.Main_2_3_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_2_4_L1
        '
        Me.Main_2_4_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_2_4_L1.Name = "Main_2_4_L1"
        Me.Main_2_4_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_2_4_L1.TabIndex = 21
        Me.Main_2_4_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_2_4_L2
        '
        Me.Main_2_4_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_2_4_L2.Name = "Main_2_4_L2"
        Me.Main_2_4_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_2_4_L2.TabIndex = 22
        Me.Main_2_4_L2.ReadOnly = True
        Me.Main_2_4_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_1_L1
        '
        Me.Main_3_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_1_L1.Name = "Main_3_1_L1"
        Me.Main_3_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_1_L1.TabIndex = 23
        Me.Main_3_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_1_L2
        '
        Me.Main_3_1_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_1_L2.Name = "Main_3_1_L2"
        Me.Main_3_1_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_3_1_L2.TabIndex = 24
        Me.Main_3_1_L2.ReadOnly = True
        Me.Main_3_1_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_4_L1
        '
        Me.Main_3_4_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_4_L1.Name = "Main_3_4_L1"
        Me.Main_3_4_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_4_L1.TabIndex = 25
        Me.Main_3_4_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_4_L2
        '
        Me.Main_3_4_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_4_L2.Name = "Main_3_4_L2"
        Me.Main_3_4_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_3_4_L2.TabIndex = 26
        Me.Main_3_4_L2.ReadOnly = True
        Me.Main_3_4_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_5_L1
        '
        Me.Main_3_5_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_5_L1.Name = "Main_3_5_L1"
        Me.Main_3_5_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_5_L1.TabIndex = 27
        Me.Main_3_5_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_5_L2
        '
        Me.Main_3_5_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_5_L2.Name = "Main_3_5_L2"
        Me.Main_3_5_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_3_5_L2.TabIndex = 28
        Me.Main_3_5_L2.ReadOnly = True
        Me.Main_3_5_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_6_L1
        '
        Me.Main_3_6_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_6_L1.Name = "Main_3_6_L1"
        Me.Main_3_6_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_6_L1.TabIndex = 29
        Me.Main_3_6_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_6_L2
        '
        Me.Main_3_6_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_6_L2.Name = "Main_3_6_L2"
        Me.Main_3_6_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_3_6_L2.TabIndex = 30
        Me.Main_3_6_L2.ReadOnly = True
        Me.Main_3_6_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_2_1_L1
        '
        Me.Main_3_2_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_2_1_L1.Name = "Main_3_2_1_L1"
        Me.Main_3_2_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_2_1_L1.TabIndex = 31
        Me.Main_3_2_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_2_1_L2
        '
        Me.Main_3_2_1_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_2_1_L2.Name = "Main_3_2_1_L2"
        Me.Main_3_2_1_L2.Size = New System.Drawing.Size(940, 458)
        Me.Main_3_2_1_L2.TabIndex = 32
        Me.Main_3_2_1_L2.ReadOnly = True
        Me.Main_3_2_1_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_2_2_L1
        '
        Me.Main_3_2_2_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_2_2_L1.Name = "Main_3_2_2_L1"
        Me.Main_3_2_2_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_2_2_L1.TabIndex = 33
        Me.Main_3_2_2_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_2_2_L2
        '
        Me.Main_3_2_2_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_2_2_L2.Name = "Main_3_2_2_L2"
        Me.Main_3_2_2_L2.Size = New System.Drawing.Size(940, 458)
        Me.Main_3_2_2_L2.TabIndex = 34
        Me.Main_3_2_2_L2.ReadOnly = True
        Me.Main_3_2_2_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_2_3_L1
        '
        Me.Main_3_2_3_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_2_3_L1.Name = "Main_3_2_3_L1"
        Me.Main_3_2_3_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_2_3_L1.TabIndex = 35
        Me.Main_3_2_3_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_2_3_L2
        '
        Me.Main_3_2_3_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_2_3_L2.Name = "Main_3_2_3_L2"
        Me.Main_3_2_3_L2.Size = New System.Drawing.Size(940, 458)
        Me.Main_3_2_3_L2.TabIndex = 36
        Me.Main_3_2_3_L2.ReadOnly = True
        Me.Main_3_2_3_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_2_4_L1
        '
        Me.Main_3_2_4_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_2_4_L1.Name = "Main_3_2_4_L1"
        Me.Main_3_2_4_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_2_4_L1.TabIndex = 37
        Me.Main_3_2_4_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_2_4_L2
        '
        Me.Main_3_2_4_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_2_4_L2.Name = "Main_3_2_4_L2"
        Me.Main_3_2_4_L2.Size = New System.Drawing.Size(940, 458)
        Me.Main_3_2_4_L2.TabIndex = 38
        Me.Main_3_2_4_L2.ReadOnly = True
        Me.Main_3_2_4_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_3_1_L1
        '
        Me.Main_3_3_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_3_1_L1.Name = "Main_3_3_1_L1"
        Me.Main_3_3_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_3_1_L1.TabIndex = 39
        Me.Main_3_3_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_3_1_L2
        '
        Me.Main_3_3_1_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_3_1_L2.Name = "Main_3_3_1_L2"
        Me.Main_3_3_1_L2.Size = New System.Drawing.Size(940, 458)
        Me.Main_3_3_1_L2.TabIndex = 40
        Me.Main_3_3_1_L2.ReadOnly = True
        Me.Main_3_3_1_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_3_3_2_L1
        '
        Me.Main_3_3_2_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_3_3_2_L1.Name = "Main_3_3_2_L1"
        Me.Main_3_3_2_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_3_3_2_L1.TabIndex = 41
        Me.Main_3_3_2_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_3_3_2_L2
        '
        Me.Main_3_3_2_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_3_3_2_L2.Name = "Main_3_3_2_L2"
        Me.Main_3_3_2_L2.Size = New System.Drawing.Size(940, 458)
        Me.Main_3_3_2_L2.TabIndex = 42
        Me.Main_3_3_2_L2.ReadOnly = True
        Me.Main_3_3_2_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_1_L1
        '
        Me.Main_4_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_1_L1.Name = "Main_4_1_L1"
        Me.Main_4_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_1_L1.TabIndex = 43
        Me.Main_4_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_1_L2
        '
        Me.Main_4_1_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_1_L2.Name = "Main_4_1_L2"
        Me.Main_4_1_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_4_1_L2.TabIndex = 44
        Me.Main_4_1_L2.ReadOnly = True
        Me.Main_4_1_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_2_L1
        '
        Me.Main_4_2_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_2_L1.Name = "Main_4_2_L1"
        Me.Main_4_2_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_2_L1.TabIndex = 45
        Me.Main_4_2_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_2_L2
        '
        Me.Main_4_2_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_2_L2.Name = "Main_4_2_L2"
        Me.Main_4_2_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_4_2_L2.TabIndex = 46
        Me.Main_4_2_L2.ReadOnly = True
        Me.Main_4_2_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_3_L1
        '
        Me.Main_4_3_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_3_L1.Name = "Main_4_3_L1"
        Me.Main_4_3_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_3_L1.TabIndex = 47
        Me.Main_4_3_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_3_L2
        '
        Me.Main_4_3_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_3_L2.Name = "Main_4_3_L2"
        Me.Main_4_3_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_4_3_L2.TabIndex = 48
        Me.Main_4_3_L2.ReadOnly = True
        Me.Main_4_3_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_4_L1
        '
        Me.Main_4_4_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_4_L1.Name = "Main_4_4_L1"
        Me.Main_4_4_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_4_L1.TabIndex = 49
        Me.Main_4_4_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_4_L2
        '
        Me.Main_4_4_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_4_L2.Name = "Main_4_4_L2"
        Me.Main_4_4_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_4_4_L2.TabIndex = 50
        Me.Main_4_4_L2.ReadOnly = True
        Me.Main_4_4_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_5_L1
        '
        Me.Main_4_5_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_5_L1.Name = "Main_4_5_L1"
        Me.Main_4_5_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_5_L1.TabIndex = 51
        Me.Main_4_5_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_5_L2
        '
        Me.Main_4_5_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_5_L2.Name = "Main_4_5_L2"
        Me.Main_4_5_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_4_5_L2.TabIndex = 52
        Me.Main_4_5_L2.ReadOnly = True
        Me.Main_4_5_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_6_1_L1
        '
        Me.Main_4_6_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_6_1_L1.Name = "Main_4_6_1_L1"
        Me.Main_4_6_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_6_1_L1.TabIndex = 53
        Me.Main_4_6_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_6_1_L2
        '
        Me.Main_4_6_1_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_6_1_L2.Name = "Main_4_6_1_L2"
        Me.Main_4_6_1_L2.Size = New System.Drawing.Size(940, 458)
        Me.Main_4_6_1_L2.TabIndex = 54
        Me.Main_4_6_1_L2.ReadOnly = True
        Me.Main_4_6_1_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_6_2_L1
        '
        Me.Main_4_6_2_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_6_2_L1.Name = "Main_4_6_2_L1"
        Me.Main_4_6_2_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_6_2_L1.TabIndex = 55
        Me.Main_4_6_2_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_6_2_L2
        '
        Me.Main_4_6_2_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_6_2_L2.Name = "Main_4_6_2_L2"
        Me.Main_4_6_2_L2.Size = New System.Drawing.Size(940, 458)
        Me.Main_4_6_2_L2.TabIndex = 56
        Me.Main_4_6_2_L2.ReadOnly = True
        Me.Main_4_6_2_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_7_1_L1
        '
        Me.Main_4_7_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_7_1_L1.Name = "Main_4_7_1_L1"
        Me.Main_4_7_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_7_1_L1.TabIndex = 57
        Me.Main_4_7_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_7_1_L2
        '
        Me.Main_4_7_1_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_7_1_L2.Name = "Main_4_7_1_L2"
        Me.Main_4_7_1_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_4_7_1_L2.TabIndex = 58
        Me.Main_4_7_1_L2.ReadOnly = True
        Me.Main_4_7_1_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_8_L1
        '
        Me.Main_4_8_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_8_L1.Name = "Main_4_8_L1"
        Me.Main_4_8_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_8_L1.TabIndex = 59
        Me.Main_4_8_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_8_L2
        '
        Me.Main_4_8_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_8_L2.Name = "Main_4_8_L2"
        Me.Main_4_8_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_4_8_L2.TabIndex = 60
        Me.Main_4_8_L2.ReadOnly = True
        Me.Main_4_8_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_4_9_L1
        '
        Me.Main_4_9_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_4_9_L1.Name = "Main_4_9_L1"
        Me.Main_4_9_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_4_9_L1.TabIndex = 61
        Me.Main_4_9_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_4_9_L2
        '
        Me.Main_4_9_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_4_9_L2.Name = "Main_4_9_L2"
        Me.Main_4_9_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_4_9_L2.TabIndex = 62
        Me.Main_4_9_L2.ReadOnly = True
        Me.Main_4_9_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_5_0_L1
        '
        Me.Main_5_0_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_5_0_L1.Name = "Main_5_0_L1"
        Me.Main_5_0_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_5_0_L1.TabIndex = 63
        Me.Main_5_0_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_5_0_L2
        '
        Me.Main_5_0_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_5_0_L2.Name = "Main_5_0_L2"
        Me.Main_5_0_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_5_0_L2.TabIndex = 64
        Me.Main_5_0_L2.ReadOnly = True
        Me.Main_5_0_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_5_1_L1
        '
        Me.Main_5_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_5_1_L1.Name = "Main_5_1_L1"
        Me.Main_5_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_5_1_L1.TabIndex = 65
        Me.Main_5_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_5_1_L2
        '
        Me.Main_5_1_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_5_1_L2.Name = "Main_5_1_L2"
        Me.Main_5_1_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_5_1_L2.TabIndex = 66
        Me.Main_5_1_L2.ReadOnly = True
        Me.Main_5_1_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_5_2_L1
        '
        Me.Main_5_2_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_5_2_L1.Name = "Main_5_2_L1"
        Me.Main_5_2_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_5_2_L1.TabIndex = 67
        Me.Main_5_2_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_5_2_L2
        '
        Me.Main_5_2_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_5_2_L2.Name = "Main_5_2_L2"
        Me.Main_5_2_L2.Size = New System.Drawing.Size(940, 330)
        Me.Main_5_2_L2.TabIndex = 68
        Me.Main_5_2_L2.ReadOnly = True
        Me.Main_5_2_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_5_2_R1
        '
        Me.Main_5_2_R1.Location = New System.Drawing.Point(10, 390)
        Me.Main_5_2_R1.Name = "Main_5_2_R1"
        Me.Main_5_2_R1.Size = New System.Drawing.Size(220, 20)
        Me.Main_5_2_R1.TabIndex = 69
        '
        'Gear_rate
        '
        Me.Gear_rate.Location = New System.Drawing.Point(240, 388)
        Me.Gear_rate.Name = "Gear_rate"
        Me.Gear_rate.Size = New System.Drawing.Size(80, 20)
        Me.Gear_rate.TabIndex = 70
        '
        'Main_5_2_R2
        '
        Me.Main_5_2_R2.Location = New System.Drawing.Point(10, 420)
        Me.Main_5_2_R2.Name = "Main_5_2_R2"
        Me.Main_5_2_R2.Size = New System.Drawing.Size(220, 20)
        Me.Main_5_2_R2.TabIndex = 71
        '
        'Rpm_cmd
        '
        Me.Rpm_cmd.Location = New System.Drawing.Point(240, 418)
        Me.Rpm_cmd.Name = "Rpm_cmd"
        Me.Rpm_cmd.Size = New System.Drawing.Size(80, 20)
        Me.Rpm_cmd.TabIndex = 72
        '
        'Main_5_2_R3
        '
        Me.Main_5_2_R3.Location = New System.Drawing.Point(10, 450)
        Me.Main_5_2_R3.Name = "Main_5_2_R3"
        Me.Main_5_2_R3.Size = New System.Drawing.Size(220, 20)
        Me.Main_5_2_R3.TabIndex = 73
        '
        'Main_rmp
        '
        Me.Main_rmp.Location = New System.Drawing.Point(240, 448)
        Me.Main_rmp.Name = "Main_rmp"
        Me.Main_rmp.Size = New System.Drawing.Size(80, 20)
        Me.Main_rmp.TabIndex = 74
        '
        'Main_6_0_L1
        '
        Me.Main_6_0_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_6_0_L1.Name = "Main_6_0_L1"
        Me.Main_6_0_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_6_0_L1.TabIndex = 75
        Me.Main_6_0_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_6_0_L2
        '
        Me.Main_6_0_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_6_0_L2.Name = "Main_6_0_L2"
        Me.Main_6_0_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_6_0_L2.TabIndex = 76
        Me.Main_6_0_L2.ReadOnly = True
        Me.Main_6_0_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_6_1_L1
        '
        Me.Main_6_1_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_6_1_L1.Name = "Main_6_1_L1"
        Me.Main_6_1_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_6_1_L1.TabIndex = 77
        Me.Main_6_1_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_6_1_L2
        '
        Me.Main_6_1_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_6_1_L2.Name = "Main_6_1_L2"
        Me.Main_6_1_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_6_1_L2.TabIndex = 78
        Me.Main_6_1_L2.ReadOnly = True
        Me.Main_6_1_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_6_2_L1
        '
        Me.Main_6_2_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_6_2_L1.Name = "Main_6_2_L1"
        Me.Main_6_2_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_6_2_L1.TabIndex = 79
        Me.Main_6_2_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_6_2_L2
        '
        Me.Main_6_2_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_6_2_L2.Name = "Main_6_2_L2"
        Me.Main_6_2_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_6_2_L2.TabIndex = 80
        Me.Main_6_2_L2.ReadOnly = True
        Me.Main_6_2_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_6_3_L1
        '
        Me.Main_6_3_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_6_3_L1.Name = "Main_6_3_L1"
        Me.Main_6_3_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_6_3_L1.TabIndex = 81
        Me.Main_6_3_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_6_3_L2
        '
        Me.Main_6_3_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_6_3_L2.Name = "Main_6_3_L2"
        Me.Main_6_3_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_6_3_L2.TabIndex = 82
        Me.Main_6_3_L2.ReadOnly = True
        Me.Main_6_3_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_6_4_L1
        '
        Me.Main_6_4_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_6_4_L1.Name = "Main_6_4_L1"
        Me.Main_6_4_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_6_4_L1.TabIndex = 83
        Me.Main_6_4_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_6_4_L2
        '
        Me.Main_6_4_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_6_4_L2.Name = "Main_6_4_L2"
        Me.Main_6_4_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_6_4_L2.TabIndex = 84
        Me.Main_6_4_L2.ReadOnly = True
        Me.Main_6_4_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Main_6_5_L1
        '
        Me.Main_6_5_L1.Location = New System.Drawing.Point(10, 8)
        Me.Main_6_5_L1.Name = "Main_6_5_L1"
        Me.Main_6_5_L1.Size = New System.Drawing.Size(900, 24)
        Me.Main_6_5_L1.TabIndex = 85
        Me.Main_6_5_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Main_6_5_L2
        '
        Me.Main_6_5_L2.Location = New System.Drawing.Point(10, 40)
        Me.Main_6_5_L2.Name = "Main_6_5_L2"
        Me.Main_6_5_L2.Size = New System.Drawing.Size(940, 484)
        Me.Main_6_5_L2.TabIndex = 86
        Me.Main_6_5_L2.ReadOnly = True
        Me.Main_6_5_L2.BackColor = System.Drawing.SystemColors.Window
        '
        'Label_Roll_Cmd
        '
        Me.Label_Roll_Cmd.Location = New System.Drawing.Point(10, 23)
        Me.Label_Roll_Cmd.Name = "Label_Roll_Cmd"
        Me.Label_Roll_Cmd.Size = New System.Drawing.Size(220, 20)
        Me.Label_Roll_Cmd.TabIndex = 87
        '
        'Roll_Cmd
        '
        Me.Roll_Cmd.Location = New System.Drawing.Point(240, 20)
        Me.Roll_Cmd.Name = "Roll_Cmd"
        Me.Roll_Cmd.Size = New System.Drawing.Size(50, 20)
        Me.Roll_Cmd.TabIndex = 88
        '
        'slide_Roll_Cmd
        '
        Me.slide_Roll_Cmd.Location = New System.Drawing.Point(300, 14)
        Me.slide_Roll_Cmd.Name = "slide_Roll_Cmd"
        Me.slide_Roll_Cmd.Size = New System.Drawing.Size(420, 45)
        Me.slide_Roll_Cmd.TabIndex = 89
        Me.slide_Roll_Cmd.Minimum = 0
        Me.slide_Roll_Cmd.Maximum = 100
        Me.slide_Roll_Cmd.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Roll_Cmd
        '
        Me.alarm_Roll_Cmd.Location = New System.Drawing.Point(730, 23)
        Me.alarm_Roll_Cmd.Name = "alarm_Roll_Cmd"
        Me.alarm_Roll_Cmd.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Roll_Cmd.TabIndex = 90
        Me.alarm_Roll_Cmd.ForeColor = System.Drawing.Color.Red
        Me.alarm_Roll_Cmd.Text = "!"
        Me.alarm_Roll_Cmd.Visible = False
        '
        'Label_Ele_Cmd
        '
        Me.Label_Ele_Cmd.Location = New System.Drawing.Point(10, 73)
        Me.Label_Ele_Cmd.Name = "Label_Ele_Cmd"
        Me.Label_Ele_Cmd.Size = New System.Drawing.Size(220, 20)
        Me.Label_Ele_Cmd.TabIndex = 91
        '
        'Ele_Cmd
        '
        Me.Ele_Cmd.Location = New System.Drawing.Point(240, 70)
        Me.Ele_Cmd.Name = "Ele_Cmd"
        Me.Ele_Cmd.Size = New System.Drawing.Size(50, 20)
        Me.Ele_Cmd.TabIndex = 92
        '
        'slide_Ele_Cmd
        '
        Me.slide_Ele_Cmd.Location = New System.Drawing.Point(300, 64)
        Me.slide_Ele_Cmd.Name = "slide_Ele_Cmd"
        Me.slide_Ele_Cmd.Size = New System.Drawing.Size(420, 45)
        Me.slide_Ele_Cmd.TabIndex = 93
        Me.slide_Ele_Cmd.Minimum = 0
        Me.slide_Ele_Cmd.Maximum = 100
        Me.slide_Ele_Cmd.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Ele_Cmd
        '
        Me.alarm_Ele_Cmd.Location = New System.Drawing.Point(730, 73)
        Me.alarm_Ele_Cmd.Name = "alarm_Ele_Cmd"
        Me.alarm_Ele_Cmd.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Ele_Cmd.TabIndex = 94
        Me.alarm_Ele_Cmd.ForeColor = System.Drawing.Color.Red
        Me.alarm_Ele_Cmd.Text = "!"
        Me.alarm_Ele_Cmd.Visible = False
        '
        'Ele_D
        '
        Me.Ele_D.Location = New System.Drawing.Point(240, 120)
        Me.Ele_D.Name = "Ele_D"
        Me.Ele_D.Size = New System.Drawing.Size(50, 20)
        Me.Ele_D.TabIndex = 95
        '
        'Label_Roll_Exp_Level
        '
        Me.Label_Roll_Exp_Level.Location = New System.Drawing.Point(10, 223)
        Me.Label_Roll_Exp_Level.Name = "Label_Roll_Exp_Level"
        Me.Label_Roll_Exp_Level.Size = New System.Drawing.Size(220, 20)
        Me.Label_Roll_Exp_Level.TabIndex = 96
        '
        'Roll_EXP_Level
        '
        Me.Roll_EXP_Level.Location = New System.Drawing.Point(240, 220)
        Me.Roll_EXP_Level.Name = "Roll_EXP_Level"
        Me.Roll_EXP_Level.Size = New System.Drawing.Size(50, 20)
        Me.Roll_EXP_Level.TabIndex = 97
        '
        'slide_Roll_EXP_Level
        '
        Me.slide_Roll_EXP_Level.Location = New System.Drawing.Point(300, 214)
        Me.slide_Roll_EXP_Level.Name = "slide_Roll_EXP_Level"
        Me.slide_Roll_EXP_Level.Size = New System.Drawing.Size(420, 45)
        Me.slide_Roll_EXP_Level.TabIndex = 98
        Me.slide_Roll_EXP_Level.Minimum = 0
        Me.slide_Roll_EXP_Level.Maximum = 5
        Me.slide_Roll_EXP_Level.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Roll_Exp_Level
        '
        Me.alarm_Roll_Exp_Level.Location = New System.Drawing.Point(730, 223)
        Me.alarm_Roll_Exp_Level.Name = "alarm_Roll_Exp_Level"
        Me.alarm_Roll_Exp_Level.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Roll_Exp_Level.TabIndex = 99
        Me.alarm_Roll_Exp_Level.ForeColor = System.Drawing.Color.Red
        Me.alarm_Roll_Exp_Level.Text = "!"
        Me.alarm_Roll_Exp_Level.Visible = False
        '
        'Label_Pit_Soft
        '
        Me.Label_Pit_Soft.Location = New System.Drawing.Point(10, 23)
        Me.Label_Pit_Soft.Name = "Label_Pit_Soft"
        Me.Label_Pit_Soft.Size = New System.Drawing.Size(220, 20)
        Me.Label_Pit_Soft.TabIndex = 100
        '
        'Pit_Soft
        '
        Me.Pit_Soft.Location = New System.Drawing.Point(240, 20)
        Me.Pit_Soft.Name = "Pit_Soft"
        Me.Pit_Soft.Size = New System.Drawing.Size(50, 20)
        Me.Pit_Soft.TabIndex = 101
        '
        'slide_Pit_Soft
        '
        Me.slide_Pit_Soft.Location = New System.Drawing.Point(300, 14)
        Me.slide_Pit_Soft.Name = "slide_Pit_Soft"
        Me.slide_Pit_Soft.Size = New System.Drawing.Size(420, 45)
        Me.slide_Pit_Soft.TabIndex = 102
        Me.slide_Pit_Soft.Minimum = 0
        Me.slide_Pit_Soft.Maximum = 100
        Me.slide_Pit_Soft.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Pit_Soft
        '
        Me.alarm_Pit_Soft.Location = New System.Drawing.Point(730, 23)
        Me.alarm_Pit_Soft.Name = "alarm_Pit_Soft"
        Me.alarm_Pit_Soft.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Pit_Soft.TabIndex = 103
        Me.alarm_Pit_Soft.ForeColor = System.Drawing.Color.Red
        Me.alarm_Pit_Soft.Text = "!"
        Me.alarm_Pit_Soft.Visible = False
        '
        'Label_Cyclic_Soft
        '
        Me.Label_Cyclic_Soft.Location = New System.Drawing.Point(10, 73)
        Me.Label_Cyclic_Soft.Name = "Label_Cyclic_Soft"
        Me.Label_Cyclic_Soft.Size = New System.Drawing.Size(220, 20)
        Me.Label_Cyclic_Soft.TabIndex = 104
        '
        'Cyclic_Soft
        '
        Me.Cyclic_Soft.Location = New System.Drawing.Point(240, 70)
        Me.Cyclic_Soft.Name = "Cyclic_Soft"
        Me.Cyclic_Soft.Size = New System.Drawing.Size(50, 20)
        Me.Cyclic_Soft.TabIndex = 105
        '
        'slide_Cyclic_Soft
        '
        Me.slide_Cyclic_Soft.Location = New System.Drawing.Point(300, 64)
        Me.slide_Cyclic_Soft.Name = "slide_Cyclic_Soft"
        Me.slide_Cyclic_Soft.Size = New System.Drawing.Size(420, 45)
        Me.slide_Cyclic_Soft.TabIndex = 106
        Me.slide_Cyclic_Soft.Minimum = 0
        Me.slide_Cyclic_Soft.Maximum = 100
        Me.slide_Cyclic_Soft.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Cyclic_Soft
        '
        Me.alarm_Cyclic_Soft.Location = New System.Drawing.Point(730, 73)
        Me.alarm_Cyclic_Soft.Name = "alarm_Cyclic_Soft"
        Me.alarm_Cyclic_Soft.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Cyclic_Soft.TabIndex = 107
        Me.alarm_Cyclic_Soft.ForeColor = System.Drawing.Color.Red
        Me.alarm_Cyclic_Soft.Text = "!"
        Me.alarm_Cyclic_Soft.Visible = False
        '
        'Label_Pit_Pump
        '
        Me.Label_Pit_Pump.Location = New System.Drawing.Point(10, 123)
        Me.Label_Pit_Pump.Name = "Label_Pit_Pump"
        Me.Label_Pit_Pump.Size = New System.Drawing.Size(220, 20)
        Me.Label_Pit_Pump.TabIndex = 108
        '
        'Pit_Pump
        '
        Me.Pit_Pump.Location = New System.Drawing.Point(240, 120)
        Me.Pit_Pump.Name = "Pit_Pump"
        Me.Pit_Pump.Size = New System.Drawing.Size(50, 20)
        Me.Pit_Pump.TabIndex = 109
        '
        'slide_Pit_Pump
        '
        Me.slide_Pit_Pump.Location = New System.Drawing.Point(300, 114)
        Me.slide_Pit_Pump.Name = "slide_Pit_Pump"
        Me.slide_Pit_Pump.Size = New System.Drawing.Size(420, 45)
        Me.slide_Pit_Pump.TabIndex = 110
        Me.slide_Pit_Pump.Minimum = 0
        Me.slide_Pit_Pump.Maximum = 100
        Me.slide_Pit_Pump.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Pit_Pump
        '
        Me.alarm_Pit_Pump.Location = New System.Drawing.Point(730, 123)
        Me.alarm_Pit_Pump.Name = "alarm_Pit_Pump"
        Me.alarm_Pit_Pump.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Pit_Pump.TabIndex = 111
        Me.alarm_Pit_Pump.ForeColor = System.Drawing.Color.Red
        Me.alarm_Pit_Pump.Text = "!"
        Me.alarm_Pit_Pump.Visible = False
        '
        'Label_Cyclic_Pump
        '
        Me.Label_Cyclic_Pump.Location = New System.Drawing.Point(10, 173)
        Me.Label_Cyclic_Pump.Name = "Label_Cyclic_Pump"
        Me.Label_Cyclic_Pump.Size = New System.Drawing.Size(220, 20)
        Me.Label_Cyclic_Pump.TabIndex = 112
        '
        'Cyclic_Pump
        '
        Me.Cyclic_Pump.Location = New System.Drawing.Point(240, 170)
        Me.Cyclic_Pump.Name = "Cyclic_Pump"
        Me.Cyclic_Pump.Size = New System.Drawing.Size(50, 20)
        Me.Cyclic_Pump.TabIndex = 113
        '
        'slide_Cyclic_Pump
        '
        Me.slide_Cyclic_Pump.Location = New System.Drawing.Point(300, 164)
        Me.slide_Cyclic_Pump.Name = "slide_Cyclic_Pump"
        Me.slide_Cyclic_Pump.Size = New System.Drawing.Size(420, 45)
        Me.slide_Cyclic_Pump.TabIndex = 114
        Me.slide_Cyclic_Pump.Minimum = 0
        Me.slide_Cyclic_Pump.Maximum = 100
        Me.slide_Cyclic_Pump.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Cyclic_Pump
        '
        Me.alarm_Cyclic_Pump.Location = New System.Drawing.Point(730, 173)
        Me.alarm_Cyclic_Pump.Name = "alarm_Cyclic_Pump"
        Me.alarm_Cyclic_Pump.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Cyclic_Pump.TabIndex = 115
        Me.alarm_Cyclic_Pump.ForeColor = System.Drawing.Color.Red
        Me.alarm_Cyclic_Pump.Text = "!"
        Me.alarm_Cyclic_Pump.Visible = False
        '
        'Label_Ale_Comp
        '
        Me.Label_Ale_Comp.Location = New System.Drawing.Point(10, 223)
        Me.Label_Ale_Comp.Name = "Label_Ale_Comp"
        Me.Label_Ale_Comp.Size = New System.Drawing.Size(220, 20)
        Me.Label_Ale_Comp.TabIndex = 116
        '
        'Ale_Comp
        '
        Me.Ale_Comp.Location = New System.Drawing.Point(240, 220)
        Me.Ale_Comp.Name = "Ale_Comp"
        Me.Ale_Comp.Size = New System.Drawing.Size(50, 20)
        Me.Ale_Comp.TabIndex = 117
        '
        'slide_Ale_Comp
        '
        Me.slide_Ale_Comp.Location = New System.Drawing.Point(300, 214)
        Me.slide_Ale_Comp.Name = "slide_Ale_Comp"
        Me.slide_Ale_Comp.Size = New System.Drawing.Size(420, 45)
        Me.slide_Ale_Comp.TabIndex = 118
        Me.slide_Ale_Comp.Minimum = 0
        Me.slide_Ale_Comp.Maximum = 100
        Me.slide_Ale_Comp.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Ale_Comp
        '
        Me.alarm_Ale_Comp.Location = New System.Drawing.Point(730, 223)
        Me.alarm_Ale_Comp.Name = "alarm_Ale_Comp"
        Me.alarm_Ale_Comp.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Ale_Comp.TabIndex = 119
        Me.alarm_Ale_Comp.ForeColor = System.Drawing.Color.Red
        Me.alarm_Ale_Comp.Text = "!"
        Me.alarm_Ale_Comp.Visible = False
        '
        'Label_Ele_Comp
        '
        Me.Label_Ele_Comp.Location = New System.Drawing.Point(10, 273)
        Me.Label_Ele_Comp.Name = "Label_Ele_Comp"
        Me.Label_Ele_Comp.Size = New System.Drawing.Size(220, 20)
        Me.Label_Ele_Comp.TabIndex = 120
        '
        'Ele_Comp
        '
        Me.Ele_Comp.Location = New System.Drawing.Point(240, 270)
        Me.Ele_Comp.Name = "Ele_Comp"
        Me.Ele_Comp.Size = New System.Drawing.Size(50, 20)
        Me.Ele_Comp.TabIndex = 121
        '
        'slide_Ele_Comp
        '
        Me.slide_Ele_Comp.Location = New System.Drawing.Point(300, 264)
        Me.slide_Ele_Comp.Name = "slide_Ele_Comp"
        Me.slide_Ele_Comp.Size = New System.Drawing.Size(420, 45)
        Me.slide_Ele_Comp.TabIndex = 122
        Me.slide_Ele_Comp.Minimum = 0
        Me.slide_Ele_Comp.Maximum = 100
        Me.slide_Ele_Comp.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Ele_Comp
        '
        Me.alarm_Ele_Comp.Location = New System.Drawing.Point(730, 273)
        Me.alarm_Ele_Comp.Name = "alarm_Ele_Comp"
        Me.alarm_Ele_Comp.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Ele_Comp.TabIndex = 123
        Me.alarm_Ele_Comp.ForeColor = System.Drawing.Color.Red
        Me.alarm_Ele_Comp.Text = "!"
        Me.alarm_Ele_Comp.Visible = False
        '
        'Label_Yaw_Cmd
        '
        Me.Label_Yaw_Cmd.Location = New System.Drawing.Point(10, 23)
        Me.Label_Yaw_Cmd.Name = "Label_Yaw_Cmd"
        Me.Label_Yaw_Cmd.Size = New System.Drawing.Size(220, 20)
        Me.Label_Yaw_Cmd.TabIndex = 124
        '
        'Yaw_Cmd
        '
        Me.Yaw_Cmd.Location = New System.Drawing.Point(240, 20)
        Me.Yaw_Cmd.Name = "Yaw_Cmd"
        Me.Yaw_Cmd.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_Cmd.TabIndex = 125
        '
        'slide_Yaw_Cmd
        '
        Me.slide_Yaw_Cmd.Location = New System.Drawing.Point(300, 14)
        Me.slide_Yaw_Cmd.Name = "slide_Yaw_Cmd"
        Me.slide_Yaw_Cmd.Size = New System.Drawing.Size(420, 45)
        Me.slide_Yaw_Cmd.TabIndex = 126
        Me.slide_Yaw_Cmd.Minimum = 30
        Me.slide_Yaw_Cmd.Maximum = 100
        Me.slide_Yaw_Cmd.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Yaw_cmd
        '
        Me.alarm_Yaw_cmd.Location = New System.Drawing.Point(730, 23)
        Me.alarm_Yaw_cmd.Name = "alarm_Yaw_cmd"
        Me.alarm_Yaw_cmd.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Yaw_cmd.TabIndex = 127
        Me.alarm_Yaw_cmd.ForeColor = System.Drawing.Color.Red
        Me.alarm_Yaw_cmd.Text = "!"
        Me.alarm_Yaw_cmd.Visible = False
        '
        'Label_Yaw_P
        '
        Me.Label_Yaw_P.Location = New System.Drawing.Point(10, 73)
        Me.Label_Yaw_P.Name = "Label_Yaw_P"
        Me.Label_Yaw_P.Size = New System.Drawing.Size(220, 20)
        Me.Label_Yaw_P.TabIndex = 128
        '
        'Yaw_P
        '
        Me.Yaw_P.Location = New System.Drawing.Point(240, 70)
        Me.Yaw_P.Name = "Yaw_P"
        Me.Yaw_P.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_P.TabIndex = 129
        '
        'slide_Yaw_P
        '
        Me.slide_Yaw_P.Location = New System.Drawing.Point(300, 64)
        Me.slide_Yaw_P.Name = "slide_Yaw_P"
        Me.slide_Yaw_P.Size = New System.Drawing.Size(420, 45)
        Me.slide_Yaw_P.TabIndex = 130
        Me.slide_Yaw_P.Minimum = 0
        Me.slide_Yaw_P.Maximum = 100
        Me.slide_Yaw_P.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Yaw_P
        '
        Me.alarm_Yaw_P.Location = New System.Drawing.Point(730, 73)
        Me.alarm_Yaw_P.Name = "alarm_Yaw_P"
        Me.alarm_Yaw_P.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Yaw_P.TabIndex = 131
        Me.alarm_Yaw_P.ForeColor = System.Drawing.Color.Red
        Me.alarm_Yaw_P.Text = "!"
        Me.alarm_Yaw_P.Visible = False
        '
        'Label_Yaw_I
        '
        Me.Label_Yaw_I.Location = New System.Drawing.Point(10, 123)
        Me.Label_Yaw_I.Name = "Label_Yaw_I"
        Me.Label_Yaw_I.Size = New System.Drawing.Size(220, 20)
        Me.Label_Yaw_I.TabIndex = 132
        '
        'Yaw_I
        '
        Me.Yaw_I.Location = New System.Drawing.Point(240, 120)
        Me.Yaw_I.Name = "Yaw_I"
        Me.Yaw_I.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_I.TabIndex = 133
        '
        'slide_Yaw_I
        '
        Me.slide_Yaw_I.Location = New System.Drawing.Point(300, 114)
        Me.slide_Yaw_I.Name = "slide_Yaw_I"
        Me.slide_Yaw_I.Size = New System.Drawing.Size(420, 45)
        Me.slide_Yaw_I.TabIndex = 134
        Me.slide_Yaw_I.Minimum = 30
        Me.slide_Yaw_I.Maximum = 100
        Me.slide_Yaw_I.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Yaw_I
        '
        Me.alarm_Yaw_I.Location = New System.Drawing.Point(730, 123)
        Me.alarm_Yaw_I.Name = "alarm_Yaw_I"
        Me.alarm_Yaw_I.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Yaw_I.TabIndex = 135
        Me.alarm_Yaw_I.ForeColor = System.Drawing.Color.Red
        Me.alarm_Yaw_I.Text = "!"
        Me.alarm_Yaw_I.Visible = False
        '
        'Label_Yaw_D
        '
        Me.Label_Yaw_D.Location = New System.Drawing.Point(10, 173)
        Me.Label_Yaw_D.Name = "Label_Yaw_D"
        Me.Label_Yaw_D.Size = New System.Drawing.Size(220, 20)
        Me.Label_Yaw_D.TabIndex = 136
        '
        'Yaw_D
        '
        Me.Yaw_D.Location = New System.Drawing.Point(240, 170)
        Me.Yaw_D.Name = "Yaw_D"
        Me.Yaw_D.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_D.TabIndex = 137
        '
        'slide_Yaw_D
        '
        Me.slide_Yaw_D.Location = New System.Drawing.Point(300, 164)
        Me.slide_Yaw_D.Name = "slide_Yaw_D"
        Me.slide_Yaw_D.Size = New System.Drawing.Size(420, 45)
        Me.slide_Yaw_D.TabIndex = 138
        Me.slide_Yaw_D.Minimum = 60
        Me.slide_Yaw_D.Maximum = 100
        Me.slide_Yaw_D.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Yaw_D
        '
        Me.alarm_Yaw_D.Location = New System.Drawing.Point(730, 173)
        Me.alarm_Yaw_D.Name = "alarm_Yaw_D"
        Me.alarm_Yaw_D.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Yaw_D.TabIndex = 139
        Me.alarm_Yaw_D.ForeColor = System.Drawing.Color.Red
        Me.alarm_Yaw_D.Text = "!"
        Me.alarm_Yaw_D.Visible = False
        '
        'Yaw_Comp
        '
        Me.Yaw_Comp.Location = New System.Drawing.Point(240, 220)
        Me.Yaw_Comp.Name = "Yaw_Comp"
        Me.Yaw_Comp.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_Comp.TabIndex = 140
        '
        'Label_Rud_ACC
        '
        Me.Label_Rud_ACC.Location = New System.Drawing.Point(10, 273)
        Me.Label_Rud_ACC.Name = "Label_Rud_ACC"
        Me.Label_Rud_ACC.Size = New System.Drawing.Size(220, 20)
        Me.Label_Rud_ACC.TabIndex = 141
        '
        'Rud_ACC
        '
        Me.Rud_ACC.Location = New System.Drawing.Point(240, 270)
        Me.Rud_ACC.Name = "Rud_ACC"
        Me.Rud_ACC.Size = New System.Drawing.Size(50, 20)
        Me.Rud_ACC.TabIndex = 142
        '
        'slide_Rud_ACC
        '
        Me.slide_Rud_ACC.Location = New System.Drawing.Point(300, 264)
        Me.slide_Rud_ACC.Name = "slide_Rud_ACC"
        Me.slide_Rud_ACC.Size = New System.Drawing.Size(420, 45)
        Me.slide_Rud_ACC.TabIndex = 143
        Me.slide_Rud_ACC.Minimum = 0
        Me.slide_Rud_ACC.Maximum = 100
        Me.slide_Rud_ACC.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Rud_ACC
        '
        Me.alarm_Rud_ACC.Location = New System.Drawing.Point(730, 273)
        Me.alarm_Rud_ACC.Name = "alarm_Rud_ACC"
        Me.alarm_Rud_ACC.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Rud_ACC.TabIndex = 144
        Me.alarm_Rud_ACC.ForeColor = System.Drawing.Color.Red
        Me.alarm_Rud_ACC.Text = "!"
        Me.alarm_Rud_ACC.Visible = False
        '
        'Label_RPM_Gain
        '
        Me.Label_RPM_Gain.Location = New System.Drawing.Point(10, 373)
        Me.Label_RPM_Gain.Name = "Label_RPM_Gain"
        Me.Label_RPM_Gain.Size = New System.Drawing.Size(220, 20)
        Me.Label_RPM_Gain.TabIndex = 145
        '
        'RPM_Gain
        '
        Me.RPM_Gain.Location = New System.Drawing.Point(240, 370)
        Me.RPM_Gain.Name = "RPM_Gain"
        Me.RPM_Gain.Size = New System.Drawing.Size(50, 20)
        Me.RPM_Gain.TabIndex = 146
        '
        'slide_RPM_Gain
        '
        Me.slide_RPM_Gain.Location = New System.Drawing.Point(300, 364)
        Me.slide_RPM_Gain.Name = "slide_RPM_Gain"
        Me.slide_RPM_Gain.Size = New System.Drawing.Size(420, 45)
        Me.slide_RPM_Gain.TabIndex = 147
        Me.slide_RPM_Gain.Minimum = 0
        Me.slide_RPM_Gain.Maximum = 100
        Me.slide_RPM_Gain.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_RPM_Gain
        '
        Me.alarm_RPM_Gain.Location = New System.Drawing.Point(730, 373)
        Me.alarm_RPM_Gain.Name = "alarm_RPM_Gain"
        Me.alarm_RPM_Gain.Size = New System.Drawing.Size(100, 20)
        Me.alarm_RPM_Gain.TabIndex = 148
        Me.alarm_RPM_Gain.ForeColor = System.Drawing.Color.Red
        Me.alarm_RPM_Gain.Text = "!"
        Me.alarm_RPM_Gain.Visible = False
        '
        'Label_Ale_Outring
        '
        Me.Label_Ale_Outring.Location = New System.Drawing.Point(10, 23)
        Me.Label_Ale_Outring.Name = "Label_Ale_Outring"
        Me.Label_Ale_Outring.Size = New System.Drawing.Size(220, 20)
        Me.Label_Ale_Outring.TabIndex = 149
        '
        'Ale_Outring
        '
        Me.Ale_Outring.Location = New System.Drawing.Point(240, 20)
        Me.Ale_Outring.Name = "Ale_Outring"
        Me.Ale_Outring.Size = New System.Drawing.Size(50, 20)
        Me.Ale_Outring.TabIndex = 150
        '
        'slide_Ale_Outring
        '
        Me.slide_Ale_Outring.Location = New System.Drawing.Point(300, 14)
        Me.slide_Ale_Outring.Name = "slide_Ale_Outring"
        Me.slide_Ale_Outring.Size = New System.Drawing.Size(420, 45)
        Me.slide_Ale_Outring.TabIndex = 151
        Me.slide_Ale_Outring.Minimum = 0
        Me.slide_Ale_Outring.Maximum = 100
        Me.slide_Ale_Outring.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Ale_Outring
        '
        Me.alarm_Ale_Outring.Location = New System.Drawing.Point(730, 23)
        Me.alarm_Ale_Outring.Name = "alarm_Ale_Outring"
        Me.alarm_Ale_Outring.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Ale_Outring.TabIndex = 152
        Me.alarm_Ale_Outring.ForeColor = System.Drawing.Color.Red
        Me.alarm_Ale_Outring.Text = "!"
        Me.alarm_Ale_Outring.Visible = False
        '
        'Label_Ele_Outring
        '
        Me.Label_Ele_Outring.Location = New System.Drawing.Point(10, 73)
        Me.Label_Ele_Outring.Name = "Label_Ele_Outring"
        Me.Label_Ele_Outring.Size = New System.Drawing.Size(220, 20)
        Me.Label_Ele_Outring.TabIndex = 153
        '
        'Ele_Outring
        '
        Me.Ele_Outring.Location = New System.Drawing.Point(240, 70)
        Me.Ele_Outring.Name = "Ele_Outring"
        Me.Ele_Outring.Size = New System.Drawing.Size(50, 20)
        Me.Ele_Outring.TabIndex = 154
        '
        'slide_Ele_Outring
        '
        Me.slide_Ele_Outring.Location = New System.Drawing.Point(300, 64)
        Me.slide_Ele_Outring.Name = "slide_Ele_Outring"
        Me.slide_Ele_Outring.Size = New System.Drawing.Size(420, 45)
        Me.slide_Ele_Outring.TabIndex = 155
        Me.slide_Ele_Outring.Minimum = 0
        Me.slide_Ele_Outring.Maximum = 100
        Me.slide_Ele_Outring.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Ele_Outring
        '
        Me.alarm_Ele_Outring.Location = New System.Drawing.Point(730, 73)
        Me.alarm_Ele_Outring.Name = "alarm_Ele_Outring"
        Me.alarm_Ele_Outring.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Ele_Outring.TabIndex = 156
        Me.alarm_Ele_Outring.ForeColor = System.Drawing.Color.Red
        Me.alarm_Ele_Outring.Text = "!"
        Me.alarm_Ele_Outring.Visible = False
        '
        'Label_Back
        '
        Me.Label_Back.Location = New System.Drawing.Point(10, 123)
        Me.Label_Back.Name = "Label_Back"
        Me.Label_Back.Size = New System.Drawing.Size(220, 20)
        Me.Label_Back.TabIndex = 157
        '
        'Back
        '
        Me.Back.Location = New System.Drawing.Point(240, 120)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(50, 20)
        Me.Back.TabIndex = 158
        '
        'slide_Back
        '
        Me.slide_Back.Location = New System.Drawing.Point(300, 114)
        Me.slide_Back.Name = "slide_Back"
        Me.slide_Back.Size = New System.Drawing.Size(420, 45)
        Me.slide_Back.TabIndex = 159
        Me.slide_Back.Minimum = 0
        Me.slide_Back.Maximum = 100
        Me.slide_Back.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Back
        '
        Me.alarm_Back.Location = New System.Drawing.Point(730, 123)
        Me.alarm_Back.Name = "alarm_Back"
        Me.alarm_Back.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Back.TabIndex = 160
        Me.alarm_Back.ForeColor = System.Drawing.Color.Red
        Me.alarm_Back.Text = "!"
        Me.alarm_Back.Visible = False
        '
        'Label_Piro_Opt
        '
        Me.Label_Piro_Opt.Location = New System.Drawing.Point(10, 223)
        Me.Label_Piro_Opt.Name = "Label_Piro_Opt"
        Me.Label_Piro_Opt.Size = New System.Drawing.Size(220, 20)
        Me.Label_Piro_Opt.TabIndex = 161
        '
        'Piro_Opt
        '
        Me.Piro_Opt.Location = New System.Drawing.Point(240, 220)
        Me.Piro_Opt.Name = "Piro_Opt"
        Me.Piro_Opt.Size = New System.Drawing.Size(50, 20)
        Me.Piro_Opt.TabIndex = 162
        '
        'slide_Piro_Opt
        '
        Me.slide_Piro_Opt.Location = New System.Drawing.Point(300, 214)
        Me.slide_Piro_Opt.Name = "slide_Piro_Opt"
        Me.slide_Piro_Opt.Size = New System.Drawing.Size(420, 45)
        Me.slide_Piro_Opt.TabIndex = 163
        Me.slide_Piro_Opt.Minimum = 0
        Me.slide_Piro_Opt.Maximum = 100
        Me.slide_Piro_Opt.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Piro_Opt
        '
        Me.alarm_Piro_Opt.Location = New System.Drawing.Point(730, 223)
        Me.alarm_Piro_Opt.Name = "alarm_Piro_Opt"
        Me.alarm_Piro_Opt.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Piro_Opt.TabIndex = 164
        Me.alarm_Piro_Opt.ForeColor = System.Drawing.Color.Red
        Me.alarm_Piro_Opt.Text = "!"
        Me.alarm_Piro_Opt.Visible = False
        '
        'Label_Bell_Delay
        '
        Me.Label_Bell_Delay.Location = New System.Drawing.Point(10, 273)
        Me.Label_Bell_Delay.Name = "Label_Bell_Delay"
        Me.Label_Bell_Delay.Size = New System.Drawing.Size(220, 20)
        Me.Label_Bell_Delay.TabIndex = 165
        '
        'Bell_Delay
        '
        Me.Bell_Delay.Location = New System.Drawing.Point(240, 270)
        Me.Bell_Delay.Name = "Bell_Delay"
        Me.Bell_Delay.Size = New System.Drawing.Size(50, 20)
        Me.Bell_Delay.TabIndex = 166
        '
        'slide_Bell_Delay
        '
        Me.slide_Bell_Delay.Location = New System.Drawing.Point(300, 264)
        Me.slide_Bell_Delay.Name = "slide_Bell_Delay"
        Me.slide_Bell_Delay.Size = New System.Drawing.Size(420, 45)
        Me.slide_Bell_Delay.TabIndex = 167
        Me.slide_Bell_Delay.Minimum = 0
        Me.slide_Bell_Delay.Maximum = 100
        Me.slide_Bell_Delay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'alarm_Bell_Delay
        '
        Me.alarm_Bell_Delay.Location = New System.Drawing.Point(730, 273)
        Me.alarm_Bell_Delay.Name = "alarm_Bell_Delay"
        Me.alarm_Bell_Delay.Size = New System.Drawing.Size(100, 20)
        Me.alarm_Bell_Delay.TabIndex = 168
        Me.alarm_Bell_Delay.ForeColor = System.Drawing.Color.Red
        Me.alarm_Bell_Delay.Text = "!"
        Me.alarm_Bell_Delay.Visible = False
        '
        'PictureBox_Yaw_D_Flg
        '
        Me.PictureBox_Yaw_D_Flg.Location = New System.Drawing.Point(850, 166)
        Me.PictureBox_Yaw_D_Flg.Name = "PictureBox_Yaw_D_Flg"
        Me.PictureBox_Yaw_D_Flg.Size = New System.Drawing.Size(60, 28)
        Me.PictureBox_Yaw_D_Flg.TabIndex = 169
        Me.PictureBox_Yaw_D_Flg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(920, 173)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 20)
        Me.Label14.TabIndex = 170
        Me.Label14.Text = "OFF"
        '
        'PictureBox39
        '
        Me.PictureBox39.Location = New System.Drawing.Point(850, 366)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(60, 28)
        Me.PictureBox39.TabIndex = 171
        Me.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        '
        'Label_RPM_Gain_2
        '
        Me.Label_RPM_Gain_2.Location = New System.Drawing.Point(920, 373)
        Me.Label_RPM_Gain_2.Name = "Label_RPM_Gain_2"
        Me.Label_RPM_Gain_2.Size = New System.Drawing.Size(60, 20)
        Me.Label_RPM_Gain_2.TabIndex = 172
        '
        'Label_Piro_Flag
        '
        Me.Label_Piro_Flag.Location = New System.Drawing.Point(10, 173)
        Me.Label_Piro_Flag.Name = "Label_Piro_Flag"
        Me.Label_Piro_Flag.Size = New System.Drawing.Size(220, 20)
        Me.Label_Piro_Flag.TabIndex = 173
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(240, 166)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(60, 28)
        Me.PictureBox3.TabIndex = 174
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        '
        'Piro_Flag
        '
        Me.Piro_Flag.Location = New System.Drawing.Point(310, 170)
        Me.Piro_Flag.Name = "Piro_Flag"
        Me.Piro_Flag.Size = New System.Drawing.Size(30, 20)
        Me.Piro_Flag.TabIndex = 175
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(850, 266)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(60, 28)
        Me.PictureBox4.TabIndex = 176
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        '
        'Bell_Delay_Flag
        '
        Me.Bell_Delay_Flag.Location = New System.Drawing.Point(920, 270)
        Me.Bell_Delay_Flag.Name = "Bell_Delay_Flag"
        Me.Bell_Delay_Flag.Size = New System.Drawing.Size(30, 20)
        Me.Bell_Delay_Flag.TabIndex = 177
        '
        'Label_Note
        '
        Me.Label_Note.Location = New System.Drawing.Point(10, 320)
        Me.Label_Note.Name = "Label_Note"
        Me.Label_Note.Size = New System.Drawing.Size(900, 60)
        Me.Label_Note.TabIndex = 178
        '
        'Main_11_1
        '
        Me.Main_11_1.Location = New System.Drawing.Point(10, 23)
        Me.Main_11_1.Name = "Main_11_1"
        Me.Main_11_1.Size = New System.Drawing.Size(220, 20)
        Me.Main_11_1.TabIndex = 179
        '
        'Roll_Rate
        '
        Me.Roll_Rate.Location = New System.Drawing.Point(240, 20)
        Me.Roll_Rate.Name = "Roll_Rate"
        Me.Roll_Rate.Size = New System.Drawing.Size(50, 20)
        Me.Roll_Rate.TabIndex = 180
        '
        'slide_Roll_Rate
        '
        Me.slide_Roll_Rate.Location = New System.Drawing.Point(300, 14)
        Me.slide_Roll_Rate.Name = "slide_Roll_Rate"
        Me.slide_Roll_Rate.Size = New System.Drawing.Size(420, 45)
        Me.slide_Roll_Rate.TabIndex = 181
        Me.slide_Roll_Rate.Minimum = -300
        Me.slide_Roll_Rate.Maximum = 300
        Me.slide_Roll_Rate.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(760, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox1.TabIndex = 182
        Me.CheckBox1.Text = "Reverse"
        '
        'Main_11_2
        '
        Me.Main_11_2.Location = New System.Drawing.Point(10, 73)
        Me.Main_11_2.Name = "Main_11_2"
        Me.Main_11_2.Size = New System.Drawing.Size(220, 20)
        Me.Main_11_2.TabIndex = 183
        '
        'Ele_Rate
        '
        Me.Ele_Rate.Location = New System.Drawing.Point(240, 70)
        Me.Ele_Rate.Name = "Ele_Rate"
        Me.Ele_Rate.Size = New System.Drawing.Size(50, 20)
        Me.Ele_Rate.TabIndex = 184
        '
        'slide_Ele_Rate
        '
        Me.slide_Ele_Rate.Location = New System.Drawing.Point(300, 64)
        Me.slide_Ele_Rate.Name = "slide_Ele_Rate"
        Me.slide_Ele_Rate.Size = New System.Drawing.Size(420, 45)
        Me.slide_Ele_Rate.TabIndex = 185
        Me.slide_Ele_Rate.Minimum = -300
        Me.slide_Ele_Rate.Maximum = 300
        Me.slide_Ele_Rate.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(760, 70)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox3.TabIndex = 186
        Me.CheckBox3.Text = "Reverse"
        '
        'Main_11_3
        '
        Me.Main_11_3.Location = New System.Drawing.Point(10, 123)
        Me.Main_11_3.Name = "Main_11_3"
        Me.Main_11_3.Size = New System.Drawing.Size(220, 20)
        Me.Main_11_3.TabIndex = 187
        '
        'Yaw_Rate
        '
        Me.Yaw_Rate.Location = New System.Drawing.Point(240, 120)
        Me.Yaw_Rate.Name = "Yaw_Rate"
        Me.Yaw_Rate.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_Rate.TabIndex = 188
        '
        'slide_Yaw_Rate
        '
        Me.slide_Yaw_Rate.Location = New System.Drawing.Point(300, 114)
        Me.slide_Yaw_Rate.Name = "slide_Yaw_Rate"
        Me.slide_Yaw_Rate.Size = New System.Drawing.Size(420, 45)
        Me.slide_Yaw_Rate.TabIndex = 189
        Me.slide_Yaw_Rate.Minimum = -600
        Me.slide_Yaw_Rate.Maximum = 600
        Me.slide_Yaw_Rate.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(760, 120)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox2.TabIndex = 190
        Me.CheckBox2.Text = "Reverse"
        '
        'Main_11_4
        '
        Me.Main_11_4.Location = New System.Drawing.Point(10, 173)
        Me.Main_11_4.Name = "Main_11_4"
        Me.Main_11_4.Size = New System.Drawing.Size(220, 20)
        Me.Main_11_4.TabIndex = 191
        '
        'Pit_Rate
        '
        Me.Pit_Rate.Location = New System.Drawing.Point(240, 170)
        Me.Pit_Rate.Name = "Pit_Rate"
        Me.Pit_Rate.Size = New System.Drawing.Size(50, 20)
        Me.Pit_Rate.TabIndex = 192
        '
        'slide_Pit_Rate
        '
        Me.slide_Pit_Rate.Location = New System.Drawing.Point(300, 164)
        Me.slide_Pit_Rate.Name = "slide_Pit_Rate"
        Me.slide_Pit_Rate.Size = New System.Drawing.Size(420, 45)
        Me.slide_Pit_Rate.TabIndex = 193
        Me.slide_Pit_Rate.Minimum = -120
        Me.slide_Pit_Rate.Maximum = 120
        Me.slide_Pit_Rate.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(760, 170)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox4.TabIndex = 194
        Me.CheckBox4.Text = "Reverse"
        '
        'Main_12_1
        '
        Me.Main_12_1.Location = New System.Drawing.Point(10, 44)
        Me.Main_12_1.Name = "Main_12_1"
        Me.Main_12_1.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_1.TabIndex = 195
        '
        'Roll_Rev
        '
        Me.Roll_Rev.Location = New System.Drawing.Point(195, 41)
        Me.Roll_Rev.Name = "Roll_Rev"
        Me.Roll_Rev.Size = New System.Drawing.Size(100, 20)
        Me.Roll_Rev.TabIndex = 196
        Me.Roll_Rev.ReadOnly = True
        '
        'Main_12_2
        '
        Me.Main_12_2.Location = New System.Drawing.Point(10, 114)
        Me.Main_12_2.Name = "Main_12_2"
        Me.Main_12_2.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_2.TabIndex = 197
        '
        'E250
        '
        Me.E250.Location = New System.Drawing.Point(195, 111)
        Me.E250.Name = "E250"
        Me.E250.Size = New System.Drawing.Size(100, 20)
        Me.E250.TabIndex = 198
        Me.E250.ReadOnly = True
        '
        'Main_12_3
        '
        Me.Main_12_3.Location = New System.Drawing.Point(10, 182)
        Me.Main_12_3.Name = "Main_12_3"
        Me.Main_12_3.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_3.TabIndex = 199
        '
        'Digital
        '
        Me.Digital.Location = New System.Drawing.Point(195, 179)
        Me.Digital.Name = "Digital"
        Me.Digital.Size = New System.Drawing.Size(100, 20)
        Me.Digital.TabIndex = 200
        Me.Digital.ReadOnly = True
        '
        'Main_12_4
        '
        Me.Main_12_4.Location = New System.Drawing.Point(10, 252)
        Me.Main_12_4.Name = "Main_12_4"
        Me.Main_12_4.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_4.TabIndex = 201
        '
        'CCPM_Normal
        '
        Me.CCPM_Normal.Location = New System.Drawing.Point(195, 249)
        Me.CCPM_Normal.Name = "CCPM_Normal"
        Me.CCPM_Normal.Size = New System.Drawing.Size(100, 20)
        Me.CCPM_Normal.TabIndex = 202
        Me.CCPM_Normal.ReadOnly = True
        '
        'Main_12_5
        '
        Me.Main_12_5.Location = New System.Drawing.Point(10, 334)
        Me.Main_12_5.Name = "Main_12_5"
        Me.Main_12_5.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_5.TabIndex = 203
        '
        'Ele_Rev
        '
        Me.Ele_Rev.Location = New System.Drawing.Point(195, 331)
        Me.Ele_Rev.Name = "Ele_Rev"
        Me.Ele_Rev.Size = New System.Drawing.Size(100, 20)
        Me.Ele_Rev.TabIndex = 204
        Me.Ele_Rev.ReadOnly = True
        '
        'Main_12_6
        '
        Me.Main_12_6.Location = New System.Drawing.Point(10, 361)
        Me.Main_12_6.Name = "Main_12_6"
        Me.Main_12_6.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_6.TabIndex = 205
        '
        'Yaw_Rev
        '
        Me.Yaw_Rev.Location = New System.Drawing.Point(195, 358)
        Me.Yaw_Rev.Name = "Yaw_Rev"
        Me.Yaw_Rev.Size = New System.Drawing.Size(100, 20)
        Me.Yaw_Rev.TabIndex = 206
        Me.Yaw_Rev.ReadOnly = True
        '
        'Main_12_7
        '
        Me.Main_12_7.Location = New System.Drawing.Point(10, 389)
        Me.Main_12_7.Name = "Main_12_7"
        Me.Main_12_7.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_7.TabIndex = 207
        '
        'Half_PWM
        '
        Me.Half_PWM.Location = New System.Drawing.Point(195, 386)
        Me.Half_PWM.Name = "Half_PWM"
        Me.Half_PWM.Size = New System.Drawing.Size(100, 20)
        Me.Half_PWM.TabIndex = 208
        Me.Half_PWM.ReadOnly = True
        '
        'Main_12_8
        '
        Me.Main_12_8.Location = New System.Drawing.Point(10, 418)
        Me.Main_12_8.Name = "Main_12_8"
        Me.Main_12_8.Size = New System.Drawing.Size(150, 20)
        Me.Main_12_8.TabIndex = 209
        '
        'Version
        '
        Me.Version.Location = New System.Drawing.Point(195, 415)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(100, 20)
        Me.Version.TabIndex = 210
        Me.Version.ReadOnly = True
        '
        'Main_12_9
        '
        Me.Main_12_9.Location = New System.Drawing.Point(300, 23)
        Me.Main_12_9.Name = "Main_12_9"
        Me.Main_12_9.Size = New System.Drawing.Size(220, 20)
        Me.Main_12_9.TabIndex = 211
        '
        'Ail_Limit
        '
        Me.Ail_Limit.Location = New System.Drawing.Point(530, 20)
        Me.Ail_Limit.Name = "Ail_Limit"
        Me.Ail_Limit.Size = New System.Drawing.Size(50, 20)
        Me.Ail_Limit.TabIndex = 212
        '
        'slide_Ail_Limit
        '
        Me.slide_Ail_Limit.Location = New System.Drawing.Point(590, 14)
        Me.slide_Ail_Limit.Name = "slide_Ail_Limit"
        Me.slide_Ail_Limit.Size = New System.Drawing.Size(320, 45)
        Me.slide_Ail_Limit.TabIndex = 213
        Me.slide_Ail_Limit.Minimum = 0
        Me.slide_Ail_Limit.Maximum = 200
        Me.slide_Ail_Limit.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Main_12_10
        '
        Me.Main_12_10.Location = New System.Drawing.Point(300, 68)
        Me.Main_12_10.Name = "Main_12_10"
        Me.Main_12_10.Size = New System.Drawing.Size(220, 20)
        Me.Main_12_10.TabIndex = 214
        '
        'Ele_Limit
        '
        Me.Ele_Limit.Location = New System.Drawing.Point(530, 65)
        Me.Ele_Limit.Name = "Ele_Limit"
        Me.Ele_Limit.Size = New System.Drawing.Size(50, 20)
        Me.Ele_Limit.TabIndex = 215
        '
        'slide_Ele_Limit
        '
        Me.slide_Ele_Limit.Location = New System.Drawing.Point(590, 59)
        Me.slide_Ele_Limit.Name = "slide_Ele_Limit"
        Me.slide_Ele_Limit.Size = New System.Drawing.Size(320, 45)
        Me.slide_Ele_Limit.TabIndex = 216
        Me.slide_Ele_Limit.Minimum = 0
        Me.slide_Ele_Limit.Maximum = 200
        Me.slide_Ele_Limit.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Main_12_11
        '
        Me.Main_12_11.Location = New System.Drawing.Point(300, 113)
        Me.Main_12_11.Name = "Main_12_11"
        Me.Main_12_11.Size = New System.Drawing.Size(220, 20)
        Me.Main_12_11.TabIndex = 217
        '
        'Roll_Gain
        '
        Me.Roll_Gain.Location = New System.Drawing.Point(530, 110)
        Me.Roll_Gain.Name = "Roll_Gain"
        Me.Roll_Gain.Size = New System.Drawing.Size(50, 20)
        Me.Roll_Gain.TabIndex = 218
        '
        'slide_Roll_Gain
        '
        Me.slide_Roll_Gain.Location = New System.Drawing.Point(590, 104)
        Me.slide_Roll_Gain.Name = "slide_Roll_Gain"
        Me.slide_Roll_Gain.Size = New System.Drawing.Size(320, 45)
        Me.slide_Roll_Gain.TabIndex = 219
        Me.slide_Roll_Gain.Minimum = 0
        Me.slide_Roll_Gain.Maximum = 200
        Me.slide_Roll_Gain.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Main_12_12
        '
        Me.Main_12_12.Location = New System.Drawing.Point(300, 158)
        Me.Main_12_12.Name = "Main_12_12"
        Me.Main_12_12.Size = New System.Drawing.Size(220, 20)
        Me.Main_12_12.TabIndex = 220
        '
        'Ele_Gain
        '
        Me.Ele_Gain.Location = New System.Drawing.Point(530, 155)
        Me.Ele_Gain.Name = "Ele_Gain"
        Me.Ele_Gain.Size = New System.Drawing.Size(50, 20)
        Me.Ele_Gain.TabIndex = 221
        '
        'slide_Ele_Gain
        '
        Me.slide_Ele_Gain.Location = New System.Drawing.Point(590, 149)
        Me.slide_Ele_Gain.Name = "slide_Ele_Gain"
        Me.slide_Ele_Gain.Size = New System.Drawing.Size(320, 45)
        Me.slide_Ele_Gain.TabIndex = 222
        Me.slide_Ele_Gain.Minimum = 0
        Me.slide_Ele_Gain.Maximum = 200
        Me.slide_Ele_Gain.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Main_12_13
        '
        Me.Main_12_13.Location = New System.Drawing.Point(300, 203)
        Me.Main_12_13.Name = "Main_12_13"
        Me.Main_12_13.Size = New System.Drawing.Size(220, 20)
        Me.Main_12_13.TabIndex = 223
        '
        'Yaw_Gain
        '
        Me.Yaw_Gain.Location = New System.Drawing.Point(530, 200)
        Me.Yaw_Gain.Name = "Yaw_Gain"
        Me.Yaw_Gain.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_Gain.TabIndex = 224
        '
        'slide_Yaw_Gain
        '
        Me.slide_Yaw_Gain.Location = New System.Drawing.Point(590, 194)
        Me.slide_Yaw_Gain.Name = "slide_Yaw_Gain"
        Me.slide_Yaw_Gain.Size = New System.Drawing.Size(320, 45)
        Me.slide_Yaw_Gain.TabIndex = 225
        Me.slide_Yaw_Gain.Minimum = 0
        Me.slide_Yaw_Gain.Maximum = 120
        Me.slide_Yaw_Gain.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Main_12_14
        '
        Me.Main_12_14.Location = New System.Drawing.Point(300, 248)
        Me.Main_12_14.Name = "Main_12_14"
        Me.Main_12_14.Size = New System.Drawing.Size(220, 20)
        Me.Main_12_14.TabIndex = 226
        '
        'Yaw_Dly
        '
        Me.Yaw_Dly.Location = New System.Drawing.Point(530, 245)
        Me.Yaw_Dly.Name = "Yaw_Dly"
        Me.Yaw_Dly.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_Dly.TabIndex = 227
        '
        'slide_Yaw_Dly
        '
        Me.slide_Yaw_Dly.Location = New System.Drawing.Point(590, 239)
        Me.slide_Yaw_Dly.Name = "slide_Yaw_Dly"
        Me.slide_Yaw_Dly.Size = New System.Drawing.Size(320, 45)
        Me.slide_Yaw_Dly.TabIndex = 228
        Me.slide_Yaw_Dly.Minimum = 0
        Me.slide_Yaw_Dly.Maximum = 120
        Me.slide_Yaw_Dly.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Main_12_15
        '
        Me.Main_12_15.Location = New System.Drawing.Point(300, 293)
        Me.Main_12_15.Name = "Main_12_15"
        Me.Main_12_15.Size = New System.Drawing.Size(220, 20)
        Me.Main_12_15.TabIndex = 229
        '
        'Yaw_RLimit
        '
        Me.Yaw_RLimit.Location = New System.Drawing.Point(530, 290)
        Me.Yaw_RLimit.Name = "Yaw_RLimit"
        Me.Yaw_RLimit.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_RLimit.TabIndex = 230
        '
        'slide_Yaw_Rlimit
        '
        Me.slide_Yaw_Rlimit.Location = New System.Drawing.Point(590, 284)
        Me.slide_Yaw_Rlimit.Name = "slide_Yaw_Rlimit"
        Me.slide_Yaw_Rlimit.Size = New System.Drawing.Size(320, 45)
        Me.slide_Yaw_Rlimit.TabIndex = 231
        Me.slide_Yaw_Rlimit.Minimum = 0
        Me.slide_Yaw_Rlimit.Maximum = 120
        Me.slide_Yaw_Rlimit.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Main_12_16
        '
        Me.Main_12_16.Location = New System.Drawing.Point(300, 338)
        Me.Main_12_16.Name = "Main_12_16"
        Me.Main_12_16.Size = New System.Drawing.Size(220, 20)
        Me.Main_12_16.TabIndex = 232
        '
        'Yaw_LLimit
        '
        Me.Yaw_LLimit.Location = New System.Drawing.Point(530, 335)
        Me.Yaw_LLimit.Name = "Yaw_LLimit"
        Me.Yaw_LLimit.Size = New System.Drawing.Size(50, 20)
        Me.Yaw_LLimit.TabIndex = 233
        '
        'slide_Yaw_LLimit
        '
        Me.slide_Yaw_LLimit.Location = New System.Drawing.Point(590, 329)
        Me.slide_Yaw_LLimit.Name = "slide_Yaw_LLimit"
        Me.slide_Yaw_LLimit.Size = New System.Drawing.Size(320, 45)
        Me.slide_Yaw_LLimit.TabIndex = 234
        Me.slide_Yaw_LLimit.Minimum = -120
        Me.slide_Yaw_LLimit.Maximum = 0
        Me.slide_Yaw_LLimit.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Main_13_1
        '
        Me.Main_13_1.Location = New System.Drawing.Point(310, 400)
        Me.Main_13_1.Name = "Main_13_1"
        Me.Main_13_1.Size = New System.Drawing.Size(600, 20)
        Me.Main_13_1.TabIndex = 235
        '
        'Main_13_2
        '
        Me.Main_13_2.Location = New System.Drawing.Point(310, 425)
        Me.Main_13_2.Name = "Main_13_2"
        Me.Main_13_2.Size = New System.Drawing.Size(600, 60)
        Me.Main_13_2.TabIndex = 236
        Me.Main_13_2.ReadOnly = True
        '
        'Update_Btn
        '
        Me.Update_Btn.Location = New System.Drawing.Point(10, 470)
        Me.Update_Btn.Name = "Update_Btn"
        Me.Update_Btn.Size = New System.Drawing.Size(120, 28)
        Me.Update_Btn.TabIndex = 237
        '
        'Clean
        '
        Me.Clean.Location = New System.Drawing.Point(140, 470)
        Me.Clean.Name = "Clean"
        Me.Clean.Size = New System.Drawing.Size(120, 28)
        Me.Clean.TabIndex = 238
        '
        'Back_Btn
        '
        Me.Back_Btn.Location = New System.Drawing.Point(10, 640)
        Me.Back_Btn.Name = "Back_Btn"
        Me.Back_Btn.Size = New System.Drawing.Size(120, 28)
        Me.Back_Btn.TabIndex = 239
        Me.Back_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        '
        'Conti_Btn
        '
        Me.Conti_Btn.Location = New System.Drawing.Point(140, 640)
        Me.Conti_Btn.Name = "Conti_Btn"
        Me.Conti_Btn.Size = New System.Drawing.Size(120, 28)
        Me.Conti_Btn.TabIndex = 240
        '
        'Apply
        '
        Me.Apply.Location = New System.Drawing.Point(270, 640)
        Me.Apply.Name = "Apply"
        Me.Apply.Size = New System.Drawing.Size(120, 28)
        Me.Apply.TabIndex = 241
        '
        'Read_Btn
        '
        Me.Read_Btn.Location = New System.Drawing.Point(400, 640)
        Me.Read_Btn.Name = "Read_Btn"
        Me.Read_Btn.Size = New System.Drawing.Size(120, 28)
        Me.Read_Btn.TabIndex = 242
        '
        'Default_Btn
        '
        Me.Default_Btn.Location = New System.Drawing.Point(530, 640)
        Me.Default_Btn.Name = "Default_Btn"
        Me.Default_Btn.Size = New System.Drawing.Size(120, 28)
        Me.Default_Btn.TabIndex = 243
        Me.Back_Btn.Text = "<<"
        Me.Conti_Btn.Text = ">>"
        Me.Apply.Text = "Write"
        Me.Read_Btn.Text = "Read"
        Me.Default_Btn.Text = "Default"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(680, 644)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(300, 20)
        Me.CheckBox5.TabIndex = 244
        '
        'P1Input
        '
        Me.P1Input.Location = New System.Drawing.Point(10, 675)
        Me.P1Input.Name = "P1Input"
        Me.P1Input.Size = New System.Drawing.Size(75, 20)
        Me.P1Input.TabIndex = 245
        Me.P1Input.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(90, 675)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(75, 20)
        Me.TextBox1.TabIndex = 246
        Me.TextBox1.Visible = False
        '
        'cmbCOM
        '
        Me.cmbCOM.Location = New System.Drawing.Point(170, 675)
        Me.cmbCOM.Name = "cmbCOM"
        Me.cmbCOM.Size = New System.Drawing.Size(75, 20)
        Me.cmbCOM.TabIndex = 247
        Me.cmbCOM.Visible = False
        '
        'recall
        '
        Me.recall.Location = New System.Drawing.Point(250, 675)
        Me.recall.Name = "recall"
        Me.recall.Size = New System.Drawing.Size(75, 20)
        Me.recall.TabIndex = 248
        Me.recall.Text = "recall"
        '
        'Pro_value
        '
        Me.Pro_value.Location = New System.Drawing.Point(330, 675)
        Me.Pro_value.Name = "Pro_value"
        Me.Pro_value.Size = New System.Drawing.Size(75, 20)
        Me.Pro_value.TabIndex = 249
        Me.Pro_value.Text = "Pro_value"
        '
        'rec_setting
        '
        Me.rec_setting.Location = New System.Drawing.Point(410, 675)
        Me.rec_setting.Name = "rec_setting"
        Me.rec_setting.Size = New System.Drawing.Size(75, 20)
        Me.rec_setting.TabIndex = 250
        Me.rec_setting.Text = "rec_setting"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(490, 675)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox1.TabIndex = 251
        Me.ComboBox1.Visible = False
        '
        'Save
        '
        Me.Save.Location = New System.Drawing.Point(570, 675)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(75, 20)
        Me.Save.TabIndex = 252
        Me.Save.Text = "Save"
        '
        'connectBtn
        '
        Me.connectBtn.Location = New System.Drawing.Point(650, 675)
        Me.connectBtn.Name = "connectBtn"
        Me.connectBtn.Size = New System.Drawing.Size(75, 20)
        Me.connectBtn.TabIndex = 253
        Me.connectBtn.Text = "connectBtn"
        '
        'Open_setting
        '
        Me.Open_setting.Location = New System.Drawing.Point(730, 675)
        Me.Open_setting.Name = "Open_setting"
        Me.Open_setting.Size = New System.Drawing.Size(75, 20)
        Me.Open_setting.TabIndex = 254
        Me.Open_setting.Text = "Open_setting"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(810, 675)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox2.TabIndex = 255
        Me.ComboBox2.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(890, 675)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 20)
        Me.Button8.TabIndex = 256
        Me.Button8.Text = "Button8"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Open, Me.ToolStrip_Save, Me.ToolStrip_instr, Me.ToolStrip_txtStatus, Me.ToolStrip_Status, Me.ToolStrip_txtFirm, Me.ToolStrip_Firm})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1000, 25)
        '
        'ToolStrip_Open
        '
        Me.ToolStrip_Open.Name = "ToolStrip_Open"
        '
        'ToolStrip_Save
        '
        Me.ToolStrip_Save.Name = "ToolStrip_Save"
        '
        'ToolStrip_instr
        '
        Me.ToolStrip_instr.Name = "ToolStrip_instr"
        '
        'ToolStrip_txtStatus
        '
        Me.ToolStrip_txtStatus.Name = "ToolStrip_txtStatus"
        '
        'ToolStrip_Status
        '
        Me.ToolStrip_Status.Name = "ToolStrip_Status"
        Me.ToolStrip_Status.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip_Status.AutoSize = False
        Me.ToolStrip_Status.Size = New System.Drawing.Size(90, 22)
        '
        'ToolStrip_txtFirm
        '
        Me.ToolStrip_txtFirm.Name = "ToolStrip_txtFirm"
        '
        'ToolStrip_Firm
        '
        Me.ToolStrip_Firm.Name = "ToolStrip_Firm"
        Me.ErrorProvider1.ContainerControl = Me
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl1)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl2)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl3)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl4)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl5)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl6)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl7)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl8)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl9)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl10)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl11)
        Me.Main_Group.Controls.Add(Me.UltraTabPageControl12)
        Me.Line_Tab_Group.Controls.Add(Me.UltraTabPageControl13)
        Me.Line_Tab_Group.Controls.Add(Me.UltraTabPageControl14)
        Me.Line_Tab_Group.Controls.Add(Me.UltraTabPageControl15)
        Me.Line_Tab_Group.Controls.Add(Me.UltraTabPageControl16)
        Me.Line_Tab_Group.Controls.Add(Me.UltraTabPageControl18)
        Me.UltraTabPageControl2.Controls.Add(Me.Line_Tab_Group)
        Me.NO_Balance_Sys_Group.Controls.Add(Me.UltraTabPageControl19)
        Me.NO_Balance_Sys_Group.Controls.Add(Me.UltraTabPageControl20)
        Me.NO_Balance_Sys_Group.Controls.Add(Me.UltraTabPageControl21)
        Me.NO_Balance_Sys_Group.Controls.Add(Me.UltraTabPageControl22)
        Me.NO_Balance_Sys_Group.Controls.Add(Me.UltraTabPageControl23)
        Me.NO_Balance_Sys_Group.Controls.Add(Me.UltraTabPageControl24)
        Me.UltraTabPageControl3.Controls.Add(Me.NO_Balance_Sys_Group)
        Me.Mechical_Gruop.Controls.Add(Me.UltraTabPageControl25)
        Me.Mechical_Gruop.Controls.Add(Me.UltraTabPageControl26)
        Me.Mechical_Gruop.Controls.Add(Me.UltraTabPageControl27)
        Me.Mechical_Gruop.Controls.Add(Me.UltraTabPageControl28)
        Me.UltraTabPageControl20.Controls.Add(Me.Mechical_Gruop)
        Me.Ele_Group.Controls.Add(Me.UltraTabPageControl29)
        Me.Ele_Group.Controls.Add(Me.UltraTabPageControl30)
        Me.UltraTabPageControl21.Controls.Add(Me.Ele_Group)
        Me.Tail_Gyro_Group.Controls.Add(Me.UltraTabPageControl31)
        Me.Tail_Gyro_Group.Controls.Add(Me.UltraTabPageControl32)
        Me.Tail_Gyro_Group.Controls.Add(Me.UltraTabPageControl33)
        Me.Tail_Gyro_Group.Controls.Add(Me.UltraTabPageControl34)
        Me.Tail_Gyro_Group.Controls.Add(Me.UltraTabPageControl35)
        Me.Tail_Gyro_Group.Controls.Add(Me.UltraTabPageControl36)
        Me.Tail_Gyro_Group.Controls.Add(Me.UltraTabPageControl37)
        Me.Tail_Gyro_Group.Controls.Add(Me.UltraTabPageControl38)
        Me.Tail_Gyro_Group.Controls.Add(Me.UltraTabPageControl39)
        Me.UltraTabPageControl4.Controls.Add(Me.Tail_Gyro_Group)
        Me.Tail_Servo_Group.Controls.Add(Me.UltraTabPageControl40)
        Me.Tail_Servo_Group.Controls.Add(Me.UltraTabPageControl41)
        Me.UltraTabPageControl36.Controls.Add(Me.Tail_Servo_Group)
        Me.Set_Speed_Group.Controls.Add(Me.UltraTabPageControl42)
        Me.Set_Speed_Group.Controls.Add(Me.UltraTabPageControl43)
        Me.Set_Speed_Group.Controls.Add(Me.UltraTabPageControl44)
        Me.UltraTabPageControl5.Controls.Add(Me.Set_Speed_Group)
        Me.Fly_style_setting.Controls.Add(Me.UltraTabPageControl45)
        Me.Fly_style_setting.Controls.Add(Me.UltraTabPageControl46)
        Me.Fly_style_setting.Controls.Add(Me.UltraTabPageControl47)
        Me.Fly_style_setting.Controls.Add(Me.UltraTabPageControl48)
        Me.Fly_style_setting.Controls.Add(Me.UltraTabPageControl49)
        Me.Fly_style_setting.Controls.Add(Me.UltraTabPageControl50)
        Me.UltraTabPageControl6.Controls.Add(Me.Fly_style_setting)
        Me.UltraTabPageControl1.Controls.Add(Me.Main_1_L1)
        Me.UltraTabPageControl1.Controls.Add(Me.WebBrowser1)
        Me.UltraTabPageControl1.Controls.Add(Me.MediaPlayer0)
        Me.UltraTabPageControl13.Controls.Add(Me.Main_2_0_L1)
        Me.UltraTabPageControl13.Controls.Add(Me.Main_2_0_L2)
        Me.UltraTabPageControl14.Controls.Add(Me.Main_2_1_L1)
        Me.UltraTabPageControl14.Controls.Add(Me.WebBrowser2)
        Me.UltraTabPageControl15.Controls.Add(Me.Main_2_2_L1)
        Me.UltraTabPageControl15.Controls.Add(Me.WebBrowser3)
        Me.UltraTabPageControl16.Controls.Add(Me.Main_2_3_L1)
        Me.UltraTabPageControl16.Controls.Add(Me.Main_2_3_L2)
        Me.UltraTabPageControl18.Controls.Add(Me.Main_2_4_L1)
        Me.UltraTabPageControl18.Controls.Add(Me.Main_2_4_L2)
        Me.UltraTabPageControl19.Controls.Add(Me.Main_3_1_L1)
        Me.UltraTabPageControl19.Controls.Add(Me.Main_3_1_L2)
        Me.UltraTabPageControl22.Controls.Add(Me.Main_3_4_L1)
        Me.UltraTabPageControl22.Controls.Add(Me.Main_3_4_L2)
        Me.UltraTabPageControl23.Controls.Add(Me.Main_3_5_L1)
        Me.UltraTabPageControl23.Controls.Add(Me.Main_3_5_L2)
        Me.UltraTabPageControl24.Controls.Add(Me.Main_3_6_L1)
        Me.UltraTabPageControl24.Controls.Add(Me.Main_3_6_L2)
        Me.UltraTabPageControl25.Controls.Add(Me.Main_3_2_1_L1)
        Me.UltraTabPageControl25.Controls.Add(Me.Main_3_2_1_L2)
        Me.UltraTabPageControl26.Controls.Add(Me.Main_3_2_2_L1)
        Me.UltraTabPageControl26.Controls.Add(Me.Main_3_2_2_L2)
        Me.UltraTabPageControl27.Controls.Add(Me.Main_3_2_3_L1)
        Me.UltraTabPageControl27.Controls.Add(Me.Main_3_2_3_L2)
        Me.UltraTabPageControl28.Controls.Add(Me.Main_3_2_4_L1)
        Me.UltraTabPageControl28.Controls.Add(Me.Main_3_2_4_L2)
        Me.UltraTabPageControl29.Controls.Add(Me.Main_3_3_1_L1)
        Me.UltraTabPageControl29.Controls.Add(Me.Main_3_3_1_L2)
        Me.UltraTabPageControl30.Controls.Add(Me.Main_3_3_2_L1)
        Me.UltraTabPageControl30.Controls.Add(Me.Main_3_3_2_L2)
        Me.UltraTabPageControl31.Controls.Add(Me.Main_4_1_L1)
        Me.UltraTabPageControl31.Controls.Add(Me.Main_4_1_L2)
        Me.UltraTabPageControl32.Controls.Add(Me.Main_4_2_L1)
        Me.UltraTabPageControl32.Controls.Add(Me.Main_4_2_L2)
        Me.UltraTabPageControl33.Controls.Add(Me.Main_4_3_L1)
        Me.UltraTabPageControl33.Controls.Add(Me.Main_4_3_L2)
        Me.UltraTabPageControl34.Controls.Add(Me.Main_4_4_L1)
        Me.UltraTabPageControl34.Controls.Add(Me.Main_4_4_L2)
        Me.UltraTabPageControl35.Controls.Add(Me.Main_4_5_L1)
        Me.UltraTabPageControl35.Controls.Add(Me.Main_4_5_L2)
        Me.UltraTabPageControl40.Controls.Add(Me.Main_4_6_1_L1)
        Me.UltraTabPageControl40.Controls.Add(Me.Main_4_6_1_L2)
        Me.UltraTabPageControl41.Controls.Add(Me.Main_4_6_2_L1)
        Me.UltraTabPageControl41.Controls.Add(Me.Main_4_6_2_L2)
        Me.UltraTabPageControl37.Controls.Add(Me.Main_4_7_1_L1)
        Me.UltraTabPageControl37.Controls.Add(Me.Main_4_7_1_L2)
        Me.UltraTabPageControl38.Controls.Add(Me.Main_4_8_L1)
        Me.UltraTabPageControl38.Controls.Add(Me.Main_4_8_L2)
        Me.UltraTabPageControl39.Controls.Add(Me.Main_4_9_L1)
        Me.UltraTabPageControl39.Controls.Add(Me.Main_4_9_L2)
        Me.UltraTabPageControl42.Controls.Add(Me.Main_5_0_L1)
        Me.UltraTabPageControl42.Controls.Add(Me.Main_5_0_L2)
        Me.UltraTabPageControl43.Controls.Add(Me.Main_5_1_L1)
        Me.UltraTabPageControl43.Controls.Add(Me.Main_5_1_L2)
        Me.UltraTabPageControl44.Controls.Add(Me.Main_5_2_L1)
        Me.UltraTabPageControl44.Controls.Add(Me.Main_5_2_L2)
        Me.UltraTabPageControl44.Controls.Add(Me.Main_5_2_R1)
        Me.UltraTabPageControl44.Controls.Add(Me.Gear_rate)
        Me.UltraTabPageControl44.Controls.Add(Me.Main_5_2_R2)
        Me.UltraTabPageControl44.Controls.Add(Me.Rpm_cmd)
        Me.UltraTabPageControl44.Controls.Add(Me.Main_5_2_R3)
        Me.UltraTabPageControl44.Controls.Add(Me.Main_rmp)
        Me.UltraTabPageControl45.Controls.Add(Me.Main_6_0_L1)
        Me.UltraTabPageControl45.Controls.Add(Me.Main_6_0_L2)
        Me.UltraTabPageControl46.Controls.Add(Me.Main_6_1_L1)
        Me.UltraTabPageControl46.Controls.Add(Me.Main_6_1_L2)
        Me.UltraTabPageControl47.Controls.Add(Me.Main_6_2_L1)
        Me.UltraTabPageControl47.Controls.Add(Me.Main_6_2_L2)
        Me.UltraTabPageControl48.Controls.Add(Me.Main_6_3_L1)
        Me.UltraTabPageControl48.Controls.Add(Me.Main_6_3_L2)
        Me.UltraTabPageControl49.Controls.Add(Me.Main_6_4_L1)
        Me.UltraTabPageControl49.Controls.Add(Me.Main_6_4_L2)
        Me.UltraTabPageControl50.Controls.Add(Me.Main_6_5_L1)
        Me.UltraTabPageControl50.Controls.Add(Me.Main_6_5_L2)
        Me.UltraTabPageControl7.Controls.Add(Me.Label_Roll_Cmd)
        Me.UltraTabPageControl7.Controls.Add(Me.Roll_Cmd)
        Me.UltraTabPageControl7.Controls.Add(Me.slide_Roll_Cmd)
        Me.UltraTabPageControl7.Controls.Add(Me.alarm_Roll_Cmd)
        Me.UltraTabPageControl7.Controls.Add(Me.Label_Ele_Cmd)
        Me.UltraTabPageControl7.Controls.Add(Me.Ele_Cmd)
        Me.UltraTabPageControl7.Controls.Add(Me.slide_Ele_Cmd)
        Me.UltraTabPageControl7.Controls.Add(Me.alarm_Ele_Cmd)
        Me.UltraTabPageControl7.Controls.Add(Me.Ele_D)
        Me.UltraTabPageControl7.Controls.Add(Me.Label_Roll_Exp_Level)
        Me.UltraTabPageControl7.Controls.Add(Me.Roll_EXP_Level)
        Me.UltraTabPageControl7.Controls.Add(Me.slide_Roll_EXP_Level)
        Me.UltraTabPageControl7.Controls.Add(Me.alarm_Roll_Exp_Level)
        Me.UltraTabPageControl8.Controls.Add(Me.Label_Pit_Soft)
        Me.UltraTabPageControl8.Controls.Add(Me.Pit_Soft)
        Me.UltraTabPageControl8.Controls.Add(Me.slide_Pit_Soft)
        Me.UltraTabPageControl8.Controls.Add(Me.alarm_Pit_Soft)
        Me.UltraTabPageControl8.Controls.Add(Me.Label_Cyclic_Soft)
        Me.UltraTabPageControl8.Controls.Add(Me.Cyclic_Soft)
        Me.UltraTabPageControl8.Controls.Add(Me.slide_Cyclic_Soft)
        Me.UltraTabPageControl8.Controls.Add(Me.alarm_Cyclic_Soft)
        Me.UltraTabPageControl8.Controls.Add(Me.Label_Pit_Pump)
        Me.UltraTabPageControl8.Controls.Add(Me.Pit_Pump)
        Me.UltraTabPageControl8.Controls.Add(Me.slide_Pit_Pump)
        Me.UltraTabPageControl8.Controls.Add(Me.alarm_Pit_Pump)
        Me.UltraTabPageControl8.Controls.Add(Me.Label_Cyclic_Pump)
        Me.UltraTabPageControl8.Controls.Add(Me.Cyclic_Pump)
        Me.UltraTabPageControl8.Controls.Add(Me.slide_Cyclic_Pump)
        Me.UltraTabPageControl8.Controls.Add(Me.alarm_Cyclic_Pump)
        Me.UltraTabPageControl8.Controls.Add(Me.Label_Ale_Comp)
        Me.UltraTabPageControl8.Controls.Add(Me.Ale_Comp)
        Me.UltraTabPageControl8.Controls.Add(Me.slide_Ale_Comp)
        Me.UltraTabPageControl8.Controls.Add(Me.alarm_Ale_Comp)
        Me.UltraTabPageControl8.Controls.Add(Me.Label_Ele_Comp)
        Me.UltraTabPageControl8.Controls.Add(Me.Ele_Comp)
        Me.UltraTabPageControl8.Controls.Add(Me.slide_Ele_Comp)
        Me.UltraTabPageControl8.Controls.Add(Me.alarm_Ele_Comp)
        Me.UltraTabPageControl9.Controls.Add(Me.Label_Yaw_Cmd)
        Me.UltraTabPageControl9.Controls.Add(Me.Yaw_Cmd)
        Me.UltraTabPageControl9.Controls.Add(Me.slide_Yaw_Cmd)
        Me.UltraTabPageControl9.Controls.Add(Me.alarm_Yaw_cmd)
        Me.UltraTabPageControl9.Controls.Add(Me.Label_Yaw_P)
        Me.UltraTabPageControl9.Controls.Add(Me.Yaw_P)
        Me.UltraTabPageControl9.Controls.Add(Me.slide_Yaw_P)
        Me.UltraTabPageControl9.Controls.Add(Me.alarm_Yaw_P)
        Me.UltraTabPageControl9.Controls.Add(Me.Label_Yaw_I)
        Me.UltraTabPageControl9.Controls.Add(Me.Yaw_I)
        Me.UltraTabPageControl9.Controls.Add(Me.slide_Yaw_I)
        Me.UltraTabPageControl9.Controls.Add(Me.alarm_Yaw_I)
        Me.UltraTabPageControl9.Controls.Add(Me.Label_Yaw_D)
        Me.UltraTabPageControl9.Controls.Add(Me.Yaw_D)
        Me.UltraTabPageControl9.Controls.Add(Me.slide_Yaw_D)
        Me.UltraTabPageControl9.Controls.Add(Me.alarm_Yaw_D)
        Me.UltraTabPageControl9.Controls.Add(Me.Yaw_Comp)
        Me.UltraTabPageControl9.Controls.Add(Me.Label_Rud_ACC)
        Me.UltraTabPageControl9.Controls.Add(Me.Rud_ACC)
        Me.UltraTabPageControl9.Controls.Add(Me.slide_Rud_ACC)
        Me.UltraTabPageControl9.Controls.Add(Me.alarm_Rud_ACC)
        Me.UltraTabPageControl9.Controls.Add(Me.Label_RPM_Gain)
        Me.UltraTabPageControl9.Controls.Add(Me.RPM_Gain)
        Me.UltraTabPageControl9.Controls.Add(Me.slide_RPM_Gain)
        Me.UltraTabPageControl9.Controls.Add(Me.alarm_RPM_Gain)
        Me.UltraTabPageControl9.Controls.Add(Me.PictureBox_Yaw_D_Flg)
        Me.UltraTabPageControl9.Controls.Add(Me.Label14)
        Me.UltraTabPageControl9.Controls.Add(Me.PictureBox39)
        Me.UltraTabPageControl9.Controls.Add(Me.Label_RPM_Gain_2)
        Me.UltraTabPageControl10.Controls.Add(Me.Label_Ale_Outring)
        Me.UltraTabPageControl10.Controls.Add(Me.Ale_Outring)
        Me.UltraTabPageControl10.Controls.Add(Me.slide_Ale_Outring)
        Me.UltraTabPageControl10.Controls.Add(Me.alarm_Ale_Outring)
        Me.UltraTabPageControl10.Controls.Add(Me.Label_Ele_Outring)
        Me.UltraTabPageControl10.Controls.Add(Me.Ele_Outring)
        Me.UltraTabPageControl10.Controls.Add(Me.slide_Ele_Outring)
        Me.UltraTabPageControl10.Controls.Add(Me.alarm_Ele_Outring)
        Me.UltraTabPageControl10.Controls.Add(Me.Label_Back)
        Me.UltraTabPageControl10.Controls.Add(Me.Back)
        Me.UltraTabPageControl10.Controls.Add(Me.slide_Back)
        Me.UltraTabPageControl10.Controls.Add(Me.alarm_Back)
        Me.UltraTabPageControl10.Controls.Add(Me.Label_Piro_Opt)
        Me.UltraTabPageControl10.Controls.Add(Me.Piro_Opt)
        Me.UltraTabPageControl10.Controls.Add(Me.slide_Piro_Opt)
        Me.UltraTabPageControl10.Controls.Add(Me.alarm_Piro_Opt)
        Me.UltraTabPageControl10.Controls.Add(Me.Label_Bell_Delay)
        Me.UltraTabPageControl10.Controls.Add(Me.Bell_Delay)
        Me.UltraTabPageControl10.Controls.Add(Me.slide_Bell_Delay)
        Me.UltraTabPageControl10.Controls.Add(Me.alarm_Bell_Delay)
        Me.UltraTabPageControl10.Controls.Add(Me.Label_Piro_Flag)
        Me.UltraTabPageControl10.Controls.Add(Me.PictureBox3)
        Me.UltraTabPageControl10.Controls.Add(Me.Piro_Flag)
        Me.UltraTabPageControl10.Controls.Add(Me.PictureBox4)
        Me.UltraTabPageControl10.Controls.Add(Me.Bell_Delay_Flag)
        Me.UltraTabPageControl10.Controls.Add(Me.Label_Note)
        Me.UltraTabPageControl11.Controls.Add(Me.Main_11_1)
        Me.UltraTabPageControl11.Controls.Add(Me.Roll_Rate)
        Me.UltraTabPageControl11.Controls.Add(Me.slide_Roll_Rate)
        Me.UltraTabPageControl11.Controls.Add(Me.CheckBox1)
        Me.UltraTabPageControl11.Controls.Add(Me.Main_11_2)
        Me.UltraTabPageControl11.Controls.Add(Me.Ele_Rate)
        Me.UltraTabPageControl11.Controls.Add(Me.slide_Ele_Rate)
        Me.UltraTabPageControl11.Controls.Add(Me.CheckBox3)
        Me.UltraTabPageControl11.Controls.Add(Me.Main_11_3)
        Me.UltraTabPageControl11.Controls.Add(Me.Yaw_Rate)
        Me.UltraTabPageControl11.Controls.Add(Me.slide_Yaw_Rate)
        Me.UltraTabPageControl11.Controls.Add(Me.CheckBox2)
        Me.UltraTabPageControl11.Controls.Add(Me.Main_11_4)
        Me.UltraTabPageControl11.Controls.Add(Me.Pit_Rate)
        Me.UltraTabPageControl11.Controls.Add(Me.slide_Pit_Rate)
        Me.UltraTabPageControl11.Controls.Add(Me.CheckBox4)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_1)
        Me.UltraTabPageControl12.Controls.Add(Me.Roll_Rev)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_2)
        Me.UltraTabPageControl12.Controls.Add(Me.E250)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_3)
        Me.UltraTabPageControl12.Controls.Add(Me.Digital)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_4)
        Me.UltraTabPageControl12.Controls.Add(Me.CCPM_Normal)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_5)
        Me.UltraTabPageControl12.Controls.Add(Me.Ele_Rev)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_6)
        Me.UltraTabPageControl12.Controls.Add(Me.Yaw_Rev)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_7)
        Me.UltraTabPageControl12.Controls.Add(Me.Half_PWM)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_8)
        Me.UltraTabPageControl12.Controls.Add(Me.Version)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_9)
        Me.UltraTabPageControl12.Controls.Add(Me.Ail_Limit)
        Me.UltraTabPageControl12.Controls.Add(Me.slide_Ail_Limit)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_10)
        Me.UltraTabPageControl12.Controls.Add(Me.Ele_Limit)
        Me.UltraTabPageControl12.Controls.Add(Me.slide_Ele_Limit)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_11)
        Me.UltraTabPageControl12.Controls.Add(Me.Roll_Gain)
        Me.UltraTabPageControl12.Controls.Add(Me.slide_Roll_Gain)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_12)
        Me.UltraTabPageControl12.Controls.Add(Me.Ele_Gain)
        Me.UltraTabPageControl12.Controls.Add(Me.slide_Ele_Gain)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_13)
        Me.UltraTabPageControl12.Controls.Add(Me.Yaw_Gain)
        Me.UltraTabPageControl12.Controls.Add(Me.slide_Yaw_Gain)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_14)
        Me.UltraTabPageControl12.Controls.Add(Me.Yaw_Dly)
        Me.UltraTabPageControl12.Controls.Add(Me.slide_Yaw_Dly)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_15)
        Me.UltraTabPageControl12.Controls.Add(Me.Yaw_RLimit)
        Me.UltraTabPageControl12.Controls.Add(Me.slide_Yaw_Rlimit)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_12_16)
        Me.UltraTabPageControl12.Controls.Add(Me.Yaw_LLimit)
        Me.UltraTabPageControl12.Controls.Add(Me.slide_Yaw_LLimit)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_13_1)
        Me.UltraTabPageControl12.Controls.Add(Me.Main_13_2)
        Me.UltraTabPageControl12.Controls.Add(Me.Update_Btn)
        Me.UltraTabPageControl12.Controls.Add(Me.Clean)
        '
        'Form2
        '
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.Main_Group)
        Me.Controls.Add(Me.Back_Btn)
        Me.Controls.Add(Me.Conti_Btn)
        Me.Controls.Add(Me.Apply)
        Me.Controls.Add(Me.Read_Btn)
        Me.Controls.Add(Me.Default_Btn)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.P1Input)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmbCOM)
        Me.Controls.Add(Me.recall)
        Me.Controls.Add(Me.Pro_value)
        Me.Controls.Add(Me.rec_setting)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.connectBtn)
        Me.Controls.Add(Me.Open_setting)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "3GX"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
