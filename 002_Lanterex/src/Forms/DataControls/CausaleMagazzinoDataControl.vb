' Binds a name text box, a code text box and two combo boxes to the Nome, Codice, Tipo and
' IsCarico fields of the data source, and makes all four read-only whenever editing is not
' allowed. ValidateData rejects a record whose name or code is empty.
Namespace Forms.DataControls
Public Class CausaleMagazzinoDataControl

    Protected Overrides Sub OnDataSourceChanged()

        AddBinding(editNome, "Text", "Nome")
        AddBinding(editCodice, "Text", "Codice")
        ' The combo boxes bind SelectedValue, so Tipo and IsCarico take the selected item's value
        ' rather than its displayed text.
        AddBinding(cboTipo, "SelectedValue", "Tipo")
        AddBinding(cboCarico, "SelectedValue", "IsCarico")

		MyBase.OnDataSourceChanged()
	End Sub

    Protected Overrides Sub OnAllowEditChanged()
        Me.editCodice.ReadOnly = Not Me.AllowEdit
        Me.editNome.ReadOnly = Not Me.AllowEdit
        Me.cboCarico.ReadOnly = Not Me.AllowEdit
        Me.cboTipo.ReadOnly = Not Me.AllowEdit
    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()

        If Me.UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabBackground
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If


    End Sub

    Friend Overrides Function ValidateData() As Boolean

        ' Name is checked before code, so when both are empty only the name message appears and
        ' focus lands on editNome.
        If editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            editNome.Focus()
            Return False
        End If

        If editCodice.Text = "" Then
            MessageBox.Show("E' necessario indicare un codice per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            editCodice.Focus()
            Return False
        End If

        Return True
    End Function


End Class
End Namespace
