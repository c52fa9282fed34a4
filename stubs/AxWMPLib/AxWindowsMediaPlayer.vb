' Plain stand-in for the Windows Media Player COM control (not to be had here): an empty control
' whose Ctlcontrols.play() and stop() are accepted and play nothing.
Public Class AxWindowsMediaPlayer
	Inherits System.Windows.Forms.Control

	Public ReadOnly Property Ctlcontrols As New PlayerControls

	Public Class PlayerControls
		Public Sub play()
		End Sub

		Public Sub [stop]()
		End Sub
	End Class
End Class
