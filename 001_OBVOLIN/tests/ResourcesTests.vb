Imports OBVOLIN.My.Resources

''' <summary>
''' Checks that the resources Form2 and its helpers read are present: the per-language texts and
''' tooltips, the manual pages and the images. It also checks that both factory-settings strings
''' split into entries within the ranges the forms accept. Each language is checked by building a
''' Form2 in that language and reading its public fields and tab captions.
''' </summary>
Public Class ResourcesTests
    Public Sub New()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("RUN_FOLDER")
    End Sub

    ' For each language (1 Traditional Chinese, 2 English, 3 Polish, 4 Simplified Chinese): the
    ' tooltip texts its Culture method reads, and the tab captions and page texts it sets.
    <Fact>
    Public Sub EachLanguageResolvesTheTextsItsCultureReads()
        ' How many public Tip_ fields each language leaves non-empty. Polish fills the most, 55.
        Dim TipsRead As New Dictionary(Of Byte, Integer) From {{1, 48}, {2, 48}, {3, 55}, {4, 46}}
        For Each Language As Byte In TipsRead.Keys
            Using Form As Form2 = NewForm2(Language)
                Dim Tips As Integer = 0
                For Each Field As Reflection.FieldInfo In GetType(Form2).GetFields()
                    If Field.Name.StartsWith("Tip_") AndAlso Not String.IsNullOrEmpty(Field.GetValue(Form)) Then Tips += 1
                Next
                Assert.Equal(TipsRead(Language), Tips)
                For Each Group In {Form.Main_Group, Form.Line_Tab_Group, Form.NO_Balance_Sys_Group, Form.Mechical_Gruop, Form.Ele_Group, Form.Tail_Gyro_Group, Form.Tail_Servo_Group, Form.Set_Speed_Group}
                    Assert.DoesNotContain(Group.Tabs, Function(Tab) Tab.Text = "")
                Next
                Assert.NotEqual("", Form.Main_3_2_1_L2.Text)
                Assert.NotEqual("", Form.Main_12_16.Text)
                Assert.NotEqual("", Form.UltraToolTipManager1.GetToolTip(Form.Apply))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ManualPagesAreAbsoluteUrisOfFilesInTheRunFolder()
        ' Each page is an absolute file URI whose local file exists in the run folder and contains
        ' HTML.
        For Each Page As String In {En.Main_1_L2, En.Main_2_1_L2, CH.Main_2_2_L2, TraditionalChineseResources.Main_1_L2, UiStrings.Main_2_2_L2}
            Dim Address As New Uri(Page)
            Assert.True(Address.IsAbsoluteUri And Address.IsFile)
            Assert.Contains("<html>", IO.File.ReadAllText(Address.LocalPath))
        Next
    End Sub

    <Fact>
    Public Sub EveryImageTheCodeShowsResolves()
        For Each Image In {Resources._on, Resources.off, Resources.Status_Yellow, Resources.Status_Green, Resources.Status_Red,
                           Resources._3GX_c, Resources.ch_msg_01, Resources.ch_msg_05, Resources.back_g, Resources.back_b}
            Assert.NotNull(Image)
        Next
    End Sub

    ' Split as Default_Btn_Click splits them, the factory settings give entries 0 to 24 in the
    ' ranges that Open_setting_Click and the value boxes accept.
    <Fact>
    Public Sub FactorySettingsSplitIntoEntriesInRange()
        Dim Ranges As New Dictionary(Of Integer, Integer()) From {
            {0, {0, 5}}, {1, {0, 1}}, {2, {0, 1}}, {16, {30, 100}}, {18, {30, 100}}, {21, {0, 100}}}
        For Each Factory As String In {Resources._default, Resources.default_2}
            ' Text after the last carriage return is cut off before splitting. With no carriage
            ' return at all, InStrRev gives 0, the cut leaves an empty string and the length check
            ' fails.
            Dim Entries() As String = Left(Factory, InStrRev(Factory, vbCr)).Split(","c)
            Assert.True(Entries.Length >= 25)
            For Entry As Integer = 0 To 22
                Dim Value As Integer = CInt(Entries(Entry))
                Dim Range() As Integer = If(Ranges.ContainsKey(Entry), Ranges(Entry), New Integer() {0, 100})
                ' Entry 19 accepts 60 to 100 when typed, or exactly 110, the value its flag
                ' picture sets.
                If Entry = 19 Then Range = New Integer() {60, If(Value = 110, 110, 100)}
                Assert.InRange(Value, Range(0), Range(1))
            Next
            ' Entry 24 is either a plain gain from 0 to 100 or a value from 1000 to 1100, which
            ' the settings test shows as the value minus 1000.
            Dim Gain As Integer = CInt(Entries(24))
            Assert.True((Gain >= 0 And Gain <= 100) Or (Gain >= 1000 And Gain <= 1100), Gain.ToString())
        Next
    End Sub
End Class
