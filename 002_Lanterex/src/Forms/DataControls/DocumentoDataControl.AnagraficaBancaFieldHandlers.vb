' Copies defaults into the document's fields when the chosen party changes. It also converts the
' transport time for data binding and validates bank fields before computing an IBAN or CIN. When
' the party changes, the address combo is rebound to that party's child addresses. Payment,
' discount, agent, contacts, bank, currency and reference are copied from the party row only when
' the parent form is a visible DocumentoDataForm in edit mode. The IBAN and CIN handlers load the
' field values into the shared mBanche object, then read its computed result. The KeyDown and
' KeyPress handlers share the nonNumberEntered flag to block non-digit keys in ABI and CAB.
Imports Lanterex.Enums

Namespace Forms.DataControls
Partial Public Class DocumentoDataControl
    Inherits DataControl

    ''' <summary>
    ''' Runs on every cboAnagrafica value change. When row is Nothing, only the status bar panel is
    ''' updated.
    ''' </summary>
    Private Sub cboAnagrafica_ValueChanged(ByRef row As System.Data.DataRowView) Handles cboAnagrafica.ValueChanged
        If row IsNot Nothing Then
            ' Addresses are the party row's children through FK_Anagrafiche_Indirizzi. New
            ' documents list only rows with IsAttivo true, while existing documents list every
            ' address, inactive ones included.
            Dim tx As DataView = row.CreateChildView("FK_Anagrafiche_Indirizzi")
            If IsAddNew Then
                tx.RowFilter = "IsAttivo = True"
            Else
                tx.RowFilter = ""
            End If
            ' Read before DataSource is reassigned, because rebinding can change
            ' cboIndirizzi.Value. DBNull here means no address was chosen yet.
            Dim defaultAddressPending As Boolean = (cboIndirizzi.Value Is DBNull.Value)

            Me.cboIndirizzi.DataSource = tx

            ' Outside this guarded state the address list is rebound but no document field is
            ' overwritten.
            If Not Me.ParentForm Is Nothing AndAlso TypeOf Me.ParentForm Is Lanterex.Forms.DataForms.DocumentoDataForm AndAlso Me.ParentForm.Visible AndAlso Me.AllowEdit AndAlso Not Me.IgnoreDataSourceChanges Then
                ' With no addresses the destination checkbox is unchecked, clicking it no longer
                ' toggles it, and the address selection is cleared.
                If tx.Count > 0 Then
                    chkDestinazione.AutoCheck = True
                    chkDestinazione.CheckState = CheckState.Checked
                    ' If no address was chosen, the party's IdIndirizzoPredefinito is used, or the
                    ' first address when that is null. Otherwise the current choice is kept unless
                    ' the rebound list has no selected item.
                    If defaultAddressPending Then
                        If row.Item("IdIndirizzoPredefinito") IsNot DBNull.Value Then
                            cboIndirizzi.Value = row.Item("IdIndirizzoPredefinito")
                        Else
                            cboIndirizzi.SelectedIndex = 0
                        End If
                    Else
                        If cboIndirizzi.SelectedItem Is Nothing Then
                            cboIndirizzi.SelectedIndex = 0
                        End If
                    End If
                Else
                    chkDestinazione.AutoCheck = False
                    chkDestinazione.CheckState = CheckState.Unchecked
                    cboIndirizzi.SelectedItem = Nothing
                End If

                ' Vendita documents take the customer payment and ScontoCliente. Every other
                ' Classe takes the supplier payment and leaves editSconto unchanged.
                If DirectCast(Feature.CurrentRow.Item("Classe"), Documenti.Classe) = Documenti.Classe.Vendita Then
                    Me.cboPagamento.Value = row.Item("IdPagamentoCliente")
                    Me.editSconto.Value = row.Item("ScontoCliente")
                Else
                    Me.cboPagamento.Value = row.Item("IdPagamentoFornitore")
                End If
                Me.cboAgente.Value = row.Item("IdAgente")

                ' Tag holds the party Id. The list starts with a blank entry valued DBNull, then
                ' adds up to two contact names, keyed 1 and 2, skipping null names.
                With cboContatto
                    .Tag = row.Item("Id")
                    .Items.Clear()
                    .Items.Add("", DBNull.Value)
                    If row.Item("Nominativo1Nome") IsNot DBNull.Value Then
                        .Items.Add(CStr(row.Item("Nominativo1Nome")), 1)
                    End If
                    If row.Item("Nominativo2Nome") IsNot DBNull.Value Then
                        .Items.Add(CStr(row.Item("Nominativo2Nome")), 2)
                    End If
                    .SelectedItem = .Items(cboContatto.SelectedValue)
                End With

                ' The party's bank details are copied only when no payment is selected or the
                ' selected payment has no linked BancheRow. Otherwise the bank fields are left
                ' alone.
                If Me.cboPagamento.CurrentRow Is Nothing OrElse CType(Me.cboPagamento.CurrentRow.Row, Lanterex.Data.companyDataSet.PagamentiRow).BancheRow Is Nothing Then
                    SetTextProperty(editBanca, row.Item("BancaNome"))
                    SetTextProperty(editABI, row.Item("BancaABI"))
                    SetTextProperty(editCAB, row.Item("BancaCAB"))
                    SetTextProperty(editCC, row.Item("BancaCC"))
                    SetTextProperty(editCIN, row.Item("BancaCIN"))
                    SetTextProperty(editCIN_EUR, row.Item("CIN_EUR"))
                    SetTextProperty(editCIN_Paese, row.Item("CIN_Paese"))
                    SetTextProperty(Me.editIBAN, row.Item("BancaIBAN"))
                    SetTextProperty(Me.editBIC, row.Item("BancaBIC"))
                End If
                ' The currency changes only when the party has one, but the reference is always
                ' overwritten and blanked when null.
                If row.Item("IdValuta") IsNot DBNull.Value Then
                    Me.cboValuta.Value = row.Item("IdValuta")
                End If
                If row.Item("RiferimentoAmministrazione") IsNot DBNull.Value Then
                    editRiferimentoAmministrazione.Text = CStr(row.Item("RiferimentoAmministrazione"))
                Else
                    editRiferimentoAmministrazione.Text = ""
                End If
            End If
        End If
        ' Runs even when row is Nothing, so the panel mirrors the inner combo's current text.
        statusBar.Panels("Anagrafica").Text = Me.cboAnagrafica.cboAnagrafica.Text
    End Sub

    ''' <summary>
    ''' Binding Format handler: a TimeSpan is shown as today's date at that time, e.g. 14:30:00
    ''' becomes today 14:30:00. The Days part of the TimeSpan is dropped, and any other value passes
    ''' through unchanged.
    ''' </summary>
    Private Sub OraTrasporto_Format(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        If e.Value IsNot DBNull.Value AndAlso TypeOf e.Value Is TimeSpan AndAlso e.DesiredType Is GetType(DateTime) Then
            Dim ts As TimeSpan = CType(e.Value, TimeSpan)
            e.Value = New DateTime(Now.Year, Now.Month, Now.Day, ts.Hours, ts.Minutes, ts.Seconds)
        End If
    End Sub

    ''' <summary>
    ''' Binding Parse handler, the reverse of OraTrasporto_Format: only hour, minute and second are
    ''' kept, so the date part and milliseconds are discarded.
    ''' </summary>
    Private Sub OraTrasporto_Parse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        If e.Value IsNot DBNull.Value AndAlso TypeOf e.Value Is DateTime AndAlso e.DesiredType Is GetType(TimeSpan) Then
            Dim dt As DateTime = CType(e.Value, DateTime)
            e.Value = New TimeSpan(dt.Hour, dt.Minute, dt.Second)
        End If
    End Sub

    Private Sub editEnasarco_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editEnasarco.Leave
        ' Computes (editMerceScontata − editScontoIncondizionato) × editEnasarco, rounded to 2
        ' decimals away from zero. For example, (150.50 − 0.50) × 0.0133 = 1.995, which becomes
        ' 2.00. The result is recomputed only when editEnasarco loses focus.
        editEnasarcoImporto.Value = Decimal.Round(CDec((Me.editMerceScontata.Value - Me.editScontoIncondizionato.Value) * Me.editEnasarco.Value), 2, MidpointRounding.AwayFromZero)
    End Sub

    ''' <summary>
    ''' When editing is not allowed, it only beeps. Otherwise ABI, CAB, account, CIN Paese and CIN
    ''' are checked in that order, and the first empty field gets a message and the focus.
    ''' </summary>
    Private Sub editIBAN_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles editIBAN.ButtonClick
        If Not Me.AllowEdit Then
            Beep()
            Exit Sub
        End If
        If String.IsNullOrEmpty(Me.editABI.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice ABI valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editABI.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(Me.editCAB.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice CAB valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editCAB.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(Me.editCC.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un numero di conto corrente.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editCC.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(Me.editCIN_Paese.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice CIN Paese valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editCIN_Paese.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(Me.editCIN.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice CIN valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editCIN.Focus()
            Exit Sub
        End If
        ' The five values are written onto the shared mBanche before CalcolaIBAN is read, and the
        ' result replaces the IBAN text.
        With Me.mBanche
            .ABI = Me.editABI.Text
            .CAB = Me.editCAB.Text
            .ContoCorrente = Me.editCC.Text
            .Paese = Me.editCIN_Paese.Text
            .CIN = Me.editCIN.Text
            Me.editIBAN.Text = .CalcolaIBAN
        End With
    End Sub

    ''' <summary>
    ''' A CIN needs only ABI, CAB and account; CIN Paese is not checked.
    ''' </summary>
    Private Sub editCIN_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCIN.ButtonClick
        If Not Me.AllowEdit Then
            Beep()
            Exit Sub
        End If
        If String.IsNullOrEmpty(Me.editABI.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice ABI valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editABI.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(Me.editCAB.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice CAB valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editCAB.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(Me.editCC.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un numero di conto corrente valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editCC.Focus()
            Exit Sub
        End If
        ' An account number that is not 12 letters/digits, e.g. 10 characters, asks for
        ' confirmation with No as the default. No returns focus to the account field, and Yes
        ' computes anyway.
        If Me.editCC.Text.Length <> 12 OrElse Not Lanterex.Tools.GenericTools.IsNumericOrAlphabetical(Me.editCC.Text) Then
            If MessageBox.Show("Il numero di conto corrente standard dovrebbe essere composto da 12 caratteri, solo lettere e/o numeri. Il calcolo del codice CIN di un numero di c/c di lunghezza diversa da 12 o composto da caratteri diversi da lettere e/o numeri potrebbe fornire un risultato non attendibile. Proseguire comunque?", "Numero c/c fuori standard", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
                Me.editCC.Focus()
                Exit Sub
            End If
        End If
        ' Only ABI, CAB and account are set here, so Paese and CIN on mBanche keep whatever an
        ' earlier IBAN calculation left.
        With Me.mBanche
            .ABI = Me.editABI.Text
            .CAB = Me.editCAB.Text
            .ContoCorrente = Me.editCC.Text
            Me.editCIN.Text = .CalcolaCin
        End With
    End Sub

    ''' <summary>
    ''' KeyDown runs before KeyPress for the same key and sets the flag that KeyPress reads.
    ''' </summary>
    Private Sub OnKeyDownEvent(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCAB.KeyDown, editABI.KeyDown
        'Indica non solo se il tasto premuto è un Backspace, ma anche se è un tasto appartenente a una delle due righe della fila di numeri sulla tastiera
        nonNumberEntered = False
        ' A top-row digit pressed with Shift counts as non-numeric because it types a symbol.
        ' Numpad digits and Backspace are allowed.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 OrElse e.Shift Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then nonNumberEntered = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Setting Handled discards the character, so ABI and CAB accept only the keys KeyDown let
    ''' through.
    ''' </summary>
    Private Sub OnKeyPressEvent(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles editCAB.KeyPress, editABI.KeyPress
        'If Canceled then eat keystroke
        If nonNumberEntered = True Then
            ' Stop the character from being entered into the control since it is non-numerical.
            e.Handled = True
        End If
    End Sub

End Class
End Namespace
