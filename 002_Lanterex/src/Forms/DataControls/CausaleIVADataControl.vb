' Edits one record through bound editors, locks them by edit mode and by whether the record is
' already referenced, and checks field combinations before saving. OnDataSourceChanged binds each
' editor to a column of the current row, then hands off to the base class. OnAllowEditChanged and
' CurrentRowChanged set ReadOnly and AutoCheck on the same rate, share and flag editors, so
' whichever runs last decides their state. ValidateData stops at the first broken rule, shows a
' message and moves focus to the editor at fault.
Namespace Forms.DataControls
Public Class CausaleIVADataControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub OnDataSourceChanged()
        ' Check boxes bind through BindableValue rather than Checked, and the combo through
        ' SelectedValue, so the stored column value follows the selected item rather than its
        ' text.
        AddBinding(Me.editNome, "Text", "Nome")
        AddBinding(Me.editCodice, "Text", "Codice")
        AddBinding(Me.editAliquota, "Value", "Aliquota")
        AddBinding(Me.editIndeducibilità, "Value", "Indeducibilità")
        AddBinding(Me.chkIntracomunitaria, "BindableValue", "IsIntracomunitaria")
        AddBinding(Me.chkNonImponibile, "BindableValue", "IsNonImponibile")
        AddBinding(Me.cboNatura, "SelectedValue", "Natura")
        AddBinding(Me.chkSplitPayment, "BindableValue", "IsSplitPayment")
        AddBinding(Me.chkFatturaElettronica, "BindableValue", "IsFatturaElettronica")

        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        ' Check boxes are locked through AutoCheck set to False, which keeps a click from toggling
        ' them.
        Me.editCodice.ReadOnly = Not MyBase.AllowEdit
        Me.editNome.ReadOnly = Not MyBase.AllowEdit
        Me.editAliquota.ReadOnly = Not MyBase.AllowEdit
        Me.editIndeducibilità.ReadOnly = Not MyBase.AllowEdit
        Me.chkIntracomunitaria.AutoCheck = MyBase.AllowEdit
        Me.chkNonImponibile.AutoCheck = MyBase.AllowEdit
        Me.cboNatura.ReadOnly = Not MyBase.AllowEdit
        Me.chkSplitPayment.AutoCheck = MyBase.AllowEdit
        Me.chkFatturaElettronica.AutoCheck = MyBase.AllowEdit

    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If MyBase.UseTabBackground Then
            gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Tab
        Else
            gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If
    End Sub

    ''' <summary>
    ''' Rules run in order and only the first failure is reported, so a record with an empty name
    ''' and a bad rate shows just the name message.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
        If Me.editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editNome.Focus()
            Return False
        End If
        If Me.editCodice.Text = "" Then
            MessageBox.Show("E' necessario indicare un codice per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editCodice.Focus()
            Return False
        End If
        ' Example: non-taxable ticked with a rate of 22 fails here; the same with a rate of 0
        ' passes.
        If chkNonImponibile.Checked And editAliquota.Value <> 0 Then
            MessageBox.Show("Una causale non imponibile deve avere aliquota pari a zero.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editAliquota.Focus()
            Return False
        End If
        ' A selected item whose text is empty counts as no Natura, so it is allowed with any rate.
        If editAliquota.Value <> 0 AndAlso Me.cboNatura.SelectedItem IsNot Nothing AndAlso Not String.IsNullOrEmpty(Me.cboNatura.SelectedItem.Text) Then
            MessageBox.Show("La Natura può essere impostata solo per Aliquota pari a 0 (per fatturazione elettronica alla Pubblica Amministrazione)", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.cboNatura.Focus()
            Return False
        End If
        ' With the rule above, a non-taxable record can never also carry split payment: it must
        ' have rate 0, and rate 0 with split payment fails here.
        If editAliquota.Value = 0 And chkSplitPayment.Checked Then
            MessageBox.Show("Split Payment può essere impostato solo con Aliquota diversa da zero.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.chkSplitPayment.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' While the type is in use, the rate, non-deductible share and all four flags are frozen,
    ''' regardless of AllowEdit. When it is not in use, the rate, share and all four flags are
    ''' unlocked.
    ''' </summary>
    Protected Overrides Sub CurrentRowChanged(ByVal row As DataRowView)
        ' Name, code and the Natura combo are not touched here, so they keep the state set from
        ' AllowEdit.
        If CheckUso() Then
            editAliquota.ReadOnly = True
            editIndeducibilità.ReadOnly = True
            chkNonImponibile.AutoCheck = False
            chkIntracomunitaria.AutoCheck = False
            chkSplitPayment.AutoCheck = False
            chkFatturaElettronica.AutoCheck = False
        Else
            editAliquota.ReadOnly = False
            editIndeducibilità.ReadOnly = False
            chkIntracomunitaria.AutoCheck = True
            chkNonImponibile.AutoCheck = True
            chkSplitPayment.AutoCheck = True
            chkFatturaElettronica.AutoCheck = True
        End If
    End Sub

    Private Sub chkNonImponibile_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Clearing rate and share to 0 keeps a newly non-taxable record from failing the zero-rate
        ' rule in ValidateData.
        If chkNonImponibile.Checked Then
            editAliquota.Text = 0
            editIndeducibilità.Text = 0
        End If
    End Sub

    Private Function CheckUso() As Boolean
        ' True as soon as any of the three child relations has at least one row for the current
        ' record; OrElse skips the remaining lookups once one is found.
        Return (Feature.CurrentRow.CreateChildView("FK_CausaliIVA_Righe").Count > 0 OrElse _
                Feature.CurrentRow.CreateChildView("FK_CausaliIVA_SpeseDocumenti").Count > 0 OrElse _
                Feature.CurrentRow.CreateChildView("FK_CausaliIVA_IVACassaPrevidenziale").Count > 0)
    End Function

End Class
End Namespace
