' Drives a payment-deadline edit form whose payment menu acts on a ScadenzaDataControl. Paying or
' unpaying sets that control's paid and manual-paid checkboxes directly. Registering a payment
' checks the payment date and the counterpart's account, then runs a modal accounting dialog.
' Issuing a cheque builds and opens a new row in the cheques feature. The popup handler re-enables
' these commands from the checkbox state each time the menu opens.
Imports Lanterex.Enums
Imports Lanterex.Forms.DataControls

Namespace Forms.DataForms

    Partial Public Class ScadenzaDataForm

        Public Sub New()
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' After the base class starts editing, the detail tab is selected and the deadline-type
        ''' combo gets focus.
        ''' </summary>
        Protected Overrides Sub StartEdition()
            MyBase.StartEdition()
            Me.ScadenzeDataControl1.TabScadenza.SelectedTab = ScadenzeDataControl1.tabDettaglio
            Me.ScadenzeDataControl1.cboTipoScadenza.Focus()
        End Sub

        Friend Overrides WriteOnly Property ParentFeature() As Features.Feature
            Set(ByVal Value As Features.Feature)
                MyBase.ParentFeature = Value

                ' The separator and payment menu are added on every assignment of ParentFeature,
                ' after the base setter runs.
                Me.tbStandard.Commands.AddSeparator()
                Me.tbStandard.Commands.Add(Me.cmdPagamento)

            End Set
        End Property

        Protected Overrides Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs)

            ' A Static local is initialised only on the first call for this form instance, so the
            ' cast data control is kept for later clicks.
            Static mDataControl As ScadenzaDataControl = CType(Me.mDataControl, ScadenzaDataControl)

            Select Case e.Command.Key
                Case Me.cmdPaga.Key
                    ' Manual payment sets both flags; the popup handler only enables
                    ' remove-payment when the manual flag is set.
                    mDataControl.chkPagataManuale.Checked = True
                    mDataControl.chkPagata.Checked = True

                Case Me.cmdRimuoviPagamento.Key
                    mDataControl.chkPagataManuale.Checked = False
                    mDataControl.chkPagata.Checked = False

                Case Me.cmdPagaRegistra.Key

                    ' Registering needs a payment date, so an empty date aborts with a warning and
                    ' focuses the date field.
                    If mDataControl.cboDataPagamento.BindableValue Is DBNull.Value Then
                        MessageBox.Show("E' necessario indicare una data pagamento prima di procedere.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        mDataControl.cboDataPagamento.Focus()
                        Exit Sub
                    End If

                    ' The deadline type decides which child schedule of the selected registry
                    ' entry holds the ledger account.
                    Dim tipo As Scadenze.Tipo = CType(mDataControl.cboTipoScadenza.SelectedValue, Scadenze.Tipo)

                    Dim anagraficaRow As DataRow = Nothing
                    ' Receivables and refunds read the client schedule, and payables and supplier
                    ' advances read the supplier schedule. Only the first child row is used.
                    If tipo = Scadenze.Tipo.Attiva OrElse tipo = Scadenze.Tipo.RimborsoAPersona Then
                        If mDataControl.cboAnagrafica.CurrentRow.Row.GetChildRows("FK_Anagrafiche_SchedeClienti").Length > 0 Then _
                            anagraficaRow = mDataControl.cboAnagrafica.CurrentRow.Row.GetChildRows("FK_Anagrafiche_SchedeClienti")(0)

                    ElseIf tipo = Scadenze.Tipo.Passiva OrElse tipo = Scadenze.Tipo.AccontoAFornitore Then
                        If mDataControl.cboAnagrafica.CurrentRow.Row.GetChildRows("FK_Anagrafiche_SchedeFornitori").Length > 0 Then _
                            anagraficaRow = mDataControl.cboAnagrafica.CurrentRow.Row.GetChildRows("FK_Anagrafiche_SchedeFornitori")(0)

                    End If

                    ' Any other type leaves anagraficaRow as Nothing, which, like a missing Conto,
                    ' stops with a warning.
                    If anagraficaRow Is Nothing OrElse anagraficaRow("Conto") Is DBNull.Value Then
                        MessageBox.Show("E' necessario che l'anagrafica disponga di un conto partitario per proseguire.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        mDataControl.cboAnagrafica.Focus()
                        Exit Sub
                    End If

                    Dim formScadenzaInContabilità As New ScadenzeInContabilità
                    formScadenzaInContabilità.Feature = Me.Feature
                    formScadenzaInContabilità.ShowDialog()

                    ' The paid flag is set only when the dialog reports success. The dialog is
                    ' disposed explicitly because a form shown with ShowDialog is not disposed on
                    ' close.
                    If formScadenzaInContabilità.mIsOk Then mDataControl.chkPagata.Checked = True
                    formScadenzaInContabilità.Dispose()


                Case Me.cmdAssegno.Key

                    ' A new cheque row is filled between BeginEdit and EndEdit before it is handed
                    ' to the cheques feature.
                    Dim rowBindingManager As DataRowView = _
                        Me.Feature.Features(Features.ExtendedList.__extAssegni).NewRow
                    rowBindingManager.BeginEdit()

                    ' Nome is set only for refund and supplier-advance types. For example, number
                    ' 12 with an empty text field gives "Rimborso NS N.C. Num. 12 del " plus the
                    ' document date, and text "A" gives "Num. 12/A del ". Other types leave Nome
                    ' unset.
                    If mDataControl.editNumDoc_Testo.Text = "" Then
                        If mDataControl.cboTipoScadenza.SelectedValue = Scadenze.Tipo.RimborsoAPersona Then
                            rowBindingManager("Nome") = "Rimborso NS N.C. Num. " & mDataControl.editNumDoc_Numero.Value & " del " & CDate(mDataControl.cboDataDocumento.BindableValue)
                        ElseIf mDataControl.cboTipoScadenza.SelectedValue = Scadenze.Tipo.AccontoAFornitore Then
                            rowBindingManager("Nome") = "Saldo VS fattura Num. " & mDataControl.editNumDoc_Numero.Value & " del " & CDate(mDataControl.cboDataDocumento.BindableValue)
                        End If
                    Else
                        If mDataControl.cboTipoScadenza.SelectedValue = Scadenze.Tipo.RimborsoAPersona Then
                            rowBindingManager("Nome") = "Rimborso NS N.C. Num. " & mDataControl.editNumDoc_Numero.Value & "/" & mDataControl.editNumDoc_Testo.Text & " del " & CDate(mDataControl.cboDataDocumento.BindableValue)
                        ElseIf mDataControl.cboTipoScadenza.SelectedValue = Scadenze.Tipo.AccontoAFornitore Then
                            rowBindingManager("Nome") = "Saldo VS fattura Num. " & mDataControl.editNumDoc_Numero.Value & "/" & mDataControl.editNumDoc_Testo.Text & " del " & CDate(mDataControl.cboDataDocumento.BindableValue)
                        End If
                    End If

                    rowBindingManager("IntestatoA") = mDataControl.cboAnagrafica.cboAnagrafica.Text
                    rowBindingManager("DataAssegno") = Date.Today
                    rowBindingManager("DataEmissione") = Date.Today
                    rowBindingManager("IsNonTRasferibile") = True

                    ' Località comes from the company's own data (the Preferenze row).
                    With CType(Feature.Features(Features.ExtendedList.__extAnagrafiche).DataSource, DataView).Item(0)
                        rowBindingManager("Località") = .Item("SedeLegaleLocalità")
                    End With

                    ' The cheque is always non-transferable, dated today, and for the amount still
                    ' to pay.
                    rowBindingManager("TipoAssegno") = Lanterex.Enums.Assegni.Tipo.NonTrasferibile
                    rowBindingManager("Importo") = mDataControl.editPagare.Value
                    ' The amount in words comes from the cheques feature's own conversion of the
                    ' same decimal amount.
                    rowBindingManager("ImportoInLettere") = CType(Feature.Features(Features.ExtendedList.__extAssegni), Features.Assegni).SetImportoLettere(CDec(mDataControl.editPagare.Value))

                    rowBindingManager.EndEdit()

                    With Feature.Features(Features.ExtendedList.__extAssegni)

                        ' The cheques feature borrows this form's BindingContext when it has none,
                        ' so its CurrencyManager can be used.
                        If .BindingContext Is Nothing Then .BindingContext = Me.BindingContext

                        ' The current filter is saved so it can be restored once the new row has
                        ' been opened.
                        Dim filterSaved As String = CType(.DataSource, DataView).RowFilter
                        ' Filtering on the new row's Id leaves at most that row visible, so
                        ' position 0 selects it. For example, Id 57 gives the filter "Id = 57".
                        CType(.DataSource, DataView).RowFilter = "Id = " & CInt(rowBindingManager("Id"))
                        If CType(.DataSource, DataView).Count = 1 Then
                            .CurrencyManager.Position = 0
                            ' Edit opens only when exactly one row matched; otherwise the cheque
                            ' row stays created but no editor is opened.
                            .Edit(rowBindingManager, TemplateEditMode.None, True, True)
                        End If
                        CType(.DataSource, DataView).RowFilter = filterSaved

                    End With

                ' Any command not handled here falls through to the base form.
                Case Else
                    MyBase.cmdManager_CommandClick(sender, e)

            End Select

        End Sub

        Protected Overrides Sub cmdManager_CommandPopup(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs)
            ' Enablement is recomputed each time the payment menu opens. Once paid, pay and
            ' register are disabled; remove-payment follows the manual flag. Registering needs
            ' either accounting module licensed; the cheque is always offered.
            If e.Command.Key = Me.cmdPagamento.Key Then
                ' A new cast is made on every popup, unlike the Static local in the click handler.
                Dim dataControl As ScadenzaDataControl = CType(Me.mDataControl, ScadenzaDataControl)
                If dataControl.chkPagata.Checked Then
                    Me.cmdPaga.Enabled = Janus.Windows.UI.InheritableBoolean.False
                    Me.cmdPagaRegistra.Enabled = Janus.Windows.UI.InheritableBoolean.False
                Else
                    Me.cmdPaga.Enabled = Janus.Windows.UI.InheritableBoolean.True
                    If Licensing.License.Modules(Licensing.ApplicationModulesList.Contabilità).Active OrElse Licensing.License.Modules(Licensing.ApplicationModulesList.ContabilitàSemplificata).Active Then
                        Me.cmdPagaRegistra.Enabled = Janus.Windows.UI.InheritableBoolean.True
                    Else
                        Me.cmdPagaRegistra.Enabled = Janus.Windows.UI.InheritableBoolean.False
                    End If
                End If
                ' Remove-payment follows only the manual flag, independently of the paid flag.
                If dataControl.chkPagataManuale.Checked Then Me.cmdRimuoviPagamento.Enabled = Janus.Windows.UI.InheritableBoolean.True Else Me.cmdRimuoviPagamento.Enabled = Janus.Windows.UI.InheritableBoolean.False
                Me.cmdAssegno.Enabled = Janus.Windows.UI.InheritableBoolean.True
            End If
        End Sub

    End Class

End Namespace
