' Turns a multi-column combo into a right-aligned numeric entry box with auto-complete off. On
' focus, if an edit round is armed, the text is reformatted from the value with the configured
' number of decimals and selected. KeyDown records whether the numeric-keypad decimal key was
' pressed, which KeyPress reads next to filter and rewrite characters against the current
' culture's separators and signs. EditionStarted starts True and is cleared after each focus, so
' StartEdition must be called to re-arm reformatting.
Imports Lanterex.Tools

Namespace Forms

    Public Class NumericMultiColumnCombo
        Inherits Janus.Windows.GridEX.EditControls.MultiColumnCombo

        Private _decimalChar As Boolean = False
        Public EditionStarted As Boolean = True

        Public Sub New()
            MyBase.New()
            MyBase.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
            MyBase.AutoComplete = False
        End Sub

        Public Sub StartEdition()
            EditionStarted = True
        End Sub

        Private Sub NumericMultiColumnCombo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
            ' Reformatting happens only in an armed round; later focus changes keep the user's
            ' text as typed.
            If EditionStarted Then Me.Text = CDec(Me.Value).ToString("n" & GenericTools.Preferenze().Decimali)
            MyBase.SelectAll()
            Me.EditionStarted = False
        End Sub

        Private Sub NumericMultiColumnCombo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
            ' KeyDown runs before KeyPress for the same key, so this flag describes the character
            ' KeyPress is about to handle.
            _decimalChar = e.KeyCode = Keys.Decimal
        End Sub

        Private Sub NumericMultiColumnCombo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
            If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
                If e.KeyChar <> Application.CurrentCulture.NumberFormat.CurrencyDecimalSeparator AndAlso _
                    e.KeyChar <> Application.CurrentCulture.NumberFormat.CurrencyGroupSeparator AndAlso _
                    e.KeyChar <> Application.CurrentCulture.NumberFormat.PositiveSign AndAlso _
                    e.KeyChar <> Application.CurrentCulture.NumberFormat.NegativeSign Then
                    e.Handled = True
                End If
            End If

            ' A keypad decimal key that yields the group separator is rewritten to the decimal
            ' separator.
            If e.KeyChar = Application.CurrentCulture.NumberFormat.CurrencyGroupSeparator AndAlso _decimalChar Then
                e.KeyChar = CChar(Application.CurrentCulture.NumberFormat.CurrencyDecimalSeparator)
            ElseIf (e.KeyChar = Application.CurrentCulture.NumberFormat.CurrencyGroupSeparator AndAlso Not _decimalChar) Then
                ' A group separator is refused as the first character, meaning the text is empty
                ' or fully selected and about to be replaced.
                If Me.Text.Length = 0 OrElse (MyBase.SelectionLength = Me.Text.Length) Then
                    e.Handled = True
                End If
            End If
            Dim iDec As Integer = Me.Text.IndexOf(Application.CurrentCulture.NumberFormat.CurrencyDecimalSeparator)
            If e.KeyChar = Application.CurrentCulture.NumberFormat.CurrencyDecimalSeparator Then
                ' A second decimal separator is refused unless the whole text is selected and will
                ' be replaced.
                If iDec > -1 AndAlso MyBase.SelectionLength <> Me.Text.Length Then
                    e.Handled = True
                End If
            End If
            If Not Char.IsControl(e.KeyChar) AndAlso iDec > -1 Then
                ' With 2 decimals, text "1.23" and the caret at 4, 4 - 1 = 3 > 2 blocks the key; a
                ' caret before the separator gives a negative offset and never blocks.
                If ((MyBase.SelectionStart - iDec) > GenericTools.Preferenze().Decimali) Then e.Handled = True
            End If
        End Sub

        Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
            ' Returning False means Up and Down are not taken as dialog navigation keys.
            If (keyData = Keys.Down OrElse keyData = Keys.Up) Then
                Return False
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

    End Class

End Namespace
