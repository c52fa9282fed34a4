''' <summary>
''' The start form: the language choice, preselected with the language Form2 saved last, and the
''' version strings that Form2_Load compares. Its button hands the choice on to Form2.
''' </summary>
Public Class Form0
    Public lang_select As Byte
    ' The installed versions are the program's own; the newest come from the Update folder.
    Public _3GX_Update_Version_Str As String = "10"
    Public _3GX_Version_Str As String = "30"
    Public Now_3GX_Update_Version_Str As String
    Public Now_3GX_Version_Str As String

    Private Sub Form0_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' version.txt: the newest update version and the newest 3GX version, comma-separated.
        Dim Newest() As String = System.IO.File.ReadAllText("C:\My_setting\3GX\MiteTor\Update\version.txt").Split(","c)
        Now_3GX_Update_Version_Str = Newest(0).Trim()
        Now_3GX_Version_Str = Newest(1).Trim()
        ' The fifth field of the preferences is the language Form2 saved on closing.
        Dim Saved As Integer = Val(System.IO.File.ReadAllText("C:\My_setting\3GX\MiteTor\rev_v1.2.txt").Split(","c)(4))
        If Saved >= 1 And Saved <= 4 Then Lang_List.SelectedIndex = Saved - 1 Else Lang_List.SelectedIndex = 1
    End Sub

    Private Sub Start_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_Btn.Click
        lang_select = Lang_List.SelectedIndex + 1
        Me.Hide()
        Form2.Show()
    End Sub
End Class
