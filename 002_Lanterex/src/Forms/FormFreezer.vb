' Covers a form's client area with a screenshot held in a picture box, so that changes made
' underneath stay hidden until it is unfrozen. Freeze and Unfreeze nest through a shared counter.
' Only the first Freeze takes the snapshot, and only the matching last Unfreeze, or a forced one
' as in Dispose, removes the cover and frees it.
Namespace Forms

	Friend Class FormFreezer
		Implements IDisposable

		Private Form As Form
		Private PictureBox As PictureBox
		Private FreezeCount As Integer = 0
		Private panel As Janus.Windows.UI.Dock.UIPanelGroup

		Public Sub New(form As Form, Optional freezeIt As Boolean = False, Optional panelGroup As Janus.Windows.UI.Dock.UIPanelGroup = Nothing)
			Me.Form = form
			If panelGroup IsNot Nothing Then panel = panelGroup
			If freezeIt Then Me.Freeze()
		End Sub

		Public Sub Freeze()
			FreezeCount += 1
			' Nested calls only count: after two Freezes, two Unfreezes are needed before the
			' cover goes away.
			If FreezeCount > 1 Then Exit Sub

			PictureBox = New PictureBox()
			PictureBox.SizeMode = PictureBoxSizeMode.AutoSize
			Dim g As Graphics = Form.CreateGraphics
			Dim rect = Form.ClientRectangle
			PictureBox.Image = New Bitmap(rect.Width, rect.Height, g)
			g.Dispose()

			g = Graphics.FromImage(PictureBox.Image)
			' The copy comes from the screen, so any window overlapping the form at that moment is
			' captured as well.
			g.CopyFromScreen(Form.PointToScreen(New Point(rect.Left, rect.Top)), New Point(0, 0), New Size(rect.Width, rect.Height))
			g.Dispose()

			Form.Controls.Add(PictureBox)
			PictureBox.BringToFront()

		End Sub

		Public Sub Unfreeze(Optional force As Boolean = False)
			' An Unfreeze with no matching Freeze is ignored, which keeps the counter from going
			' negative.
			If FreezeCount = 0 Then Exit Sub
			FreezeCount -= 1
			' Force drops any nesting depth straight to zero.
			If force Then FreezeCount = 0
			If FreezeCount > 0 Then Exit Sub
			Form.Controls.Remove(PictureBox)
			If PictureBox.Image IsNot Nothing Then PictureBox.Image.Dispose()
			PictureBox.Dispose()
			PictureBox = Nothing
		End Sub

		Public ReadOnly Property IsFrozen As Boolean
			Get
				Return FreezeCount > 0
			End Get
		End Property

		Public Overridable Sub Dispose() Implements IDisposable.Dispose
			Me.Unfreeze(True)
		End Sub

	End Class

End Namespace
