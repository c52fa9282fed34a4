<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form0
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Lang_List As System.Windows.Forms.ComboBox
    Friend WithEvents Start_Btn As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lang_List = New System.Windows.Forms.ComboBox
        Me.Start_Btn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Lang_List
        '
        Me.Lang_List.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Lang_List.Items.AddRange(New Object() {"繁體中文", "English", "Polski", "简体中文"})
        Me.Lang_List.Location = New System.Drawing.Point(12, 12)
        Me.Lang_List.Name = "Lang_List"
        Me.Lang_List.Size = New System.Drawing.Size(160, 21)
        Me.Lang_List.TabIndex = 0
        '
        'Start_Btn
        '
        Me.Start_Btn.Location = New System.Drawing.Point(180, 11)
        Me.Start_Btn.Name = "Start_Btn"
        Me.Start_Btn.Size = New System.Drawing.Size(80, 23)
        Me.Start_Btn.TabIndex = 1
        Me.Start_Btn.Text = "OK"
        '
        'Form0
        '
        Me.AcceptButton = Me.Start_Btn
        Me.ClientSize = New System.Drawing.Size(272, 46)
        Me.Controls.Add(Me.Lang_List)
        Me.Controls.Add(Me.Start_Btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form0"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "3GX"
        Me.ResumeLayout(False)
    End Sub
End Class
