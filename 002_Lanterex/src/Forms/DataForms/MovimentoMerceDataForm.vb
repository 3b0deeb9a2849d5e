' Customizes the goods-movement edit form: editing opens on the general tab with the name field
' focused, pending grid edits are committed before closing, and F12 or F11 print through the
' control's PrintEcr and then save, with F11 also calling Edit again.
Namespace Forms.DataForms
Public Class MovimentoMerceDataForm

    Protected Overrides Sub StartEdition()
        MyBase.StartEdition()
        MovimentoMerceDataControl1.tabMovimento.SelectedTab = MovimentoMerceDataControl1.tabGenerale
        MovimentoMerceDataControl1.editNome.Focus()
    End Sub

    Protected Overrides ReadOnly Property ChildRelation1() As String
        Get
            Return "FK_Movimenti_GiornaleMagazzino"
        End Get
    End Property

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        ' Commits the row grid's pending edit first, so the base closing logic sees it.
        CType(Me.mDataControl, Lanterex.Forms.DataControls.MovimentoMerceDataControl).grdRighe.GridEX.UpdateData()
        MyBase.OnClosing(e)
    End Sub

    Private Sub MovimentoMerceDataForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Saving runs only when PrintEcr returns True, and the key is marked handled either way.
        If e.KeyCode = Keys.F12 Then
            If Me.MovimentoMerceDataControl1.PrintEcr() Then
                Me.UpdateChanges(False)
            End If
            e.Handled = True
            Return
        End If

        If e.KeyCode = Keys.F11 Then
            If Me.MovimentoMerceDataControl1.PrintEcr() Then
                ' Edit is called only if the save succeeds.
                If Me.UpdateChanges(False) Then
                    Me.Edit(Nothing, TemplateEditMode.None, True, True)
                End If
            End If
            e.Handled = True
        End If

    End Sub


End Class
End Namespace
