<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CH_Msg_01
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Yes_Btn As System.Windows.Forms.Button
    Friend WithEvents No_Btn As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Yes_Btn = New System.Windows.Forms.Button
        Me.No_Btn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(320, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Yes_Btn
        '
        Me.Yes_Btn.Location = New System.Drawing.Point(166, 142)
        Me.Yes_Btn.Name = "Yes_Btn"
        Me.Yes_Btn.Size = New System.Drawing.Size(80, 23)
        Me.Yes_Btn.TabIndex = 0
        '
        'No_Btn
        '
        Me.No_Btn.Location = New System.Drawing.Point(252, 142)
        Me.No_Btn.Name = "No_Btn"
        Me.No_Btn.Size = New System.Drawing.Size(80, 23)
        Me.No_Btn.TabIndex = 1
        Me.No_Btn.Text = "No"
        '
        'Form_CH_Msg_01
        '
        Me.ClientSize = New System.Drawing.Size(344, 177)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Yes_Btn)
        Me.Controls.Add(Me.No_Btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_CH_Msg_01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "3GX"
        Me.ResumeLayout(False)
    End Sub
End Class
