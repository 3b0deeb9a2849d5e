' Edits one payment-terms record by binding its columns to the form's controls and filling three
' lookup combos from Feature lists. When the data source changes, OnDataSourceChanged registers
' every binding and then hands off to the base class. OnAllowEditChanged locks or unlocks all
' inputs together. CurrentRowChanged then decides separately whether editSconto may be edited,
' based on the documents linked to the current row. ValidateData is checked before data is
' accepted.
Imports Lanterex.Data
Imports Lanterex.vb.Extensions
Imports Lanterex.Forms.DataControls
Imports Lanterex.Features
Imports System.Windows.Forms
Imports Janus.Windows.GridEX

Namespace Forms.DataControls
Public Class PagamentoDataControl

    Protected Overrides Sub OnDataSourceChanged()

        ' Each lookup combo stores the chosen row's Id in a foreign-key column, shows that row's
        ' Nome, and gets its list from the Feature it is given.
        AddBinding(Me.cboModalità, "SelectedValue", "IdModalitàPagamento")
        Me.cboModalità.DisplayMember = "Nome"
        Me.cboModalità.ValueMember = "Id"
        Me.cboModalità.Feature = Feature.Features(ExtendedList.Modalità_Pagamento)

        AddBinding(Me.cboSpese, "SelectedValue", "IdSpesa")
        Me.cboSpese.DisplayMember = "Nome"
        Me.cboSpese.ValueMember = "Id"
        Me.cboSpese.Feature = Feature.Features(ExtendedList.Spese_Accessorie)

        AddBinding(Me.cboBanca, "SelectedValue", "IdBanca")
        Me.cboBanca.DisplayMember = "Nome"
        Me.cboBanca.ValueMember = "Id"
        Me.cboBanca.Feature = Feature.Features(ExtendedList.Banche)

        AddBinding(Me.editNome, "Text", "Nome")
        AddBinding(Me.editRate, "Text", "Rate")
        AddBinding(Me.editSconto, "Value", "Sconto")
        AddBinding(Me.editNote, "Text", "Note")
        AddBinding(Me.cboTipoPrimaRata, "SelectedValue", "TipoPrimaRata")
        AddBinding(Me.cboPeriodoPrimaRata, "SelectedValue", "PeriodoPrimaRata")
        AddBinding(Me.chkInternet, "BindableValue", "IsInternet")
        AddBinding(Me.editInizioScadenze, "Text", "InizioScadenze")
        AddBinding(Me.editPeriodo, "Text", "Periodicità")
        AddBinding(Me.chkFineMese, "BindableValue", "FineMese")
        AddBinding(Me.editGiorniExtra, "BindableValue", "GiorniExtra")


        AddBinding(Me.chkGiorniEsatti, "BindableValue", "GiorniEsatti")


        ' The base handling runs only after every binding above has been added.
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()

        ' Text and combo inputs are locked with ReadOnly. The checkboxes below use AutoCheck
        ' instead, so a click does not toggle them while editing is off.
        Me.editNote.ReadOnly = Not AllowEdit
        Me.editNome.ReadOnly = Not AllowEdit
        Me.editRate.ReadOnly = Not AllowEdit
        Me.editSconto.ReadOnly = Not AllowEdit
        Me.cboModalità.ReadOnly = Not AllowEdit
        Me.cboPeriodoPrimaRata.ReadOnly = Not AllowEdit
        Me.cboTipoPrimaRata.ReadOnly = Not AllowEdit
        Me.chkInternet.AutoCheck = AllowEdit
        Me.editInizioScadenze.ReadOnly = Not AllowEdit
        Me.editPeriodo.ReadOnly = Not AllowEdit
        Me.cboSpese.ReadOnly = Not AllowEdit
        Me.cboBanca.ReadOnly = Not AllowEdit
        Me.chkGiorniEsatti.AutoCheck = AllowEdit
        Me.chkFineMese.AutoCheck = AllowEdit
        Me.editGiorniExtra.ReadOnly = Not AllowEdit

    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()

        If UseTabBackground Then
            ' PlainParent lets the group box take on the background of its parent tab, while Panel
            ' gives it its own panel background.
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PlainParent
        Else
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If

    End Sub

    Friend Overrides Function ValidateData() As Boolean
        ' The checks stop at the first failure and move focus to that control, so an empty name is
        ' reported before a missing modality.
        If Me.editNome.Text = "" Then

            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.editNome.Focus()
            Return False

        ElseIf (Me.cboModalità.SelectedItem Is System.DBNull.Value) Or (Me.cboModalità.SelectedItem Is Nothing) Then
            ' A modality selection that is either DBNull or Nothing counts as missing.
            MessageBox.Show("E' necessario indicare un valore per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.cboModalità.Focus()
            Return False
        End If


        Return True
    End Function

    Protected Overrides Sub CurrentRowChanged(ByVal row As DataRowView)
        ' Se in questo pagamento l'utente sta cercando di modificare gli 
        ' sconti posso bloccargli l'editSconto nel caso uno o più documenti
        ' risultino già collegati a questo pagamento.

        If Me.Feature.CurrentRow.CreateChildView("FK_Pagamenti_Documenti").Count > 0 Then
            ' If the current payment has any child rows through FK_Pagamenti_Documenti, the
            ' discount stays locked. For example, with two linked documents and AllowEdit True,
            ' editSconto is still read-only.
            Me.editSconto.ReadOnly = True
        Else
            ' When no documents are linked, the discount field follows AllowEdit like the other
            ' inputs.
            Me.editSconto.ReadOnly = Not AllowEdit
        End If

    End Sub

End Class
End Namespace
