Namespace Forms

	''' <summary>
	''' Classe che implementa l?edit box per l?inserimento degli indirizzi email e 
	''' che permette il richiamo delle procedure che aprono outlook o outlook express
	''' qualora presenti
	''' </summary>
	Public Class EmailEditBox

		Public Sub New()
			InitializeComponent()
		End Sub

		Private Function OpenEmail(ByVal EmailAddress As String, Optional ByVal Subject As String = "", Optional ByVal Body As String = "") As Boolean
			Dim ReturnValue As Boolean = True
			Dim MailTo As String = EmailAddress

			If LCase(Strings.Left(MailTo, 7)) <> "mailto:" Then MailTo = "mailto:" & MailTo
			If Subject <> "" Then MailTo = MailTo & "?subject=" & Subject
			If Body <> "" Then
				MailTo = MailTo & IIf(Subject = "", "?", "&")
				MailTo = MailTo & "body=" & Body
			End If

			' Failing to start a mail handler returns False instead of throwing. The button click
			' ignores the result.
			Try
				Process.Start(MailTo)
			Catch
				ReturnValue = False
			End Try

			Return ReturnValue

		End Function

		Private Sub EmailEditBox_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ButtonClick
			OpenEmail(Me.Text)
		End Sub

		Private Sub EmailEditBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
			MyBase.SelectAll()
		End Sub
    End Class
End Namespace
