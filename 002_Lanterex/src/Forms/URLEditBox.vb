Option Explicit On
Imports System.Windows.Forms
Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Tools
Imports System.ComponentModel


Namespace Forms
	''' <summary>
	''' Edit box whose button opens the typed address.
	''' </summary>
	Public Class URLEditBox
		Inherits EditBox

		Public Sub New(ByVal Container As System.ComponentModel.IContainer)
			MyClass.New()

			'Required for Windows.Forms Class Composition Designer support
			Container.Add(Me)
		End Sub

		Public Sub New()
			MyBase.New()

			'This call is required by the Windows Form Designer.
			InitializeComponent()

		End Sub


		Private Sub URLEditBox_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ButtonClick
			Try
				' Process.Start hands the text to the shell, so a web address opens in its default
				' handler; any exception shows an error message instead of escaping the click
				' handler.
				System.Diagnostics.Process.Start(Me.Text)
			Catch ex As Exception
				GenericTools.ShowMessage("Indirizzo non valido", GenericTools.MessageType.ErrorMessage, True)
			End Try
			Return
		End Sub

		Private Sub URLEditBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
			' Selecting all on focus lets typing replace the whole address.
			Me.SelectAll()
		End Sub

	End Class
End Namespace
