' Pulls data from other documents into the one being edited and keeps the form consistent when its
' combos change. The import routines either copy detail lines into grdRighe or add reference
' lines. Expenses are merged into grdSpese by expense id. Header fields are copied from a source
' row into the form controls. Prices are then recalculated and Compute totals the document. The
' combo handlers refresh the address label, the exchange rate and price-list bindings, and the
' payment expense row. The two OnUpdatingRecord handlers check the current row of each grid and
' store a message in RowError, clearing it when the row passes.
Imports System.ComponentModel
Imports Lanterex.Data
Imports Lanterex.Data.companyDataSet
Imports Lanterex.Data.DataProvider
Imports Lanterex.Enums
Imports Lanterex.Enums.Documenti
Imports Lanterex.Tools
Imports Spesometro
Imports Lanterex.Licensing
Imports Janus.Windows.GridEX

Namespace Forms.DataControls
    Partial Public Class DocumentoDataControl
        Inherits DataControl

        ''' <summary>
        ''' For each selected source document, its lines are appended through Righe_ImportRow, the
        ''' source is marked Completato and its expenses are merged by ImportSpese. The header
        ''' controls are filled once, after the loop. A Nothing or empty array returns before any
        ''' layout suspension.
        ''' </summary>
        Friend Sub ImportProforma(ByVal Rows() As GridEXRow)
            If Rows Is Nothing OrElse Rows.Length = 0 Then Exit Sub

            Dim drv As System.Data.DataRowView
            Dim DetailView As System.Data.DataView

            With grdRighe.GridEX

                .SuspendLayout()

                For Each row As GridEXRow In Rows
                    drv = row.DataRow
                    ' The child view follows the FK_Documenti_Righe relation. Sorting by Posizione
                    ' appends the lines in the same order they have in the source document.
                    DetailView = drv.CreateChildView("FK_Documenti_Righe")
                    If DetailView IsNot Nothing Then
                        DetailView.Sort = "Posizione"
                        For Each drv2 As System.Data.DataRowView In DetailView
                            Righe_ImportRow(drv2)
                        Next
                    End If
                    ' Wrapping the change in BeginEdit/EndEdit commits the new state on the source
                    ' row.
                    drv.BeginEdit()
                    drv("Stato") = Stato.Completato
                    drv.EndEdit()
                    'importo la spese
                    ImportSpese(drv)
                Next
                'importo i dati del documento
                chkDestinazione.Checked = drv("IsDestinazioneDiversa")
                ' At this point drv holds the last row of Rows. With several documents selected,
                ' the header fields come from the last one. Text boxes use ToString or & "" so a
                ' DBNull becomes an empty string instead of raising a cast error.
                cboIndirizzi.Value = drv("IdDestinazione")
                cboAgente.Value = drv("IdAgente")
                cboIva.SelectedValue = drv("IsIVAEsclusa")
                editBanca.Text = drv("BancaNome").ToString
                cboCausale.Value = drv("IdCausaleDocumento")
                cboCausaleMagazzino.Value = drv("IdCausaleMagazzino")
                cboContatto.SelectedValue = drv("Contatto")
                cboIva.SelectedValue = drv("IsIvaEsclusa")
                cboPagamento.Value = drv("IdPagamento")
                cboInizioScadenze.BindableValue = drv("DataInizioScadenze")
                cboValuta.Value = drv("IdValuta")
                editABI.Text = drv("BancaABI").ToString
                editCAB.Text = drv("BancaCAB").ToString
                editCambio.Text = drv("Cambio").ToString
                editCC.Text = drv("BancaCC").ToString
                editCIN.Text = drv("BancaCIN").ToString
                editCIN_EUR.Text = drv("BancaCINEUR").ToString
                editCIN_Paese.Text = drv("BancaCINPAESE").ToString
                editIBAN.Text = drv("BancaIBAN").ToString
                editSconto.Value = drv("Sconto")
                editScontoIncondizionato.Value = drv("ScontoIncondizionato")
                cboInizioTrasporto.BindableValue = drv("DataTrasporto")
                cboMezzo.SelectedValue = drv("MezzoTrasporto")
                cboPorto.SelectedValue = drv("Porto")
                cboVettore.Value = drv("IdVettore")
                editAspetto.Text = drv("AspettoBeni") & ""
                editAutista.Text = drv("AutistaNome") & ""
                editColli.Value = drv("Colli")
                editPatente.Text = drv("AutistaPatente") & ""
                editPeso.Value = drv("Peso")
                editTarga.Text = drv("AutistaTarga") & ""
                editUM.Text = drv("PesoUM") & ""
                editAbbuono.Value = drv("Abbuono")
                ' editOra is set only when OraTrasporto holds a Date. A DBNull leaves the control
                ' as it was.
                If TypeOf drv("OraTrasporto") Is Date Then
                    Dim data As Date = drv("OraTrasporto")
                    editOra.Value = data
                End If

                'devo forzare il ricalcolo dei prezzi perchè non conosco la classe del documento
                For Each row As GridEXRow In grdRighe.GridEX.GetRows
                    ' The loop covers every row in the grid, including rows that were there before
                    ' the import. Compute runs afterwards, so totals see the updated prices.
                    Me.UpdatePrezzi_Righe(row)
                Next
                Compute()

                ' Pairs with the SuspendLayout above so the grid redraws once for the whole
                ' import.
                .ResumeLayout()

            End With
        End Sub

        ''' <summary>
        ''' Each selected document adds one new line that only references it. For example, Numero 15
        ''' gives "Rif. ns. documento n°15 del " followed by Data in the current culture's short
        ''' date format. A Nothing array returns at once, and an empty one adds nothing.
        ''' </summary>
        Friend Sub ImportFattureCollegate(ByVal Rows() As GridEXRow)
            If Rows Is Nothing Then Exit Sub

            Dim drv, _new As System.Data.DataRowView

            With grdRighe.GridEX
                Dim ParentView As System.Data.DataView = .DataSource
                For Each row As GridEXRow In Rows
                    drv = row.DataRow

                    'inizio ad aggiungere le righe
                    _new = ParentView.AddNew
                    _new("descrizione") = String.Format("Rif. ns. documento n°{0} del {1:d}", drv("Numero"), drv("Data"))
                    ' The new row passes through VuotaCampiNumerici before EndEdit commits it to
                    ' the view.
                    VuotaCampiNumerici(_new, True)
                    _new.EndEdit()
                Next
            End With
        End Sub

        ''' <summary>
        ''' Merges the source document's expenses into grdSpese, keyed by IdSpesa. For example, if
        ''' the grid has IdSpesa 5 at 10 and the source has IdSpesa 5 at 4 and IdSpesa 7 at 3, the
        ''' result is IdSpesa 5 at 14 plus a new row for 7 at 3. Only ImportoNetto is summed on an
        ''' existing row; its IVA causale is kept.
        ''' </summary>
        Private Sub ImportSpese(ByRef document As System.Data.DataRowView)
            Dim DetailView As System.Data.DataView = document.CreateChildView("FK_Documenti_SpeseDocumenti")
            Dim childView As System.Data.DataView = grdSpese.GridEX.DataSource
            grdSpese.GridEX.SuspendLayout()
            ' The grid's current sort is saved because Find needs the view sorted on IdSpesa. The
            ' saved sort is restored after the merge.
            Dim sort As String = childView.Sort
            childView.Sort = "IdSpesa"
            If DetailView IsNot Nothing Then
                For Each drv As System.Data.DataRowView In DetailView
                    ' Find returns the row index in the sorted view, or -1 when no expense with
                    ' that id exists yet.
                    Dim pos As Integer = childView.Find(drv("IdSpesa"))
                    If pos = -1 Then
                        Dim drvNew As System.Data.DataRowView = childView.AddNew
                        drvNew.BeginEdit()
                        drvNew("IdSpesa") = drv("IdSpesa")
                        drvNew("IdCausaleIVA") = drv("IdCausaleIVA")
                        drvNew("ImportoNetto") = drv("ImportoNetto")
                        drvNew.EndEdit()
                    Else
                        Dim drvOld As System.Data.DataRowView = childView(pos)
                        drvOld.BeginEdit()
                        drvOld("ImportoNetto") += drv("ImportoNetto")
                        drvOld.EndEdit()
                    End If
                Next
            End If
            childView.Sort = sort
            DetailView.Dispose()
            grdSpese.GridEX.ResumeLayout()
        End Sub

        ''' <summary>
        ''' Appends a copy of a source line to the grid's data source. With idOrdine 0 (the default,
        ''' as used by ImportProforma), the source is a document line that already carries IdOrdine,
        ''' IdRigaOrdine and Quantità. With a nonzero idOrdine, the source is an order line. For
        ''' example, idOrdine 12 with source Id 40 and QuantitàDaEvadere 3 gives IdOrdine 12,
        ''' IdRigaOrdine 40, Quantità 3.
        ''' </summary>
        Private Sub Righe_ImportRow(ByVal sourceRow As System.Data.DataRowView, Optional ByVal idOrdine As Integer = 0)
            Dim row As System.Data.DataRowView = grdRighe.GridEX.DataSource.AddNew
            row.BeginEdit()
            If idOrdine = 0 Then
                row("IdOrdine") = sourceRow("IdOrdine")
                row("IdRigaOrdine") = sourceRow("IdRigaOrdine")
                row("Quantità") = sourceRow("Quantità")
            Else
                row("IdOrdine") = idOrdine
                row("IdRigaOrdine") = sourceRow("Id")
                row("Quantità") = sourceRow("QuantitàDaEvadere")
            End If
            ' The remaining columns are copied by name. Each name must exist in both tables or the
            ' DataRowView indexer throws.
            row("IdArticolo") = sourceRow("IdArticolo")
            row("IdPrestazione") = sourceRow("IdPrestazione")
            row("IdMagazzino") = sourceRow("IdMagazzino")
            row("IdCausaleIVA") = sourceRow("IdCausaleIVA")
            row("IdListino") = sourceRow("IdListino")
            row("IdArticolo") = sourceRow("IdArticolo")
            row("IdListinoArticolo") = sourceRow("IdListinoArticolo")
            row("IdTaglia") = sourceRow("IdTaglia")
            row("IsRitenuta") = sourceRow("IsRitenuta")
            row("Segno") = sourceRow("Segno")
            row("CodiceArticolo") = sourceRow("CodiceArticolo")
            row("Descrizione") = sourceRow("Descrizione")
            row("UnitàMisura") = sourceRow("UnitàMisura")
            row("Sconto1") = sourceRow("Sconto1")
            row("Sconto2") = sourceRow("Sconto2")
            row("Sconto3") = sourceRow("Sconto3")
            row("Sconto4") = sourceRow("Sconto4")
            row("ScontoIncondizionato") = sourceRow("ScontoIncondizionato")
            row("Provvigione") = sourceRow("Provvigione")
            row("ProvvigioneCapo") = sourceRow("ProvvigioneCapo")
            row("Prezzo") = sourceRow("Prezzo")
            row("PrezzoIvato") = sourceRow("PrezzoIvato")
            row("Tag") = sourceRow("Tag")
            row("Colore") = sourceRow("Colore")
            row("TagExtra") = sourceRow("TagExtra")
            row("TagData") = sourceRow("TagData")
            row("PrezzoNetto") = sourceRow("PrezzoNetto")
            row.EndEdit()
        End Sub

        ''' <summary>
        ''' The Classe of the current feature row decides which orders are offered. Acquisti picks
        ''' supplier orders and Vendite picks customer orders, both in state DaEvadere or
        ''' DaEvadereParzialmente. Any other class does nothing.
        ''' </summary>
        Private Sub btnOrdini_Click(sender As Object, e As EventArgs) Handles btnOrdini.Click
            Select Case CType(Feature.CurrentRow("Classe"), Classe)
                Case Classe.Acquisti
                    ImportDocument(Tipo.OrdineFornitore, New Stato() {Stato.DaEvadere, Stato.DaEvadereParzialmente})
                Case Classe.Vendite
                    ImportDocument(Tipo.OrdineCliente, New Stato() {Stato.DaEvadere, Stato.DaEvadereParzialmente})
            End Select
        End Sub

        ''' <summary>
        ''' Inverse of PrezzoIvato, with aliquota as a fraction. For example, 122 with 0.22 gives
        ''' 122 / 1.22 = 100.
        ''' </summary>
        Private Function PrezzoScorporato(ByVal prezzoIvato As Decimal, ByVal aliquota As Decimal) As Decimal
            Return prezzoIvato / (1 + aliquota)
        End Function

        ''' <summary>
        ''' Returns the Aliquota of the row's IVA causale, read through GetIva. A DBNull or empty
        ''' IdCausaleIVA gives 0, so a line without a causale is treated as untaxed.
        ''' </summary>
        Private Function GetIvaRiga(ByVal row As GridEXRow) As Single
            With row.GridEX
                Dim ivaRiga As Single
                If row.DataRow("IdCausaleIVA") IsNot DBNull.Value AndAlso Not row.DataRow("IdCausaleIVA") = Nothing Then
                    ivaRiga = GetIva(row.DataRow("IdCausaleIVA"))("Aliquota")
                Else
                    ivaRiga = 0
                End If
                Return ivaRiga
            End With
        End Function

        Private Function PrezzoIvato(ByVal prezzo As Decimal, ByVal aliquota As Single) As Decimal
            ' aliquota is a fraction, e.g. 100 with 0.22 gives 122; the sum is computed in Decimal.
            Return prezzo + (prezzo * CDec(aliquota))
        End Function

        ''' <summary>
        ''' Changes are ignored unless the control sits in a visible DocumentoDataForm and editing
        ''' is allowed. This way, value changes made while the form is hidden or read-only do not
        ''' rebuild the payment expense.
        ''' </summary>
        Private Sub cboPagamento_ValueChanged1(sender As Object, e As EventArgs) Handles cboPagamento.ValueChanged
            If Me.ParentForm IsNot Nothing AndAlso TypeOf Me.ParentForm Is DataForms.DocumentoDataForm _
                AndAlso Me.ParentForm.Visible AndAlso AllowEdit Then
                ImportPagamento()
            End If
        End Sub

        ''' <summary>
        ''' Builds the address label from the selected address. Indirizzo comes first, followed by a
        ''' line feed. Then come Cap and Località, each followed by a space, and Provincia in
        ''' parentheses. Each DBNull part is skipped, so values A, B, L, P give "A", a new line,
        ''' then "B L (P)".
        ''' </summary>
        Private Sub cboIndirizzi_ValueChanged(sender As Object, e As EventArgs) Handles cboIndirizzi.ValueChanged
            If cboIndirizzi.Value IsNot DBNull.Value AndAlso IsNumeric(cboIndirizzi.Value) Then
                ' The address list is sorted on Id so Find can locate the selected value. An id
                ' not in the list clears the label.
                Dim view As System.Data.DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Indirizzi)
                If view IsNot Nothing Then
                    view.Sort = "Id"
                    Dim pos As Integer = view.Find(cboIndirizzi.Value)
                    If pos <> -1 Then
                        Dim row As System.Data.DataRowView = view(pos)
                        Dim tempValue As Object
                        Dim tempText As String
                        tempValue = row("Indirizzo")
                        If tempValue IsNot DBNull.Value Then
                            tempText += tempValue & ChrW(10)
                        End If
                        tempValue = row("Cap")
                        If tempValue IsNot DBNull.Value Then
                            tempText += tempValue & " "
                        End If
                        tempValue = row("Località")
                        If tempValue IsNot DBNull.Value Then
                            tempText += tempValue & " "
                        End If
                        tempValue = row("Provincia")
                        If tempValue IsNot DBNull.Value Then
                            tempText = tempText & "(" & tempValue & ")"
                        End If
                        Me.lblIndirizzo.Text = tempText
                    Else
                        Me.lblIndirizzo.Text = ""
                    End If
                End If
            Else
                Me.lblIndirizzo.Text = ""
            End If
        End Sub

        ''' <summary>
        ''' Runs only once the grid has a root table, because the price column's edit type cannot be
        ''' set before the columns exist.
        ''' </summary>
        Private Sub cboIva_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboIva.SelectedIndexChanged
            With grdRighe.GridEX
                'se la tabella non contiene ancora le colonne non ha senso resettare il form
                If .RootTable Is Nothing Then Exit Sub
                'imposto l'edit type per la colonna del prezzo in base al fatto che siamo nel caso idonei agli acquisti o nel caso della cessione di beni di occasione
                SetPrezzoEditType()
            End With
        End Sub

        ''' <summary>
        ''' Unlike the ValueChanged handler, this path rebuilds the payment expense without checking
        ''' form visibility or AllowEdit.
        ''' </summary>
        Private Sub cboPagamento_ItemEditCompleted() Handles cboPagamento.ItemEditCompleted
            ImportPagamento()
        End Sub

        ''' <summary>
        ''' Replaces the payment-related expense in grdSpese. The old IsPagamento row is removed
        ''' under a temporary filter. Then, from the selected payment, the method sets the payment
        ''' discount and adds an expense with its IdSpesa, IVA causale and amount. It also shows or
        ''' hides the due-date start picker and copies the payment's bank details. The grid must
        ''' have a root table or nothing happens.
        ''' </summary>
        Private Sub ImportPagamento()
            If grdSpese.GridEX.RootTable Is Nothing Then Exit Sub

            grdSpese.GridEX.SuspendLayout()

            'elimino il vecchio pagamento dalle spese
            With CType(grdSpese.GridEX.DataSource, DataView)
                Dim f As String = .RowFilter

                'filtro le spese di pagamento ed elimino le vecchie spese
                .RowFilter = "IsPagamento = True"
                ' The old row is deleted only when exactly one IsPagamento row is visible. With
                ' none, or more than one, the existing rows stay.
                If .Count = 1 Then
                    .Delete(0)
                End If
                ' The user's filter is restored before the new row is added, so the grid keeps
                ' showing the same set of expenses.
                .RowFilter = f

                'se c'è un pagamento selezionato lo aggiungo alle spese
                If cboPagamento.Value IsNot Nothing Then
                    Dim row As System.Data.DataRowView = cboPagamento.CurrentRow
                    If row IsNot Nothing Then
                        editScontoPagamento.Value = row("Sconto")
                        If row("IdSpesa") IsNot DBNull.Value Then
                            Dim speseView As DataProvider.ADataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Spese)
                            speseView.Sort = "Id"
                            Dim drvSpesa As System.Data.DataRowView = .AddNew
                            drvSpesa.BeginEdit()
                            drvSpesa("IsPagamento") = True
                            drvSpesa("IdSpesa") = row("IdSpesa")
                            ' The payment's IdSpesa is looked up in the Spese list sorted on Id.
                            ' When it is not found, the new row keeps only IsPagamento and
                            ' IdSpesa.
                            Dim pos As Int16 = speseView.Find(row("IdSpesa"))
                            If pos >= 0 Then
                                If speseView(pos)("IdCausaleIVA") IsNot DBNull.Value Then
                                    drvSpesa("IdCausaleIVA") = speseView(pos)("IdCausaleIVA")
                                Else
                                    'se non c'è la causale segnalo l'errore in maniera che nel grid che visualizza le spese, è evidenziato
                                    drvSpesa("IdCausaleIVA") = DBNull.Value
                                    ' The message matches the one set by OnUpdatingRecord_Spese,
                                    ' so the grid flags the expense until a causale is chosen.
                                    drvSpesa.Row.RowError = "è necessario indicare la causale IVA."
                                End If
                                drvSpesa("ImportoNetto") = speseView(pos)("Importo")
                            End If
                            drvSpesa.EndEdit()
                        End If


                        'Gestisco il periodo di Rinnovo Pagamento oltre che quello di pagamento anticipato
                        Select Case CInt(row("PeriodoPrimaRata"))
                            ' When PeriodoPrimaRata is 4, the start-of-due-dates picker is shown
                            ' and set to the current time. Any other value hides it together with
                            ' its label.
                            Case 4 'Rinnovo pagamento
                                Me.cboInizioScadenze.Visible = True
                                Me.lblInizioScadenze.Visible = True
                                cboInizioScadenze.Value = Now
                            Case Else
                                Me.cboInizioScadenze.Visible = False
                                Me.lblInizioScadenze.Visible = False
                        End Select


                        'Tratto il caso in cui forzo il pagamento ad una specifica banca
                        Dim pagamento As PagamentiRow = row.Row
                        ' A payment linked to a bank overwrites every bank edit box with that
                        ' bank's data. A payment without a bank leaves the boxes untouched.
                        If pagamento.BancheRow IsNot Nothing Then
                            Dim banca As BancheRow = pagamento.BancheRow
                            editBanca.Text = banca.Nome
                            editCAB.Text = banca.CAB.ToString()
                            editABI.Text = banca.ABI.ToString()
                            editCC.Text = banca.CC.ToString()
                            editCIN.Text = banca.CIN.ToString()
                            editCIN_EUR.Text = banca.CIN_EUR.ToString()
                            editCIN_Paese.Text = banca.CIN_Paese.ToString()
                            editIBAN.Text = banca.IBAN
                        End If
                    End If
                End If
            End With
            grdSpese.GridEX.ResumeLayout()
            ' Compute runs after the expense change, so document totals include the new payment
            ' expense and discount.
            Compute()
        End Sub

        ''' <summary>
        ''' Besides the visibility and AllowEdit checks, changes are skipped while
        ''' IgnoreDataSourceChanges is set. On a real change, the currency's Cambio is copied into
        ''' the document. IdListino is cleared on every grid row, and BindListini then assigns price
        ''' lists matching the new currency.
        ''' </summary>
        Private Sub cboValuta_ValueChanged1(sender As Object, e As EventArgs) Handles cboValuta.ValueChanged
            If Me.ParentForm IsNot Nothing AndAlso TypeOf Me.ParentForm Is DataForms.DocumentoDataForm _
                AndAlso Me.ParentForm.Visible AndAlso AllowEdit AndAlso Not IgnoreDataSourceChanges Then

                Dim row As System.Data.DataRowView
                row = Me.cboValuta.CurrentRow
                If row IsNot Nothing Then
                    'assegno il cambio della valuta al documento se necessario
                    If row IsNot Nothing Then
                        editCambio.Value = row("Cambio")
                    Else
                        editCambio.Value = DBNull.Value
                    End If

                    If grdRighe.GridEX.RootTable IsNot Nothing Then
                        'in tutte le righe cancello il riferimento al listino precedente. Dopo aver fatto tutte queste modifiche le riassegno in BindListini
                        Dim roWw As System.Data.DataRowView
                        For Each _gridexRow As GridEXRow In Me.grdRighe.GridEX.GetRows
                            roWw = _gridexRow.DataRow
                            roWw.BeginEdit()
                            roWw("IdListino") = DBNull.Value
                            roWw.EndEdit()
                        Next
                    End If
                    BindListini()
                End If
            End If
        End Sub

        ''' <summary>
        ''' Acquisti imports supplier advance invoices and Vendite imports NotaCreditoAcconto
        ''' documents, both in state DaFatturare. Any other class does nothing.
        ''' </summary>
        Private Sub btnAcconti_Click(sender As Object, e As EventArgs) Handles btnAcconti.Click
            Select Case CType(Feature.CurrentRow("Classe"), Classe)
                Case Classe.Acquisti
                    ImportDocument(Tipo.FatturaAccontoFornitore, New Stato() {Stato.DaFatturare})
                Case Classe.Vendite
                    ImportDocument(Tipo.NotaCreditoAcconto, New Stato() {Stato.DaFatturare})
            End Select
        End Sub

        ''' <summary>
        ''' Acquisti selects Ddt and Vendite selects Ncdd. cmdTutti also includes documents already
        ''' Completato, while cmdDaFatturare offers only those still DaFatturare.
        ''' </summary>
        Private Sub mnuDDT_CommandClick(sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles mnuDDT.CommandClick
            Dim tipoDdT As Tipo
            Select Case CType(Feature.CurrentRow("Classe"), Classe)
                Case Classe.Acquisti
                    tipoDdT = Tipo.Ddt
                Case Classe.Vendite
                    tipoDdT = Tipo.Ncdd
            End Select
            Select Case e.Command.Key
                Case cmdTutti.Key
                    'devo gestire la parte dove tutti i documenti possono essere fatturati (nota di credito diversa da proforma e ddt diverso)
                    ImportDocument(tipoDdT, New Stato() {Stato.DaFatturare, Stato.Completato})
                Case cmdDaFatturare.Key
                    ImportDocument(tipoDdT, New Stato() {Stato.DaFatturare})
            End Select
        End Sub

        ''' <summary>
        ''' gestisce il salvataggio di una riga per verificare eventuali errori (causale iva mancante)
        ''' </summary>
        ''' <remarks></remarks>
        Friend Sub OnUpdatingRecord(ByVal sender As Object, ByVal e As CancelEventArgs)
            ' Checks run in a fixed order, and only the first failing rule is reported. It sets
            ' the message on the underlying DataRow's RowError and beeps. A row with no current
            ' DataRow is left untouched.
            With grdRighe.GridEX
                If .GetRow Is Nothing OrElse .GetRow.DataRow Is Nothing Then Exit Sub
                Dim currentRow As System.Data.DataRow = CType(.GetRow.DataRow, System.Data.DataRowView).Row

                'verifico se c'è la causale IVA
                If .GetValue("IdCausaleIVA") Is DBNull.Value AndAlso _
                    .GetValue("Quantità") IsNot DBNull.Value AndAlso .GetValue("ImportoNetto") IsNot DBNull.Value _
                    AndAlso .GetValue("ImportoNetto") <> 0 Then
                    ' The IVA causale is required only when the line has a quantity and a nonzero
                    ' ImportoNetto. For example, a description-only line with a null amount passes
                    ' this check.
                    currentRow.RowError = "è necessario indicare la causale IVA."
                    Beep()
                    Exit Sub
                ElseIf Not .GetValue("IdTaglia") Is DBNull.Value And .GetValue("Tag") Is DBNull.Value Then
                    currentRow.RowError = "è necessario indicare una taglia."
                    Beep()
                    Exit Sub
                ElseIf Not .GetValue("IdTaglia") Is DBNull.Value And .GetValue("Colore") Is DBNull.Value Then
                    currentRow.RowError = "è necessario indicare un colore."
                    Beep()
                    Exit Sub
                ' A MaskEdit editor on the Tag column marks lot or serial-number tracking, so Tag
                ' must be filled in.
                ElseIf .RootTable.Columns("Tag").EditType = EditType.MaskEdit And .GetValue("Tag") Is DBNull.Value Then
                    currentRow.RowError = "è necessario indicare un lotto/numero di serie."
                    Beep()
                    Exit Sub
                ElseIf Not .GetValue("IdArticolo") Is DBNull.Value And .GetValue("IdMagazzino") Is DBNull.Value Then
                    currentRow.RowError = "è necessario indicare un magazzino."
                    Beep()
                    Exit Sub
                End If

                ' Reached only when every rule passes. It clears any message left by an earlier
                ' failed attempt.
                currentRow.RowError = ""
            End With
        End Sub

        ''' <summary>
        ''' gestisce il salvataggio di una spesa per verificare eventuali errori (causale iva mancante)
        ''' </summary>
        ''' <remarks></remarks>
        Friend Sub OnUpdatingRecord_Spese(ByVal sender As Object, ByVal e As CancelEventArgs)
            ' Expenses with a null or zero ImportoNetto pass both checks. A nonzero amount needs
            ' an IdSpesa first, then an IVA causale.
            With grdSpese.GridEX
                If .GetRow Is Nothing OrElse .GetRow.DataRow Is Nothing Then Exit Sub
                Dim currentRow As System.Data.DataRow = CType(.GetRow.DataRow, System.Data.DataRowView).Row

                'verifico se c'è l'ID della spesa
                If .GetValue("IdSpesa") Is DBNull.Value AndAlso .GetValue("ImportoNetto") IsNot DBNull.Value AndAlso .GetValue("ImportoNetto") <> 0 Then
                    currentRow.RowError = "è necessario indicare una spesa valida."
                    Beep()
                    Exit Sub
                ElseIf .GetValue("IdCausaleIva") Is DBNull.Value AndAlso .GetValue("ImportoNetto") IsNot DBNull.Value AndAlso .GetValue("ImportoNetto") <> 0 Then
                    currentRow.RowError = "è necessario indicare la causale IVA."
                    Beep()
                    Exit Sub
                End If

                ' Clears a previous error once both checks pass, including one set by
                ' ImportPagamento.
                currentRow.RowError = ""
            End With
        End Sub
    End Class
End Namespace
