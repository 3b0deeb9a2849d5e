' Validates and saves a contact record edited across several tabs, and handles the drag-and-drop
' and bank-code helpers behind its fields. ValidateData runs an ordered chain of checks: hard
' failures block the save, while warnings ask whether to continue. When a check fails, it switches
' to the offending tab, focuses the field and returns False. The mBanche field holds bank
' coordinates and is shared by the CIN check, the IBAN check and the two button handlers, each of
' which loads ABI, CAB and account into it before calculating. The nonNumberEntered field carries
' a per-keystroke decision from KeyDown to KeyPress for the ABI and CAB boxes.
Imports Lanterex.Tools
Imports Lanterex.Tools.GenericTools

Namespace Forms.DataControls
Partial Public Class AnagraficaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    ''' <summary>
    ''' Returns True only when every check passes or the user accepts every warning. Checks run in a
    ''' fixed order, and the first one that fails ends the method, so later fields are not examined
    ''' until earlier ones are fixed.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
        ' At least one of the five role checkboxes must be ticked; focus goes to the customer box
        ' as the default choice.
        If Not (chkAgente.Checked OrElse chkCapoArea.Checked OrElse chkCliente.Checked OrElse chkFornitore.Checked OrElse chkVettore.Checked) Then
            MessageBox.Show("E' necessario indicare almeno un tipo per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabAnagrafica.SelectedIndex = 0
            chkCliente.Focus()
            Return False
        ElseIf editRagione1.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabAnagrafica.SelectedIndex = 0
            editRagione1.Focus()
            Return False
        ElseIf Not String.IsNullOrEmpty(editPartitaIVA.Text) AndAlso Not GenericTools.ControllaPartitaIVA(editPartitaIVA.Text, False) AndAlso MessageBox.Show("Partita IVA non corretta. Continuare lo stesso?", "Partita IVA non corretta", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
            tabAnagrafica.SelectedIndex = 0
            editPartitaIVA.Focus()
            Return False
        ElseIf Not String.IsNullOrEmpty(editCodFisc.Text) AndAlso (editCodFisc.Text <> editPartitaIVA.Text) AndAlso Not GenericTools.ControllaCodiceFiscale(editCodFisc.Text, True) AndAlso MessageBox.Show("Codice Fiscale non corretto. Continuare lo stesso?", "Codice fiscale non corretto", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
            tabAnagrafica.SelectedIndex = 0
            editCodFisc.Focus()
            Return False
        ElseIf Not editContoVendita.ValidateConto() Then
            MessageBox.Show(editContoVendita.ErrorDescrition, "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabAnagrafica.SelectedTab = tabVendita
            editContoVendita.Focus()
            Return False
        ElseIf Not String.IsNullOrEmpty(editContoVendita.Text) AndAlso DataProvider.Exist(DataProvider.ActiveCompanyId, "SchedeClienti", String.Format("Conto = '{0}'", Replace(CStr(editContoVendita.InnerConto), "'", "''")), CInt(editIdVendita.Text), Lanterex.Data.DataProvider.DuplicateId.Skip) Then
            MessageBox.Show("Conto già utilizzato nel piano dei conti.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabAnagrafica.SelectedTab = tabVendita
            editContoVendita.Focus()
            Return False
        ElseIf Not String.IsNullOrEmpty(editContoAcquisto.Text) AndAlso DataProvider.Exist(DataProvider.ActiveCompanyId, "SchedeFornitori", String.Format("Conto = '{0}'", Replace(CStr(editContoAcquisto.InnerConto), "'", "''")), CInt(editIdAcquisto.Text), Lanterex.Data.DataProvider.DuplicateId.Skip) Then
            MessageBox.Show("Conto già utilizzato nel piano dei conti.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabAnagrafica.SelectedTab = tabAcquisto
            editContoAcquisto.Focus()
            Return False
        ElseIf Not ValidateDuplicati(Me, editCodice) Then
            MessageBox.Show("Codice non univoco. E' già presente una anagrafica con questo codice.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabAnagrafica.SelectedIndex = 0
            editCodice.Focus()
            Return False
        ElseIf Not ValidateDuplicati(Me, editPartitaIVA) AndAlso MessageBox.Show("Partita IVA non univoca. E' già presente una anagrafica con questa Partita IVA. Si desidera proseguire comunque?", "Partita IVA duplicata", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
            tabAnagrafica.SelectedIndex = 0
            editPartitaIVA.Focus()
            Return False
        ElseIf Not ValidateDuplicati(Me, editCodFisc) AndAlso MessageBox.Show("Codice Fiscale non univoco. E' già presente una anagrafica con questo Codice Fiscale. Si desidera proseguire comunque?", "Codice Fiscale duplicato", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
            tabAnagrafica.SelectedIndex = 0
            editCodFisc.Focus()
            Return False
        Else
            ' CIN is verified only when entered. ABI, CAB and account are copied into mBanche
            ' first, because VerificaCin works from the coordinates already stored there.
            If Not String.IsNullOrEmpty(editCIN.Text) Then
                mBanche.ABI = editABI.Text
                mBanche.CAB = editCAB.Text
                mBanche.ContoCorrente = editCC.Text
                If Not mBanche.VerificaCin(editCIN.Text) Then
                    MessageBox.Show("Il codice CIN non è corretto rispetto rispetto alle coordinate bancarie inserite.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    tabAnagrafica.SelectedTab = tabBanca
                    editCIN.Focus()
                    Return False
                End If
            End If
            ' Both addresses are optional; only non-empty values go through ValidateEmail.
            If Not String.IsNullOrEmpty(editMail.Text) AndAlso Not ValidateEmail(editMail.Text) Then
                MessageBox.Show("La mail inserita non sembra essere un indirizzo mail valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                tabAnagrafica.SelectedIndex = 0
                editMail.Focus()
                Return False
            ElseIf Not String.IsNullOrEmpty(editPEC.Text) AndAlso Not ValidateEmail(editPEC.Text) Then
                MessageBox.Show("La PEC inserita non sembra essere un indirizzo mail valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                tabAnagrafica.SelectedIndex = 0
                editPEC.Focus()
                Return False
            Else
                ' An empty IBAN skips every IBAN check and goes straight to Return True.
                If Not String.IsNullOrEmpty(editIBAN.Text) Then
                    If Not mBanche.CheckIBAN(editIBAN.Text) Then
                        MessageBox.Show("Il codice IBAN non è corretto.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        tabAnagrafica.SelectedTab = tabBanca
                        editIBAN.Focus()
                        Return False
                    Else
                        ' errorMessage stays empty unless a component mismatch is found below, and
                        ' an empty message lets validation pass.
                        Dim errorMessage As String = String.Empty
                        ' Only IBANs starting with IT are cross-checked against the separate
                        ' fields; any other IBAN only has to pass CheckIBAN.
                        If editIBAN.Text.StartsWith("IT") Then
                            mBanche.ABI = editABI.Text
                            mBanche.CAB = editCAB.Text
                            mBanche.ContoCorrente = editCC.Text
                            mBanche.CIN = editCIN.Text
                            mBanche.Paese = editCIN_Paese.Text

                            Dim calculated As String = mBanche.CalcolaIBAN()
                            ' A mismatch with the IBAN rebuilt from the fields triggers a
                            ' component-by-component comparison to name the differing part.
                            If editIBAN.Text <> calculated Then
                                ' The slices follow the Italian layout: offset 4 holds the CIN (1
                                ' char), 5–9 the ABI, 10–14 the CAB, and 15–26 the 12-char
                                ' account.
                                Dim parts As String = editIBAN.Text
                                Dim cin As String = parts.Substring(4, 1)
                                Dim abi As String = parts.Substring(5, 5)
                                Dim cab As String = parts.Substring(10, 5)
                                Dim cc As String = parts.Substring(15, 12)

                                ' Only the first differing component is reported, in the order
                                ' ABI, CAB, CIN, account. An empty field is never compared, so a
                                ' mismatch can leave errorMessage empty.
                                If Not String.IsNullOrEmpty(editABI.Text) AndAlso abi <> editABI.Text Then
                                    errorMessage = "Il codice IBAN non è corretto rispetto al codice ABI indicato."
                                ElseIf Not String.IsNullOrEmpty(editCAB.Text) AndAlso cab <> editCAB.Text Then
                                    errorMessage = "Il codice IBAN non è corretto rispetto al codice CAB indicato."
                                ElseIf Not String.IsNullOrEmpty(editCIN.Text) AndAlso cin <> editCIN.Text Then
                                    errorMessage = "Il codice IBAN non è corretto rispetto al codice CIN indicato."
                                ElseIf Not String.IsNullOrEmpty(editCC.Text) AndAlso cc <> editCC.Text Then
                                    errorMessage = "Il codice IBAN non è corretto rispetto al numero di conto corrente indicato."
                                End If
                            End If
                        End If
                        If Not String.IsNullOrEmpty(errorMessage) Then
                            ' Button2 makes No the default, so pressing Enter cancels the save.
                            If MessageBox.Show(errorMessage & " Si desidera proseguire comunque?", "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                                tabAnagrafica.SelectedTab = tabBanca
                                editIBAN.Focus()
                                Return False
                            End If
                        End If
                    End If
                End If
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Discards pending edits on the address, sales and purchase tables before the base undo runs.
    ''' </summary>
    Friend Overrides Sub UndoChanges()
        Dim dv As DataView = CType(grdIndirizzi.GridEX.DataSource, DataView)
        dv.Table.RejectChanges()
        ' RejectChanges does not clear row errors set during validation, so each row still in the
        ' view is cleared by hand.
        For Each dr As DataRowView In dv
            dr.Row.RowError = String.Empty
        Next
        mDvVendite.Table.RejectChanges()
        mDvAcquisti.Table.RejectChanges()
        MyBase.UndoChanges()
    End Sub

    ''' <summary>
    ''' Saves the contact with its addresses (the rows of grdIndirizzi) and its sales and purchase sheets.
    ''' </summary>
    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
        ' Pending grid and bound-control edits are committed first, so their values reach the
        ' DataTables before UpdateCompany writes the four tables. Skipping this would save stale
        ' values. Deletion is left entirely to the base class.
        If Not deleting Then
            grdIndirizzi.GridEX.UpdateData()
            BindingContext(mDvVendite).EndCurrentEdit()
            BindingContext(mDvAcquisti).EndCurrentEdit()
            UpdateCompany(Lanterex.Data.DataProvider.DataKeys.Anagrafiche, Lanterex.Data.DataProvider.DataKeys.Indirizzi, Lanterex.Data.DataProvider.DataKeys.SchedeClienti, Lanterex.Data.DataProvider.DataKeys.SchedeFornitori)
        Else
            MyBase.UpdateChanges(deleting)
        End If
    End Sub

    ''' <summary>
    ''' This column is the one the base class uses to show the record; it is also the first line of
    ''' the default-address label.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayField() As String
        Get
            Return "RagioneSociale1"
        End Get
    End Property

    ''' <summary>
    ''' Starts a copy drag carrying the grid's current bound row; the label's drop handlers accept
    ''' it only when it is a DataRowView.
    ''' </summary>
    Private Sub IndirizziRowDrag(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowDragEventArgs)
        If grdIndirizzi.GridEX.GetRow IsNot Nothing AndAlso grdIndirizzi.GridEX.GetRow.DataRow IsNot Nothing Then
            grdIndirizzi.GridEX.DoDragDrop(grdIndirizzi.GridEX.GetRow.DataRow, DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Stores the dropped address Id as the default address and redraws the label from that same
    ''' row.
    ''' </summary>
    Private Sub lblIndirizzoPredefinito_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lblIndirizzoPredefinito.DragDrop
        If e.Data.GetDataPresent(GetType(DataRowView)) Then
            Dim DR As DataRowView = CType(e.Data.GetData(GetType(DataRowView)), DataRowView)
            editIndirizzoPredefinito.Value() = DR!Id
            BuildIndirizzoPredefinito(DR.Row)
        End If
    End Sub

    Private Sub lblIndirizzoPredefinito_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lblIndirizzoPredefinito.DragOver
        ' Advertising Copy only for DataRowView payloads makes other drag data show the no-drop
        ' cursor.
        If e.Data.GetDataPresent(GetType(DataRowView)) Then e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Builds a label of up to three parts: name and street each on their own line after a line
    ''' feed, then CAP, locality and province separated by spaces. For example, name "A", no street,
    ''' CAP "20100", locality "Milano" and no province give "A", a line feed and "20100 Milano ".
    ''' Trim then removes the trailing space.
    ''' </summary>
    Private Sub BuildIndirizzoPredefinito(ByVal row As DataRow)
        Dim indirizzo As String = String.Empty
        If Not String.IsNullOrEmpty(row!RagioneSociale1.ToString) Then indirizzo = row!RagioneSociale1.ToString & Chr(10)
        If Not String.IsNullOrEmpty(row!Indirizzo.ToString) Then indirizzo &= row!Indirizzo.ToString & Chr(10)
        If Not String.IsNullOrEmpty(row!Cap.ToString) Then indirizzo &= row!Cap.ToString & Chr(32)
        If Not String.IsNullOrEmpty(row("Località").ToString) Then indirizzo &= row("Località").ToString & Chr(32)
        If Not String.IsNullOrEmpty(row!Provincia.ToString) Then indirizzo &= row!Provincia.ToString
        lblIndirizzoPredefinito.Text = indirizzo.Trim
    End Sub

    Private Sub IndirizzoValueChanged(ByVal row As DataRow)
        ' Follows the FK_Indirizzi_Anagrafiche relation to the parent row; the label is built from
        ' that parent, and it is cleared when there is none.
        Dim rowAnagrafica As DataRow = row.GetParentRow("FK_Indirizzi_Anagrafiche")
        If Not rowAnagrafica Is Nothing Then
            BuildIndirizzoPredefinito(rowAnagrafica)
        Else
            lblIndirizzoPredefinito.Text = String.Empty
        End If
    End Sub

    Private Sub editIndirizzoPredefinito_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editIndirizzoPredefinito.ValueChanged
        ' The guard skips the refresh while no feature or current row is available.
        If Me.Feature IsNot Nothing AndAlso Me.Feature.CurrentRow IsNot Nothing Then IndirizzoValueChanged(Me.Feature.CurrentRow.Row)
    End Sub

    Private Sub btnSvuotaIndirizzo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSvuotaIndirizzo.Click
        If Me.Feature IsNot Nothing AndAlso Me.Feature.CurrentRow IsNot Nothing Then
            ' DBNull clears the stored default-address reference; the label is cleared directly as
            ' well.
            editIndirizzoPredefinito.Value() = DBNull.Value
            lblIndirizzoPredefinito.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the IBAN from the separate fields. Every field, including the country code and CIN,
    ''' must be non-empty, and only emptiness is checked here. A read-only form only beeps.
    ''' </summary>
    Private Sub editIBAN_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles editIBAN.ButtonClick
        If Not Me.AllowEdit Then
            Beep()
            Exit Sub
        ElseIf String.IsNullOrEmpty(editABI.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice ABI valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editABI.Focus()
            Exit Sub
        ElseIf String.IsNullOrEmpty(editCAB.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice CAB valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editCAB.Focus()
            Exit Sub
        ElseIf String.IsNullOrEmpty(editCC.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un numero di conto corrente.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editCC.Focus()
            Exit Sub
        ElseIf String.IsNullOrEmpty(editCIN_Paese.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice CIN Paese valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editCIN_Paese.Focus()
            Exit Sub
        ElseIf String.IsNullOrEmpty(editCIN.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice CIN valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editCIN.Focus()
            Exit Sub
        End If

        With mBanche
            .ABI = editABI.Text
            .CAB = editCAB.Text
            .ContoCorrente = editCC.Text
            .Paese = editCIN_Paese.Text
            .CIN = editCIN.Text
            editIBAN.Text = .CalcolaIBAN
        End With
    End Sub

    ''' <summary>
    ''' Calculates the CIN from ABI, CAB and account; the country code is not needed for this.
    ''' </summary>
    Private Sub editCIN_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCIN.ButtonClick
        If Not Me.AllowEdit Then
            Beep()
            Exit Sub
        ElseIf String.IsNullOrEmpty(editABI.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice ABI valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editABI.Focus()
            Exit Sub
        ElseIf String.IsNullOrEmpty(editCAB.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un codice CAB valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editCAB.Focus()
            Exit Sub
        ElseIf String.IsNullOrEmpty(editCC.Text) Then
            Beep()
            MessageBox.Show("E' necessario indicare un numero di conto corrente valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editCC.Focus()
            Exit Sub
        ElseIf (editCC.Text.Length <> 12 OrElse Not IsNumericOrAlphabetical(editCC.Text)) AndAlso MessageBox.Show("Il numero di conto corrente standard dovrebbe essere composto da 12 caratteri, solo lettere e/o numeri. Il calcolo del codice CIN di un numero di c/c di lunghezza diversa da 12 o composto da caratteri diversi da lettere e/o numeri potrebbe fornire un risultato non attendibile. Proseguire comunque?", "Numero c/c fuori standard", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            editCC.Focus()
            Exit Sub
        End If

        With mBanche
            .ABI = editABI.Text
            .CAB = editCAB.Text
            .ContoCorrente = editCC.Text
            editCIN.Text = CStr(.CalcolaCin)
        End With
    End Sub

    ''' <summary>
    ''' Key codes 48–57 are the top-row digits and 96–105 the keypad digits. Shift with a top-row
    ''' digit types a symbol, so it is flagged too, and Backspace is allowed through. Keys such as
    ''' the arrows raise no KeyPress, so the flag does not block them.
    ''' </summary>
    Private Sub OnKeyDownEvent(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editABI.KeyDown, editCAB.KeyDown
        nonNumberEntered = False
        If e.KeyCode < 48 OrElse e.KeyCode > 57 OrElse e.Shift Then
            If e.KeyCode < 96 OrElse e.KeyCode > 105 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
    End Sub

    Private Sub OnKeyPressEvent(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles editABI.KeyPress, editCAB.KeyPress
        ' KeyDown always fires before KeyPress for the same keystroke, so the flag reflects the
        ' current key; setting Handled drops the character.
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the bank lookup dialog pre-filled with the current ABI and CAB. It is disposed as soon
    ''' as it returns.
    ''' </summary>
    Private Sub editBanca_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editBanca.ButtonClick
        If Not Me.AllowEdit = True Then
            Beep()
            Exit Sub
        End If

        Dim form As New Lanterex.AbiForm()
        Dim Banca As New BrameVan.AbiControl.AbiInfo()
        Banca = form.ShowDialog(Me, editABI.Text, editCAB.Text)
        form.Dispose()
        ' The fields are overwritten only when the returned ABI is non-empty; a chosen bank also
        ' sets the country code to IT, and the name and branch are joined with a space.
        If Not String.IsNullOrEmpty(Banca.Abi) Then
            editABI.Text = Banca.Abi
            editCAB.Text = Banca.Cab
            editBanca.Text = String.Concat(Banca.Nome, Chr(32), Banca.Filiale)
            editCIN_Paese.Text = "IT"
        End If
    End Sub

    Private Sub editDichiarazioneIntento_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editDichiarazioneIntento.TextChanged
        Dim dataLetta As Date
        ' When the declaration text parses as a date, the date is shown next to it; otherwise the
        ' hint is cleared.
        If TryParseDichiarazioneIntentoAsDate(editDichiarazioneIntento.Text, dataLetta) Then
            dataDichiarazione.Text = "(Data della dichiarazione: " & dataLetta.ToShortDateString & ")"
        Else
            dataDichiarazione.Text = ""
        End If
    End Sub

End Class
End Namespace
