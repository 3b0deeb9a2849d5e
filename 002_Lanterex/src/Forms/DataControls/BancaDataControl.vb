' Edit panel for a bank record. OnDataSourceChanged binds each editor to a column,
' OnAllowEditChanged switches them all between editable and read-only, and ValidateData checks
' them before the record is accepted. The CIN, IBAN and name buttons fill fields from computed
' values or from a lookup dialog. One CheckBancari instance, mBanche, is shared by validation and
' both calculation buttons. Each caller sets the properties it needs immediately before calling
' VerificaCin, CalcolaCin or CalcolaIBAN. For the ABI and CAB editors, KeyDown decides whether a
' key is allowed and KeyPress of the same keystroke discards the character.
Imports Lanterex.Tools
Imports Janus.Windows.GridEX
Imports Janus.Windows.EditControls
Imports System.Runtime.CompilerServices
Imports Lanterex.Forms
Imports BrameVan.AbiControl

Namespace Forms.DataControls


    Public Class BancaDataControl
        Inherits DataControl

        ''' <summary>
        ''' Shared by ValidateData, editIBAN_ButtonClick and editCIN_ButtonClick. Properties a
        ''' caller does not assign keep whatever an earlier call left. For example, the CIN check in
        ''' ValidateData sets only ABI, CAB and ContoCorrente.
        ''' </summary>
        Private mBanche As New Lanterex.Tools.GenericTools.CheckBancari
        ''' <summary>
        ''' Written by OnKeyDownEvent and read by OnKeyPressEvent for the same keystroke. It is
        ''' reset on every KeyDown, so one rejected key does not block the next.
        ''' </summary>
        Private nonNumberEntered As Boolean = False

        ''' <summary>
        ''' Each pair is an editor property and the data-source column it is bound to. A column name
        ''' here must exist in the data source. The bindings are added before the base method runs.
        ''' </summary>
        Protected Overrides Sub OnDataSourceChanged()

            'Banca
            Me.AddBinding(cboTipo, "SelectedValue", "Tipo")
            Me.AddBinding(editNome, "Text", "Nome")
            Me.AddBinding(editIndirizzo, "Text", "Indirizzo")
            Me.AddBinding(editLocalità, "Text", "Località")
            Me.AddBinding(editCap, "Text", "CAP")
            Me.AddBinding(editPr, "Text", "Provincia")
            Me.AddBinding(editTelefono1, "Text", "Telefono1")
            Me.AddBinding(editTelefono2, "Text", "Telefono2")
            Me.AddBinding(editFax, "Text", "Fax")
            Me.AddBinding(editABI, "Text", "ABI")
            Me.AddBinding(editCAB, "Text", "CAB")
            Me.AddBinding(editCC, "Text", "CC")
            Me.AddBinding(editCIN, "Text", "CIN")
            Me.AddBinding(editCINEUR, "Text", "CIN_EUR")
            Me.AddBinding(editCINPaese, "Text", "CIN_Paese")
            Me.AddBinding(editSwift, "Text", "SWIFT")
            Me.AddBinding(editContatto1Email, "Text", "Contatto1Email")
            Me.AddBinding(editContatto1Incarico, "Text", "Contatto1Incarico")
            Me.AddBinding(editContatto1Tel1, "Text", "Contatto1Telefono1")
            Me.AddBinding(editContatto1Tel2, "Text", "Contatto1Telefono2")
            Me.AddBinding(editContatto1Nome, "Text", "Contatto1Nome")
            Me.AddBinding(editContatto2Email, "Text", "Contatto2Email")
            Me.AddBinding(editContatto2Incarico, "Text", "Contatto2Incarico")
            Me.AddBinding(editContatto2Tel1, "Text", "Contatto2Telefono1")
            Me.AddBinding(editContatto2Tel2, "Text", "Contatto2Telefono2")
            Me.AddBinding(editContatto2Nome, "Text", "Contatto2Nome")
            Me.AddBinding(editIBAN, "Text", "IBAN")
            Me.AddBinding(editSito, "Text", "Sito")

            MyBase.OnDataSourceChanged()
        End Sub
        ''' <summary>
        ''' Each editor bound in OnDataSourceChanged gets the same ReadOnly switch here. A new field
        ''' needs a line in both methods.
        ''' </summary>
        Protected Overrides Sub OnAllowEditChanged()
            'Banca
            cboTipo.ReadOnly = Not AllowEdit
            editNome.ReadOnly = Not AllowEdit
            editIndirizzo.ReadOnly = Not AllowEdit
            editLocalità.ReadOnly = Not AllowEdit
            editCap.ReadOnly = Not AllowEdit
            editPr.ReadOnly = Not AllowEdit
            editTelefono1.ReadOnly = Not AllowEdit
            editTelefono2.ReadOnly = Not AllowEdit
            editFax.ReadOnly = Not AllowEdit
            editABI.ReadOnly = Not AllowEdit
            editCAB.ReadOnly = Not AllowEdit
            editCC.ReadOnly = Not AllowEdit
            editCIN.ReadOnly = Not AllowEdit
            editCINEUR.ReadOnly = Not AllowEdit
            editCINPaese.ReadOnly = Not AllowEdit
            editSwift.ReadOnly = Not AllowEdit
            'Contatto1
            editContatto1Email.ReadOnly = Not AllowEdit
            editContatto1Incarico.ReadOnly = Not AllowEdit
            editContatto1Nome.ReadOnly = Not AllowEdit
            editContatto1Tel1.ReadOnly = Not AllowEdit
            editContatto1Tel2.ReadOnly = Not AllowEdit
            'Contatto2
            editContatto2Email.ReadOnly = Not AllowEdit
            editContatto2Incarico.ReadOnly = Not AllowEdit
            editContatto2Nome.ReadOnly = Not AllowEdit
            editContatto2Tel1.ReadOnly = Not AllowEdit
            editContatto2Tel2.ReadOnly = Not AllowEdit
            editIBAN.ReadOnly = Not AllowEdit
            editSito.ReadOnly = Not AllowEdit
        End Sub
        ''' <summary>
        ''' Stops at the first failing check, after showing a message and usually moving focus to
        ''' the offending editor. The name is required for every type. The CIN and IBAN checks run
        ''' only when cboTipo's value is 1.
        ''' </summary>
        Friend Overrides Function ValidateData() As Boolean
            If editNome.Text = "" Then
                MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' tabBancaAnagrafica is selected before editNome receives focus.
                tabBancaAnagrafica.Select()
                editNome.Focus()
                Return False
            End If
            ' CInt of a Nothing SelectedValue gives 0, so a record with no type selected skips the
            ' CIN and IBAN checks.
            If CInt(cboTipo.SelectedValue) = 1 Then
                ' An empty CIN is not checked. The CIN is verified against the ABI, CAB and
                ' account just copied into mBanche.
                If Not String.IsNullOrEmpty(editCIN.Text) Then
                    mBanche.ABI = editABI.Text
                    mBanche.CAB = editCAB.Text
                    mBanche.ContoCorrente = editCC.Text
                    If Not mBanche.VerificaCin(editCIN.Text) Then
                        MessageBox.Show("Il codice CIN non è corretto rispetto alle coordinate bancarie inserite.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        editCIN.Focus()
                        Return False
                    End If
                End If
                If Not String.IsNullOrEmpty(editIBAN.Text) Then
                    ' A failed CheckIBAN blocks the save outright, with no option to continue. A
                    ' passing IBAN is then compared with the other fields.
                    If Not mBanche.CheckIBAN(editIBAN.Text) Then
                        MessageBox.Show("Il codice IBAN non è corretto.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Return False
                    Else
                        Dim sMessaggio As String = String.Empty
                        ' The StartsWith comparison is case-sensitive, so only IBANs beginning
                        ' with uppercase "IT" are rebuilt from the editors and compared.
                        If editIBAN.Text.StartsWith("IT") Then
                            mBanche.ABI = editABI.Text
                            mBanche.CAB = editCAB.Text
                            mBanche.ContoCorrente = editCC.Text
                            mBanche.CIN = editCIN.Text
                            mBanche.Paese = editCINPaese.Text
                            ' When the entered IBAN differs from the computed one, it is sliced by
                            ' the offsets below to find which field disagrees. Characters 0-3 are
                            ' skipped, 4 is CIN, 5-9 ABI, 10-14 CAB and 15-26 the account, so the
                            ' text needs at least 27 characters.
                            If editIBAN.Text <> mBanche.CalcolaIBAN Then
                                Dim sCin As String = editIBAN.Text.Substring(4, 1)
                                Dim sAbi As String = editIBAN.Text.Substring(5, 5)
                                Dim sCab As String = editIBAN.Text.Substring(10, 5)
                                Dim sConto As String = editIBAN.Text.Substring(15, 12)
                                ' The first mismatch in the order ABI, CAB, CIN, account sets the
                                ' message. An empty editor field is not compared. If every filled
                                ' field matches the slices, sMessaggio stays empty and the IBAN is
                                ' accepted even though it differs from CalcolaIBAN.
                                If Not String.IsNullOrEmpty(editABI.Text) AndAlso sAbi <> editABI.Text Then
                                    sMessaggio = "Il codice IBAN non è corretto rispetto al codice ABI indicato."
                                ElseIf Not String.IsNullOrEmpty(editCAB.Text) AndAlso sCab <> editCAB.Text Then
                                    sMessaggio = "Il codice IBAN non è corretto rispetto al codice CAB indicato."
                                ElseIf Not String.IsNullOrEmpty(editCIN.Text) AndAlso sCin <> editCIN.Text Then
                                    sMessaggio = "Il codice IBAN non è corretto rispetto al codice CIN indicato."
                                ElseIf Not String.IsNullOrEmpty(editCC.Text) AndAlso sConto <> editCC.Text Then
                                    sMessaggio = "Il codice IBAN non è corretto rispetto al numero di conto corrente indicato."
                                End If

                            End If
                        End If
                        ' In VB, Not binds more loosely than <>, so the condition is true exactly
                        ' when the answer is No. No, which is also the default button, keeps the
                        ' user on the IBAN editor; Yes lets validation pass.
                        If Not String.IsNullOrEmpty(sMessaggio) AndAlso Not MessageBox.Show(sMessaggio & " Si desidera proseguire comunque?", "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) <> DialogResult.No Then
                            editIBAN.Focus()
                            Return False
                        End If
                    End If
                End If
            End If

            Return True
        End Function
        ''' <summary>
        ''' Switches the group box background between the tab-style gradient and the explorer-bar
        ''' background.
        ''' </summary>
        Protected Overrides Sub OnUseTabBackgroundChanged()
            If UseTabBackground Then
                gbBackground.BackgroundStyle = BackgroundStyle.TopLeftToBottomRight
            Else
                gbBackground.BackgroundStyle = BackgroundStyle.ExplorerBarBackground
            End If
        End Sub
        ''' <summary>
        ''' Rebuilds the IBAN from ABI, CAB, account, CIN Paese and CIN. They are checked for
        ''' emptiness in that order, and the first empty one gets a message and focus. In read-only
        ''' mode the button only beeps.
        ''' </summary>
        Private Sub editIBAN_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editIBAN.ButtonClick
            If Not AllowEdit Then
                Beep()
                Exit Sub
            End If
            If String.IsNullOrEmpty(editABI.Text) Then
                Beep()
                MessageBox.Show("E' necessario indicare un codice ABI valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                editABI.Focus()
                Exit Sub
            ElseIf String.IsNullOrEmpty(editCAB.Text) Then
                Beep()
                MessageBox.Show("E' necessario indicare un codice CAB valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                editCAB.Focus()
                Exit Sub
            ElseIf String.IsNullOrEmpty(editCC.Text) Then
                Beep()
                MessageBox.Show("E' necessario indicare un numero di conto corrente.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                editCC.Focus()
                Exit Sub
            ElseIf String.IsNullOrEmpty(editCINPaese.Text) Then
                Beep()
                MessageBox.Show("E' necessario indicare un codice CIN Paese valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                editCINPaese.Focus()
                Exit Sub
            ElseIf String.IsNullOrEmpty(editCIN.Text) Then
                Beep()
                MessageBox.Show("E' necessario indicare un codice CIN valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                editCIN.Focus()
                Exit Sub
            End If
            ' All five properties are assigned here, so nothing stale from an earlier call reaches
            ' CalcolaIBAN.
            With mBanche
                .ABI = editABI.Text
                .CAB = editCAB.Text
                .ContoCorrente = editCC.Text
                .Paese = editCINPaese.Text
                .CIN = editCIN.Text
                editIBAN.Text = .CalcolaIBAN
            End With
        End Sub

        ''' <summary>
        ''' Computes the CIN from ABI, CAB and account. Unlike the IBAN button, it does not need CIN
        ''' Paese.
        ''' </summary>
        Private Sub editCIN_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCIN.ButtonClick
            If Not AllowEdit Then
                Beep()
                Exit Sub
            End If
            If String.IsNullOrEmpty(editABI.Text) Then
                Beep()
                MessageBox.Show("E' necessario indicare un codice ABI valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                editABI.Focus()
                Exit Sub
            ElseIf String.IsNullOrEmpty(editCAB.Text) Then
                Beep()
                MessageBox.Show("E' necessario indicare un codice CAB valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                editCAB.Focus()
                Exit Sub
            ElseIf String.IsNullOrEmpty(editCC.Text) Then
                Beep()
                MessageBox.Show("E' necessario indicare un numero di conto corrente valido.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                editCC.Focus()
                Exit Sub
            ElseIf editCC.Text.Length <> 12 OrElse Not editCC.Text.IsNumericOrAlphabetical Then
                If MessageBox.Show("Il numero di conto corrente standard dovrebbe essere composto da 12 caratteri, solo lettere e/o numeri. " & _
                                  "Il calcolo del codice CIN di un numero di c/c di lunghezza diversa da 12 o composto da caratteri diversi da lettere e/o numeri potrebbe fornire un risultato non attendibile. " & _
                                  "Proseguire comunque?", "Numero c/c fuori standard", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                    editCC.Focus()
                    Exit Sub
                End If
            End If

            ' Only ABI, CAB and ContoCorrente are assigned, so Paese and CIN in mBanche keep
            ' earlier values, which this calculation does not set.
            With mBanche
                .ABI = editABI.Text
                .CAB = editCAB.Text
                .ContoCorrente = editCC.Text
                editCIN.Text = .CalcolaCin
            End With
        End Sub
        Private Sub OnKeyDownEvent(ByVal sender As Object, ByVal e As KeyEventArgs) Handles editCAB.KeyDown, editABI.KeyDown
            ' Cleared first so the decision depends only on this key.
            nonNumberEntered = False
            ' Only unshifted top-row digits, keypad digits and Backspace leave the flag clear. Any
            ' other key marks the character for discarding in OnKeyPressEvent.
            If ((Not e.KeyCode >= Keys.D0 OrElse Not e.KeyCode <= Keys.D9) AndAlso (Not e.KeyCode >= Keys.NumPad0 OrElse Not e.KeyCode <= Keys.NumPad9) AndAlso e.KeyCode <> Keys.Back) OrElse (e.Shift AndAlso e.KeyCode >= Keys.D0 AndAlso e.KeyCode <= Keys.D9) Then
                nonNumberEntered = True
            End If
        End Sub
        ''' <summary>
        ''' Marking the event handled drops the character. Keys that produce no KeyPress, such as
        ''' arrows or Delete, are unaffected even when the flag is set.
        ''' </summary>
        Private Sub OnKeyPressEvent(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles editCAB.KeyPress, editABI.KeyPress
            If nonNumberEntered Then
                e.Handled = True
            End If
        End Sub

        ''' <summary>
        ''' Opens AbiForm seeded with the current ABI and CAB. The form is disposed as soon as
        ''' ShowDialog returns its AbiInfo.
        ''' </summary>
        Private Sub editNome_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNome.ButtonClick
            If Not AllowEdit Then
                Beep()
                Exit Sub
            End If

            Dim frmAbi = New AbiForm()
            Dim abi As AbiInfo = New AbiInfo()
            abi = frmAbi.ShowDialog(Me, editABI.Text, editCAB.Text)
            frmAbi.Dispose()


            ' An empty Abi in the result leaves every field untouched. Otherwise the name becomes
            ' bank name plus branch separated by a space, and CIN Paese is set to "IT" so the IBAN
            ' button can run.
            If Not String.IsNullOrEmpty(abi.Abi) Then
                editABI.Text = abi.Abi
                editCAB.Text = abi.Cab
                editNome.Text = abi.Nome & " " & abi.Filiale
                editIndirizzo.Text = abi.Indirizzo
                editLocalità.Text = abi.Località
                editCap.Text = abi.Cap
                editPr.Text = abi.Provincia
                editCINPaese.Text = "IT"
            End If


        End Sub

        ''' <summary>
        ''' Value 1 enables the gbBanca group and shows the ellipsis button that opens the lookup in
        ''' editNome_ButtonClick. Any other value disables the group and removes the button. This is
        ''' the same value that turns on the CIN and IBAN checks in ValidateData.
        ''' </summary>
        Private Sub cboTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTipo.SelectedIndexChanged
            If CInt(cboTipo.SelectedValue) = 1 Then
                gbBanca.Enabled = True
                editNome.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
            Else
                gbBanca.Enabled = False
                editNome.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.NoButton
            End If
        End Sub

    End Class

End Namespace
