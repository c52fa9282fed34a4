' On close, writes the checkbox options and last language as one comma-separated line to a fixed
' file, closes any open serial port, then ends the process.
Imports System.IO.Ports

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private WithEvents RS232 As SerialPort

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim config(6) As String
        config(0) = CheckBox1.Checked.ToString + ","          'server
        config(1) = CheckBox3.Checked.ToString + ","          '主畫面
        config(2) = CheckBox2.Checked.ToString + ","          '始終在最上層
        config(3) = CheckBox4.Checked.ToString + ","          '上次離開位置
        config(4) = remenber_lang_int.ToString + ","          '上次語言
        config(5) = CheckBox5.Checked.ToString
        ' Yields six fields, e.g. "True,False,True,False,2,True"; the seventh array slot stays
        ' unused.
        Dim config_string As String = config(0) + config(1) + config(2) + config(3) + config(4) + config(5)

        System.IO.File.WriteAllText("C:\My_setting\3GX\MiteTor\rev_v1.2.txt", config_string)
        If RS232 IsNot Nothing Then
            If RS232.IsOpen Then
                RS232.Close()
            End If
        End If
        End
    End Sub

    Private Function WOW64() As Boolean
        ' A missing variable returns Nothing, which VB compares equal to "", so this is True only
        ' where the x86 variable is set.
        Dim is64bit As Boolean = (Environment.GetEnvironmentVariable("CommonProgramFiles(x86)") <> "")
        If is64bit = True Then Return True Else Return False
    End Function
End Class
