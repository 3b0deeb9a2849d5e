' Imports rows from existing documents into the document being edited, and links invoices to it.
' Button handlers pick a document type and state from the current feature row's class and hand
' them to ImportDocument. CollegaFatture either records a linked purchase invoice as a text row or
' opens ElencoDocumenti on a filtered list of documents. The Friend Import* methods then take the
' grid rows chosen there, append lines to the grdRighe data view, change the source documents'
' Stato, pass every grid row to UpdatePrezzi_Righe and finish with Compute. VuotaCampiNumerici is
' shared by all of them to turn an added row into a pure text line.
Imports Lanterex.Data.DataProvider
Imports Lanterex.Data.Documenti
Imports Lanterex.Enums.Documenti
Imports Lanterex.Tools.Interfaces
Imports Janus.Windows.CalendarCombo
Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX
Imports System.ComponentModel
Imports Lanterex.Tools.GenericTools
Imports System.Text
Imports Lanterex.Tools.Extensions
Imports Lanterex.Print
Imports Lanterex.Tools.MailTools
Imports Lanterex.Helpers.Documenti
Imports FatturaElettronica.WebService.Client
Imports FatturaElettronica.WebService.Client.Base

Namespace Forms.DataControls
    Partial Public Class DocumentoDataControl
        Inherits Forms.DataControls.DataControl

#Region "Importazione documenti"

        ''' <summary>
        ''' Guard for starting an import: it fails silently when the control is not editable, and
        ''' when no recipient is chosen it warns, switches to the general tab and focuses the
        ''' recipient combo so the user can fix it at once.
        ''' </summary>
        Private Function ValidateImport() As Boolean
            If Not Me.AllowEdit Then Return False
            If Me.cboAnagrafica.BindableValue Is DBNull.Value Then
                MessageBox.Show("E' necessario selezionare un destinatario del documento prima di poter richiamare un qualunque domento", "Destinatario mancante", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.tabDocumento.SelectedTab = tabGenerale
                Me.cboAnagrafica.Focus()
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Only sales and purchase classes map to a DDT type (customer DDTC or supplier DDTF, both
        ''' in state Emesso); any other class makes the button do nothing.
        ''' </summary>
        Private Sub btnDDT_Click(sender As Object, e As EventArgs) Handles btnDDT.Click
            Select Case (CType(Feature.CurrentRow("Classe"), Enums.Documenti.Classe))
                Case Enums.Documenti.Classe.DocumentoDiVendita
                    Me.ImportDocument(Enums.Documenti.Tipo.DDTC, Enums.Documenti.Stato.Emesso)
                Case Enums.Documenti.Classe.DocumentoDiAcquisto
                    Me.ImportDocument(Enums.Documenti.Tipo.DDTF, Enums.Documenti.Stato.Emesso)
            End Select
        End Sub

        ''' <summary>
        ''' Same mapping as the DDT button, but quotes are looked up in state Attivo rather than
        ''' Emesso.
        ''' </summary>
        Private Sub btnPreventivi_Click(sender As Object, e As EventArgs) Handles btnPreventivi.Click
            Select Case (CType(Feature.CurrentRow("Classe"), Enums.Documenti.Classe))
                Case Enums.Documenti.Classe.DocumentoDiVendita
                    Me.ImportDocument(Enums.Documenti.Tipo.Preventivo, Enums.Documenti.Stato.Attivo)
                Case Enums.Documenti.Classe.DocumentoDiAcquisto
                    Me.ImportDocument(Enums.Documenti.Tipo.PreventivoF, Enums.Documenti.Stato.Attivo)
            End Select
        End Sub

        ''' <summary>
        ''' Unlike the other buttons this ignores the document class and always asks for
        ''' ReintegroMerce documents in state Emesso.
        ''' </summary>
        Private Sub btnResi_Click(sender As Object, e As EventArgs) Handles btnResi.Click
            Me.ImportDocument(Enums.Documenti.Tipo.ReintegroMerce, Enums.Documenti.Stato.Emesso)
        End Sub

        ''' <summary>
        ''' For purchase documents nothing is searched: the user types the linked invoice's number
        ''' and date and a single reference row is added. For any other class the user picks from
        ''' emitted documents of the same recipient through ElencoDocumenti, which is bound with
        ''' targetDocumentType.
        ''' </summary>
        Private Sub CollegaFatture(ByVal targetDocumentType As Enums.Documenti.Tipo)
            If DirectCast(feature.CurrentRow("Classe"), Lanterex.Enums.Documenti.Classe) = Enums.Documenti.Classe.DocumentoDiAcquisto Then
                Dim collega As New CollegaFattura()
                collega.Data.Value = cboData.Value
                ' Any result other than Cancel counts as confirmed, so the reference row is added
                ' even for dialog results like No or Abort.
                If collega.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then
                    'la fattura è stata aggiunta, importiamo il riferimento
                    Dim row As DataRowView = DirectCast(grdRighe.GridEX.DataSource, DataView).AddNew()
                    row("descrizione") = String.Format("Rif. fattura collegata n°{0} del {1:d}", collega.Numero.Text, collega.Data.Value)
                    VuotaCampiNumerici(row)
                    row.EndEdit()
                End If
            Else
                If Me.ValidateImport Then
                    Cursor.Current = Cursors.WaitCursor
                    'Richiediamo un elenco completo di documenti che in teoria possiamo collegare alla vendita
                    Dim ddts As ADataView = DataProvider.GetData(DataKeys.Documenti)
                    ' The filter is built as one string, e.g. "Stato = s AND IdAnagrafica = a AND
                    ' (IdTipoDocumento = f OR ... OR IdTipoDocumento >= 30)", where s, a and f are
                    ' the numeric enum and key values.
                    Dim sb As New StringBuilder(String.Format("Stato = {0}", CInt(Enums.Documenti.Stato.Emesso)))
                    sb.Append(String.Format(" AND IdAnagrafica = {0}", CInt(Me.cboAnagrafica.BindableValue)))
                    ' The parenthesis opened here stays open until the closing one appended below,
                    ' so the type alternatives, including the optional Ordine clause, are ORed
                    ' together and ANDed as a group with the state and recipient conditions.
                    sb.Append(String.Format(" AND (IdTipoDocumento = {0} OR IdTipoDocumento = {1} OR IdTipoDocumento = {2} OR IdTipoDocumento = {3}", CInt(Enums.Documenti.Tipo.Fattura), CInt(Enums.Documenti.Tipo.FatturaImmediata), CInt(Enums.Documenti.Tipo.FatturaDiAcconto), CInt(Enums.Documenti.Tipo.TYTO)))
                    ' Every document type whose id is 30 or more also passes the filter.
                    sb.Append(" OR IdTipoDocumento >= 30")
                    If targetDocumentType = Enums.Documenti.Tipo.NotaDiCredito Then
                        'se stiamo importando un reso, inseriamo anche gli ordini
                        sb.Append(String.Format(" OR IdTipoDocumento = {0}", CInt(Enums.Documenti.Tipo.Ordine)))
                    End If
                    sb.Append(")")
                    ddts.RowFilter = sb.ToString
                    ' Sorting by date and then number lists the candidates chronologically, with
                    ' same-day documents in number order.
                    ddts.Sort = "Data ASC, Numero ASC"

                    Dim dlg As New ElencoDocumenti()
                    dlg.DataControl = Me
                    dlg.SetBinding(ddts, targetDocumentType)
                    ' ShowDialog is modal, so the wait cursor stays on until the user closes the
                    ' list.
                    dlg.ShowDialog()
                    Cursor.Current = Cursors.Default
                End If
            End If
        End Sub

        ''' <summary>
        ''' Clears quantity, discount, commission and evaded-quantity columns so a descriptive row
        ''' carries no amounts into the totals. With resetPrezzi False the four price columns are
        ''' kept, which the VAT summary rows of the totals-only DDT import need because they
        ''' accumulate into Prezzo.
        ''' </summary>
        Private Sub VuotaCampiNumerici(ByVal row As DataRowView, Optional ByVal resetPrezzi As Boolean = True)
            row("Quantità") = DBNull.Value
            row("Sconto1") = DBNull.Value
            row("Sconto2") = DBNull.Value
            row("Sconto3") = DBNull.Value
            row("Sconto4") = DBNull.Value
            row("ScontoIncondizionato") = DBNull.Value
            row("Provvigione") = DBNull.Value
            row("ProvvigioneCapo") = DBNull.Value
            row("QuantitàEvasa") = DBNull.Value
            If resetPrezzi Then
                row("Prezzo") = DBNull.Value
                row("PrezzoIvato") = DBNull.Value
                row("PrezzoNetto") = DBNull.Value
                row("ImportoNetto") = DBNull.Value
            End If
        End Sub

        ''' <summary>
        ''' Enables or clears the alternative destination combo when the checkbox changes, but only
        ''' once the owning DocumentoDataForm is visible and editable, so changes made while the
        ''' form loads are ignored.
        ''' </summary>
        Private Sub chkDestinazione_CheckedChanged(sender As Object, e As EventArgs) Handles chkDestinazione.CheckedChanged
            'è mooooolto probabile che questo evento parta anche quando non dovrebbe o viceversa, soprattutto
            'all'atto del caricamento, quindi...
            If Me.ParentForm IsNot Nothing AndAlso TypeOf Me.ParentForm Is Forms.DataForms.DocumentoDataForm AndAlso Me.ParentForm.Visible AndAlso Me.AllowEdit Then
                If chkDestinazione.Checked Then
                    If Me.AllowEdit Then
                        ' With nothing selected and at least one address available, the first
                        ' address is preselected; an empty address list leaves the selection
                        ' empty.
                        If Me.cboIndirizzi.SelectedItem Is Nothing Then
                            'se non c'è SELEZIONATO nulla, e la lista non è vuota, proviamo a selezionare la prima riga
                            If DirectCast(cboIndirizzi.DataSource, DataView).Count > 0 Then
                                cboIndirizzi.SelectedIndex = 0
                            End If
                        End If
                        cboIndirizzi.ReadOnly = False
                        ' Focus moves to the address combo only when the user clicked the checkbox
                        ' itself, so programmatic changes such as those made by ImportOrdine do
                        ' not move focus.
                        If chkDestinazione.Focused Then
                            cboIndirizzi.Focus()
                        End If
                    End If
                Else
                    ' Unchecking wipes the chosen destination and locks the combo, so a stale
                    ' address cannot remain on the document.
                    cboIndirizzi.Value = DBNull.Value
                    cboIndirizzi.ReadOnly = True
                End If
            End If
        End Sub

        ''' <summary>
        ''' Imports the selected DDTs in one of three modes: DettaglioCompleto copies every line in
        ''' position order, SoloTotali writes one summary row per VAT code, AccorpaArticoli merges
        ''' lines with the same article, VAT code and price. Each source DDT is then set to
        ''' Trasformato, and its expenses are imported only if importSpese is set.
        ''' </summary>
        Friend Sub ImportDDT(ByVal Rows() As GridEXRow, ByVal sintetico As ImportSinteticoDDT, ByVal importSpese As Boolean)
            ' A Nothing array returns before SuspendLayout, so layout suspension and resumption
            ' stay paired.
            If Rows Is Nothing Then Exit Sub
            grdRighe.GridEX.SuspendLayout()
            Dim oldsort As String = Nothing
            If sintetico = ImportSinteticoDDT.AccorpaArticoli Then
                'se stiamo accorpando i prodotti, inseriamo una riga che fa mente al DDT non dettagliato, in ogni caso, se ci sono delle righe selezionate
                Dim targetRow As DataRowView = DirectCast(grdRighe.GridEX.DataSource, DataView).AddNew
                targetRow.BeginEdit()
                ' One reference row lists all DDTs, e.g. two DDTs give "Rif. ns. DDT n°12 del d1,
                ' 15 del d2" after TrimEnd removes the final comma and space.
                Dim descrizione As String = "Rif. ns. DDT n°"
                For Each dr As GridEXRow In Rows
                    Dim ddtRow As DataRowView = dr.DataRow
                    descrizione &= String.Format("{0} del {1:d}, ", ddtRow("Numero"), ddtRow("Data"))
                Next
                descrizione = descrizione.TrimEnd(","c, " "c)
                targetRow("Descrizione") = descrizione
                VuotaCampiNumerici(targetRow)
                targetRow.EndEdit()
                oldsort = DirectCast(grdRighe.GridEX.DataSource, DataView).Sort
                ' DataView.Find needs the view sorted on the searched columns, so the sort is
                ' switched to article, VAT code and price to match the three-value key used below,
                ' and the previous sort is kept in oldsort to restore at the end.
                DirectCast(grdRighe.GridEX.DataSource, DataView).Sort = "CodiceArticolo, IdCausaleIVA, Prezzo"
            End If
            Dim ddtView As DataRowView
            For Each dr As GridEXRow In Rows
                ddtView = dr.DataRow
                Dim targetRow As DataRowView
                ' In the other two modes each DDT gets its own reference row, and in SoloTotali
                ' this row is also the starting value of targetRow for the VAT loop.
                If sintetico <> ImportSinteticoDDT.AccorpaArticoli Then
                    targetRow = DirectCast(grdRighe.GridEX.DataSource, DataView).AddNew
                    targetRow.BeginEdit()
                    targetRow("Descrizione") = String.Format("Rif. ns. DDT n° {0} del {1:d}", ddtView("Numero"), ddtView("Data"))
                    VuotaCampiNumerici(targetRow)
                    targetRow.EndEdit()
                End If

                ' Se la riga relativa al DDT è selezionata, importiamola
                Dim matches As DataView = ddtView.CreateChildView("FK_Documenti_Righe")
                If matches IsNot Nothing Then
                    ' Lines are sorted by VAT code so equal codes are consecutive and each code
                    ' change starts a new summary row. The reference row was already ended, so its
                    ' IsEdit is False and it is never overwritten as a summary.
                    If sintetico = ImportSinteticoDDT.SoloTotali Then
                        matches.Sort = "IdCausaleIVA"
                        Dim lastIdCausaleIva As Integer = -1
                        For Each row As DataRowView In matches
                            Dim causaleIva As DataRow = row.Row.GetParentRow("FK_CausaliIVA_Righe")
                            ' A line whose VAT code has no parent CausaliIVA row is skipped and
                            ' adds nothing to any summary.
                            If causaleIva IsNot Nothing Then
                                Dim aliquota As Decimal = CType(causaleIva("Aliquota"), Decimal)
                                If lastIdCausaleIva <> row("IdCausaleIVA") Then
                                    lastIdCausaleIva = CType(row("IdCausaleIVA"), Integer)
                                    ' Before a new summary starts, the previous one gets its net
                                    ' price and net amount copied from the accumulated Prezzo and
                                    ' is committed.
                                    If targetRow.IsEdit Then
                                        targetRow("PrezzoNetto") = targetRow("Prezzo")
                                        targetRow("ImportoNetto") = targetRow("Prezzo")
                                        targetRow.EndEdit()
                                    End If
                                    targetRow = DirectCast(grdRighe.GridEX.DataSource, DataView).AddNew
                                    targetRow.BeginEdit()
                                    targetRow("IdCausaleIVA") = lastIdCausaleIva
                                    VuotaCampiNumerici(targetRow, False)
                                End If

                                ' Example: lines of 100 and 50 with VAT code 1 and 30 with code 2
                                ' produce two rows, Prezzo 150 and 30. Aliquota is used as a
                                ' multiplier, so with Aliquota 0.1 a Prezzo of 150 gives
                                ' PrezzoIvato 165.
                                targetRow("Prezzo") += row("ImportoNetto")
                                targetRow("PrezzoIvato") = targetRow("Prezzo") + (targetRow("Prezzo") * aliquota)
                            End If
                        Next
                        ' The last VAT group is still open after the loop and is completed the
                        ' same way here.
                        If targetRow.IsEdit Then
                            targetRow("PrezzoNetto") = targetRow("Prezzo")
                            targetRow("ImportoNetto") = targetRow("Prezzo")
                            targetRow.EndEdit()
                        End If
                    ElseIf sintetico = ImportSinteticoDDT.AccorpaArticoli Then
                        Dim pos As Integer
                        For Each row As DataRowView In matches
                            Dim param(2) As Object
                            param(0) = row("CodiceArticolo")
                            param(1) = row("IdCausaleIVA")
                            param(2) = row("Prezzo")
                            ' Find returns -1 when no existing grid row has the same article, VAT
                            ' code and price; then the line is imported as new. Otherwise the
                            ' matching row, which may come from an earlier DDT in this same call,
                            ' takes the added quantity and net amount.
                            pos = DirectCast(grdRighe.GridEX.DataSource, DataView).Find(param)
                            If pos = -1 Then
                                Righe_ImportRow(row, 0)
                            Else
                                targetRow = DirectCast(grdRighe.GridEX.DataSource, DataView)(pos)
                                targetRow.BeginEdit()
                                targetRow("Quantità") += row("Quantità")
                                targetRow("ImportoNetto") += row("ImportoNetto")
                                targetRow.EndEdit()
                            End If
                        Next
                    ElseIf sintetico = ImportSinteticoDDT.DettaglioCompleto Then
                        matches.Sort = "Posizione"
                        For Each row As DataRowView In matches
                            Righe_ImportRow(row, 0)
                        Next
                    End If
                End If

                If importSpese Then
                    Me.ImportSpese(ddtView)
                End If

                ' Each DDT is marked Trasformato right after its lines are imported, whatever the
                ' mode.
                ddtView.BeginEdit()
                ddtView("Stato") = Enums.Documenti.Stato.Trasformato
                ddtView.EndEdit()
            Next

            ' SoloTotali ends with one closing text row after all DDTs. AccorpaArticoli instead
            ' restores the grid's original sort.
            If sintetico = ImportSinteticoDDT.SoloTotali Then
                'alla fine di un import non dettagliato, aggiungiamo una riga di testo conclusiva
                Dim targetRow As DataRowView = DirectCast(grdRighe.GridEX.DataSource, DataView).AddNew
                targetRow.BeginEdit()
                targetRow("Descrizione") = "Che sono parte integrante del presente documento."
                VuotaCampiNumerici(targetRow)
                targetRow.EndEdit()
            ElseIf sintetico = ImportSinteticoDDT.AccorpaArticoli Then
                DirectCast(grdRighe.GridEX.DataSource, DataView).Sort = oldsort
            End If

            ' Every grid row is passed to UpdatePrezzi_Righe, including rows that existed before
            ' the import, and Compute then runs on the whole document.
            For Each row As GridEXRow In Me.grdRighe.GridEX.GetRows()
                Me.UpdatePrezzi_Righe(row)
            Next
            grdRighe.GridEX.ResumeLayout()
            Me.Compute()
        End Sub

        ''' <summary>
        ''' Copies every line of each selected quote in position order, always followed by its
        ''' expenses. No reference row is added and the quotes' Stato is left unchanged.
        ''' </summary>
        Friend Sub ImportPreventivo(ByVal Rows() As GridEXRow)
            If Rows Is Nothing Then Exit Sub
            grdRighe.GridEX.SuspendLayout()
            Dim ordView As DataRowView
            For Each dr As GridEXRow In Rows
                ordView = dr.DataRow
                Dim matches As DataView = ordView.CreateChildView("FK_Documenti_Righe")
                If matches IsNot Nothing Then
                    matches.Sort = "Posizione"
                    For Each row As DataRowView In matches
                        Righe_ImportRow(row, 0)
                    Next
                End If

                Me.ImportSpese(ordView)
            Next
            For Each row As GridEXRow In Me.grdRighe.GridEX.GetRows()
                Me.UpdatePrezzi_Righe(row)
            Next
            Me.Compute()
            grdRighe.GridEX.ResumeLayout()
        End Sub

        ''' <summary>
        ''' Imports the selected orders. With riferimento a reference row precedes each order's
        ''' lines, and only lines whose QuantitàDaEvadere is above zero are copied. Unlike the other
        ''' imports, the order's Id is passed to Righe_ImportRow instead of 0.
        ''' </summary>
        Friend Sub ImportOrdine(ByVal Rows() As GridEXRow, Optional ByVal completo As Boolean = False, Optional ByVal riferimento As Boolean = False)
            If Rows Is Nothing Then Exit Sub
            grdRighe.GridEX.SuspendLayout()
            Dim ordView As DataRowView
            'Se richiesto inseriamo anche una riga descrittiva che richiama l'ordine
            For Each dr As GridEXRow In Rows
                ordView = dr.DataRow
                If riferimento Then
                    Dim targetRow As DataRowView = grdRighe.GridEX.DataSource.AddNew
                    targetRow.BeginEdit()
                    targetRow("Descrizione") = String.Format("Rif. ordine n° {0} del {1:d}", ordView("Numero"), ordView("Data"))
                    VuotaCampiNumerici(targetRow)
                    targetRow.EndEdit()
                End If

                Dim matches As DataView = ordView.CreateChildView("FK_Documenti_Righe")
                If matches IsNot Nothing Then

                    matches.Sort = "Posizione"
                    For Each row As DataRowView In matches
                        If row("QuantitàDaEvadere") > 0 Then
                            'importiamo solo le righe con quantità da evadere
                            Righe_ImportRow(row, ordView("Id"))
                        End If
                    Next
                End If

                ' With completo each order's expenses are imported with it.
                If completo Then Me.ImportSpese(ordView)
            Next
            ' Header, transport and bank data are copied from ordView, which at this point is the
            ' last order in Rows, and only when completo is set.
            If completo Then
                'accorciatoria gradita qui ma imprescindibile da attuare con cura perché il nome delle proprietà non cambi

                chkDestinazione.Checked = CBool(ordView("IsDestinazioneDiversa"))
                ' The checkbox is set first because its handler may clear or preselect the address
                ' when the form is visible and editable; assigning IdDestinazione afterwards keeps
                ' the order's destination.
                cboIndirizzi.Value = ordView("IdDestinazione")
                cboAgente.Value = ordView("IdAgente")
                cboIva.SelectedValue = ordView("IsIVAEsclusa")
                ' DBNull.ToString gives an empty string, so missing bank fields clear the text
                ' boxes instead of failing.
                Me.editBanca.Text = ordView("BancaNome").ToString
                cboCausale.Value = ordView("IdCausaleDocumento")
                cboCausaleMagazzino.Value = ordView("IdCausaleMagazzino")
                cboContatto.SelectedValue = ordView("Contatto")
                cboIva.SelectedValue = ordView("IsIvaEsclusa")
                cboPagamento.Value = ordView("IdPagamento")
                cboInizioScadenze.BindableValue = ordView("DataInizioScadenze")
                cboValuta.Value = ordView("IdValuta")
                editABI.Text = ordView("BancaABI").ToString
                editCAB.Text = ordView("BancaCAB").ToString
                editCambio.Text = ordView("Cambio").ToString
                editCC.Text = ordView("BancaCC").ToString
                editCIN.Text = ordView("BancaCIN").ToString
                editCIN_EUR.Text = ordView("BancaCINEUR").ToString
                editCIN_Paese.Text = ordView("BancaCINPAESE").ToString
                editIBAN.Text = ordView("BancaIBAN").ToString

                editSconto.Value = ordView("Sconto")
                editScontoIncondizionato.Value = ordView("ScontoIncondizionato")
                cboInizioTrasporto.BindableValue = ordView("DataTrasporto")
                cboMezzo.SelectedValue = ordView("MezzoTrasporto")
                cboPorto.SelectedValue = ordView("Porto")
                cboVettore.Value = ordView("IdVettore")
                editAspetto.Text = ordView("AspettoBeni") & ""
                editAutista.Text = ordView("AutistaNome") & ""
                editColli.Value = ordView("Colli")
                editPatente.Text = ordView("AutistaPatente") & ""
                editPeso.Value = ordView("Peso")
                editTarga.Text = ordView("AutistaTarga") & ""
                editUM.Text = ordView("PesoUM") & ""
                editAbbuono.Value = ordView("Abbuono")
                ' OraTrasporto is copied only when it holds a Date; a null value leaves the
                ' current time in editOra untouched.
                If TypeOf ordView("OraTrasporto") Is Date Then
                    Dim orario As Date = CDate(ordView("OraTrasporto"))
                    editOra.Value = orario
                End If
            End If
            For Each row As GridEXRow In Me.grdRighe.GridEX.GetRows()
                Me.UpdatePrezzi_Righe(row)
            Next
            Me.Compute()
            grdRighe.GridEX.ResumeLayout()
        End Sub

        ''' <summary>
        ''' Deducts advance invoices: for each of the four VAT slots with a non-zero taxable amount
        ''' it adds a quantity-1 row with negated amounts, then marks the invoice Evaso. Example:
        ''' IVA1Imponibile 1000 and IVA1Imposta 220 give Prezzo, PrezzoNetto and ImportoNetto -1000
        ''' and PrezzoIvato -1220.
        ''' </summary>
        Friend Sub ImportAcconto(ByVal Rows() As GridEXRow)
            Dim targetView As DataView = DirectCast(grdRighe.GridEX.DataSource, DataView)
            If Rows Is Nothing Then Exit Sub

            grdRighe.GridEX.SuspendLayout()
            For Each row As GridEXRow In Rows
                Dim sourceRow As DataRowView = row.DataRow
                ' The slot number builds the column names, so slot 2 reads IVA2Imponibile,
                ' IVA2Imposta and IdIVA2.
                For iva As Short = 1S To 4S
                    Dim imponibile As Decimal = CDec(sourceRow(String.Format("IVA{0}Imponibile", iva)) * -1)
                    If imponibile <> 0 Then
                        Dim targetRow As DataRowView = targetView.AddNew
                        targetRow.BeginEdit()
                        targetRow("Descrizione") = String.Format("a dedurre fattura n° {0} del {1:d}", sourceRow("Numero"), sourceRow("Data"))
                        targetRow("IdCausaleIVA") = sourceRow(String.Format("IdIVA{0}", iva))
                        targetRow("Quantità") = 1
                        targetRow("Prezzo") = imponibile
                        targetRow("PrezzoIvato") = imponibile - sourceRow(String.Format("IVA{0}Imposta", iva))
                        targetRow("PrezzoNetto") = imponibile
                        targetRow("ImportoNetto") = imponibile
                        targetRow.EndEdit()
                    End If
                Next
                sourceRow.BeginEdit()
                sourceRow("Stato") = Lanterex.Enums.Documenti.Stato.Evaso
                sourceRow.EndEdit()
            Next
            For Each row As GridEXRow In Me.grdRighe.GridEX.GetRows()
                Me.UpdatePrezzi_Righe(row)
            Next
            Me.Compute()
            grdRighe.GridEX.ResumeLayout()
        End Sub

        ''' <summary>
        ''' Imports every line of each selected document after a "Rif. vs. doc" reference row. With
        ''' completo the header, payment and bank fields come from the last document. Afterwards
        ''' every source document is set to Archiviato.
        ''' </summary>
        Friend Sub ImportReso(ByVal Rows() As GridEXRow, Optional ByVal completo As Boolean = False)
            If Rows Is Nothing Then Exit Sub
            grdRighe.GridEX.SuspendLayout()

            Dim ordView As DataRowView
            'Per ogni documento inseriamo anche una riga descrittiva che lo richiama
            For Each dr As GridEXRow In Rows
                ordView = dr.DataRow
                Dim targetRow As DataRowView = grdRighe.GridEX.DataSource.AddNew
                targetRow.BeginEdit()
                targetRow("Descrizione") = String.Format("Rif. vs. doc n° {0} del {1:d}", ordView("Numero"), ordView("Data"))
                VuotaCampiNumerici(targetRow)
                targetRow.EndEdit()

                Dim matches As DataView = ordView.CreateChildView("FK_Documenti_Righe")
                If matches IsNot Nothing Then
                    matches.Sort = "Posizione"
                    For Each row As DataRowView In matches
                        Righe_ImportRow(row, 0)
                    Next
                End If
            Next
            ' An empty Rows array leaves ordView Nothing, so the header copy is skipped instead of
            ' failing.
            If completo AndAlso ordView IsNot Nothing Then
                'accorciatoria gradita qui ma imprescindibile da attuare con cura perché il nome delle proprietà non cambi

                chkDestinazione.Checked = CBool(ordView("IsDestinazioneDiversa"))
                ' As in ImportOrdine, the destination is assigned after the checkbox so the
                ' checkbox handler does not replace it.
                cboIndirizzi.Value = ordView("IdDestinazione")
                cboAgente.Value = ordView("IdAgente")
                cboIva.SelectedValue = ordView("IsIVAEsclusa")
                Me.editBanca.Text = ordView("BancaNome").ToString
                cboCausale.Value = ordView("IdCausaleDocumento")
                cboCausaleMagazzino.Value = ordView("IdCausaleMagazzino")
                cboContatto.SelectedValue = ordView("Contatto")
                cboIva.SelectedValue = ordView("IsIvaEsclusa")
                cboPagamento.Value = ordView("IdPagamento")
                cboInizioScadenze.BindableValue = ordView("DataInizioScadenze")
                cboValuta.Value = ordView("IdValuta")
                editABI.Text = ordView("BancaABI").ToString
                editCAB.Text = ordView("BancaCAB").ToString
                editCambio.Text = ordView("Cambio").ToString
                editCC.Text = ordView("BancaCC").ToString
                editCIN.Text = ordView("BancaCIN").ToString
                editCIN_EUR.Text = ordView("BancaCINEUR").ToString
                editCIN_Paese.Text = ordView("BancaCINPAESE").ToString
                editIBAN.Text = ordView("BancaIBAN").ToString
            End If
            'Okay, adesso che abbiamo importato le righe, segniamo il documento come archiviato
            For Each row As GridEXRow In Rows
                ordView = row.DataRow
                ordView.BeginEdit()
                ordView("Stato") = Enums.Documenti.Stato.Archiviato
                ordView.EndEdit()
            Next
            ' As in the other imports, all grid rows are passed to UpdatePrezzi_Righe before
            ' Compute recalculates the document.
            For Each row As GridEXRow In Me.grdRighe.GridEX.GetRows()
                Me.UpdatePrezzi_Righe(row)
            Next
            Me.Compute()
            grdRighe.GridEX.ResumeLayout()
        End Sub

#End Region

    End Class
End Namespace
