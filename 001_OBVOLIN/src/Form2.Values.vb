' Loads, checks and resets the tuning values shown on Form2. Factory defaults come from an
' embedded resource chosen by ComboBox2. They are written one value per line to a temporary file
' and passed through the same loader that reads a user-picked .txt file, so both paths fill the
' boxes the same way. Each numeric box and its slider update each other through paired change
' handlers; these check the range, switch the shared Apply button and turn the text red to mark an
' edit. FoneBlack turns the boxes black again after a load, and color_check reports whether 15 of
' them are still unedited. Two helpers convert between a raw value and a 0–100 percentage of a
' range.
Imports System.IO.Ports

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub Default_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Default_Btn.Click
        ' factory_flg skips the confirmation; otherwise a NO answer in Form_CH_Msg_01 leaves every
        ' box unchanged.
        If factory_flg Then '不須防呆
        Else
            msgbox_num = 5 '要確認是否要回復原廠設定
            Form_CH_Msg_01.PictureBox1.Image = My.Resources.ch_msg_05 '使用小畫面(換圖)
            Form_CH_Msg_01.ShowDialog()
            If Form_CH_Msg_01.msg_yes_no Then '選擇YES
            Else '選擇NO則結束並離開
                Exit Sub
            End If
        End If

        Try
            ' Starting from _default means any ComboBox2 index other than 1, including -1 when
            ' nothing is selected, uses the first resource.
            Dim temp_Default As String = My.Resources._default
            If ComboBox2.SelectedIndex = 0 Then '依照目前正在使用的連接埠列表選單進行default的初始化動作
                temp_Default = My.Resources._default
            ElseIf ComboBox2.SelectedIndex = 1 Then
                temp_Default = My.Resources.default_2
            End If

            Dim last_CR As Int16 = 0

            ' InStrRev is 1-based and Left keeps that many characters, so the last CR is kept and
            ' anything after it is dropped; e.g. "5,7,9" & vbCr & vbLf & "x" becomes "5,7,9" &
            ' vbCr. With no CR at all, last_CR is 0 and the string becomes empty, so the loader
            ' fails on the first box and shows the error.
            last_CR = InStrRev(temp_Default, vbCr)
            temp_Default = Microsoft.VisualBasic.Left(temp_Default, last_CR) 'default預設是有輸入參數到ready中的
            ' Each comma-separated value becomes one line of the temporary file, so a value's
            ' position in the resource decides which box it fills.
            recall_dataSep = temp_Default.Split(",".ToCharArray())
            ' The factory values go to the boxes through the settings file loader, in its order.
            Dim factory_file As String = System.IO.Path.GetTempFileName()
            System.IO.File.WriteAllLines(factory_file, recall_dataSep)
            ' Setting fname first makes the loader skip its file dialog; the loader clears fname
            ' itself, and the file is deleted only after the loader returns.
            fname = factory_file : Open_setting_Click(sender, e) : System.IO.File.Delete(factory_file)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        connectBtn.Focus()
    End Sub

    ''' <summary>
    ''' With flg set, data is mapped linearly from lower..upper onto 0..100, which equals
    ''' 100*(data-lower)/(upper-lower); e.g. upper 200, lower 100, data 150 gives "50". Math.Round
    ''' rounds halves to even (12.5 gives 12). Data outside the range gives results below 0 or above
    ''' 100, and equal bounds divide by zero, so the Int16 assignment overflows. Without flg the
    ''' data is only rounded. The string is returned through an untyped Object result.
    ''' </summary>
    Public Function data_to_percent(ByVal flg As Boolean, ByVal upper As Single, ByVal lower As Single, ByVal data As Single)
        Dim tmp As Int16
        If flg Then
            tmp = Math.Round(100 * (1 - (upper - data) / (upper - lower)))
        Else
            tmp = Math.Round(data)
        End If
        Return tmp.ToString
    End Function

    ''' <summary>
    ''' Reverses data_to_percent: with flg, per percent of the way from lower to upper; e.g. upper
    ''' 200, lower 100, per 50 gives 200 - 100*50/100 = 150. A per above 100 lands beyond upper,
    ''' because 100 - per is computed as Integer and goes negative. Without flg, per is returned
    ''' unchanged.
    ''' </summary>
    Public Function Percent_to_data(ByVal flg As Boolean, ByVal upper As Single, ByVal lower As Single, ByVal per As UInt16)
        Dim data As Single
        If flg Then
            data = upper - (upper - lower) * (100 - per) / 100
            Return data
        Else
            Return per
        End If
    End Function


    ''' <summary>
    ''' Fills the boxes from the file named in fname and prompts for a file only when fname is
    ''' empty; VB string comparison treats Nothing and "" alike, so either one triggers the prompt.
    ''' fname is cleared at the end, so a caller that wants to skip the dialog must set it
    ''' immediately before each call.
    ''' </summary>
    Private Sub Open_setting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If fname = Nothing Then
            OpenFileDialog1.Reset()
            OpenFileDialog1.InitialDirectory = "C:\My_setting\3GX"
            ' With flg_from_combobox set no dialog opens, fname stays empty, and the check below
            ' exits without loading anything.
            If flg_from_combobox Then

            Else
                OpenFileDialog1.Reset()
                OpenFileDialog1.InitialDirectory = "C:\My_setting\3GX"
                OpenFileDialog1.FileName = ""
                OpenFileDialog1.Filter = "txt檔(*.txt)|*.txt"
                ' Cancelling leaves FileName empty, which ends the load below.
                DialogResult = OpenFileDialog1.ShowDialog()

                fname = OpenFileDialog1.FileName
            End If

            If fname = "" Then
                Exit Sub
            End If
        End If

        ' data_list has 31 slots (0–30). A file longer than 31 lines raises an index error in the
        ' copy loop and lands in the catch before any box changes.
        Dim line_str_list(1) As String
        Dim data_list(30) As String
        Dim line_data_list() As String
        Dim i As UInt16

        Try

            line_data_list = System.IO.File.ReadAllLines(fname)

            If line_data_list.Length = 24 Then '3gx V3.0 previous version
                For i = 0 To 23
                    ' Only the text before the first ";" on a line is used, so a line may carry
                    ' other text after a semicolon.
                    line_str_list = line_data_list(i).Split(";".ToCharArray())
                    data_list(i) = line_str_list(0)
                Next
                ' For 24-line files, their last value (index 23) moves to index 25, index 23
                ' becomes 60 and index 24 becomes 0, so RPM_Gain below loads as 0 and switched on.
                data_list(25) = data_list(23)
                data_list(23) = 60
                data_list(24) = 0
            ElseIf line_data_list.Length = 26 Then '3gx V3.1 previous version
                For i = 0 To line_data_list.Length - 1
                    line_str_list = line_data_list(i).Split(";".ToCharArray())
                    data_list(i) = line_str_list(0)
                Next
            Else
                For i = 0 To line_data_list.Length - 1
                    line_str_list = line_data_list(i).Split(";".ToCharArray())
                    data_list(i) = line_str_list(0)
                Next
            End If

            ' CByte rejects non-numeric text and values outside 0–255. The first failure jumps to
            ' the catch, and boxes set before it keep their new values. Each assignment fires that
            ' box's change handler, which turns its text red until FoneBlack runs.
            Roll_EXP_Level.Text = CByte(data_list(0)).ToString
            Piro_Flag.Text = CByte(data_list(1)).ToString
            Bell_Delay_Flag.Text = CByte(data_list(2)).ToString
            Back.Text = CByte(data_list(3)).ToString
            Cyclic_Pump.Text = CByte(data_list(4)).ToString
            Pit_Pump.Text = CByte(data_list(5)).ToString
            Rud_ACC.Text = CByte(data_list(6)).ToString
            Roll_Cmd.Text = CByte(data_list(7)).ToString
            Ale_Outring.Text = CByte(data_list(8)).ToString
            Ele_Outring.Text = CByte(data_list(9)).ToString
            Ele_D.Text = CByte(data_list(10)).ToString
            Ele_Comp.Text = CByte(data_list(11)).ToString
            Ele_Cmd.Text = CByte(data_list(12)).ToString
            Cyclic_Soft.Text = CByte(data_list(13)).ToString
            Pit_Soft.Text = CByte(data_list(14)).ToString
            Ale_Comp.Text = CByte(data_list(15)).ToString
            Yaw_Cmd.Text = CByte(data_list(16)).ToString
            Yaw_P.Text = CByte(data_list(17)).ToString
            Yaw_I.Text = CByte(data_list(18)).ToString
            Yaw_D.Text = CByte(data_list(19)).ToString
            Yaw_Comp.Text = CByte(data_list(20)).ToString
            ' Piro_Opt shows 100 minus the stored byte; e.g. a stored 30 shows 70, and a stored
            ' 130 shows -30.
            Piro_Opt.Text = ((CByte(data_list(21)) - 100) * -1).ToString
            Bell_Delay.Text = CByte(data_list(22)).ToString

            User_Change_Data_Flg = True
            '********************************************************************************************************
            If CUShort(data_list(24)) >= 0 And CUShort(data_list(24)) <= 100 Then
                ' Index 24 packs an on/off state with the gain: 0–100 means on with that gain.
                ' Values 101–999 or above 1100 match neither branch and leave the RPM controls as
                ' they were. A negative or non-numeric value throws in CUShort and ends in the
                ' catch.
                RPM_Gain.Text = CUShort(data_list(24)).ToString
                PictureBox39.BackgroundImage = My.Resources._on
                Label_RPM_Gain_2.Text = Main_9_8_0_str
                _on_off_flg = True
            ElseIf CUShort(data_list(24)) >= 1000 And CUShort(data_list(24)) <= 1100 Then
                ' 1000–1100 means off, with the gain stored plus 1000; e.g. 1050 shows 50 with the
                ' off image.
                RPM_Gain.Text = (CUShort(data_list(24)) - 1000).ToString
                PictureBox39.BackgroundImage = My.Resources.off
                Label_RPM_Gain_2.Text = Main_9_8_1_str
                _on_off_flg = False
            End If
            '********************************************************************************************************
            If Yaw_D.Text <> "110" Then
                ' 110 is the off value for Yaw_D. Setting Yaw_D.Text above has already run
                ' Yaw_D_TextChanged, which can only switch the off state on, so this branch is
                ' what re-enables the box and slider when a file holds any other value.
                PictureBox_Yaw_D_Flg.BackgroundImage = My.Resources._on
                slide_Yaw_D.Appearance.BackColor = System.Drawing.Color.DodgerBlue
                slide_Yaw_D.Appearance.BackColor2 = System.Drawing.Color.MidnightBlue
                slide_Yaw_D.Enabled = True
                Yaw_D.Enabled = True
                Yaw_D_Off = False
                Label14.Visible = False
            Else
                PictureBox_Yaw_D_Flg.BackgroundImage = My.Resources.off
                slide_Yaw_D.Appearance.BackColor = System.Drawing.Color.LightGray
                slide_Yaw_D.Appearance.BackColor2 = System.Drawing.Color.WhiteSmoke
                slide_Yaw_D.Enabled = False
                Yaw_D.Enabled = False
                Yaw_D.Text = "110"
                Yaw_D_Off = True
                Label14.Visible = True
            End If
            '********************************************************************************************************
            FoneBlack()
            If User_Click_Openfile_Flg = True Then
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Runs after the catch too, so fname is cleared even when loading fails, and the next call
        ' prompts again.
        connectBtn.Focus()
        fname = ""

    End Sub

    ''' <summary>
    ''' Clears the edit marker by setting the boxes' text back to black, so it must run after every
    ''' box has been filled, because filling turns them red. When Yaw_D reads 110 its colour is left
    ''' as it is, and only Label14 is shown.
    ''' </summary>
    Sub FoneBlack()
        Roll_EXP_Level.ForeColor = Color.Black
        Piro_Flag.ForeColor = Color.Black
        Bell_Delay_Flag.ForeColor = Color.Black
        Back.ForeColor = Color.Black
        Cyclic_Pump.ForeColor = Color.Black
        Pit_Pump.ForeColor = Color.Black
        Rud_ACC.ForeColor = Color.Black
        Roll_Cmd.ForeColor = Color.Black
        Ale_Outring.ForeColor = Color.Black
        Ele_Outring.ForeColor = Color.Black
        Ale_Comp.ForeColor = Color.Black
        Ele_Comp.ForeColor = Color.Black
        Ele_Cmd.ForeColor = Color.Black
        Cyclic_Soft.ForeColor = Color.Black
        Pit_Soft.ForeColor = Color.Black
        Ele_D.ForeColor = Color.Black
        Yaw_Cmd.ForeColor = Color.Black
        Yaw_P.ForeColor = Color.Black
        Yaw_I.ForeColor = Color.Black
        If Yaw_D.Text = "110" Then
            Label14.Visible = True
        Else
            Label14.Visible = False
            Yaw_D.ForeColor = Color.Black
        End If
        Yaw_Comp.ForeColor = Color.Black
        Piro_Opt.ForeColor = Color.Black
        Bell_Delay.ForeColor = Color.Black
        RPM_Gain.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Returns True only when all 15 listed boxes are black, meaning none was edited since the last
    ''' FoneBlack; one red box makes it False. Cyclic_Pump, Pit_Pump, Ale_Comp, Ele_Comp,
    ''' Cyclic_Soft, Pit_Soft, Ele_D, Yaw_Comp and RPM_Gain are not checked, so edits to them do not
    ''' change the result. Yaw_D at 110 keeps the colour its handler gave it, because FoneBlack
    ''' skips it.
    ''' </summary>
    Function color_check() As Boolean
        color_check = True
        color_check = color_check And Equals(Roll_Cmd.ForeColor, Color.Black)
        color_check = color_check And Equals(Roll_EXP_Level.ForeColor, Color.Black)
        color_check = color_check And Equals(Ele_Cmd.ForeColor, Color.Black)

        color_check = color_check And Equals(Yaw_Cmd.ForeColor, Color.Black)
        color_check = color_check And Equals(Yaw_P.ForeColor, Color.Black)
        color_check = color_check And Equals(Yaw_I.ForeColor, Color.Black)
        color_check = color_check And Equals(Yaw_D.ForeColor, Color.Black)
        color_check = color_check And Equals(Ale_Outring.ForeColor, Color.Black)
        color_check = color_check And Equals(Ele_Outring.ForeColor, Color.Black)
        color_check = color_check And Equals(Piro_Opt.ForeColor, Color.Black)
        color_check = color_check And Equals(Bell_Delay.ForeColor, Color.Black)
        color_check = color_check And Equals(Back.ForeColor, Color.Black)

        color_check = color_check And Equals(Piro_Flag.ForeColor, Color.Black)
        color_check = color_check And Equals(Bell_Delay_Flag.ForeColor, Color.Black)
        color_check = color_check And Equals(Rud_ACC.ForeColor, Color.Black)
    End Function

    ''' <summary>
    ''' All box handlers below follow the same pattern. Apply is one button shared by every box, so
    ''' its state follows whichever box changed last: a valid edit here enables it even while
    ''' another box still shows an error.
    ''' </summary>
    Private Sub Roll_Cmd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Roll_Cmd.TextChanged
        User_Change_Data_Flg = True
        If IsNumeric(Roll_Cmd.Text) = False Then
            ErrorProvider1.SetError(Roll_Cmd, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Roll_Cmd, "")
            Apply.Enabled = True
            alarm_Roll_Cmd.Visible = False
        End If
        ' Int fails on non-numeric text and the empty catch swallows the error, so the box keeps
        ' its old colour and the slider keeps its old value.
        Try
            Dim temp As Double
            ' Int rounds down, so "12.7" passes IsNumeric and gives 12 for the range check and the
            ' slider while the text stays "12.7"; "-5" is numeric but fails the 0–100 check.
            temp = Int(Roll_Cmd.Text)
            If temp < 0 Or temp > 100 Then
                ErrorProvider1.SetError(Roll_Cmd, "Over Range.")
                Apply.Enabled = False
                alarm_Roll_Cmd.Visible = True
            End If
            ' Red marks an unsaved edit for FoneBlack and color_check, and it is set even when the
            ' value is out of range.
            Roll_Cmd.ForeColor = Color.Red
            ' If the slider rejects the value, the exception is dropped silently and the box and
            ' slider disagree.
            slide_Roll_Cmd.Value = Int(Roll_Cmd.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writing the slider value into the text re-enters Roll_Cmd_TextChanged, which checks it and
    ''' writes the same value back to the slider.
    ''' </summary>
    Private Sub slide_Roll_Cmd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Roll_Cmd.ValueChanged
        User_Change_Data_Flg = True
        Roll_Cmd.ForeColor = Color.Red
        Roll_Cmd.Text = slide_Roll_Cmd.Value
    End Sub

    ''' <summary>
    ''' Same checks as Roll_Cmd, with the range 0–100 and its own alarm label.
    ''' </summary>
    Private Sub Cyclic_Pump_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cyclic_Pump.TextChanged
        User_Change_Data_Flg = True
        If IsNumeric(Cyclic_Pump.Text) = False Then
            ErrorProvider1.SetError(Cyclic_Pump, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Cyclic_Pump, "")
            Apply.Enabled = True
            alarm_Cyclic_Pump.Visible = False
        End If
        Try
            Dim temp As Double
            temp = Int(Cyclic_Pump.Text)
            If temp < 0 Or temp > 100 Then
                ErrorProvider1.SetError(Cyclic_Pump, "Over Range.")
                Apply.Enabled = False
                alarm_Cyclic_Pump.Visible = True
            End If
            Cyclic_Pump.ForeColor = Color.Red
            slide_Cyclic_Pump.Value = Int(Cyclic_Pump.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Slider-to-text half of the Cyclic_Pump pair; the text handler does the checking.
    ''' </summary>
    Private Sub slide_Cyclic_Pump_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Cyclic_Pump.ValueChanged
        User_Change_Data_Flg = True
        Cyclic_Pump.ForeColor = Color.Red
        Cyclic_Pump.Text = slide_Cyclic_Pump.Value
    End Sub

    ''' <summary>
    ''' Same checks as Roll_Cmd, with the range 0–100.
    ''' </summary>
    Private Sub Pit_Pump_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pit_Pump.TextChanged
        User_Change_Data_Flg = True
        If IsNumeric(Pit_Pump.Text) = False Then
            ErrorProvider1.SetError(Pit_Pump, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Pit_Pump, "")
            Apply.Enabled = True
            alarm_Pit_Pump.Visible = False
        End If
        Try
            Dim temp As Double
            temp = Int(Pit_Pump.Text)
            If temp < 0 Or temp > 100 Then
                ErrorProvider1.SetError(Pit_Pump, "Over Range.")
                Apply.Enabled = False
                alarm_Pit_Pump.Visible = True
            End If
            Pit_Pump.ForeColor = Color.Red
            slide_Pit_Pump.Value = Int(Pit_Pump.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub slide_Pit_Pump_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Pit_Pump.ValueChanged
        User_Change_Data_Flg = True
        Pit_Pump.ForeColor = Color.Red
        Pit_Pump.Text = slide_Pit_Pump.Value
    End Sub

    ''' <summary>
    ''' Same checks as Roll_Cmd, with the range 0–100.
    ''' </summary>
    Private Sub Ale_Comp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ale_Comp.TextChanged
        User_Change_Data_Flg = True
        If IsNumeric(Ale_Comp.Text) = False Then
            ErrorProvider1.SetError(Ale_Comp, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Ale_Comp, "")
            Apply.Enabled = True
            alarm_Ale_Comp.Visible = False
        End If
        Try
            Dim temp As Double
            temp = Int(Ale_Comp.Text)
            If temp < 0 Or temp > 100 Then
                ErrorProvider1.SetError(Ale_Comp, "Over Range.")
                Apply.Enabled = False
                alarm_Ale_Comp.Visible = True
            End If
            Ale_Comp.ForeColor = Color.Red
            slide_Ale_Comp.Value = Int(Ale_Comp.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub slide_Ale_Comp_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Ale_Comp.ValueChanged
        User_Change_Data_Flg = True
        Ale_Comp.ForeColor = Color.Red
        Ale_Comp.Text = slide_Ale_Comp.Value
    End Sub

    ''' <summary>
    ''' Same checks as Roll_Cmd, with the range 0–100.
    ''' </summary>
    Private Sub Ele_Comp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ele_Comp.TextChanged
        User_Change_Data_Flg = True
        If IsNumeric(Ele_Comp.Text) = False Then
            ErrorProvider1.SetError(Ele_Comp, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Ele_Comp, "")
            Apply.Enabled = True
            alarm_Ele_Comp.Visible = False
        End If
        Try
            Dim temp As Double
            temp = Int(Ele_Comp.Text)
            If temp < 0 Or temp > 100 Then
                ErrorProvider1.SetError(Ele_Comp, "Over Range.")
                Apply.Enabled = False
                alarm_Ele_Comp.Visible = True
            End If
            Ele_Comp.ForeColor = Color.Red
            slide_Ele_Comp.Value = Int(Ele_Comp.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub slide_Ele_Comp_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Ele_Comp.ValueChanged
        User_Change_Data_Flg = True
        Ele_Comp.ForeColor = Color.Red
        Ele_Comp.Text = slide_Ele_Comp.Value
    End Sub

    ''' <summary>
    ''' Same checks as Roll_Cmd, with the range 0–100.
    ''' </summary>
    Private Sub Ele_Cmd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ele_Cmd.TextChanged
        User_Change_Data_Flg = True
        If IsNumeric(Ele_Cmd.Text) = False Then
            ErrorProvider1.SetError(Ele_Cmd, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Ele_Cmd, "")
            Apply.Enabled = True
            alarm_Ele_Cmd.Visible = False
        End If
        Try
            Dim temp As Double
            temp = Int(Ele_Cmd.Text)
            If temp < 0 Or temp > 100 Then
                ErrorProvider1.SetError(Ele_Cmd, "Over Range.")
                Apply.Enabled = False
                alarm_Ele_Cmd.Visible = True
            End If
            Ele_Cmd.ForeColor = Color.Red
            slide_Ele_Cmd.Value = Int(Ele_Cmd.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub slide_Ele_Cmd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Ele_Cmd.ValueChanged
        User_Change_Data_Flg = True
        Ele_Cmd.ForeColor = Color.Red
        Ele_Cmd.Text = slide_Ele_Cmd.Value
    End Sub

    ''' <summary>
    ''' Same checks as Roll_Cmd, with the range 0–100.
    ''' </summary>
    Private Sub Cyclic_Soft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cyclic_Soft.TextChanged
        User_Change_Data_Flg = True
        If IsNumeric(Cyclic_Soft.Text) = False Then
            ErrorProvider1.SetError(Cyclic_Soft, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Cyclic_Soft, "")
            Apply.Enabled = True
            alarm_Cyclic_Soft.Visible = False
        End If
        Try
            Dim temp As Double
            temp = Int(Cyclic_Soft.Text)
            If temp < 0 Or temp > 100 Then
                ErrorProvider1.SetError(Cyclic_Soft, "Over Range.")
                Apply.Enabled = False
                alarm_Cyclic_Soft.Visible = True
            End If
            Cyclic_Soft.ForeColor = Color.Red
            slide_Cyclic_Soft.Value = Int(Cyclic_Soft.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub slide_Cyclic_Soft_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Cyclic_Soft.ValueChanged
        User_Change_Data_Flg = True
        Cyclic_Soft.ForeColor = Color.Red
        Cyclic_Soft.Text = slide_Cyclic_Soft.Value
    End Sub

    ''' <summary>
    ''' Same checks as Roll_Cmd, with the range 0–100.
    ''' </summary>
    Private Sub Pit_Soft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pit_Soft.TextChanged
        User_Change_Data_Flg = True
        If IsNumeric(Pit_Soft.Text) = False Then
            ErrorProvider1.SetError(Pit_Soft, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Pit_Soft, "")
            Apply.Enabled = True
            alarm_Pit_Soft.Visible = False
        End If
        Try
            Dim temp As Double
            temp = Int(Pit_Soft.Text)
            If temp < 0 Or temp > 100 Then
                ErrorProvider1.SetError(Pit_Soft, "Over Range.")
                Apply.Enabled = False
                alarm_Pit_Soft.Visible = True
            End If
            Pit_Soft.ForeColor = Color.Red
            slide_Pit_Soft.Value = Int(Pit_Soft.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub slide_Pit_Soft_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Pit_Soft.ValueChanged
        User_Change_Data_Flg = True
        Pit_Soft.ForeColor = Color.Red
        Pit_Soft.Text = slide_Pit_Soft.Value
    End Sub

    ''' <summary>
    ''' The valid range is 60–100, with 110 as the off value. For example, 59 or 105 gets "Over
    ''' Range" and hides Label14, while 110 clears the error, enables Apply and locks the box and
    ''' slider in the off state. Nothing here turns the off state back on; the loader does that when
    ''' it reads a value other than 110.
    ''' </summary>
    Private Sub Yaw_D_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yaw_D.TextChanged
        User_Change_Data_Flg = True
        If IsNumeric(Yaw_D.Text) = False Then
            ErrorProvider1.SetError(Yaw_D, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Yaw_D, "")
            Apply.Enabled = True
            alarm_Yaw_D.Visible = False
        End If

        Try
            Dim temp As Double
            temp = Int(Yaw_D.Text)
            If temp < 60 Or temp > 100 Then
                ErrorProvider1.SetError(Yaw_D, "Over Range.")
                Apply.Enabled = False
                alarm_Yaw_D.Visible = True
                If temp = 110 Then
                    ErrorProvider1.SetError(Yaw_D, "")
                    Apply.Enabled = True
                    alarm_Yaw_D.Visible = False
                    PictureBox_Yaw_D_Flg.BackgroundImage = My.Resources.off
                    slide_Yaw_D.Appearance.BackColor = System.Drawing.Color.LightGray
                    slide_Yaw_D.Appearance.BackColor2 = System.Drawing.Color.WhiteSmoke
                    slide_Yaw_D.Enabled = False
                    ' Normalises the text, e.g. "110.4" becomes "110", since Int already reduced
                    ' it to 110 for the check.
                    Yaw_D.Text = "110"
                    Yaw_D.Enabled = False
                    Yaw_D_Off = True
                    Label14.Visible = True
                Else
                    Label14.Visible = False
                End If
            End If
            ' Red is set in every branch, including the off state, and FoneBlack leaves it red
            ' while the value is 110.
            Yaw_D.ForeColor = Color.Red
            slide_Yaw_D.Value = Int(Yaw_D.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A slider value of 110 reaches the off state through Yaw_D_TextChanged, which then disables
    ''' this slider.
    ''' </summary>
    Private Sub slide_Yaw_D_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Yaw_D.ValueChanged
        User_Change_Data_Flg = True
        Yaw_D.ForeColor = Color.Red
        Yaw_D.Text = slide_Yaw_D.Value
    End Sub

End Class
