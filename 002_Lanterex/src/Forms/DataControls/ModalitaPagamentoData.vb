' Edits a payment-method record by binding a name box, a RiBa checkbox and a PA payment-code combo
' to the data source, switching them between editable and read-only, and refusing validation while
' the name is empty.
Namespace Forms.DataControls
Public Class ModalitàPagamentoDataControl
    Inherits DataControl

    Protected Overrides Sub OnDataSourceChanged()
        AddBinding(editNome, "Text", "Nome")
        AddBinding(chkRiBa, "BindableValue", "IsRiBa")
        AddBinding(cboPagamentoPA, "SelectedValue", "CodicePagamentoPA")

        ' The bindings are added before the base handler runs.
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        editNome.ReadOnly = Not AllowEdit
        ' The checkbox is locked through AutoCheck rather than ReadOnly, so clicks no longer
        ' change its state.
        chkRiBa.AutoCheck = AllowEdit
        cboPagamentoPA.ReadOnly = Not AllowEdit
    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        End If
    End Sub

    Friend Overrides Function ValidateData() As Boolean
        ' Only empty text fails; a name of spaces passes.
        If editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editNome.Focus()
            Return False
        Else
            Return True
        End If
    End Function

End Class
End Namespace
