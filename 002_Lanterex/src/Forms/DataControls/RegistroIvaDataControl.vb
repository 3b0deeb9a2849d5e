' Edit panel for a record with name, code, type and two flags: a new data source binds each
' control to a property, AllowEdit switches the controls between editable and locked, and
' ValidateData requires name and code.
Imports Lanterex.Forms

Namespace Forms.DataControls
Public Class RegistroIvaDataControl
    Public Sub New()
        InitializeComponent()
    End Sub


    Protected Overrides Sub OnDataSourceChanged()
        AddBinding(editNome, "Text", "Nome")
        AddBinding(editCodice, "Text", "Codice")
        AddBinding(cboTipoRegistro, "SelectedValue", "Tipo")
        ' Check boxes bind through BindableValue rather than Checked.
        AddBinding(chkEsclusoProRata, "BindableValue", "IsEsclusoProRata")

        AddBinding(chkIntracomunitaria, "BindableValue", "IsIntracomunitaria")
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        editCodice.ReadOnly = Not AllowEdit
        editNome.ReadOnly = Not AllowEdit
        cboTipoRegistro.ReadOnly = Not AllowEdit
        ' Check boxes have no ReadOnly, so turning AutoCheck off stops clicks from toggling them
        ' while they stay visible.
        chkIntracomunitaria.AutoCheck = AllowEdit
        chkEsclusoProRata.AutoCheck = AllowEdit
    End Sub

    ''' <summary>
    ''' Name is checked before code; the first empty one gets a warning and focus, and returns
    ''' False, so each call shows at most one message.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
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

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If
    End Sub

End Class
End Namespace
