' Stand-in for Infragistics' tab control (not to be had here), built on the Windows Forms
' TabControl: only the members the code calls. Pages are added as controls, as on a TabControl;
' Tabs(i) lists them all, hidden ones included, in the order they were added.
Namespace UltraWinTabControl
	Public Class UltraTabControl
		Inherits TabControl

		Private ReadOnly AllTabs As New List(Of UltraTab)

		Public Event ActiveTabChanging(ByVal sender As Object, ByVal e As ActiveTabChangingEventArgs)
		Public Event ActiveTabChanged(ByVal sender As Object, ByVal e As ActiveTabChangedEventArgs)
		Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As SelectedTabChangedEventArgs)

		Public ReadOnly Property Tabs As List(Of UltraTab)
			Get
				Return AllTabs
			End Get
		End Property

		Public ReadOnly Property ActiveTab As UltraTab
			Get
				Return AllTabs.Find(Function(Tab) Tab.Page Is SelectedTab)
			End Get
		End Property

		Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
			MyBase.OnControlAdded(e)
			If Not AllTabs.Exists(Function(Tab) Tab.Page Is e.Control) Then AllTabs.Add(New UltraTab(Me, CType(e.Control, TabPage)))
		End Sub

		' Raised while the tab being left is still the active one.
		Protected Overrides Sub OnDeselecting(ByVal e As TabControlCancelEventArgs)
			MyBase.OnDeselecting(e)
			RaiseEvent ActiveTabChanging(Me, New ActiveTabChangingEventArgs())
		End Sub

		Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
			MyBase.OnSelectedIndexChanged(e)
			RaiseEvent ActiveTabChanged(Me, New ActiveTabChangedEventArgs())
			RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs())
		End Sub
	End Class

	Public Class UltraTab
		Private ReadOnly Owner As UltraTabControl
		Friend ReadOnly Page As TabPage

		Friend Sub New(ByVal Owner As UltraTabControl, ByVal Page As TabPage)
			Me.Owner = Owner
			Me.Page = Page
		End Sub

		Public Property Text As String
			Get
				Return Page.Text
			End Get
			Set(ByVal Value As String)
				Page.Text = Value
			End Set
		End Property

		Public ReadOnly Property Index As Integer
			Get
				Return Owner.Tabs.IndexOf(Me)
			End Get
		End Property

		' A hidden tab leaves the TabControl and comes back at its own place among the shown ones.
		Public Property Visible As Boolean
			Get
				Return Owner.TabPages.Contains(Page)
			End Get
			Set(ByVal Value As Boolean)
				If Value = Visible Then Return
				If Value Then
					Owner.TabPages.Insert(Owner.Tabs.FindAll(Function(Tab) Tab.Index < Index And Tab.Visible).Count, Page)
				Else
					Owner.TabPages.Remove(Page)
				End If
			End Set
		End Property

		Public Property Selected As Boolean
			Get
				Return Owner.SelectedTab Is Page
			End Get
			Set(ByVal Value As Boolean)
				If Value Then Owner.SelectedTab = Page
			End Set
		End Property
	End Class

	Public Class UltraTabPageControl
		Inherits TabPage
	End Class

	Public Class UltraTabSharedControlsPage
		Inherits Panel
	End Class

	Public Class ActiveTabChangingEventArgs
		Inherits EventArgs
	End Class

	Public Class ActiveTabChangedEventArgs
		Inherits EventArgs
	End Class

	Public Class SelectedTabChangedEventArgs
		Inherits EventArgs
	End Class
End Namespace
