Option Explicit On

Imports Janus.Windows.UI.Tab
Imports Janus.Windows.EditControls


Namespace Forms
	''' <summary>
	''' Tab control that focuses the first enabled control of each newly selected page.
	''' </summary>
	Friend Class TabControlWithAutoFocus
		Inherits UITab

		Public Sub New(ByVal Container As System.ComponentModel.IContainer)

			MyClass.New()

			'Required for Windows.Forms Class Composition Designer support
			Container.Add(Me)

		End Sub

		Public Sub New()
			MyBase.New()

			'This call is required by the Component Designer.
			InitializeComponent()

		End Sub


		Private Sub TabControlWithAutoFocus_SelectedTabChanged(ByVal sender As Object, ByVal e As TabEventArgs) Handles MyBase.SelectedTabChanged
			Dim i As Control = Nothing
			' Sender is late-bound, so SelectedTab resolves at run time; with no page selected,
			' focus stays where it was.
			If sender.selectedtab IsNot Nothing Then
				i = GetFirstControl(CType(sender.SelectedTab, Control))
				If i IsNot Nothing Then i.Focus()
			End If
		End Sub

		Private Function GetFirstControl(ByVal container As Control) As Control
			Dim c As Control = Nothing
			Do
				' GetNextControl from Nothing walks forward in tab order; group boxes are searched
				' recursively, and empty ones are skipped like disabled controls, so Nothing means
				' no enabled control.
				c = container.GetNextControl(c, True)
				If TypeOf c Is UIGroupBox Then
					Dim inner As Control = GetFirstControl(c)
					If inner IsNot Nothing Then Return inner
				End If
			Loop While c IsNot Nothing AndAlso (c.Enabled = False OrElse TypeOf c Is UIGroupBox)
			Return c
		End Function

	End Class
End Namespace
