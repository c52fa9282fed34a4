<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class dWriteFuses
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
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents C_ConfigBytes As System.Windows.Forms.ComboBox
	Public WithEvents CancelButton_Renamed As System.Windows.Forms.Button
	Public WithEvents SendButton As System.Windows.Forms.Button
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(dWriteFuses))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.C_ConfigBytes = New System.Windows.Forms.ComboBox
        Me.CancelButton_Renamed = New System.Windows.Forms.Button
        Me.SendButton = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'dWriteFuses
        '
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Text = "Send Config Settings"
        Me.ClientSize = New System.Drawing.Size(217, 53)
        Me.Location = New System.Drawing.Point(184, 247)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "dWriteFuses"
        Me.Text1.AutoSize = False
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Text1.Size = New System.Drawing.Size(33, 19)
        Me.Text1.Location = New System.Drawing.Point(104, 24)
        Me.Text1.TabIndex = 5
        Me.Text1.Text = "FF"
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.CausesValidation = True
        Me.Text1.Enabled = True
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.HideSelection = True
        Me.Text1.ReadOnly = False
        Me.Text1.MaxLength = 0
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Multiline = False
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text1.TabStop = True
        Me.Text1.Visible = True
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text1.Name = "Text1"
        Me.C_ConfigBytes.Size = New System.Drawing.Size(89, 21)
        Me.C_ConfigBytes.Location = New System.Drawing.Point(8, 24)
        Me.C_ConfigBytes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C_ConfigBytes.TabIndex = 4
        Me.C_ConfigBytes.BackColor = System.Drawing.SystemColors.Window
        Me.C_ConfigBytes.CausesValidation = True
        Me.C_ConfigBytes.Enabled = True
        Me.C_ConfigBytes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.C_ConfigBytes.IntegralHeight = True
        Me.C_ConfigBytes.Cursor = System.Windows.Forms.Cursors.Default
        Me.C_ConfigBytes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C_ConfigBytes.Sorted = False
        Me.C_ConfigBytes.TabStop = True
        Me.C_ConfigBytes.Visible = True
        Me.C_ConfigBytes.Name = "C_ConfigBytes"
        Me.CancelButton_Renamed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton_Renamed.Text = "Close"
        Me.CancelButton_Renamed.Size = New System.Drawing.Size(57, 17)
        Me.CancelButton_Renamed.Location = New System.Drawing.Point(152, 32)
        Me.CancelButton_Renamed.TabIndex = 1
        Me.CancelButton_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton_Renamed.CausesValidation = True
        Me.CancelButton_Renamed.Enabled = True
        Me.CancelButton_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelButton_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelButton_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelButton_Renamed.TabStop = True
        Me.CancelButton_Renamed.Name = "CancelButton_Renamed"
        Me.SendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendButton.Text = "Send"
        Me.SendButton.Size = New System.Drawing.Size(57, 17)
        Me.SendButton.Location = New System.Drawing.Point(152, 8)
        Me.SendButton.TabIndex = 0
        Me.SendButton.BackColor = System.Drawing.SystemColors.Control
        Me.SendButton.CausesValidation = True
        Me.SendButton.Enabled = True
        Me.SendButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SendButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SendButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendButton.TabStop = True
        Me.SendButton.Name = "SendButton"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Text = "Data"
        Me.Label2.Size = New System.Drawing.Size(33, 17)
        Me.Label2.Location = New System.Drawing.Point(104, 8)
        Me.Label2.TabIndex = 3
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Enabled = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.UseMnemonic = True
        Me.Label2.Visible = True
        Me.Label2.AutoSize = False
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2.Name = "Label2"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.Text = "Address"
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.TabIndex = 2
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        Me.Controls.Add(Text1)
        Me.Controls.Add(C_ConfigBytes)
        Me.Controls.Add(CancelButton_Renamed)
        Me.Controls.Add(SendButton)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
