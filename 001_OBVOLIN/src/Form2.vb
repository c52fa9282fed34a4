' Declares the fields of a Windows Forms window and its own state. Each control field is Friend
' WithEvents, so methods of this class can attach to that control's events with Handles clauses,
' and any code in the same assembly can reach the control. The Private, Protected and Public
' fields below the controls hold serial-port settings, file information, flags, step counters,
' byte and UShort buffers, and display strings. None of these fields has an initializer, so each
' starts at its type's default: False, 0, the enum member with value 0, or Nothing for strings,
' arrays and objects. Any code that reads them must run after something has assigned them.
Imports System.IO
Imports System.Globalization
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a new control to one of these fields detaches handlers from
    ''' the old instance and attaches them to the new one, and setting the field to Nothing leaves
    ''' no handler attached.
    ''' </summary>
    Friend WithEvents connectBtn As System.Windows.Forms.Button
    Friend WithEvents Open_setting As System.Windows.Forms.Button
    Friend WithEvents cmbCOM As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ShowDialog returns a DialogResult, and FileName only describes a chosen file when that
    ''' result is OK, so any read of it belongs behind that check.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' SetError places an icon and tooltip next to the given control, and the message stays there
    ''' until SetError is called again for that same control.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Pro_value As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Apply As System.Windows.Forms.Button
    ''' <summary>
    ''' Unicode identifiers are legal in Visual Basic. The same stems appear again further down with
    ''' a trailing 1, and because names are compared ignoring case, that suffix is the only thing
    ''' that keeps the two declarations apart.
    ''' </summary>
    Friend WithEvents 開啟檔案ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Save_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 機型與設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 韌體版本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 連線狀況ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Line_Tab_Group As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' Controls placed on an Infragistics shared-controls page are shown on every tab of the
    ''' UltraTabControl that owns it, not only on one tab.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' A Click handler for this button cannot take the name Read_Btn_Click, because a Public
    ''' Boolean field of that exact name is declared later in this class, and a field and a method
    ''' cannot share a name.
    ''' </summary>
    Friend WithEvents Read_Btn As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread. Its handler can therefore touch
    ''' these controls directly without Invoke, but a slow handler freezes the window while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents 開啟檔案ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 儲存檔案ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 機型與設定ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 韌ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 連線狀況ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Main_2_1_L1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Main_Group As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl12 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl13 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl14 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl15 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl16 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label_Roll_Cmd As System.Windows.Forms.Label
    Friend WithEvents alarm_Roll_Cmd As System.Windows.Forms.Label
    Friend WithEvents Roll_Cmd As System.Windows.Forms.TextBox
    Friend WithEvents UltraTabPageControl18 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl19 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl20 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl21 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents alarm_Bell_Delay As System.Windows.Forms.Label
    Friend WithEvents alarm_Piro_Opt As System.Windows.Forms.Label
    ''' <summary>
    ''' Renaming any of the Bell_Delay controls (slide_, alarm_, Label_ or the text box) renames its
    ''' WithEvents field too, and every Handles clause that names that field must be changed with
    ''' it, or the build fails.
    ''' </summary>
    Friend WithEvents slide_Bell_Delay As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents slide_Piro_Opt As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Bell_Delay As System.Windows.Forms.TextBox
    Friend WithEvents Piro_Opt As System.Windows.Forms.TextBox
    Friend WithEvents Label_Bell_Delay As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ele_Rate As System.Windows.Forms.TextBox
    Friend WithEvents Yaw_Rate As System.Windows.Forms.TextBox
    Friend WithEvents Roll_Rate As System.Windows.Forms.TextBox
    Friend WithEvents Pit_Rate As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents Main_2_0_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_2_0_L1 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl48 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Main_5_0_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_5_0_L1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox85 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox86 As System.Windows.Forms.PictureBox
    Friend WithEvents Main_4_7_1_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_4_7_1_L1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The WebBrowser control requires a single-threaded apartment thread and throws
    ''' ThreadStateException if it is created on any other kind of thread.
    ''' </summary>
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' This is an AxHost wrapper around a COM control. It needs an STA thread and the Windows Media
    ''' Player control registered on the machine, and creating it otherwise throws.
    ''' </summary>
    Friend WithEvents MediaPlayer0 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents UltraTabPageControl40 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Main_4_8_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_4_8_L1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents Clean As System.Windows.Forms.Button
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Timer2 has its own Interval and Enabled settings, separate from Timer1. Both tick on the
    ''' same UI thread, so their handlers never run at the same time and one can delay the other.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Fly_style_setting As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabPageControl41 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Main_6_0_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_6_0_L1 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl49 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Main_6_4_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_6_4_L1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the shared-controls page for the Fly_style_setting tab control, kept separate from
    ''' UltraTabSharedControlsPage1 and UltraTabSharedControlsPage2, which belong to the other two
    ''' tab controls.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage9 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl50 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Main_6_1_L1 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl51 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Main_6_3_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_6_3_L1 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl52 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Main_6_2_L1 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl53 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Main_6_1_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_6_2_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_6_5_L2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_6_5_L1 As System.Windows.Forms.Label
    Friend WithEvents Label_Roll_Exp_Level As System.Windows.Forms.Label
    Friend WithEvents alarm_Roll_Exp_Level As System.Windows.Forms.Label
    Friend WithEvents Roll_EXP_Level As System.Windows.Forms.TextBox
    Friend WithEvents slide_Roll_EXP_Level As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Piro_Flag As System.Windows.Forms.TextBox
    Friend WithEvents Label_Cyclic_Pump As System.Windows.Forms.Label
    Friend WithEvents Cyclic_Pump As System.Windows.Forms.TextBox
    Friend WithEvents slide_Cyclic_Pump As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents alarm_Cyclic_Pump As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip_instr As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_Piro_Flag As System.Windows.Forms.Label
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox102 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox103 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox104 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox105 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox106 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox107 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox108 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox109 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox110 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox111 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox112 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox113 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox114 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox115 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox116 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox117 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox118 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox119 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox120 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox121 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox122 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox123 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox124 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox125 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox126 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox127 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox128 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox129 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox134 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox135 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox136 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox137 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox138 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox139 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox140 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox141 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox142 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox143 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents UltraTrackBar1 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents UltraTrackBar2 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents UltraTrackBar3 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents UltraTrackBar4 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents UltraTrackBar5 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents UltraTrackBar6 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents PictureBox144 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox145 As System.Windows.Forms.PictureBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents PictureBox146 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox147 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox148 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox149 As System.Windows.Forms.PictureBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents PictureBox150 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox151 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox152 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox153 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox154 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox155 As System.Windows.Forms.PictureBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents UltraTrackBar7 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents UltraTrackBar8 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents UltraTrackBar9 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents UltraTrackBar10 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents UltraTrackBar11 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents UltraTrackBar12 As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents PictureBox156 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox157 As System.Windows.Forms.PictureBox
    Friend WithEvents alarm_Back As System.Windows.Forms.Label
    Friend WithEvents slide_Back As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Back As System.Windows.Forms.TextBox
    Friend WithEvents Label_Back As System.Windows.Forms.Label
    Friend WithEvents PictureBox94 As System.Windows.Forms.PictureBox
    Friend WithEvents alarm_Yaw_P As System.Windows.Forms.Label
    Friend WithEvents slide_Yaw_P As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Yaw_P As System.Windows.Forms.TextBox
    Friend WithEvents Label_Yaw_P As System.Windows.Forms.Label
    Friend WithEvents PictureBox130 As System.Windows.Forms.PictureBox
    Friend WithEvents Yaw_D As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox131 As System.Windows.Forms.PictureBox
    Friend WithEvents alarm_Yaw_D As System.Windows.Forms.Label
    Friend WithEvents slide_Yaw_D As Infragistics.Win.UltraWinEditors.UltraTrackBar
    Friend WithEvents Label_Yaw_D As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Yaw_D_Flg As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' BaudRate, DataBits and the other settings here are plain fields with no initializer. If this
    ''' value is passed to a SerialPort, anything of 0 or below makes BaudRate throw
    ''' ArgumentOutOfRangeException, and the default here is 0.
    ''' </summary>
    Private mBaudRate As Integer
    ''' <summary>
    ''' This field uses the System.IO.Ports enum, so it fits SerialPort.Parity directly. Its
    ''' default, value 0, is Parity.None, which SerialPort accepts.
    ''' </summary>
    Private mParity As System.IO.Ports.Parity
    ''' <summary>
    ''' SerialPort.DataBits accepts only 5 to 8, so this field's default of 0 has to be replaced
    ''' before it reaches a port.
    ''' </summary>
    Private mDataBit As Integer
    ''' <summary>
    ''' The default of this enum field, value 0, is StopBits.None, and SerialPort.StopBits rejects
    ''' None with ArgumentOutOfRangeException, so a real value must be stored here before the field
    ''' is used.
    ''' </summary>
    Private mStopbit As System.IO.Ports.StopBits
    ''' <summary>
    ''' This starts as Nothing, and SerialPort.PortName throws ArgumentNullException for Nothing, so
    ''' a name has to be stored here before the field is applied to a port.
    ''' </summary>
    Private mPortName As String
    Private working As Boolean
    ''' <summary>
    ''' Public, so code outside the form can read or overwrite it at any time; it holds Nothing
    ''' until the first assignment.
    ''' </summary>
    Public fname As String
    Private com_str As String
    ''' <summary>
    ''' Array fields declared with empty parentheses, like this one and instring, help_str,
    ''' saFilePathArray and data_size_arrary, are Nothing rather than empty until they are assigned.
    ''' Reading Length or an element before then throws NullReferenceException.
    ''' </summary>
    Private recall_dataSep() As String
    Private instring() As String
    ''' <summary>
    ''' FileInfo caches properties such as Length and Exists when they are first read, so a FileInfo
    ''' kept in a field shows stale values unless Refresh is called after the file changes.
    ''' </summary>
    Private getInfo As FileInfo
    Private file_na As String
    ''' <summary>
    ''' A UShort holds 0 to 65535, and with Visual Basic's default overflow checking, 65535 + 1
    ''' stored here throws OverflowException instead of wrapping. A wrapping 16-bit total has to be
    ''' computed in a wider type and masked, for example (65535 + 1) And &amp;HFFFF gives 0.
    ''' </summary>
    Private sum As UShort
    Private P6box_flg As Boolean
    Private factory_flg As Boolean
    ''' <summary>
    ''' Public Byte array, Nothing until assigned; each element holds 0 to 255. Because the field is
    ''' Public, outside code can swap in a different array, so a reference to it taken earlier may
    ''' no longer be the current one.
    ''' </summary>
    Public data_from_dev() As Byte
    Private flg_from_combobox As Boolean
    Private saFilePathArray() As String ' 取得檔案路徑 
    Private help_str() As String
    ''' <summary>
    ''' This is the only Protected field in the class, so among these fields it alone is visible to
    ''' classes that inherit from Form2 but not to the rest of the assembly.
    ''' </summary>
    Protected m_hPort As Integer
    Private flg_file_exit As Boolean
    ''' <summary>
    ''' Same 0 to 65535 range and overflow rule as sum.
    ''' </summary>
    Private check_update As UShort
    Private data_size_arrary() As UShort
    ''' <summary>
    ''' Public Boolean flags like this one start as False and can be set from outside the form, so
    ''' their value at any moment depends on which code last wrote them, not on this class alone.
    ''' </summary>
    Public link_chk_flg As Boolean
    Public send_flg As Boolean
    Public _Data_Str As Data_Str
    Public User_Change_Data_Flg As Boolean
    ''' <summary>
    ''' Read_Btn_Click is a field, not the button's event handler. Its name only looks like the
    ''' handler for Read_Btn.
    ''' </summary>
    Public Read_Btn_Click As Boolean
    Public PIC_Change_Data_Flg As Boolean
    ''' <summary>
    ''' This stays Nothing until assigned. Passing Nothing as the IFormatProvider to methods such as
    ''' Double.Parse or ToString makes them use the thread's current culture, so a decimal separator
    ''' can change from machine to machine.
    ''' </summary>
    Private CI As CultureInfo
    ''' <summary>
    ''' A Byte holds 0 to 255, and assigning a larger Integer, for example 256, throws
    ''' OverflowException under the default checking.
    ''' </summary>
    Public Heli_Type As Byte
    Public User_Heli_Type As Byte
    Public button_back_image As Byte
    Public read_btn_click_for_user_Flg As Boolean
    Public remenber_lang_flg As Boolean
    Public remenber_lang_int As Byte
    Public down_grade As Boolean
    Public clean_flg As Boolean
    Public close_frm_save_flg As Boolean
    Public Manual_select As String
    Public check_USB As Boolean
    Public check_BT As Boolean
    Public BT_com As String
    Public BT_firstcom As String
    ''' <summary>
    ''' Same UShort range as sum: counting past 65535 throws OverflowException rather than returning
    ''' to 0.
    ''' </summary>
    Public BT_reset As UShort
    Public down_chk_2 As Boolean
    Public RPM_Gain_On_Flg As Boolean
    Public _on_off_flg As Boolean
    Private Piro_Off_Flg As Boolean
    Private Bell_Delay_Off_Flg As Boolean
    Public Yaw_D_Flg As Boolean
    Public Yaw_D_Off As Boolean
    Public User_Click_flg As Boolean
    ''' <summary>
    ''' These step counters are Bytes that start at 0. Decrementing one at 0, for example HomeStep
    ''' -= 1, throws OverflowException under default checking, and so does going past 255 the other
    ''' way.
    ''' </summary>
    Public HomeStep As Byte
    Public LineStep As Byte
    Public BalanceStep As Byte
    Public TailGyroStep As Byte
    Public SetSpeedStep As Byte
    Public FlyStyleStep As Byte
    Public Stop_Mouse_Click As Boolean
    Public next_click_Flg As Boolean
    ''' <summary>
    ''' Seven groups follow with the same shape, NO, Mec, Ele, Tail, TailServo, Fly_style and
    ''' SetSpeed, each made of two Byte fields and one Boolean. Each Byte is limited to 0 to 255 and
    ''' each group starts at 0, 0 and False.
    ''' </summary>
    Public NO_act_index_1 As Byte
    Public NO_act_index_2 As Byte
    Public NO_differ_index_flg As Boolean
    Public Mec_act_index_1 As Byte
    Public Mec_act_index_2 As Byte
    Public Mec_differ_index_flg As Boolean
    Public Ele_act_index_1 As Byte
    Public Ele_act_index_2 As Byte
    Public Ele_differ_index_flg As Boolean
    Public Tail_act_index_1 As Byte
    Public Tail_act_index_2 As Byte
    Public Tail_differ_index_flg As Boolean
    Public TailServo_act_index_1 As Byte
    Public TailServo_act_index_2 As Byte
    Public TailServo_differ_index_flg As Boolean
    Public Fly_style_index_1 As Byte
    Public Fly_style_index_2 As Byte
    Public Fly_style_differ_index_flg As Boolean
    Public SetSpeed_act_index_1 As Byte
    Public SetSpeed_act_index_2 As Byte
    Public SetSpeed_differ_index_flg As Boolean
    Public User_Click_Openfile_Flg As Boolean
    Public update_noClick As Boolean
    ''' <summary>
    ''' Four pairs of Public strings, with suffixes _0 and _1, all Nothing until something assigns
    ''' them.
    ''' </summary>
    Public Main_12_1_str_0 As String
    Public Main_12_1_str_1 As String
    Public Main_12_2_str_0 As String
    Public Main_12_2_str_1 As String
    Public Main_12_3_str_0 As String
    Public Main_12_3_str_1 As String
    Public Main_12_4_str_0 As String
    Public Main_12_4_str_1 As String
    ''' <summary>
    ''' Every Tip_ field from here through Tip_Clean is a Public String that starts as Nothing, so
    ''' any one of them that has not been assigned has no text.
    ''' </summary>
    Public Tip_Remem_Lang As String
    Public Tip_Roll_Cmd As String
    Public Tip_Roll_P As String
    Public Tip_Roll_I As String
    Public Tip_Roll_D As String
    Public Tip_Roll_EXP_Level As String
    Public Tip_Ele_Cmd As String
    Public Tip_Ele_P As String
    Public Tip_Ele_I As String
    Public Tip_Ele_D As String
    Public Tip_slide32 As String
    Public Tip_Yaw_Cmd As String
    Public Tip_Yaw_P As String
    Public Tip_Yaw_I As String
    Public Tip_Yaw_D As String
    Public Tip_Yaw_Comp As String
    Public Tip_Rud_Acc As String
    Public Tip_Rud_Acc_2 As String
    Public Tip_Hiller As String
    Public Tip_Bell As String
    Public Tip_Back As String
    Public Tip_Roll_Ele_Comp As String
    Public Tip_Piro_Opt As String
    Public Tip_Bell_Delay As String
    Public Tip_PB_3 As String
    Public Tip_PB_4 As String
    Public Tip_Exper As String
    Public Tip_Normal As String
    Public Tip_Beginner As String
    Public Tip_Flight_Style As String
    Public Tip_User As String
    Public Tip_Write As String
    Public Tip_Read As String
    Public Tip_Pit_Rate As String
    Public Tip_Roll_Rate As String
    Public Tip_Ele_Rate As String
    Public Tip_Yaw_Rate As String
    Public Tip_RPM_Gain As String
    Public Tip_Ail_Limit As String
    Public Tip_CCPM_Normal As String
    Public Tip_Digital As String
    Public Tip_E250 As String
    Public Tip_Ele_Gain As String
    Public Tip_Ele_Limit As String
    Public Tip_Ele_Rev As String
    Public Tip_Half_PWM As String
    Public Tip_Roll_Gain As String
    Public Tip_Roll_Rev As String
    Public Tip_Version As String
    Public Tip_Yaw_Dly As String
    Public Tip_Yaw_Gain As String
    Public Tip_Yaw_LLimit As String
    Public Tip_Yaw_Rev As String
    Public Tip_Yaw_RLimit As String
    Public Tip_Ele_outring As String
    Public Tip_Ale_outring As String
    Public Tip_Pit_soft As String
    Public Tip_Cyclic_soft As String
    Public Tip_Pit_pump As String
    Public Tip_Cyclic_pump As String
    Public Tip_Ele_comp As String
    Public Tip_Ale_comp As String
    Public Tip_Bell_Delay_Flg As String
    Public Tip_RPM_Gain_Flg As String
    Public Tip_Default As String
    Public Tip_Update_Btn As String
    Public Tip_Clean As String
    ''' <summary>
    ''' Like the Tip_ fields, Clean_MSG and the two Main_9_8 strings are Public and stay Nothing
    ''' until something assigns them.
    ''' </summary>
    Public Clean_MSG As String
    Public Main_9_8_0_str As String
    Public Main_9_8_1_str As String
End Class
