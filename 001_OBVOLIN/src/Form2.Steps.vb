' Drives a step-by-step setup wizard on Form2 and keeps a parameter-file list in ComboBox2 matched
' to the .txt files in the folder held in file_na. Conti_Btn_Click walks nested tab groups using
' step counters (HomeStep, LineStep, BalanceStep, TailGyroStep, SetSpeedStep, FlyStyleStep); each
' stage's last case selects the next Main_Group tab and zeroes the next counter. Line_Tab_Group's
' change handler turns manual tab clicks into LineStep, and next_click_Flg mutes it while the
' wizard itself is switching tabs. subGetFolderAllTxtFileName fills the shared saFilePathArray and
' reports through flg_file_exit, which ComboBox2_MouseClick reads after each call.
Imports System.IO
Imports System.IO.Ports

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "=========== Setting  Mouse Hover Label on  PictureBox ============="

    Private Sub slide16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide17_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide27_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide27_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide34_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide25_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide33_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide33_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide24_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide11_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide10_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide12_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub slide8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label75_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G09_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label75_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Leaving a Label/_3G control restores the picture area through one shared routine, so
        ' each pair can hand its state back the same way.
        reload_ini_pic()
    End Sub

    Private Sub _3G09_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub Label74_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G10_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label74_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub _3G10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub Label69_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G11_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub Label69_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub label34_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G12_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub label34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label70_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G13_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label70_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub _3G13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub Label71_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G14_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label71_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub _3G14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub Label73_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G15_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label73_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub _3G15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub Label72_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _3G16_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label72_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    Private Sub _3G16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        reload_ini_pic()
    End Sub

    ''' <summary>
    ''' Called from the leave handlers of the Label69–Label75 and _3G09–_3G16 pairs, except label34
    ''' and _3G12, which do not call it.
    ''' </summary>
    Public Sub reload_ini_pic()

    End Sub
#End Region

#Region "========== Setting  Up Mouse Hover Label on TabPage  ============="

    Private Sub TabPage01_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage02_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage03_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage03_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage04_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage04_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

#End Region

#Region "=================== Setting Right Mouse Hover Label on  PictureBox ================="

    ''' <summary>
    ''' Called from the leave handlers of connectBtn, PictureBox6, Pro_value, rec_setting,
    ''' Open_setting, Save and net_update; ComboBox2's leave handler does not call it.
    ''' </summary>
    Public Sub right_reload()
    End Sub

    Private Sub connectBtn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub connectBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        right_reload()
    End Sub

    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        right_reload()
    End Sub

    Private Sub Pro_value_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Pro_value_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        right_reload()
    End Sub

    Private Sub rec_setting_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub rec_setting_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        right_reload()
    End Sub

    Private Sub Open_setting_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Open_setting_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        right_reload()
    End Sub

    Private Sub Save_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Save_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        right_reload()
    End Sub

    Private Sub ComboBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ComboBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub net_update_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub net_update_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        right_reload()
    End Sub

    ''' <summary>
    ''' Each known language name sets msgbox_num before the same dialog opens modally, so the code
    ''' is in place while the dialog runs. For example "German" gives 6 and "Thai" gives 12;
    ''' "English" alone uses 1. SelectedItem is an Object compared against a string, so the
    ''' comparison is done late-bound.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComboBox1.SelectedItem = "English" Then
            msgbox_num = 1
            Form_CH_Msg_01.PictureBox1.Image = My.Resources.ch_msg_01
            Form_CH_Msg_01.ShowDialog()
        ElseIf ComboBox1.SelectedItem = "German" Then
            msgbox_num = 6
            Form_CH_Msg_01.PictureBox1.Image = My.Resources.ch_msg_01
            Form_CH_Msg_01.ShowDialog()
        ElseIf ComboBox1.SelectedItem = "S.Chinese" Then
            msgbox_num = 7
            Form_CH_Msg_01.PictureBox1.Image = My.Resources.ch_msg_01
            Form_CH_Msg_01.ShowDialog()
        ElseIf ComboBox1.SelectedItem = "Japanese" Then
            msgbox_num = 8
            Form_CH_Msg_01.PictureBox1.Image = My.Resources.ch_msg_01
            Form_CH_Msg_01.ShowDialog()
        ElseIf ComboBox1.SelectedItem = "French" Then
            msgbox_num = 9
            Form_CH_Msg_01.PictureBox1.Image = My.Resources.ch_msg_01
            Form_CH_Msg_01.ShowDialog()
        ElseIf ComboBox1.SelectedItem = "Polish" Then
            msgbox_num = 10
            Form_CH_Msg_01.PictureBox1.Image = My.Resources.ch_msg_01
            Form_CH_Msg_01.ShowDialog()
        ElseIf ComboBox1.SelectedItem = "Korean" Then
            msgbox_num = 11
            Form_CH_Msg_01.PictureBox1.Image = My.Resources.ch_msg_01
            Form_CH_Msg_01.ShowDialog()
        ElseIf ComboBox1.SelectedItem = "Thai" Then
            msgbox_num = 12
            Form_CH_Msg_01.PictureBox1.Image = My.Resources.ch_msg_01
            Form_CH_Msg_01.ShowDialog()
        Else
            ' Any other item, or no selection at all, resets the list to item 0. When the index
            ' really changes, this handler runs again and tests item 0 against the names above.
            ' When the index is already 0, no event follows, so the reset cannot repeat forever.
            ComboBox1.SelectedIndex = 0
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Collects the full paths of every .txt file directly in FolderPath, in the order
    ''' DirectoryInfo.GetFiles returns them. The array is first sized to hold all files and then
    ''' shrunk to the number of matches. For a folder holding a.txt, b.ini and C.TXT, the array
    ''' starts with length 3, gets "…\a.txt" at 0 and "…\C.TXT" at 1, and is cut to length 2.
    ''' GetFiles throws if the folder does not exist.
    ''' </summary>
    Private Sub subGetFolderAllTxtFileName(ByVal FolderPath As String, ByRef tmpStrArray() As String)
        Dim CurDir As New DirectoryInfo(FolderPath)
        Dim aFiles() As FileInfo = CurDir.GetFiles
        Dim sExtension As String
        Dim txtCount As Integer
        If aFiles.Length > 0 Then
            ReDim tmpStrArray(aFiles.GetUpperBound(0))
            For iFiles As Integer = 0 To aFiles.GetUpperBound(0)
                ' Extension includes the leading dot. Lowercasing it lets ".TXT" and ".Txt" match
                ' the case below.
                sExtension = aFiles(iFiles).Extension   ' 取得副檔名
                Select Case sExtension.ToLower
                    Case ".txt"         ' *.txt副档名过滤
                        txtCount = txtCount + 1
                        ' The counter is raised before it is used as an index, so matches are
                        ' packed from slot 0 with no gaps between them.
                        tmpStrArray(txtCount - 1) = aFiles(iFiles).FullName
                End Select
            Next iFiles
            ' With files present but none ending in .txt, txtCount is 0. This line then leaves a
            ' zero-length array while flg_file_exit is still True, so callers get an empty list.
            ReDim Preserve tmpStrArray(txtCount - 1)
            flg_file_exit = True
        Else
            ' For a folder with no files at all, tmpStrArray keeps whatever it held before this
            ' call. Callers therefore have to check flg_file_exit before reading the array.
            flg_file_exit = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Any exception thrown by Close is caught and discarded, so callers get no signal from this
    ''' routine.
    ''' </summary>
    Public Sub rs232close()
        '關掉 已開啟的 ComPort
        Try
            RS232.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Items at indexes 0 and 1 are fixed entries that this routine never adds or removes. From
    ''' index 2 onward the list mirrors the base names of the .txt files in file_na. The first pass
    ''' adds names that are missing, and the second pass removes entries whose file is gone.
    ''' </summary>
    Private Sub ComboBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim ScVal As Short = 0
        Dim i As UInteger = 0
        Dim k As Integer
        Dim flg As Boolean
        ' Holds the indexes of entries found stale in the second pass, with room for 101 of them
        ' (0 to 100).
        Dim M3(100) As UInt16

        Dim saFPA(), vsF1() As String
        Dim flg1 As Boolean
        Dim i1 As UInt16
        Dim t As UInt16 = 0, j As Short

        '讀取G3資料夾的參數名
        subGetFolderAllTxtFileName(file_na, saFilePathArray)
        If flg_file_exit = True Then
            ReDim vsF1(saFilePathArray.Length - 1)
            While i <= vsF1.GetUpperBound(0)
                ' Takes the position of the last backslash so that Right keeps only the file name.
                ' For "C:\G3\abc.txt" the position is 6 and the length is 13, so Right keeps 7
                ' characters, "abc.txt", and Replace turns that into "abc".
                ScVal = InStrRev(saFilePathArray(i), "\")
                ' Replace here matches case exactly, so a file named "C.TXT" keeps its extension
                ' and shows up as "C.TXT".
                vsF1(i) = Replace(Microsoft.VisualBasic.Right(saFilePathArray(i), saFilePathArray(i).Length - ScVal), ".txt", "")
                flg = False
                k = 2
                ' The duplicate check starts at index 2, so the two fixed entries are never taken
                ' for a file name.
                While k <= ComboBox2.Items.Count - 1
                    If vsF1(i) = ComboBox2.Items(k) Then
                        flg = True
                    End If
                    k = k + 1
                End While

                If flg = False Then
                    ' Files named rev.txt and log.txt are never offered in the list.
                    If vsF1(i) = "rev" Or vsF1(i) = "log" Then

                    Else
                        ComboBox2.Items.Add(vsF1(i))
                    End If
                End If
                i = i + 1
            End While
        End If

        ' The folder is read again, so this pass works from a fresh listing rather than from the
        ' array the first pass used.
        subGetFolderAllTxtFileName(file_na, saFilePathArray)
        If flg_file_exit = True Then
            ReDim saFPA(saFilePathArray.Length - 1)
            ScVal = 0
            i = 0
            While i <= saFPA.GetUpperBound(0)
                ScVal = InStrRev(saFilePathArray(i), "\")
                saFPA(i) = Replace(Microsoft.VisualBasic.Right(saFilePathArray(i), saFilePathArray(i).Length - ScVal), ".txt", "")
                i = i + 1
            End While

            k = 2
            While k <= ComboBox2.Items.Count - 1
                flg1 = False
                i1 = 0
                ' An entry counts as stale when it matches none of the current base names. If the
                ' folder held files but no .txt files, saFPA is empty, so every entry from index 2
                ' up is marked stale.
                While i1 <= saFPA.GetUpperBound(0)
                    If ComboBox2.Items(k) = saFPA(i1) Then
                        flg1 = True
                    End If
                    i1 = i1 + 1
                End While
                If flg1 = False Then
                    M3(t) = k
                    t = t + 1
                End If

                k = k + 1
            End While

            ' Removal runs from the highest recorded index down to the lowest. Removing a lower
            ' index first would shift every later entry down by one, and the recorded indexes
            ' would then point at the wrong items.
            If t >= 1 Then
                j = t - 1

                While j >= 0
                    ComboBox2.Items.Remove(ComboBox2.Items(M3(j)))
                    j = j - 1
                End While
            End If

        Else

            ' With no files in the folder, every entry past the two fixed ones is removed, working
            ' from the end of the list toward index 2. A count of exactly 2 leaves nothing to
            ' remove.
            j = ComboBox2.Items.Count
            If j = 2 Then

            Else
                j = j - 1
                While j >= 2
                    ComboBox2.Items.RemoveAt(j)
                    j = j - 1
                End While
            End If

        End If
    End Sub

    ''' <summary>
    ''' A call made while read_btn_click_for_user_Flg is True uses up that flag without flipping
    ''' User_Click_flg. For example, with the flag True, the first call only clears it, and the next
    ''' call toggles User_Click_flg.
    ''' </summary>
    Public Sub show_adv_setting()


        If read_btn_click_for_user_Flg <> True Then  '初始化後 , read_btn_click_for_user_Flg 為 false 
            User_Click_flg = Not (User_Click_flg)
        End If
        read_btn_click_for_user_Flg = False
    End Sub

    ''' <summary>
    ''' Shows Main_Group tabs 6 to 9, so Main_Group must have at least ten tabs.
    ''' </summary>
    Public Sub show_adv_setting_only()
        Main_Group.Tabs(6).Visible = True
        Main_Group.Tabs(7).Visible = True
        Main_Group.Tabs(8).Visible = True
        Main_Group.Tabs(9).Visible = True
    End Sub

    ''' <summary>
    ''' Turns a manual click on Line_Tab_Group tab n (0 to 3) into LineStep n+1. That is the value
    ''' Conti_Btn_Click leaves after it selects the same tab, so the next Continue moves on to the
    ''' following tab. Selecting tab 4 or higher leaves LineStep unchanged.
    ''' </summary>
    Private Sub Line_Tab_Group_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles Line_Tab_Group.SelectedTabChanged

        ' Without this guard, a tab change made by Conti_Btn_Click would also set LineStep here
        ' before the click adds its own 1. For example, at LineStep 1 the click selects tab 1,
        ' this handler would set 2, and += 1 would give 3, skipping tab 2 on the next click.
        If next_click_Flg = True Then Exit Sub

        If Line_Tab_Group.Tabs(0).Selected = True Then
            LineStep = 1
        ElseIf Line_Tab_Group.Tabs(1).Selected = True Then
            LineStep = 2
        ElseIf Line_Tab_Group.Tabs(2).Selected = True Then
            LineStep = 3
        ElseIf Line_Tab_Group.Tabs(3).Selected = True Then
            LineStep = 4
        End If
    End Sub

    ''' <summary>
    ''' The stage blocks are separate Ifs, not ElseIfs, so a block that selects the next Main_Group
    ''' tab lets the next block run in the same click. For example, at LineStep 5 the click selects
    ''' Main tab 2 and sets BalanceStep to 0, and the balance block then selects
    ''' NO_Balance_Sys_Group tab 0 and moves BalanceStep to 1.
    ''' </summary>
    Private Sub Conti_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Conti_Btn.Click
        Stop_Mouse_Click = True '讓其他 bottom  失去作用
        If Main_Group.Tabs(0).Selected = True Then
            Select Case (HomeStep)

                ' Selecting tab 0 again only moves HomeStep on. The next click goes to case 1,
                ' which sets LineStep to 0, and the line block then selects Line tab 0 and makes
                ' LineStep 1.
                Case 0
                    Main_Group.Tabs(0).Selected = True
                    HomeStep += 1
                Case 1
                    Main_Group.Tabs(1).Selected = True
                    Line_Tab_Group.Tabs(0).Selected = True
                    LineStep = 0
            End Select
        End If

        ' Every line case sets next_click_Flg before it changes tabs, so the selection handler
        ' leaves LineStep to this method.
        If Main_Group.Tabs(1).Selected = True Then   '選取線型
            Select Case (LineStep)
                Case 0
                    next_click_Flg = True
                    Main_Group.Tabs(1).Selected = True
                    Line_Tab_Group.Tabs(0).Selected = True
                    LineStep += 1
                Case 1
                    next_click_Flg = True
                    Main_Group.Tabs(1).Selected = True
                    Line_Tab_Group.Tabs(1).Selected = True
                    next_click_Flg = True
                    LineStep += 1
                Case 2
                    next_click_Flg = True
                    Main_Group.Tabs(1).Selected = True
                    Line_Tab_Group.Tabs(2).Selected = True
                    LineStep += 1
                Case 3
                    next_click_Flg = True
                    Main_Group.Tabs(1).Selected = True
                    Line_Tab_Group.Tabs(3).Selected = True
                    LineStep += 1
                Case 4
                    next_click_Flg = True
                    Main_Group.Tabs(1).Selected = True
                    Line_Tab_Group.Tabs(4).Selected = True
                    LineStep += 1
                ' LineStep 6 is treated the same as 5 and hands over to the balance stage.
                Case 5, 6
                    next_click_Flg = True
                    Main_Group.Tabs(2).Selected = True
                    BalanceStep = 0
            End Select
            ' Cleared after the Select, so manual tab clicks update LineStep again once the wizard
            ' has finished switching tabs.
            next_click_Flg = False
        End If

        If Main_Group.Tabs(2).Selected = True Then
            Select Case (BalanceStep)
                Case 0
                    NO_Balance_Sys_Group.Tabs(0).Selected = True
                    BalanceStep += 1
                ' This step selects the outer tab 1 and the first mechanical sub-tab together.
                ' Steps 2 and 3 change only the inner group and count on the outer tab still being
                ' 1; step 4 selects outer tab 1 again.
                Case 1
                    NO_Balance_Sys_Group.Tabs(1).Selected = True
                    Mechical_Gruop.Tabs(0).Selected = True
                    BalanceStep += 1
                Case 2
                    Mechical_Gruop.Tabs(1).Selected = True
                    BalanceStep += 1
                Case 3
                    Mechical_Gruop.Tabs(2).Selected = True
                    BalanceStep += 1
                Case 4
                    NO_Balance_Sys_Group.Tabs(1).Selected = True
                    Mechical_Gruop.Tabs(3).Selected = True
                    BalanceStep += 1
                ' Steps 5 and 6 pair outer tab 2 with the two Ele_Group sub-tabs in the same way.
                Case 5
                    NO_Balance_Sys_Group.Tabs(2).Selected = True
                    Ele_Group.Tabs(0).Selected = True
                    BalanceStep += 1
                Case 6
                    NO_Balance_Sys_Group.Tabs(2).Selected = True
                    Ele_Group.Tabs(1).Selected = True
                    BalanceStep += 1
                Case 7

                    NO_Balance_Sys_Group.Tabs(3).Selected = True
                    BalanceStep += 1

                Case 8

                    NO_Balance_Sys_Group.Tabs(4).Selected = True
                    BalanceStep += 1
                Case 9
                    NO_Balance_Sys_Group.Tabs(5).Selected = True
                    BalanceStep += 1

                ' The same click goes straight on into the tail-gyro block below with TailGyroStep
                ' at 0, so that stage's first sub-tab is shown at once.
                Case 10
                    Main_Group.Tabs(3).Selected = True
                    TailGyroStep = 0 '初始化 TailGyroStep
                    Exit Select
            End Select
        End If

        If Main_Group.Tabs(3).Selected = True Then
            Select Case (TailGyroStep)
                Case 0
                    Tail_Gyro_Group.Tabs(0).Selected = True
                    TailGyroStep += 1
                Case 1
                    Tail_Gyro_Group.Tabs(1).Selected = True
                    TailGyroStep += 1
                Case 2
                    Tail_Gyro_Group.Tabs(2).Selected = True
                    TailGyroStep += 1
                Case 3
                    Tail_Gyro_Group.Tabs(3).Selected = True
                    TailGyroStep += 1
                Case 4
                    Tail_Gyro_Group.Tabs(4).Selected = True
                    TailGyroStep += 1
                ' Tail_Gyro_Group tab 5 holds the servo sub-group. Steps 5 and 6 keep tab 5
                ' selected and move only through Tail_Servo_Group's two tabs.
                Case 5
                    Tail_Gyro_Group.Tabs(5).Selected = True
                    Tail_Servo_Group.Tabs(0).Selected = True
                    TailGyroStep += 1
                Case 6
                    Tail_Gyro_Group.Tabs(5).Selected = True
                    Tail_Servo_Group.Tabs(1).Selected = True
                    TailGyroStep += 1
                Case 7
                    Tail_Gyro_Group.Tabs(6).Selected = True
                    TailGyroStep += 1
                Case 8
                    Tail_Gyro_Group.Tabs(7).Selected = True
                    TailGyroStep += 1
                Case 9
                    Tail_Gyro_Group.Tabs(8).Selected = True
                    TailGyroStep += 1
                ' The same pattern applies here: Main tab 4 is selected and the speed block runs
                ' case 0 in this same click.
                Case 10
                    Main_Group.Tabs(4).Selected = True
                    SetSpeedStep = 0
                    Exit Select
            End Select
        End If

        If Main_Group.Tabs(4).Selected = True Then
            Select Case (SetSpeedStep)
                Case 0
                    Set_Speed_Group.Tabs(0).Selected = True
                    SetSpeedStep += 1
                Case 1
                    Set_Speed_Group.Tabs(1).Selected = True
                    SetSpeedStep += 1
                Case 2
                    Set_Speed_Group.Tabs(2).Selected = True
                    SetSpeedStep += 1
                Case 3
                    Main_Group.Tabs(5).Selected = True
                    FlyStyleStep = 0
                    Exit Select
            End Select
        End If

        If Main_Group.Tabs(5).Selected = True Then
            Select Case (FlyStyleStep)
                Case 0
                    Fly_style_setting.Tabs(0).Selected = True
                    FlyStyleStep += 1
                Case 1
                    Fly_style_setting.Tabs(1).Selected = True
                    FlyStyleStep += 1
                Case 2
                    Fly_style_setting.Tabs(2).Selected = True
                    FlyStyleStep += 1
                Case 3
                    Fly_style_setting.Tabs(3).Selected = True
                    FlyStyleStep += 1
                Case 4
                    Fly_style_setting.Tabs(4).Selected = True
                    FlyStyleStep += 1
                Case 5
                    Fly_style_setting.Tabs(5).Selected = True
                    FlyStyleStep += 1
                ' Main tab 6 has no block in this method and FlyStyleStep is not reset. Later
                ' clicks on that tab therefore move no counters or tabs.
                Case 6
                    Main_Group.Tabs(6).Selected = True
                    Exit Select
            End Select
        End If

        ' Cleared only after every stage block has run, including any block that a tab change
        ' earlier in this click reached.
        Stop_Mouse_Click = False
    End Sub


End Class
