' Stand-in for Infragistics' track bar (not to be had here), built on the Windows Forms TrackBar:
' only the members the code calls. Appearance.BackColor colours the bar; BackColor2 (the end of
' Infragistics' gradient) is kept but not drawn.
Namespace UltraWinEditors
	Public Class UltraTrackBar
		Inherits TrackBar

		Public ReadOnly Property Appearance As New TrackBarAppearance(Me)
	End Class

	Public Class TrackBarAppearance
		Private ReadOnly Owner As Control

		Friend Sub New(ByVal Owner As Control)
			Me.Owner = Owner
		End Sub

		Public Property BackColor As Color
			Get
				Return Owner.BackColor
			End Get
			Set(ByVal Value As Color)
				Owner.BackColor = Value
			End Set
		End Property

		Public Property BackColor2 As Color
	End Class
End Namespace

' Stand-in for Infragistics' tooltip manager: the Windows Forms ToolTip.
Namespace UltraWinToolTip
	Public Class UltraToolTipManager
		Inherits ToolTip

		Public Sub New(ByVal Container As ComponentModel.IContainer)
			MyBase.New(Container)
		End Sub
	End Class
End Namespace
