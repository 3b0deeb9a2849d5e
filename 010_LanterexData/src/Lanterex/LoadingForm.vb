' Loading dialog: callers set Progress and TableName to show a bar value and the table being
' processed, each setter repainting at once; OK and Cancel close it with the matching
' DialogResult.
Imports Lanterex.Data
Namespace Global.Lanterex
<DoNotObfuscate()> Partial Friend Class LoadingForm

  Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Me.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Close()
  End Sub

  Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub

  Friend Property Progress() As Integer
    Get
      Return ProgressBar.Value
    End Get
    Set(ByVal value As Integer)
      ' Value must lie between the bar's Minimum and Maximum, or WinForms throws
      ' ArgumentOutOfRangeException.
      ProgressBar.Value = value
      ' Refresh repaints synchronously, so the change shows even while the caller keeps the UI
      ' thread busy.
      Me.Refresh()
    End Set
  End Property
  Friend Property TableName() As String
    Get
      Return Table.Text
    End Get
    Set(ByVal value As String)
      Table.Text = value
      Me.Refresh()
    End Set
  End Property

End Class
End Namespace
