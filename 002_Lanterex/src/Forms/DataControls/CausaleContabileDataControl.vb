' Shows and edits a record's name, code and seven yes/no flags by binding form controls to
' properties of the data source. The inherited DataControl hooks are overridden so that a new data
' source adds the bindings, a change to AllowEdit locks or unlocks every control, and ValidateData
' returns False when the name or code is empty.
Namespace Forms.DataControls
Partial Public Class CausaleContabileDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Bindings are added before the base call; the check boxes bind through BindableValue rather
    ''' than Checked.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()
        MyBase.AddBinding(editNome, "Text", "Nome")
        MyBase.AddBinding(editCodice, "Text", "Codice")
        MyBase.AddBinding(chkAcquisto, "BindableValue", "IsAcquisto")
        MyBase.AddBinding(chkContabile, "BindableValue", "IsContabile")
        MyBase.AddBinding(chkCorrispettivi, "BindableValue", "IsCorrispettivi")
        MyBase.AddBinding(chkPagamentoSospensione, "BindableValue", "IsPagamentoInSospensione")
        MyBase.AddBinding(chkSospensioneAcquisti, "BindableValue", "IsSospensioneAcquisti")
        MyBase.AddBinding(chkSospensioneVendite, "BindableValue", "IsSospensioneVendite")
        MyBase.AddBinding(chkVendita, "BindableValue", "IsVendita")


        MyBase.OnDataSourceChanged()
    End Sub

    ''' <summary>
    ''' With AutoCheck off, clicking a check box no longer toggles it, so the bound flags stay
    ''' unchanged while they are still shown.
    ''' </summary>
    Protected Overrides Sub OnAllowEditChanged()
        editCodice.ReadOnly = Not AllowEdit
        editNome.ReadOnly = Not AllowEdit
        chkAcquisto.AutoCheck = AllowEdit
        chkContabile.AutoCheck = AllowEdit
        chkCorrispettivi.AutoCheck = AllowEdit
        chkPagamentoSospensione.AutoCheck = AllowEdit
        chkSospensioneAcquisti.AutoCheck = AllowEdit
        chkSospensioneVendite.AutoCheck = AllowEdit
        chkVendita.AutoCheck = AllowEdit

    End Sub

    ''' <summary>
    ''' The name is checked before the code, so only the first empty field is reported and given
    ''' focus; text made only of spaces is not empty and passes.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
        If editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            editNome.Focus()
            Return False

        ElseIf editCodice.Text = "" Then
            MessageBox.Show("E' necessario indicare un codice per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            editCodice.Focus()
            Return False

        Else
            Return True

        End If

    End Function

    ''' <summary>
    ''' Switches the group box background between tab-page and panel styles so it matches its
    ''' container.
    ''' </summary>
    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If
    End Sub

End Class
End Namespace
