<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class dSelectDevice
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents picIcon As System.Windows.Forms.PictureBox
	Public WithEvents C_Cancel As System.Windows.Forms.Button
	Public WithEvents C_Select As System.Windows.Forms.Button
	Public WithEvents Cm_DevList As System.Windows.Forms.ComboBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(dSelectDevice))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.picIcon = New System.Windows.Forms.PictureBox
        Me.C_Cancel = New System.Windows.Forms.Button
        Me.C_Select = New System.Windows.Forms.Button
        Me.Cm_DevList = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'dSelectDevice
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Text = "Select Microchip PIC Microcontroller"
        Me.ClientSize = New System.Drawing.Size(222, 54)
        Me.Location = New System.Drawing.Point(3, 19)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "dSelectDevice"
        Me.picIcon.Size = New System.Drawing.Size(32, 32)
        Me.picIcon.Location = New System.Drawing.Point(8, 8)
        Me.picIcon.Image = CType(resources.GetObject("picIcon.Image"), System.Drawing.Image)
        Me.picIcon.TabIndex = 3
        Me.picIcon.Dock = System.Windows.Forms.DockStyle.None
        Me.picIcon.BackColor = System.Drawing.SystemColors.Control
        Me.picIcon.CausesValidation = True
        Me.picIcon.Enabled = True
        Me.picIcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.picIcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picIcon.TabStop = True
        Me.picIcon.Visible = True
        Me.picIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picIcon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.picIcon.Name = "picIcon"
        Me.C_Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C_Cancel.Text = "Cancel"
        Me.C_Cancel.Size = New System.Drawing.Size(73, 17)
        Me.C_Cancel.Location = New System.Drawing.Point(144, 32)
        Me.C_Cancel.TabIndex = 2
        Me.C_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.C_Cancel.CausesValidation = True
        Me.C_Cancel.Enabled = True
        Me.C_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.C_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C_Cancel.TabStop = True
        Me.C_Cancel.Name = "C_Cancel"
        Me.C_Select.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C_Select.Text = "Select"
        Me.C_Select.Size = New System.Drawing.Size(73, 17)
        Me.C_Select.Location = New System.Drawing.Point(56, 32)
        Me.C_Select.TabIndex = 1
        Me.C_Select.BackColor = System.Drawing.SystemColors.Control
        Me.C_Select.CausesValidation = True
        Me.C_Select.Enabled = True
        Me.C_Select.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_Select.Cursor = System.Windows.Forms.Cursors.Default
        Me.C_Select.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C_Select.TabStop = True
        Me.C_Select.Name = "C_Select"
        Me.Cm_DevList.Size = New System.Drawing.Size(161, 21)
        Me.Cm_DevList.Location = New System.Drawing.Point(56, 8)
        Me.Cm_DevList.Items.AddRange(New Object(){"Auto Detect Device", "PIC18F452", "PIC18F252", "PIC18F442", "PIC18F242", "PIC18F8720"})
        Me.Cm_DevList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cm_DevList.TabIndex = 0
        Me.Cm_DevList.BackColor = System.Drawing.SystemColors.Window
        Me.Cm_DevList.CausesValidation = True
        Me.Cm_DevList.Enabled = True
        Me.Cm_DevList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cm_DevList.IntegralHeight = True
        Me.Cm_DevList.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cm_DevList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cm_DevList.Sorted = False
        Me.Cm_DevList.TabStop = True
        Me.Cm_DevList.Visible = True
        Me.Cm_DevList.Name = "Cm_DevList"
        Me.Controls.Add(picIcon)
        Me.Controls.Add(C_Cancel)
        Me.Controls.Add(C_Select)
        Me.Controls.Add(Cm_DevList)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
