' Keeps each numeric tuning parameter's text box and slider in step, and drives the on/off
' picture-box toggles on this tab. Typing into a box runs the numeric check, then the range check,
' then sets the ErrorProvider1 message, Apply.Enabled and that field's alarm label, and pushes the
' truncated value into the slider. Moving a slider writes its value back as text, which runs the
' same text handler again. Toggle clicks flip a Boolean field, swap the _on/off image and enable
' or grey out the paired controls. Almost every handler sets the shared User_Change_Data_Flg, and
' Apply.Enabled is one switch that each handler sets from its own field alone.
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports Infragistics.Win
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the Yaw_D slider and box between an active state and a greyed, disabled state, and
    ''' writes a fixed value into the box for each state.
    ''' </summary>
    Private Sub PictureBox_Yaw_D_Flg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Yaw_D_Flg.Click
        User_Change_Data_Flg = True

        ' Yaw_D_Flg is read before the flip at the end, so False here means the toggle is being
        ' turned on.
        If Yaw_D_Flg = False Then
            PictureBox_Yaw_D_Flg.BackgroundImage = My.Resources._on
            slide_Yaw_D.Appearance.BackColor = System.Drawing.Color.DodgerBlue
            slide_Yaw_D.Appearance.BackColor2 = System.Drawing.Color.MidnightBlue
            slide_Yaw_D.Enabled = True
            Yaw_D.Enabled = True
            ' Entering the on state always resets the box to 85, so any value typed before the
            ' toggle was switched off is not kept.
            Yaw_D.Text = "85"
            Yaw_D_Off = False
            Label14.Visible = False

        Else
            PictureBox_Yaw_D_Flg.BackgroundImage = My.Resources.off
            slide_Yaw_D.Appearance.BackColor = System.Drawing.Color.LightGray
            slide_Yaw_D.Appearance.BackColor2 = System.Drawing.Color.WhiteSmoke
            slide_Yaw_D.Enabled = False
            Yaw_D.Enabled = False

            ' The disabled box still receives a value, 110, so its text is never left at the
            ' on-state value.
            Yaw_D.Text = "110"
            Yaw_D_Off = True

            Label14.Visible = True
        End If
        ' Flipping last keeps Yaw_D_Off equal to Not Yaw_D_Flg after every click. For example,
        ' False before the click gives Yaw_D_Off False and Yaw_D_Flg True.
        Yaw_D_Flg = Not Yaw_D_Flg

    End Sub

#Region "Param Tab1 Coding"

    ''' <summary>
    ''' These empty procedures have no Handles clause, so nothing in this file calls them, and they
    ''' do nothing when run.
    ''' </summary>
    Private Sub p1_t11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub slide19_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Ele_Cmd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub P1_t14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub slide_Ele_Cmd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub slide14_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub P1_t15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub slide21_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub P1_t16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub slide22_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub P1_t17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub slide23_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Sets the model for every text handler below. Any keystroke marks the data changed, the
    ''' result of the numeric test sets Apply and the error, and the range test can then override
    ''' that.
    ''' </summary>
    Private Sub Roll_EXP_Level_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Roll_EXP_Level.TextChanged
        User_Change_Data_Flg = True
        ' IsNumeric accepts decimals and signs, so "3.7" and "-2" pass this step and are only
        ' judged by the range test.
        If Not IsNumeric(Roll_EXP_Level.Text) Then
            ErrorProvider1.SetError(Roll_EXP_Level, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ' A numeric value clears the message and re-enables Apply even when another field
            ' still holds an error, because Apply has one shared state.
            ErrorProvider1.SetError(Roll_EXP_Level, "")
            Apply.Enabled = True
            alarm_Roll_Exp_Level.Visible = False
        End If
        ' For non-numeric text the Int conversion throws and the empty Catch swallows it, so the
        ' red colour and the slider update are skipped.
        Try
            ' Int rounds down rather than toward zero. "3.7" becomes 3, and "-0.5" becomes -1,
            ' which then fails the 0 to 5 test.
            Dim value As Double = Int(Roll_EXP_Level.Text)
            ' The range test runs after the Else branch above, so "7" first enables Apply and
            ' hides the alarm, and then this block disables Apply and shows the alarm again.
            If value < 0 Or value > 5 Then
                ErrorProvider1.SetError(Roll_EXP_Level, "Over Range.")
                Apply.Enabled = False
                alarm_Roll_Exp_Level.Visible = True
            End If
            ' Red marks the value as edited. The colour is set even when the value was just
            ' reported as out of range.
            Roll_EXP_Level.ForeColor = Color.Red
            ' Changing the slider raises its ValueChanged, which writes the integer back as text,
            ' so "3.7" can be replaced with "3" and this handler runs once more.
            slide_Roll_EXP_Level.Value = Int(Roll_EXP_Level.Text)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Value is an integer that Option Strict Off converts to a string, and the text assignment
    ''' re-enters Roll_EXP_Level_TextChanged, so a slider move goes through the same validation.
    ''' </summary>
    Private Sub slide_Roll_EXP_Level_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Roll_EXP_Level.ValueChanged
        User_Change_Data_Flg = True
        Roll_EXP_Level.ForeColor = Color.Red
        Roll_EXP_Level.Text = slide_Roll_EXP_Level.Value
    End Sub

    ''' <summary>
    ''' Same flow as Roll_EXP_Level with a range of 30 to 100, so a numeric "25" passes IsNumeric
    ''' but ends with Apply disabled and alarm_Yaw_cmd shown.
    ''' </summary>
    Private Sub Yaw_Cmd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yaw_Cmd.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Yaw_Cmd.Text) Then
            ErrorProvider1.SetError(Yaw_Cmd, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Yaw_Cmd, "")
            Apply.Enabled = True
            alarm_Yaw_cmd.Visible = False
        End If
        Try
            Dim value As Double = Int(Yaw_Cmd.Text)
            If value < 30 Or value > 100 Then
                ErrorProvider1.SetError(Yaw_Cmd, "Over Range.")
                Apply.Enabled = False
                alarm_Yaw_cmd.Visible = True
            End If
            Yaw_Cmd.ForeColor = Color.Red
            slide_Yaw_Cmd.Value = Int(Yaw_Cmd.Text)
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Sets the text back from the slider, which runs Yaw_Cmd_TextChanged and repeats its 30 to 100
    ''' check.
    ''' </summary>
    Private Sub slide_Yaw_Cmd_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_Cmd.ValueChanged
        User_Change_Data_Flg = True
        Yaw_Cmd.ForeColor = Color.Red

        Yaw_Cmd.Text = slide_Yaw_Cmd.Value

    End Sub

    ''' <summary>
    ''' Range 0 to 100. Because of Int truncation, "100.9" becomes 100 and passes, and the slider
    ''' receives 100.
    ''' </summary>
    Private Sub Yaw_P_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yaw_P.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Yaw_P.Text) Then
            ErrorProvider1.SetError(Yaw_P, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Yaw_P, "")
            Apply.Enabled = True
            alarm_Yaw_P.Visible = False
        End If
        Try
            Dim value As Double = Int(Yaw_P.Text)
            If value < 0 Or value > 100 Then
                ErrorProvider1.SetError(Yaw_P, "Over Range.")
                Apply.Enabled = False
                alarm_Yaw_P.Visible = True
            End If
            Yaw_P.ForeColor = Color.Red
            slide_Yaw_P.Value = Int(Yaw_P.Text)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Writing Yaw_P.Text here runs Yaw_P_TextChanged, which sets the slider to the same value.
    ''' </summary>
    Private Sub slide_Yaw_P_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_P.ValueChanged
        User_Change_Data_Flg = True
        Yaw_P.ForeColor = Color.Red
        Yaw_P.Text = slide_Yaw_P.Value
    End Sub

    ''' <summary>
    ''' Uses the same 30 to 100 lower bound as Yaw_Cmd rather than the 0 lower bound most fields
    ''' here use.
    ''' </summary>
    Private Sub Yaw_I_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yaw_I.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Yaw_I.Text) Then
            ErrorProvider1.SetError(Yaw_I, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Yaw_I, "")
            Apply.Enabled = True
            alarm_Yaw_I.Visible = False
        End If
        Try
            Dim value As Double = Int(Yaw_I.Text)
            If value < 30 Or value > 100 Then
                ErrorProvider1.SetError(Yaw_I, "Over Range.")
                Apply.Enabled = False
                alarm_Yaw_I.Visible = True
            End If
            Yaw_I.ForeColor = Color.Red
            slide_Yaw_I.Value = Int(Yaw_I.Text)
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Sets the text back from the slider, which runs Yaw_I_TextChanged and repeats its 30 to 100
    ''' check.
    ''' </summary>
    Private Sub slide_Yaw_I_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Yaw_I.ValueChanged
        User_Change_Data_Flg = True
        Yaw_I.ForeColor = Color.Red
        Yaw_I.Text = slide_Yaw_I.Value

    End Sub

    ''' <summary>
    ''' Range 0 to 100, and a failed check shows alarm_Rud_ACC.
    ''' </summary>
    Private Sub Rud_ACC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rud_ACC.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Rud_ACC.Text) Then
            ErrorProvider1.SetError(Rud_ACC, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Rud_ACC, "")
            Apply.Enabled = True
            alarm_Rud_ACC.Visible = False
        End If
        Try
            Dim value As Double = Int(Rud_ACC.Text)
            If value < 0 Or value > 100 Then
                ErrorProvider1.SetError(Rud_ACC, "Over Range.")
                Apply.Enabled = False
                alarm_Rud_ACC.Visible = True
            End If
            Rud_ACC.ForeColor = Color.Red
            slide_Rud_ACC.Value = Int(Rud_ACC.Text)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sets the text from the slider, which runs Rud_ACC_TextChanged and repeats its range check.
    ''' </summary>
    Private Sub slide_Rud_ACC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Rud_ACC.ValueChanged
        User_Change_Data_Flg = True
        Rud_ACC.ForeColor = Color.Red
        Rud_ACC.Text = slide_Rud_ACC.Value


    End Sub

    ''' <summary>
    ''' Handles the RPM_Gain value only. Its on/off state is kept separately by PictureBox39_Click
    ''' and does not enable or disable these controls.
    ''' </summary>
    Private Sub RPM_Gain_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RPM_Gain.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(RPM_Gain.Text) Then
            ErrorProvider1.SetError(RPM_Gain, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(RPM_Gain, "")
            Apply.Enabled = True
            alarm_RPM_Gain.Visible = False
        End If
        Try
            Dim value As Double = Int(RPM_Gain.Text)
            If value < 0 Or value > 100 Then
                ErrorProvider1.SetError(RPM_Gain, "Over Range.")
                Apply.Enabled = False
                alarm_RPM_Gain.Visible = True
            End If
            RPM_Gain.ForeColor = Color.Red
            slide_RPM_Gain.Value = Int(RPM_Gain.Text)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sets the text from the slider, which runs RPM_Gain_TextChanged and repeats its range check.
    ''' </summary>
    Private Sub slide_RPM_Gain_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_RPM_Gain.ValueChanged
        User_Change_Data_Flg = True
        RPM_Gain.ForeColor = Color.Red
        RPM_Gain.Text = slide_RPM_Gain.Value
    End Sub

    ''' <summary>
    ''' Switches the RPM gain toggle and changes Label_RPM_Gain_2 between the two strings held in
    ''' Main_9_8_1_str and Main_9_8_0_str. It does not touch the RPM_Gain box or its slider.
    ''' </summary>
    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        User_Change_Data_Flg = True
        ' Unlike the Yaw_D toggle, this flag flips before the branch, so the branch reads the new
        ' state. _on_off_flg always ends equal to RPM_Gain_On_Flg.
        RPM_Gain_On_Flg = Not RPM_Gain_On_Flg
        If RPM_Gain_On_Flg = False Then
            PictureBox39.BackgroundImage = My.Resources.off
            Label_RPM_Gain_2.Text = Main_9_8_1_str
            _on_off_flg = False
        Else
            PictureBox39.BackgroundImage = My.Resources._on
            Label_RPM_Gain_2.Text = Main_9_8_0_str
            _on_off_flg = True
        End If


    End Sub

    ''' <summary>
    ''' Range 0 to 100, and this handler also sets the alarm text itself before showing it.
    ''' </summary>
    Private Sub Ale_Outring_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ale_Outring.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Ale_Outring.Text) Then
            ErrorProvider1.SetError(Ale_Outring, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Ale_Outring, "")
            Apply.Enabled = True
            alarm_Ale_Outring.Visible = False
        End If
        Try
            Dim value As Double = Int(Ale_Outring.Text)
            If value < 0 Or value > 100 Then
                ErrorProvider1.SetError(Ale_Outring, "Over Range.")
                Apply.Enabled = False
                ' Only the two Outring handlers write alarm text. The other handlers change the
                ' alarm's visibility only.
                alarm_Ale_Outring.Text = "Over Range."
                alarm_Ale_Outring.Visible = True
            End If
            Ale_Outring.ForeColor = Color.Red
            slide_Ale_Outring.Value = Int(Ale_Outring.Text)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sets the text from the slider, which runs Ale_Outring_TextChanged and repeats its range
    ''' check.
    ''' </summary>
    Private Sub slide_Ale_Outring_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ale_Outring.ValueChanged
        User_Change_Data_Flg = True
        Ale_Outring.ForeColor = Color.Red
        Ale_Outring.Text = slide_Ale_Outring.Value

    End Sub

    ''' <summary>
    ''' Mirrors Ale_Outring with the same 0 to 100 range and the same alarm text.
    ''' </summary>
    Private Sub Ele_Outring_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ele_Outring.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Ele_Outring.Text) Then
            ErrorProvider1.SetError(Ele_Outring, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Ele_Outring, "")
            Apply.Enabled = True
            alarm_Ele_Outring.Visible = False
        End If
        Try
            Dim value As Double = Int(Ele_Outring.Text)
            If value < 0 Or value > 100 Then
                ErrorProvider1.SetError(Ele_Outring, "Over Range.")
                Apply.Enabled = False
                ' The text written here is the same one ErrorProvider1 shows on the line above.
                alarm_Ele_Outring.Text = "Over Range."
                alarm_Ele_Outring.Visible = True
            End If
            Ele_Outring.ForeColor = Color.Red
            slide_Ele_Outring.Value = Int(Ele_Outring.Text)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sets the text from the slider, which runs Ele_Outring_TextChanged and repeats its range
    ''' check.
    ''' </summary>
    Private Sub slide_Ele_Outring_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Ele_Outring.ValueChanged
        User_Change_Data_Flg = True
        Ele_Outring.ForeColor = Color.Red
        Ele_Outring.Text = slide_Ele_Outring.Value


    End Sub

    ''' <summary>
    ''' Range 0 to 100, with alarm_Back as the visible flag.
    ''' </summary>
    Private Sub Back_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Back.Text) Then
            ErrorProvider1.SetError(Back, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Back, "")
            Apply.Enabled = True
            alarm_Back.Visible = False
        End If
        Try
            Dim value As Double = Int(Back.Text)
            If value < 0 Or value > 100 Then
                ErrorProvider1.SetError(Back, "Over Range.")
                Apply.Enabled = False
                alarm_Back.Visible = True
            End If
            Back.ForeColor = Color.Red
            slide_Back.Value = Int(Back.Text)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sets the text from the slider, which runs Back_TextChanged and repeats its range check.
    ''' </summary>
    Private Sub slide_Back_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Back.ValueChanged
        User_Change_Data_Flg = True
        Back.ForeColor = Color.Red
        Back.Text = slide_Back.Value


    End Sub
    ''' <summary>
    ''' Non-numeric text still shows the error and disables Apply before the Int conversion fails
    ''' into the Catch below.
    ''' </summary>
    Private Sub Piro_Opt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Piro_Opt.TextChanged
        If Not IsNumeric(Piro_Opt.Text) Then
            ErrorProvider1.SetError(Piro_Opt, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Piro_Opt, "")
            Apply.Enabled = True
            alarm_Piro_Opt.Visible = False
        End If
        Try
            Dim value As Double = Int(Piro_Opt.Text)
            If value < 0 Or value > 100 Then
                ErrorProvider1.SetError(Piro_Opt, "Over Range.")
                Apply.Enabled = False
                alarm_Piro_Opt.Visible = True
            End If
            Piro_Opt.ForeColor = Color.Red
            slide_Piro_Opt.Value = Int(Piro_Opt.Text)
        Catch ex As Exception
            ' Leaving here means text that Int cannot convert, or a value outside the slider's
            ' range, never marks the settings as modified. This handler sets the dirty flag only
            ' after the slider update succeeds.
            Exit Sub
        End Try
        User_Change_Data_Flg = True
    End Sub
    ''' <summary>
    ''' The dirty flag is set after the text write and its nested validation, so a slider move marks
    ''' the data changed even when Piro_Opt_TextChanged leaves early.
    ''' </summary>
    Private Sub slide_Piro_Opt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Piro_Opt.ValueChanged
        Piro_Opt.ForeColor = Color.Red
        Piro_Opt.Text = slide_Piro_Opt.Value
        User_Change_Data_Flg = True
    End Sub
    ''' <summary>
    ''' Range 0 to 100. PictureBox4_Click enables or disables this box and its slider.
    ''' </summary>
    Private Sub Bell_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bell_Delay.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Bell_Delay.Text) Then
            ErrorProvider1.SetError(Bell_Delay, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Bell_Delay, "")
            Apply.Enabled = True
            alarm_Bell_Delay.Visible = False
        End If
        Try
            Dim value As Double = Int(Bell_Delay.Text)
            If value < 0 Or value > 100 Then
                ErrorProvider1.SetError(Bell_Delay, "Over Range.")
                Apply.Enabled = False
                alarm_Bell_Delay.Visible = True
            End If
            Bell_Delay.ForeColor = Color.Red
            slide_Bell_Delay.Value = Int(Bell_Delay.Text)
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Sets the text from the slider, which runs Bell_Delay_TextChanged and repeats its range
    ''' check.
    ''' </summary>
    Private Sub slide_Bell_Delay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_Bell_Delay.ValueChanged
        User_Change_Data_Flg = True
        Bell_Delay.ForeColor = Color.Red
        Bell_Delay.Text = slide_Bell_Delay.Value

    End Sub

    ''' <summary>
    ''' Treats the text as a 0 or 1 switch that drives the PictureBox3 toggle, and this field has no
    ''' alarm label.
    ''' </summary>
    Private Sub Piro_Flag_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Piro_Flag.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Piro_Flag.Text) Then
            ErrorProvider1.SetError(Piro_Flag, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Piro_Flag, "")
            Apply.Enabled = True

        End If
        Try
            Dim value As Double = Int(Piro_Flag.Text)
            ' A numeric value such as 2 fails here, and it also matches neither test below, so the
            ' toggle stays as it was.
            If value < 0 Or value > 1 Then

                ErrorProvider1.SetError(Piro_Flag, "Over Range.")
                Apply.Enabled = False
            End If
            Piro_Flag.ForeColor = Color.Red
            ' The flag is set to the opposite of the target and then flipped by the click handler.
            ' For "1", Piro_Off_Flg becomes True and the click flips it to False, which shows the
            ' on image and writes "1" again.
            If (Int(Piro_Flag.Text) = 1) Then
                Piro_Off_Flg = True
                PictureBox3_Click(sender, e)
            End If
            ' This test reads the text again after the call above. That call leaves the text at
            ' "1", so only one branch runs for each change.
            If (Int(Piro_Flag.Text) = 0) Then
                Piro_Off_Flg = False
                PictureBox3_Click(sender, e)
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Works like Piro_Flag but drives PictureBox4 and, through it, whether the Bell_Delay box and
    ''' slider are enabled.
    ''' </summary>
    Private Sub Bell_Delay_Flag_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bell_Delay_Flag.TextChanged
        User_Change_Data_Flg = True
        If Not IsNumeric(Bell_Delay_Flag.Text) Then
            ErrorProvider1.SetError(Bell_Delay_Flag, "Not a numeric value.")
            Apply.Enabled = False
        Else
            ErrorProvider1.SetError(Bell_Delay_Flag, "")
            Apply.Enabled = True

        End If
        Try
            Dim value As Double = Int(Bell_Delay_Flag.Text)
            If value < 0 Or value > 1 Then
                ErrorProvider1.SetError(Bell_Delay_Flag, "Over Range.")
                Apply.Enabled = False
            End If
            Bell_Delay_Flag.ForeColor = Color.Red
            ' Same preset-then-toggle pattern as Piro_Flag. Text "1" sets Bell_Delay_Off_Flg
            ' True, then PictureBox4_Click flips it to False and enables the Bell_Delay pair. Any
            ' value other than 0 or 1 leaves the toggle untouched.
            If (Int(Bell_Delay_Flag.Text) = 1) Then
                Bell_Delay_Off_Flg = True
                PictureBox4_Click(sender, e)
            End If
            If (Int(Bell_Delay_Flag.Text) = 0) Then
                Bell_Delay_Off_Flg = False
                PictureBox4_Click(sender, e)
            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' After the flip, Piro_Off_Flg False means the on image and Piro_Flag text 1, and True means
    ''' off and text 0.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' The click handler also runs when Piro_Flag_TextChanged calls it directly, so the dirty
        ' flag is set either way.
        User_Change_Data_Flg = True
        Piro_Off_Flg = Not Piro_Off_Flg
        If Piro_Off_Flg = False Then
            PictureBox3.BackgroundImage = My.Resources._on
            ' Writing the text runs Piro_Flag_TextChanged when the text changes. That handler sets
            ' the flag to the opposite and calls back here, so the flip lands on the same state,
            ' and the repeated write of the same text ends the exchange.
            Piro_Flag.Text = 1
        Else
            PictureBox3.BackgroundImage = My.Resources.off
            ' For a user click from on to off, the text becomes "0". The nested handler sets
            ' Piro_Off_Flg to False, flips it back to True, and writes "0" again.
            Piro_Flag.Text = 0

        End If
    End Sub
    ''' <summary>
    ''' After the flip, Bell_Delay_Off_Flg False means on, Bell_Delay_Flag text 1, and the
    ''' Bell_Delay box and slider enabled.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        User_Change_Data_Flg = True
        Bell_Delay_Off_Flg = Not Bell_Delay_Off_Flg
        If Bell_Delay_Off_Flg = False Then
            PictureBox4.BackgroundImage = My.Resources._on
            ' As with PictureBox3, writing the text runs Bell_Delay_Flag_TextChanged, which sets
            ' the flag to the opposite and calls back here, so the final state matches this
            ' branch.
            Bell_Delay_Flag.Text = 1
            ' The blue gradient and the enabled state match the Yaw_D toggle's on state, so the
            ' look of active controls stays the same across toggles.
            slide_Bell_Delay.Appearance.BackColor = System.Drawing.Color.DodgerBlue
            slide_Bell_Delay.Appearance.BackColor2 = System.Drawing.Color.MidnightBlue
            slide_Bell_Delay.Enabled = True
            Bell_Delay.Enabled = True
        Else
            PictureBox4.BackgroundImage = My.Resources.off
            Bell_Delay_Flag.Text = 0
            ' When off, the value and slider are greyed and locked, but their last value stays in
            ' place.
            slide_Bell_Delay.Appearance.BackColor = System.Drawing.Color.LightGray
            slide_Bell_Delay.Appearance.BackColor2 = System.Drawing.Color.WhiteSmoke
            slide_Bell_Delay.Enabled = False
            Bell_Delay.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' These hover and leave procedures are empty and have no Handles clause, so hovering over the
    ''' sliders runs no code from this file.
    ''' </summary>
    Private Sub slide13_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide18_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide19_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide20_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide31_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide31_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide14_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide21_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide22_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide23_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide32_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide32_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide15_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide28_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide28_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide29_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide29_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide30_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide30_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide26_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub slide16_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

End Class
