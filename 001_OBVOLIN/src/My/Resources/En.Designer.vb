Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")> _
    Friend Class En

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("OBVOLIN.En", GetType(En).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property Clean_Btn() As String
            Get
                Return ResourceManager.GetString("Clean_Btn", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Clean_MSG() As String
            Get
                Return ResourceManager.GetString("Clean_MSG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Delya_group_0() As String
            Get
                Return ResourceManager.GetString("Delya_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Delya_group_1() As String
            Get
                Return ResourceManager.GetString("Delya_group_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ele_group_0() As String
            Get
                Return ResourceManager.GetString("Ele_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ele_group_1() As String
            Get
                Return ResourceManager.GetString("Ele_group_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Firm() As String
            Get
                Return ResourceManager.GetString("Firm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fly_style_setting_group_0() As String
            Get
                Return ResourceManager.GetString("Fly_style_setting_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fly_style_setting_group_1() As String
            Get
                Return ResourceManager.GetString("Fly_style_setting_group_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fly_style_setting_group_2() As String
            Get
                Return ResourceManager.GetString("Fly_style_setting_group_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fly_style_setting_group_3() As String
            Get
                Return ResourceManager.GetString("Fly_style_setting_group_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fly_style_setting_group_4() As String
            Get
                Return ResourceManager.GetString("Fly_style_setting_group_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fly_style_setting_group_5() As String
            Get
                Return ResourceManager.GetString("Fly_style_setting_group_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Ale_Comp() As String
            Get
                Return ResourceManager.GetString("Label_Ale_Comp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Ale_Outring() As String
            Get
                Return ResourceManager.GetString("Label_Ale_Outring", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Back() As String
            Get
                Return ResourceManager.GetString("Label_Back", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Bell_Delay() As String
            Get
                Return ResourceManager.GetString("Label_Bell_Delay", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Cyclic_Pump() As String
            Get
                Return ResourceManager.GetString("Label_Cyclic_Pump", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Cyclic_Soft() As String
            Get
                Return ResourceManager.GetString("Label_Cyclic_Soft", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Ele_Cmd() As String
            Get
                Return ResourceManager.GetString("Label_Ele_Cmd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Ele_Comp() As String
            Get
                Return ResourceManager.GetString("Label_Ele_Comp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Ele_Outring() As String
            Get
                Return ResourceManager.GetString("Label_Ele_Outring", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Note() As String
            Get
                Return ResourceManager.GetString("Label_Note", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Piro_Flag() As String
            Get
                Return ResourceManager.GetString("Label_Piro_Flag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Piro_Opt() As String
            Get
                Return ResourceManager.GetString("Label_Piro_Opt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Pit_Pump() As String
            Get
                Return ResourceManager.GetString("Label_Pit_Pump", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Pit_Soft() As String
            Get
                Return ResourceManager.GetString("Label_Pit_Soft", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Roll_Cmd() As String
            Get
                Return ResourceManager.GetString("Label_Roll_Cmd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Roll_Exp_Level() As String
            Get
                Return ResourceManager.GetString("Label_Roll_Exp_Level", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_RPM_Gain() As String
            Get
                Return ResourceManager.GetString("Label_RPM_Gain", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Rud_Acc() As String
            Get
                Return ResourceManager.GetString("Label_Rud_Acc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Yaw_D() As String
            Get
                Return ResourceManager.GetString("Label_Yaw_D", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Yaw_I() As String
            Get
                Return ResourceManager.GetString("Label_Yaw_I", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label_Yaw_P() As String
            Get
                Return ResourceManager.GetString("Label_Yaw_P", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Line_group_0() As String
            Get
                Return ResourceManager.GetString("Line_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Line_group_1() As String
            Get
                Return ResourceManager.GetString("Line_group_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Line_group_2() As String
            Get
                Return ResourceManager.GetString("Line_group_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Line_group_3() As String
            Get
                Return ResourceManager.GetString("Line_group_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Line_group_4() As String
            Get
                Return ResourceManager.GetString("Line_group_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_10_1() As String
            Get
                Return ResourceManager.GetString("Main_10_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_10_2() As String
            Get
                Return ResourceManager.GetString("Main_10_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_10_3() As String
            Get
                Return ResourceManager.GetString("Main_10_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_10_4() As String
            Get
                Return ResourceManager.GetString("Main_10_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_10_5() As String
            Get
                Return ResourceManager.GetString("Main_10_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_10_6() As String
            Get
                Return ResourceManager.GetString("Main_10_6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_10_7() As String
            Get
                Return ResourceManager.GetString("Main_10_7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_10_8() As String
            Get
                Return ResourceManager.GetString("Main_10_8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_11_1() As String
            Get
                Return ResourceManager.GetString("Main_11_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_11_2() As String
            Get
                Return ResourceManager.GetString("Main_11_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_11_3() As String
            Get
                Return ResourceManager.GetString("Main_11_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_11_4() As String
            Get
                Return ResourceManager.GetString("Main_11_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_1() As String
            Get
                Return ResourceManager.GetString("Main_12_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_1_str_0() As String
            Get
                Return ResourceManager.GetString("Main_12_1_str_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_1_str_1() As String
            Get
                Return ResourceManager.GetString("Main_12_1_str_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_10() As String
            Get
                Return ResourceManager.GetString("Main_12_10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_11() As String
            Get
                Return ResourceManager.GetString("Main_12_11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_12() As String
            Get
                Return ResourceManager.GetString("Main_12_12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_13() As String
            Get
                Return ResourceManager.GetString("Main_12_13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_14() As String
            Get
                Return ResourceManager.GetString("Main_12_14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_15() As String
            Get
                Return ResourceManager.GetString("Main_12_15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_16() As String
            Get
                Return ResourceManager.GetString("Main_12_16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_2() As String
            Get
                Return ResourceManager.GetString("Main_12_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_2_str_0() As String
            Get
                Return ResourceManager.GetString("Main_12_2_str_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_2_str_1() As String
            Get
                Return ResourceManager.GetString("Main_12_2_str_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_3() As String
            Get
                Return ResourceManager.GetString("Main_12_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_3_str_0() As String
            Get
                Return ResourceManager.GetString("Main_12_3_str_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_3_str_1() As String
            Get
                Return ResourceManager.GetString("Main_12_3_str_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_4() As String
            Get
                Return ResourceManager.GetString("Main_12_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_4_str_0() As String
            Get
                Return ResourceManager.GetString("Main_12_4_str_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_4_str_1() As String
            Get
                Return ResourceManager.GetString("Main_12_4_str_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_5() As String
            Get
                Return ResourceManager.GetString("Main_12_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_6() As String
            Get
                Return ResourceManager.GetString("Main_12_6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_7() As String
            Get
                Return ResourceManager.GetString("Main_12_7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_8() As String
            Get
                Return ResourceManager.GetString("Main_12_8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_12_9() As String
            Get
                Return ResourceManager.GetString("Main_12_9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_13_1() As String
            Get
                Return ResourceManager.GetString("Main_13_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_13_2() As String
            Get
                Return ResourceManager.GetString("Main_13_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_13_3() As String
            Get
                Return ResourceManager.GetString("Main_13_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_13_4() As String
            Get
                Return ResourceManager.GetString("Main_13_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_0_L1() As String
            Get
                Return ResourceManager.GetString("Main_2_0_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_0_L2() As String
            Get
                Return ResourceManager.GetString("Main_2_0_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_2_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_2_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_2_L1() As String
            Get
                Return ResourceManager.GetString("Main_2_2_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_2_L2() As String
            Get
                Return ResourceManager.GetString("Main_2_2_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_3_L1() As String
            Get
                Return ResourceManager.GetString("Main_2_3_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_3_L2() As String
            Get
                Return ResourceManager.GetString("Main_2_3_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_4_L1() As String
            Get
                Return ResourceManager.GetString("Main_2_4_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_2_4_L2() As String
            Get
                Return ResourceManager.GetString("Main_2_4_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_2_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_2_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_2_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_2_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_2_2_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_2_2_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_2_2_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_2_2_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_2_3_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_2_3_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_2_3_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_2_3_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_2_4_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_2_4_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_2_4_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_2_4_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_3_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_3_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_3_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_3_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_3_2_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_3_2_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_3_2_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_3_2_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_4_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_4_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_4_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_4_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_5_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_5_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_5_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_5_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_6_L1() As String
            Get
                Return ResourceManager.GetString("Main_3_6_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_3_6_L2() As String
            Get
                Return ResourceManager.GetString("Main_3_6_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_2_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_2_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_2_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_2_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_3_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_3_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_3_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_3_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_4_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_4_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_4_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_4_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_5_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_5_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_5_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_5_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_6_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_6_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_6_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_6_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_6_2_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_6_2_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_6_2_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_6_2_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_7_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_7_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_7_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_7_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_7_2_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_7_2_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_7_2_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_7_2_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_8_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_8_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_8_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_8_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_9_L1() As String
            Get
                Return ResourceManager.GetString("Main_4_9_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_4_9_L2() As String
            Get
                Return ResourceManager.GetString("Main_4_9_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_5_0_L1() As String
            Get
                Return ResourceManager.GetString("Main_5_0_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_5_0_L2() As String
            Get
                Return ResourceManager.GetString("Main_5_0_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_5_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_5_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_5_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_5_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_5_2_L1() As String
            Get
                Return ResourceManager.GetString("Main_5_2_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_5_2_L2() As String
            Get
                Return ResourceManager.GetString("Main_5_2_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_5_2_R1() As String
            Get
                Return ResourceManager.GetString("Main_5_2_R1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_5_2_R2() As String
            Get
                Return ResourceManager.GetString("Main_5_2_R2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_5_2_R3() As String
            Get
                Return ResourceManager.GetString("Main_5_2_R3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_0_L1() As String
            Get
                Return ResourceManager.GetString("Main_6_0_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_0_L2() As String
            Get
                Return ResourceManager.GetString("Main_6_0_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_1_L1() As String
            Get
                Return ResourceManager.GetString("Main_6_1_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_1_L2() As String
            Get
                Return ResourceManager.GetString("Main_6_1_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_2_L1() As String
            Get
                Return ResourceManager.GetString("Main_6_2_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_2_L2() As String
            Get
                Return ResourceManager.GetString("Main_6_2_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_3_L1() As String
            Get
                Return ResourceManager.GetString("Main_6_3_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_3_L2() As String
            Get
                Return ResourceManager.GetString("Main_6_3_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_4_L1() As String
            Get
                Return ResourceManager.GetString("Main_6_4_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_4_L2() As String
            Get
                Return ResourceManager.GetString("Main_6_4_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_5() As String
            Get
                Return ResourceManager.GetString("Main_6_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_5_L1() As String
            Get
                Return ResourceManager.GetString("Main_6_5_L1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_5_L2() As String
            Get
                Return ResourceManager.GetString("Main_6_5_L2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_6() As String
            Get
                Return ResourceManager.GetString("Main_6_6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_6_7() As String
            Get
                Return ResourceManager.GetString("Main_6_7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_7_1() As String
            Get
                Return ResourceManager.GetString("Main_7_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_7_2() As String
            Get
                Return ResourceManager.GetString("Main_7_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_7_3() As String
            Get
                Return ResourceManager.GetString("Main_7_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_7_4() As String
            Get
                Return ResourceManager.GetString("Main_7_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_7_5() As String
            Get
                Return ResourceManager.GetString("Main_7_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_8_1() As String
            Get
                Return ResourceManager.GetString("Main_8_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_8_2() As String
            Get
                Return ResourceManager.GetString("Main_8_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_8_3() As String
            Get
                Return ResourceManager.GetString("Main_8_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_8_4() As String
            Get
                Return ResourceManager.GetString("Main_8_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_8_5() As String
            Get
                Return ResourceManager.GetString("Main_8_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_9_1() As String
            Get
                Return ResourceManager.GetString("Main_9_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_9_2() As String
            Get
                Return ResourceManager.GetString("Main_9_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_9_3() As String
            Get
                Return ResourceManager.GetString("Main_9_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_9_4() As String
            Get
                Return ResourceManager.GetString("Main_9_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_9_5() As String
            Get
                Return ResourceManager.GetString("Main_9_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_9_6() As String
            Get
                Return ResourceManager.GetString("Main_9_6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_9_7() As String
            Get
                Return ResourceManager.GetString("Main_9_7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_9_8_0_str() As String
            Get
                Return ResourceManager.GetString("Main_9_8_0_str", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_9_8_1_str() As String
            Get
                Return ResourceManager.GetString("Main_9_8_1_str", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_0() As String
            Get
                Return ResourceManager.GetString("Main_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_01() As String
            Get
                Return ResourceManager.GetString("Main_group_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_02() As String
            Get
                Return ResourceManager.GetString("Main_group_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_03() As String
            Get
                Return ResourceManager.GetString("Main_group_03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_04() As String
            Get
                Return ResourceManager.GetString("Main_group_04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_05() As String
            Get
                Return ResourceManager.GetString("Main_group_05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_06() As String
            Get
                Return ResourceManager.GetString("Main_group_06", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_07() As String
            Get
                Return ResourceManager.GetString("Main_group_07", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_08() As String
            Get
                Return ResourceManager.GetString("Main_group_08", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_09() As String
            Get
                Return ResourceManager.GetString("Main_group_09", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_10() As String
            Get
                Return ResourceManager.GetString("Main_group_10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Main_group_11() As String
            Get
                Return ResourceManager.GetString("Main_group_11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Manual() As String
            Get
                Return ResourceManager.GetString("Manual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Me_group_0() As String
            Get
                Return ResourceManager.GetString("Me_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Me_group_1() As String
            Get
                Return ResourceManager.GetString("Me_group_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Me_group_2() As String
            Get
                Return ResourceManager.GetString("Me_group_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Me_group_3() As String
            Get
                Return ResourceManager.GetString("Me_group_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NO_group_0() As String
            Get
                Return ResourceManager.GetString("NO_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NO_group_1() As String
            Get
                Return ResourceManager.GetString("NO_group_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NO_group_2() As String
            Get
                Return ResourceManager.GetString("NO_group_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NO_group_3() As String
            Get
                Return ResourceManager.GetString("NO_group_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NO_group_4() As String
            Get
                Return ResourceManager.GetString("NO_group_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NO_group_5() As String
            Get
                Return ResourceManager.GetString("NO_group_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Open() As String
            Get
                Return ResourceManager.GetString("Open", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Remember_lang_chk() As String
            Get
                Return ResourceManager.GetString("Remember_lang_chk", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property s() As String
            Get
                Return ResourceManager.GetString("s", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Save() As String
            Get
                Return ResourceManager.GetString("Save", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Set_Speed_group_0() As String
            Get
                Return ResourceManager.GetString("Set_Speed_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Set_Speed_group_1() As String
            Get
                Return ResourceManager.GetString("Set_Speed_group_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Set_Speed_group_2() As String
            Get
                Return ResourceManager.GetString("Set_Speed_group_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Status() As String
            Get
                Return ResourceManager.GetString("Status", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Gyro_group_0() As String
            Get
                Return ResourceManager.GetString("Tail_Gyro_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Gyro_group_1() As String
            Get
                Return ResourceManager.GetString("Tail_Gyro_group_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Gyro_group_2() As String
            Get
                Return ResourceManager.GetString("Tail_Gyro_group_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Gyro_group_3() As String
            Get
                Return ResourceManager.GetString("Tail_Gyro_group_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Gyro_group_4() As String
            Get
                Return ResourceManager.GetString("Tail_Gyro_group_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Gyro_group_5() As String
            Get
                Return ResourceManager.GetString("Tail_Gyro_group_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Gyro_group_6() As String
            Get
                Return ResourceManager.GetString("Tail_Gyro_group_6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Gyro_group_7() As String
            Get
                Return ResourceManager.GetString("Tail_Gyro_group_7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Gyro_group_8() As String
            Get
                Return ResourceManager.GetString("Tail_Gyro_group_8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Servo_group_0() As String
            Get
                Return ResourceManager.GetString("Tail_Servo_group_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tail_Servo_group_1() As String
            Get
                Return ResourceManager.GetString("Tail_Servo_group_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ail_Limit() As String
            Get
                Return ResourceManager.GetString("Tip_Ail_Limit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ale_Comp() As String
            Get
                Return ResourceManager.GetString("Tip_Ale_Comp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ale_Outring() As String
            Get
                Return ResourceManager.GetString("Tip_Ale_Outring", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Back() As String
            Get
                Return ResourceManager.GetString("Tip_Back", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Beginner() As String
            Get
                Return ResourceManager.GetString("Tip_Beginner", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Bell() As String
            Get
                Return ResourceManager.GetString("Tip_Bell", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Bell_Delay() As String
            Get
                Return ResourceManager.GetString("Tip_Bell_Delay", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Bell_Delay_Flg() As String
            Get
                Return ResourceManager.GetString("Tip_Bell_Delay_Flg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_CCPM_Normal() As String
            Get
                Return ResourceManager.GetString("Tip_CCPM_Normal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Clean_Btn() As String
            Get
                Return ResourceManager.GetString("Tip_Clean_Btn", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Cyclic_Pump() As String
            Get
                Return ResourceManager.GetString("Tip_Cyclic_Pump", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Cyclic_Soft() As String
            Get
                Return ResourceManager.GetString("Tip_Cyclic_Soft", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Deflaut() As String
            Get
                Return ResourceManager.GetString("Tip_Deflaut", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Digital() As String
            Get
                Return ResourceManager.GetString("Tip_Digital", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_E250() As String
            Get
                Return ResourceManager.GetString("Tip_E250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_Cmd() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_Cmd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_Comp() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_Comp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_D() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_D", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_Gain() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_Gain", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_I() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_I", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_Limit() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_Limit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_Outring() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_Outring", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_P() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_P", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_Rate() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_Rate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Ele_Rev() As String
            Get
                Return ResourceManager.GetString("Tip_Ele_Rev", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Expert() As String
            Get
                Return ResourceManager.GetString("Tip_Expert", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Flight_Style() As String
            Get
                Return ResourceManager.GetString("Tip_Flight_Style", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Half_PWM() As String
            Get
                Return ResourceManager.GetString("Tip_Half_PWM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Hiller() As String
            Get
                Return ResourceManager.GetString("Tip_Hiller", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Normal() As String
            Get
                Return ResourceManager.GetString("Tip_Normal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_PB_3() As String
            Get
                Return ResourceManager.GetString("Tip_PB_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_PB_4() As String
            Get
                Return ResourceManager.GetString("Tip_PB_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Piro_Opt() As String
            Get
                Return ResourceManager.GetString("Tip_Piro_Opt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Pit_Pump() As String
            Get
                Return ResourceManager.GetString("Tip_Pit_Pump", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Pit_Rate() As String
            Get
                Return ResourceManager.GetString("Tip_Pit_Rate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Pit_Soft() As String
            Get
                Return ResourceManager.GetString("Tip_Pit_Soft", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Read() As String
            Get
                Return ResourceManager.GetString("Tip_Read", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Remen_Lang() As String
            Get
                Return ResourceManager.GetString("Tip_Remen_Lang", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Roll_Cmd() As String
            Get
                Return ResourceManager.GetString("Tip_Roll_Cmd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Roll_D() As String
            Get
                Return ResourceManager.GetString("Tip_Roll_D", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Roll_Ele_Comp() As String
            Get
                Return ResourceManager.GetString("Tip_Roll_Ele_Comp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Roll_EXP_Level() As String
            Get
                Return ResourceManager.GetString("Tip_Roll_EXP_Level", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Roll_Gain() As String
            Get
                Return ResourceManager.GetString("Tip_Roll_Gain", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Roll_I() As String
            Get
                Return ResourceManager.GetString("Tip_Roll_I", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Roll_P() As String
            Get
                Return ResourceManager.GetString("Tip_Roll_P", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Roll_Rate() As String
            Get
                Return ResourceManager.GetString("Tip_Roll_Rate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Roll_Rev() As String
            Get
                Return ResourceManager.GetString("Tip_Roll_Rev", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_RPM_Gain() As String
            Get
                Return ResourceManager.GetString("Tip_RPM_Gain", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Rud_Acc() As String
            Get
                Return ResourceManager.GetString("Tip_Rud_Acc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Rud_Acc_2() As String
            Get
                Return ResourceManager.GetString("Tip_Rud_Acc_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_slide32() As String
            Get
                Return ResourceManager.GetString("Tip_slide32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Update_Btn() As String
            Get
                Return ResourceManager.GetString("Tip_Update_Btn", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_User() As String
            Get
                Return ResourceManager.GetString("Tip_User", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Version() As String
            Get
                Return ResourceManager.GetString("Tip_Version", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Write() As String
            Get
                Return ResourceManager.GetString("Tip_Write", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_Cmd() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_Cmd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_Comp() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_Comp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_D() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_D", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_Dly() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_Dly", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_Gain() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_Gain", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_I() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_I", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_LLimit() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_LLimit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_P() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_P", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_Rate() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_Rate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_Rev() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_Rev", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tip_Yaw_RLimit() As String
            Get
                Return ResourceManager.GetString("Tip_Yaw_RLimit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property [Type]() As String
            Get
                Return ResourceManager.GetString("Type", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Update_Btn() As String
            Get
                Return ResourceManager.GetString("Update_Btn", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
