''' <summary>Which message Form_CH_Msg_01 shows: Form2 sets it before each ShowDialog.</summary>
Public Module Msg_Select
    Public msgbox_num As Integer
End Module

''' <summary>
''' The picture message dialog. Message 5 asks yes or no and leaves the answer in msg_yes_no;
''' the others are notices with one button.
''' </summary>
Public Class Form_CH_Msg_01
    Public msg_yes_no As Boolean

    Private Sub Form_CH_Msg_01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        msg_yes_no = False
        No_Btn.Visible = (msgbox_num = 5)
        If msgbox_num = 5 Then Yes_Btn.Text = "Yes" Else Yes_Btn.Text = "OK"
    End Sub

    Private Sub Yes_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yes_Btn.Click
        msg_yes_no = True
        Close()
    End Sub

    Private Sub No_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles No_Btn.Click
        msg_yes_no = False
        Close()
    End Sub
End Class
