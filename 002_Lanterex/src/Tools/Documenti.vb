' Emits a business document and applies its side effects. It refuses documents already emitted,
' invoiced or discounted, marks the document Emesso and saves it. For invoice-like types it then
' updates the counterpart's yearly totals, builds an accounting entry from a configured model, and
' creates or links payment due dates. For goods-moving types it writes a warehouse movement with
' one line per article row, and it advances evaded quantities on linked order rows and sets those
' orders' state. The shared partita fields carry the ledger item generated while building the
' entry over to the due dates, so the entry must be built before due dates are written.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports Lanterex.Data
Imports Lanterex.Data.Utility
Imports Lanterex.Enums
Imports Lanterex.Features
Imports Lanterex.Forms
Imports Lanterex.Forms.DataForms
Imports Lanterex.Licensing

Namespace Tools
    ''' <summary>
    ''' Every member is Shared, so the partita fields below exist once for the whole application and
    ''' are reset at the start of each invoice-type emission.
    ''' </summary>
    Friend Class Documenti

        Private Shared WithEvents mBGWorker As BackgroundWorker
        ''' <summary>
        ''' Year of the ledger item generated by CreaRegistrazione when the model's AzionePartita is
        ''' Genera. Zero means none was generated in this emission. Both Emetti and CreaScadenze
        ''' test it before copying the pair onto due dates.
        ''' </summary>
        Private Shared mPartitaAnno As Integer
        ''' <summary>
        ''' Number paired with mPartitaAnno, taken from GenericTools.GetNextPartita for that year;
        ''' it is only meaningful when mPartitaAnno is not zero.
        ''' </summary>
        Private Shared mPartitaNumero As Integer

        ''' <summary>
        ''' Works on the form's current row. The state change is saved first, and every follow-up
        ''' step (totals, accounting entry, due dates, stock, orders) runs only if that save
        ''' succeeds.
        ''' </summary>
        Friend Shared Sub Emetti(ByRef dataForm As DocumentoDataForm)
            ' Id of the new accounting entry, copied only after the entries are saved; it stays 0
            ' otherwise, which keeps the entry from being opened for editing at the end.
            Dim idregService As Integer

            Cursor.Current = Cursors.WaitCursor

            Dim doc As DataRowView = dataForm.Feature.CurrentRow

            ' The state guard runs before any edit, so a document that is Emesso, Fatturato or
            ' AccontoScontato raises its exception with nothing changed; any other state
            ' continues.
            Select Case CType(doc("Stato"), Enums.Documenti.Stato)
                Case Enums.Documenti.Stato.Emesso
                    Throw New DocumentoGiàEmessoException()
                Case Enums.Documenti.Stato.Fatturato
                    Throw New DocumentoGiàFatturatoException()
                Case Enums.Documenti.Stato.AccontoScontato
                    Throw New FatturaAccontoGiàScontataException()
            End Select

            ' BeginEdit is called only when no edit is open, so an edit already in progress on the
            ' row is kept and committed by the save below.
            If Not doc.IsEdit Then doc.BeginEdit()
            doc("Stato") = Enums.Documenti.Stato.Emesso
            ' Saves the Emesso state through the form; when UpdateChanges reports failure, the
            ' whole block is skipped and only the message display and cursor reset below run.
            If dataForm.UpdateChanges(False) Then

                Dim tipoDoc As Enums.Documenti.Tipo = CType(doc("IdTipoDocumento"), Enums.Documenti.Tipo)
                Dim classeDoc As Enums.Documenti.Classe = CType(doc("Classe"), Enums.Documenti.Classe)
                ' Each flag records that a table was changed in memory, so that table is saved
                ' once after the type-specific work instead of inside each branch.
                Dim updateCompanyTree As Boolean = False
                Dim updateCompany17Table As Boolean = False
                Dim updateCompany19Table As Boolean = False
                Dim updateArticoliTable As Boolean = False
                Dim updateScadenzeTable As Boolean = False

                ' anag stays Nothing when the counterpart has no matching customer or supplier
                ' card, which skips the totals update and the accounting entry.
                Dim anag As DataRow
                Dim anagKey As DataProvider.DataKeys
                Dim registrazione As DataRowView
                ' Transport notes, quotes, orders and receipts do nothing in this block; every
                ' other type is handled as an invoice-like document that updates the card, may
                ' create an entry and gets due dates.
                Select Case tipoDoc
                    Case Enums.Documenti.Tipo.DocumentoTrasporto, Enums.Documenti.Tipo.DocumentoTrasportoConto, _
                         Enums.Documenti.Tipo.PreventivoCliente, Enums.Documenti.Tipo.OrdineCliente, _
                         Enums.Documenti.Tipo.PreventivoFornitore, Enums.Documenti.Tipo.OrdineFornitore, _
                         Enums.Documenti.Tipo.Scontrino
                    Case Else
                        ' The class picks which child card of the counterpart record is used:
                        ' supplier cards for Fornitore, customer cards for Cliente. When several
                        ' cards exist, only the first is taken.
                        If classeDoc = Enums.Documenti.Classe.Fornitore Then
                            If doc.Row.GetParentRow("FK_Anagrafiche_Documenti").GetChildRows("FK_Anagrafiche_SchedeFornitori").Length > 0 Then
                                anag = doc.Row.GetParentRow("FK_Anagrafiche_Documenti").GetChildRows("FK_Anagrafiche_SchedeFornitori")(0)
                                anagKey = DataProvider.DataKeys.SchedeFornitori
                            End If
                        ElseIf classeDoc = Enums.Documenti.Classe.Cliente Then
                            If doc.Row.GetParentRow("FK_Anagrafiche_Documenti").GetChildRows("FK_Anagrafiche_SchedeClienti").Length > 0 Then
                                anag = doc.Row.GetParentRow("FK_Anagrafiche_Documenti").GetChildRows("FK_Anagrafiche_SchedeClienti")(0)
                                anagKey = DataProvider.DataKeys.SchedeClienti
                            End If
                        End If

                        ' The shared partita pair is reset before CreaRegistrazione may set it, so
                        ' a ledger item from a previous emission is never copied onto this
                        ' document's due dates.
                        mPartitaAnno = 0
                        mPartitaNumero = 0

                        ' Counts one more invoice and adds the goods total to the yearly turnover.
                        ' For FatturaNC the total is subtracted instead; for example, a turnover
                        ' of 1000 and a credit note of 200 leave 800.
                        If anag IsNot Nothing Then
                            anag("FattureAnnoCorrente") += 1

                            If tipoDoc <> Enums.Documenti.Tipo.FatturaNC Then
                                anag("FatturatoAnnoCorrente") += doc("TotaleMerceScontata")
                            Else
                                anag("FatturatoAnnoCorrente") -= doc("TotaleMerceScontata")
                            End If

                            ' UltimaFattura only moves forward: a null stored date is replaced,
                            ' and a document dated earlier than the stored date leaves it
                            ' unchanged.
                            If anag("UltimaFattura") Is DBNull.Value OrElse doc("Data") > anag("UltimaFattura") Then anag("UltimaFattura") = doc("Data")

                            updateCompanyTree = True
                        End If

                        ' An entry is attempted only when the card has an account in Conto. Any
                        ' exception from CreaRegistrazione is shown and absorbed, leaving
                        ' registrazione Nothing, so emission goes on with due dates but without an
                        ' entry.
                        If anag IsNot Nothing AndAlso anag("Conto") IsNot DBNull.Value Then
                            Try
                                registrazione = CreaRegistrazione(doc, dataForm.Feature)
                            Catch ex As Exception
                                GenericTools.ShowMessage(ex)
                            End Try
                            If registrazione IsNot Nothing Then
                                GenericTools.ShowMessage("Creata registrazione contabile relativa al documento emesso.", GenericTools.MessageType.InfoMessage)
                            End If
                        ElseIf Lanterex.Licensing.License.Modules(ApplicationModulesList.Contabilita).Active OrElse Lanterex.Licensing.License.Modules(ApplicationModulesList.Logistica).Active Then
                            GenericTools.ShowMessage("Registrazione contabile non creata poichè l'anagrafica non dispone di un conto partitario appropiato.", GenericTools.MessageType.InfoMessage)
                        End If

                        ' Existing due dates are kept. If the document already has some, they are
                        ' only linked to the new entry and partita; new ones are created only when
                        ' there are none.
                        Dim scadenze As companyDataSet.ScadenzeRow() = DirectCast(doc.Row, companyDataSet.DocumentiRow).GetScadenzeRows
                        If scadenze.Length = 0 Then
                            Try
                                ' CreaScadenze returns an empty string when it produced nothing
                                ' (supplier without payment terms, missing start date), so the
                                ' flag is set only when rows were added. A customer document
                                ' without payment terms raises PagamentoNonImpostatoException,
                                ' which is shown without stopping emission.
                                If Not String.IsNullOrEmpty(Documenti.CreaScadenze(doc.Row, registrazione)) Then updateScadenzeTable = True
                            Catch ex As PagamentoNonImpostatoException
                                GenericTools.ShowMessage(ex)
                            End Try
                        Else
                            If registrazione IsNot Nothing Then
                                For Each scadenza As companyDataSet.ScadenzeRow In scadenze
                                    scadenza.IdRegistrazioneContabile = registrazione("Id")
                                    ' The partita is copied only when CreaRegistrazione generated
                                    ' one during this call, which the reset above makes detectable
                                    ' as a non-zero year.
                                    If Not mPartitaAnno = 0 Then
                                        scadenza.PartitaAnno = mPartitaAnno
                                        scadenza.PartitaNumero = mPartitaNumero
                                    End If
                                Next
                                updateScadenzeTable = True
                            End If
                        End If

                        ' Marks the accounting entries for saving whenever an entry was returned.
                        If registrazione IsNot Nothing Then updateCompany19Table = True

                End Select

                ' Saves the card table chosen above; anagKey is set exactly when anag was found,
                ' which is also the only case that sets this flag.
                If updateCompanyTree Then
                    GenericTools.UpdateCompany(anagKey)
                End If

                If updateScadenzeTable Then
                    GenericTools.UpdateCompany(DataProvider.DataKeys.Scadenze)
                End If

                ' The entry's Id is read only after the entries are saved. The value later filters
                ' the registrations view.
                If updateCompany19Table Then
                    GenericTools.UpdateCompanyTree(DataProvider.DataKeys.RegistrazioniContabili)
                    idregService = registrazione("Id")
                End If

                ' Only these goods-moving types produce a warehouse movement; quotes, orders and
                ' the other invoice types skip it.
                Select Case tipoDoc
                    Case Enums.Documenti.Tipo.DocumentoTrasporto, Enums.Documenti.Tipo.DocumentoTrasportoConto, _
                         Enums.Documenti.Tipo.FatturaAccompagnatoria, Enums.Documenti.Tipo.DDTAcquisto, _
                         Enums.Documenti.Tipo.FatturaBreve, Enums.Documenti.Tipo.Scontrino
                        Dim righeDoc As DataView = doc.CreateChildView("FK_Documenti_Righe")
                        ' Rows whose IdArticolo is null or 0 produce no movement. With no article
                        ' rows, or with no warehouse reason on the document, no movement is
                        ' created at all.
                        righeDoc.RowFilter = "IsNull(IdArticolo, 0) <> 0"
                        If doc("IdCausaleMagazzino") IsNot DBNull.Value AndAlso righeDoc.Count > 0 Then
                            ' When the AutoRefetch preference is on, the data provider's Refetch
                            ' runs before any stock is touched.
                            If GenericTools.Preferenze.AutoRefetch Then GenericTools.DataProvider.Refetch()
                            updateArticoliTable = True

                            ' Reads the first preferences row. Its AutoProduzione flag runs
                            ' automatic production only for types other than receipts, account
                            ' transport notes and purchase transport notes.
                            Dim standardRow As DataRow = DirectCast(GenericTools.DataProvider.GetData(DataProvider.DataKeys.Preferenze), DataView).Table.Rows(0)
                            If tipoDoc <> Enums.Documenti.Tipo.Scontrino _
                               AndAlso tipoDoc <> Enums.Documenti.Tipo.DocumentoTrasportoConto _
                               AndAlso tipoDoc <> Enums.Documenti.Tipo.DDTAcquisto _
                               AndAlso CBool(standardRow("AutoProduzione")) Then

                                Dim autoProduzioneTool As New Merci.Produzione()
                                autoProduzioneTool.AutoProduzione(doc)

                            End If

                            ' One movement header is created per document, copying date, number,
                            ' reason and counterpart; IsIVAEsclusa is always set to True on it.
                            Dim mov As DataRowView = DirectCast(GenericTools.DataProvider.GetData(DataProvider.DataKeys.Movimenti), DataView).AddNew

                            mov.BeginEdit()

                            mov("Data") = doc("Data")
                            mov("IdDocumento") = doc("Id")
                            mov("NumeroDoc") = doc("Numero")
                            mov("DataDocumento") = doc("Data")
                            mov("IdCausaleMagazzino") = doc("IdCausaleMagazzino")
                            mov("IdAnagrafica") = doc("IdAnagrafica")
                            mov("IsIVAEsclusa") = True
                            ' The movement's name comes from the warehouse reason's type:
                            ' Caricamento gives the purchase label, Scarico the sale label, and
                            ' any other type a generic label.
                            Dim causale As DataRow = doc.Row.GetParentRow("FK_CausaliMagazzino_Documenti")
                            If CType(causale("Tipo"), Enums.Documenti.TipoCausale) = Enums.Documenti.TipoCausale.Caricamento Then
                                mov("Nome") = "[documento acquisto]"
                            ElseIf CType(causale("Tipo"), Enums.Documenti.TipoCausale) = Enums.Documenti.TipoCausale.Scarico Then
                                mov("Nome") = "[documento vendita]"
                            Else
                                mov("Nome") = "[documento]"
                            End If
                            ' The header is committed before child rows are added through the
                            ' relation view, so the journal rows attach to it.
                            mov.EndEdit()

                            Dim righeMov As DataView = mov.CreateChildView("FK_Movimenti_GiornaleMagazzino")

                            ' One journal row per article row, copying quantity, warehouse, price
                            ' list, VAT reason and variant fields. Prezzo takes the row's net
                            ' price, while PrezzoIvato is copied unchanged.
                            For Each rigaDoc As DataRowView In righeDoc
                                Dim rigaMov As DataRowView = righeMov.AddNew
                                rigaMov.BeginEdit()
                                rigaMov("IdArticolo") = rigaDoc("IdArticolo")
                                rigaMov("Quantità") = rigaDoc("Quantità")
                                rigaMov("IdMagazzino") = rigaDoc("IdMagazzino")
                                rigaMov("IdListino") = rigaDoc("IdListino")
                                rigaMov("IdListinoArticolo") = rigaDoc("IdListinoArticolo")
                                rigaMov("IdCausaleIVA") = rigaDoc("IdCausaleIVA")
                                rigaMov("IdTaglia") = rigaDoc("IdTaglia")
                                rigaMov("Tag") = rigaDoc("Tag")
                                rigaMov("Colore") = rigaDoc("Colore")
                                rigaMov("TagExtra") = rigaDoc("TagExtra")
                                rigaMov("TagData") = rigaDoc("TagData")
                                rigaMov("Prezzo") = rigaDoc("PrezzoNetto")
                                rigaMov("PrezzoIvato") = rigaDoc("PrezzoIvato")
                                rigaMov.EndEdit()
                            Next

                            ' Applies the movement to stock; the movement and article tables are
                            ' saved later through updateArticoliTable.
                            Merci.Giacenze.Aggiorna(mov, False, False)

                        End If
                End Select

                ' Holds the table name, column ordinal and expression of each computed column
                ' blanked below, so that each column can be restored after the order rows are
                ' updated.
                Dim t2Righe As DataTable
                Dim rigaEspressione As DataRow
                ' With OttimizzaEmissioneOrdini on, every expression column of Documenti and Righe
                ' is blanked for the duration of the order update. While the expressions are
                ' empty, row edits do not trigger their recomputation.
                If GenericTools.Preferenze.OttimizzaEmissioneOrdini Then

                    Dim t2Righe_Temp As New DataTable
                    t2Righe = New DataTable
                    t2Righe.Columns.Add("Table", GetType(String))
                    t2Righe.Columns.Add("Column", GetType(Integer))
                    t2Righe.Columns.Add("Expression", GetType(String))
                    Dim ArrayTables As String() = New String() {"Documenti", "Righe"}
                    For Each Tabella As String In ArrayTables
                        t2Righe_Temp = GenericTools.DataProvider.CompanyDataSet.Tables(Tabella)
                        For Each column As DataColumn In t2Righe_Temp.Columns
                            ' The ordinal is stored rather than the column name, so restoration
                            ' relies on the column order of both tables staying the same in
                            ' between.
                            If Not String.IsNullOrEmpty(column.Expression) Then
                                rigaEspressione = t2Righe.NewRow
                                rigaEspressione.Item("Table") = Tabella
                                rigaEspressione.Item("Column") = column.Ordinal
                                rigaEspressione.Item("Expression") = column.Expression
                                t2Righe.Rows.Add(rigaEspressione)
                                column.Expression = ""
                            End If
                        Next
                    Next

                End If

                ' Picks the article counter that an evaded order row reduces: QuantitàImpegnata
                ' for customer documents and QuantitàOrdinata for supplier documents.
                Dim quantitaOrdinata As String = ""

                If classeDoc = Enums.Documenti.Classe.Cliente Then
                    quantitaOrdinata = "QuantitàImpegnata"
                ElseIf classeDoc = Enums.Documenti.Classe.Fornitore Then
                    quantitaOrdinata = "QuantitàOrdinata"
                End If

                Dim updatedDocs As New ArrayList
                Dim updateOrdini As Boolean = False
                Dim updateOrdiniDettaglio As Boolean = False

                ' View over all Righe whose RowFilter is reset for each row to find the one record
                ' whose counter is adjusted.
                Dim righeOrdine As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Righe)
                Dim righeDocumento As DataView = doc.CreateChildView("FK_Documenti_Righe")
                ' Only document rows linked to an order row (IdRigaOrdine not null and not 0) take
                ' part in order fulfilment.
                Dim evasioneFilter As String = "IsNull(IdRigaOrdine,0) <> 0"

                ' Transport notes evade only article rows, the listed invoice and fee types evade
                ' only rows without an article, and every other type evades all linked rows.
                If tipoDoc = Enums.Documenti.Tipo.DocumentoTrasporto _
                    OrElse tipoDoc = Enums.Documenti.Tipo.DocumentoTrasportoConto Then
                    righeDocumento.RowFilter = evasioneFilter & " AND IsNull(IdArticolo,0) <> 0"
                ElseIf tipoDoc = Enums.Documenti.Tipo.FatturaImmediata _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita01 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita02 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita03 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita04 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita05 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita06 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita07 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita08 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita09 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita10 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita11 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferita12 _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaDifferitaAcquisto _
                    OrElse tipoDoc = Enums.Documenti.Tipo.FatturaProfessionista _
                    OrElse tipoDoc = Enums.Documenti.Tipo.ParcellaAcquisto Then
                    righeDocumento.RowFilter = evasioneFilter & " AND IsNull(IdArticolo,0) = 0"
                Else
                    righeDocumento.RowFilter = evasioneFilter
                End If

                ' Each linked row adds its order document (parent through FK_Documenti_Righe1) to
                ' updatedDocs once. It then advances the order row's evaded quantity, but only
                ' when GetFilter yields the same string for the document row and the order row.
                For Each rigaDocumento As DataRowView In righeDocumento
                    Dim docrow As DataRow = rigaDocumento.Row.GetParentRow("FK_Documenti_Righe1")
                    If docrow IsNot Nothing Then
                        If Not updatedDocs.Contains(docrow) Then updatedDocs.Add(docrow)
                        Dim rigaOrdine As DataRow = rigaDocumento.Row.GetParentRow("FK_RigheOrdine_Righe")
                        If rigaOrdine IsNot Nothing AndAlso Merci.Giacenze.GetFilter(rigaDocumento, DataRowVersion.Current, "FK_Articoli_Righe") = Merci.Giacenze.GetFilter(rigaOrdine, DataRowVersion.Current, "FK_Articoli_Righe") Then
                            ' The evaded quantity is capped at the ordered quantity, and the
                            ' excess is kept as residuo. Example: ordered 10, already evaded 7,
                            ' delivered 5 gives qtaEvasa 12, stores 10 and leaves residuo 2.
                            Dim qtaEvasa As Double = CDbl(rigaOrdine("QuantitàEvasa") + rigaDocumento("Quantità"))
                            Dim residuo As Double
                            rigaOrdine.BeginEdit()
                            If qtaEvasa > rigaOrdine("Quantità") Then
                                rigaOrdine("QuantitàEvasa") = rigaOrdine("Quantità")
                                residuo = qtaEvasa - rigaOrdine("Quantità")
                                updateOrdini = True
                            Else
                                rigaOrdine("QuantitàEvasa") = qtaEvasa
                                residuo = 0
                                updateOrdini = True
                            End If
                            rigaOrdine.EndEdit()
                            ' Only rows with an article adjust a counter, and the GetFilter match
                            ' must return exactly one row; zero or several matches leave every
                            ' counter untouched.
                            If rigaDocumento("IdArticolo") IsNot DBNull.Value Then
                                righeOrdine.RowFilter = Merci.Giacenze.GetFilter(rigaDocumento, DataRowVersion.Current, "FK_Articoli_Righe")
                                If righeOrdine.Count = 1 Then
                                    Dim rigaArticoli As DataRowView = righeOrdine(0)
                                    ' The counter drops only by the quantity that actually
                                    ' fulfilled the order: in the example above, 5 − 2 = 3.
                                    rigaArticoli(quantitaOrdinata) -= (rigaDocumento("Quantità") - residuo)
                                    updateOrdiniDettaglio = True
                                End If
                            End If
                        End If
                    End If
                Next

                ' Each collected order document gets its Stato from sums over all its rows. Equal
                ' sums give Evaso and fewer evaded give ParzialmenteEvaso; more evaded than
                ' ordered leaves Stato unchanged.
                Dim updatedDocsIsCompleted As Boolean = False
                For Each row As DataRow In updatedDocs
                    ' EndEdit commits any pending edit on the order header before its rows are
                    ' summed.
                    row.EndEdit()
                    ' Compute filters Righe on the order's Id, so all of its rows count, not only
                    ' those touched by this document. Example: rows ordered 10 and 4, evaded 10
                    ' and 2, give 12 < 14, so ParzialmenteEvaso.
                    Dim qConsegnataTotale As Double = CDbl(GenericTools.DataProvider.CompanyDataSet.Righe.Compute("SUM(QuantitàEvasa)", "IdDocumento=" & row("Id")))
                    Dim qTotale As Double = CDbl(GenericTools.DataProvider.CompanyDataSet.Righe.Compute("SUM(Quantità)", "IdDocumento=" & row("Id")))

                    ' The flag is set for both outcomes; it only means that some Stato was written
                    ' and Documenti must be saved.
                    If qConsegnataTotale - qTotale = 0 Then
                        row("Stato") = Enums.Documenti.Stato.Evaso
                        updatedDocsIsCompleted = True
                    ElseIf qConsegnataTotale < qTotale Then
                        row("Stato") = Enums.Documenti.Stato.ParzialmenteEvaso
                        updatedDocsIsCompleted = True
                    End If
                Next

                ' Restores each blanked expression onto the same table and ordinal, which
                ' recomputes those columns from the final quantities.
                If GenericTools.Preferenze.OttimizzaEmissioneOrdini Then

                    For Each rigaEspressione In t2Righe.Rows
                        GenericTools.DataProvider.CompanyDataSet.Tables(rigaEspressione.Item("Table")).Columns(rigaEspressione.Item("Column")).Expression = rigaEspressione.Item("Expression")
                    Next
                    t2Righe.Dispose()
                End If

                ' Saves follow the in-memory changes: order headers, order rows, the movement and
                ' articles, and the article counters held in Righe.
                If updatedDocsIsCompleted Then
                    GenericTools.UpdateCompany(DataProvider.DataKeys.Documenti)
                End If

                If updateOrdini Then
                    GenericTools.UpdateCompany(DataProvider.DataKeys.Righe)
                End If

                If updateArticoliTable Then
                    GenericTools.UpdateCompanyTree(DataProvider.DataKeys.Movimenti)
                    GenericTools.UpdateCompanyTree(DataProvider.DataKeys.Articoli)
                End If

                If updateOrdiniDettaglio Then
                    GenericTools.UpdateCompany(DataProvider.DataKeys.Righe)
                End If

                ' Runs after every successful save, whatever the document type.
                Merci.Giacenze.MostraSottoscorta()

                ' With EditRegistrazioneOnEmissione on, the new entry is opened for editing. The
                ' registrations view is temporarily filtered to its Id so the currency manager can
                ' point at it, and the previous filter is put back afterwards.
                If registrazione IsNot Nothing AndAlso GenericTools.Preferenze.EditRegistrazioneOnEmissione AndAlso idregService > 0 Then
                    Dim registrazioniFeature As Feature = dataForm.Feature.Features(ExtendedList.RegistrazioniContabili)
                    ' The registrations feature borrows the document form's BindingContext when it
                    ' has none, so its currency manager can be used.
                    If registrazioniFeature.BindingContext Is Nothing Then registrazioniFeature.BindingContext = dataForm.Feature.BindingContext
                    Dim filterTemp As String = CType(registrazioniFeature.DataSource, DataView).RowFilter
                    CType(registrazioniFeature.DataSource, DataView).RowFilter = "Id = " & idregService
                    If CType(registrazioniFeature.DataSource, DataView).Count = 1 Then
                        registrazioniFeature.CurrencyManager.Position = 0
                        registrazioniFeature.Edit(registrazione, TemplateEditMode.None, True, True)
                    End If
                    CType(registrazioniFeature.DataSource, DataView).RowFilter = filterTemp
                End If

            End If 'if updatechanges

            ' Reached whether or not the save succeeded, so the cursor is reset in both cases.
            GenericTools.ShowMessage()
            Cursor.Current = Cursors.Default
        End Sub

        ''' <summary>
        ''' Builds an accounting entry for the document, without saving it, from the model that the
        ''' accounting settings assign to the document's type. It returns Nothing for types without
        ''' a model setting or when the user declines posting into a closed year. It throws when the
        ''' setting is empty or the model Id is not found.
        ''' </summary>
        Private Shared Function CreaRegistrazione(ByVal doc As DataRowView, ByVal documentiFeature As Feature) As DataRowView

            Dim tipoDoc As Enums.Documenti.Tipo = CType(doc("IdTipoDocumento"), Enums.Documenti.Tipo)
            ' First row of the accounting settings view; each model column holds either the Id of
            ' a ModelliContabili row or DBNull.
            Dim settings As DataRowView = DirectCast(documentiFeature.Features(ExtendedList.ImpostazioniContabili).DataSource, DataView)(0)
            Dim IdModello As Object

            Select Case tipoDoc
                Case Enums.Documenti.Tipo.FatturaAcconto
                    IdModello = settings("IdModelloVenditeFattAcconto")
                Case Enums.Documenti.Tipo.FatturaAccompagnatoria
                    IdModello = settings("IdModelloVenditeFattAccompagnatorie")

                Case Enums.Documenti.Tipo.FatturaImmediata, Enums.Documenti.Tipo.FatturaDifferita01, Enums.Documenti.Tipo.FatturaDifferita02, _
                     Enums.Documenti.Tipo.FatturaDifferita03, Enums.Documenti.Tipo.FatturaDifferita04, Enums.Documenti.Tipo.FatturaDifferita05, _
                     Enums.Documenti.Tipo.FatturaDifferita06, Enums.Documenti.Tipo.FatturaDifferita07, Enums.Documenti.Tipo.FatturaDifferita08, _
                     Enums.Documenti.Tipo.FatturaDifferita09, Enums.Documenti.Tipo.FatturaDifferita10, Enums.Documenti.Tipo.FatturaDifferita11, _
                     Enums.Documenti.Tipo.FatturaDifferita12
                    IdModello = settings("IdModelloVenditeFattDifferite")
                Case Enums.Documenti.Tipo.FatturaProfessionista
                    IdModello = settings("IdModelloVenditeFattProfessionisti")
                Case Enums.Documenti.Tipo.FatturaBreve
                    IdModello = settings("IdModelloVenditeFattRicevuteFiscali")
                Case Enums.Documenti.Tipo.FatturaNC
                    IdModello = settings("IdModelloVenditeNoteCredito")
                Case Enums.Documenti.Tipo.NotaDebitoVenita
                    IdModello = settings("IdModelloVenditeNoteDebito")

                Case Enums.Documenti.Tipo.NotaCreditoAcquisto
                    IdModello = settings("IdModelloAcquistiNoteCredito")
                Case Enums.Documenti.Tipo.NotaDebito
                    IdModello = settings("IdModelloAcquistiNoteDebito")

                Case Enums.Documenti.Tipo.DDTAcquisto
                    IdModello = settings("IdModelloAcquistiFattAccompagnatorie")
                Case Enums.Documenti.Tipo.FatturaDifferitaAcquisto, Enums.Documenti.Tipo.FatturaDifferitaAcquisto01, _
                     Enums.Documenti.Tipo.FatturaDifferitaAcquisto02, Enums.Documenti.Tipo.FatturaDifferitaAcquisto03, Enums.Documenti.Tipo.FatturaDifferitaAcquisto04, _
                     Enums.Documenti.Tipo.FatturaDifferitaAcquisto05, Enums.Documenti.Tipo.FatturaDifferitaAcquisto06, Enums.Documenti.Tipo.FatturaDifferitaAcquisto07, _
                     Enums.Documenti.Tipo.FatturaDifferitaAcquisto08, Enums.Documenti.Tipo.FatturaDifferitaAcquisto09, Enums.Documenti.Tipo.FatturaDifferitaAcquisto10, _
                     Enums.Documenti.Tipo.FatturaDifferitaAcquisto11, Enums.Documenti.Tipo.FatturaDifferitaAcquisto12
                    IdModello = settings("IdModelloAcquistiFattDifferite")
                Case Enums.Documenti.Tipo.ParcellaAcquisto
                    IdModello = settings("IdModelloAcquistiFattProfessionisti")
                Case Enums.Documenti.Tipo.DocumentoIngressoAcconto
                    IdModello = settings("IdModelloAcquistiFattAcconto")
                ' Types with no model column here (transport notes, quotes, orders, receipts,
                ' among others) get no entry, and no exception is raised.
                Case Else
                    Return Nothing
            End Select

            ' A DBNull setting means no model is configured for the type, which ends in
            ' ModelloContabileAssenteException at the bottom.
            If IdModello IsNot DBNull.Value Then

                Dim modelli As DataProvider.ADataView = documentiFeature.Features(ExtendedList.ModelliContabili).DataSource
                ' DataView.Find searches the sort key, hence Sort on Id before looking up the
                ' model; -1 means the configured model no longer exists.
                modelli.Sort = "Id"
                Dim index As Integer = modelli.Find(IdModello)
                Dim modello As DataRowView
                Dim fieldName As String
                If index <> -1 Then
                    modello = modelli(index)
                Else
                    Throw New ModelloContabileNonTrovatoException
                End If

                'crea registrazione contabile
                Dim reg As DataRowView = documentiFeature.Features(ExtendedList.RegistrazioniContabili).NewRow
                reg.BeginEdit()

                ' Header fields come from the document and the model; TipoOperazione is always
                ' NoCosti.
                reg("IdAnagrafica") = doc("IdAnagrafica")
                reg("IdRegistroIVA") = modello("IdRegistroIVA")
                reg("IdPagamento") = doc("IdPagamento")
                reg("IdDocumento") = doc("Id")
                reg("TipoRegistrazione") = modello("TipoRegistrazione")
                reg("TipoOperazione") = Enums.RegistrazioniContabili.Operazione.NoCosti
                reg("SegnoIVA") = modello("SegnoIVA")
                reg("DocumentoNumeroParteTesto") = doc("NumeroParteTesto")
                reg("DocumentoNumeroParteNumerica") = doc("NumeroParteNumerica")
                reg("DocumentoData") = doc("Data")
                reg("DataCompetenza") = doc("Data")
                reg("Nome") = modello("Nome")

                ' Sales entries take the document date directly. For purchases, the user sets the
                ' entry date in a dialog, and that date's year then drives the protocol number
                ' (only when the model has a VAT register) and the entry number.
                If CType(documentiFeature, Lanterex.Features.Documenti).ApplicationFolder = ApplicationFolders.Vendite Then

                    reg("Data") = doc("Data")

                Else

                    Dim f As New DataRegistrazioneContabile(reg)
                    f.ShowDialog()
                    f.Dispose()
                    Cursor.Current = Cursors.WaitCursor
                    ' Read after the dialog closes, so it is the date the user confirmed.
                    Dim dataRegistrazione As Date = reg("Data")
                    If Not modello("IdRegistroIVA") Is DBNull.Value Then
                        ' GetNextProtocollo receives the first and last day of the entry's year as
                        ' month/day/year strings plus the register Id; for a year Y that is
                        ' "01/01/Y" and "12/31/Y".
                        reg("Protocollo") = CType(documentiFeature.Features(ExtendedList.RegistrazioniContabili), Lanterex.Features.RegistrazioniContabili).GetNextProtocollo( _
                            "01/01/" & dataRegistrazione.Year, _
                            "12/31/" & dataRegistrazione.Year, _
                            CInt(modello("IdRegistroIVA")))
                    End If
                    reg("NumeroRegistrazione") = CType(documentiFeature.Features(ExtendedList.RegistrazioniContabili), Lanterex.Features.RegistrazioniContabili).GetNextNumeroRegistrazione(dataRegistrazione)

                End If
                reg.EndEdit()

                ' When a closed accounting year is configured, an entry dated before it asks for
                ' confirmation, with No as the default. Declining rejects the row's changes,
                ' deletes it and returns Nothing, which Emetti treats as no entry.
                If Not GenericTools.Preferenze.IsAnnoContabileNull Then
                    Dim tempDate As Date = reg.Item("Data")
                    If tempDate.Year < GenericTools.Preferenze.AnnoContabile Then
                        Dim result As DialogResult = MessageBox.Show("La Registrazione contabile sarebbe relativa a un anno già chiuso contabilmente. Salvare comunque la registrazione contabile (sconsigliato)?", "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                        If result = Windows.Forms.DialogResult.No Then
                            MessageBox.Show("Registrazione contabile non creata.", "Operazione annullata", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            reg.Row.RejectChanges()
                            reg.Delete()
                            Return Nothing
                        End If
                    End If
                End If

                'dal documento ci si ricava le righe e i dettagli
                Dim righeDoc As DataView = doc.CreateChildView("FK_Documenti_Righe")
                Dim countRigheDoc As Integer = righeDoc.Count
                ' Collects the row-based detail lines with a non-zero amount; the rounding
                ' remainder is later spread over them.
                Dim movimenti As New Collection

                'dalla registrazione ci si ricava i dettagli
                Dim dettagliModello As DataView = modello.CreateChildView("FK_ModelliContabili_ModelliContabiliDettagli")
                ' Detail lines are added through this child view so they attach to reg.
                Dim dettagliReg As DataView = reg.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli")

                'cicla le righe e crea le singole voci contabili
                Dim pianoConti As DataProvider.ADataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Conti)
                ' Sorted on Conto so that Find can look up each row's account.
                pianoConti.Sort = "Conto"

                'cicla il modello e applica gli importi
                Dim importoDocumento As Decimal = doc("IVA1Imponibile") + doc("IVA2Imponibile") + doc("IVA3Imponibile") + doc("IVA4Imponibile")
                Dim scontoDocumento As Decimal = CDec(doc("Sconto"))
                Dim scontoPagamento As Decimal = CDec(doc("scontoPagamento"))
                ' Keeps the original taxable total as the denominator when the unconditional
                ' discount is split pro rata.
                Dim importoCalcoloScontoPagamento As Decimal = importoDocumento
                Dim incondizionatoDoc As Decimal = CDec(doc("ScontoIncondizionato"))
                Dim ritenutaDoc As Decimal = CDec(doc("RitenutaAccontoImporto"))
                Dim enasarcoDoc As Decimal = CDec(doc("EnasarcoImporto"))

                ' The first model line of type Totale supplies the causal and the sign for every
                ' per-account row line.
                dettagliModello.RowFilter = "TipoImporto = " & CInt(Enums.ModelliContabili.TipoImporto.Totale)
                If dettagliModello.Count > 0 Then

                    Dim dettagliModelloRow As DataRowView = dettagliModello(0)
                    Dim colonnaArticoliRighe As String
                    ' Supplier documents post rows to the article's purchase account, and all
                    ' others to its sales account.
                    If CType(doc("Classe"), Enums.Documenti.Classe) = Enums.Documenti.Classe.Fornitore Then
                        colonnaArticoliRighe = "ArticoloContoAcquisto"
                    Else
                        colonnaArticoliRighe = "ArticoloContoVendita"
                    End If

                    ' Rows with no account (null or '0') or a zero net amount are left out.
                    ' Sorting by account groups the rows so that one line is written per account.
                    righeDoc.RowFilter = "IsNull(" & colonnaArticoliRighe & ",'0') <> '0' AND ImportoNetto <> 0"
                    countRigheDoc = righeDoc.Count
                    If countRigheDoc > 0 Then
                        righeDoc.Sort = colonnaArticoliRighe
                        Dim importoAccumulato As Decimal
                        For indexRiga As Integer = 0 To countRigheDoc - 1
                            Dim rigaDoc As DataRowView = righeDoc(indexRiga)
                            Dim importoRigaDoc As Decimal = CDec(rigaDoc("ImportoNetto"))
                            ' Each row's net amount is reduced by the document discount and then
                            ' the payment discount, and formatted to two decimals before summing.
                            ' Example: 100 with 0.10 and 0.02 gives 90, then 88.20.
                            importoAccumulato += Format(ImportoScontato(importoRigaDoc, scontoDocumento, scontoPagamento), "#.#0")
                            ' A line is written at the last row, or when the next row's account
                            ' differs, which is the end of each account group.
                            If indexRiga = (righeDoc.Count - 1) OrElse rigaDoc(colonnaArticoliRighe) <> righeDoc(indexRiga + 1)(colonnaArticoliRighe) Then
                                Dim registrazione As DataRowView = dettagliReg.AddNew
                                registrazione.BeginEdit()
                                registrazione("IdCausaleContabile") = dettagliModelloRow("IdCausaleContabile")
                                registrazione("Conto") = rigaDoc(colonnaArticoliRighe)
                                index = pianoConti.Find(rigaDoc(colonnaArticoliRighe))
                                If index <> -1 Then
                                    registrazione("NomeConto") = pianoConti(index)("Nome")
                                    registrazione("TipoConto") = pianoConti(index)("TipoConto")
                                    registrazione("SezioneConto") = pianoConti(index)("Sezione")
                                    registrazione("CodiceConto") = pianoConti(index)("ContoEsteso")
                                Else
                                    ' A missing account only raises a warning; the line is still
                                    ' written with the account code alone.
                                    GenericTools.ShowMessage("Conto relativo ad un articolo del documento non rintracciato nel piano dei conti.", GenericTools.MessageType.WarningMessage, True)
                                End If
                                ' The unconditional discount is taken from each group pro rata to
                                ' the original taxable total and truncated to cents. Example:
                                ' group 88.20, discount 10, total 200 subtracts 4.41 and posts
                                ' 83.79.
                                If incondizionatoDoc > 0 Then
                                    importoAccumulato -= Int((importoAccumulato * incondizionatoDoc / importoCalcoloScontoPagamento) * 100) / 100
                                End If
                                importoDocumento -= importoAccumulato
                                SetImporto(dettagliModelloRow, registrazione, importoAccumulato)
                                registrazione.EndEdit()
                                ' Zero-amount lines are deleted rather than kept, and only
                                ' non-zero ones join movimenti.
                                If importoAccumulato = 0 Then
                                    registrazione.Delete()
                                Else
                                    movimenti.Add(registrazione)
                                End If
                                importoAccumulato = 0
                            End If
                        Next
                    End If

                End If

                ' Expenses use the first Spese model line with the account written on it; a null
                ' TotaleSpese counts as 0.
                dettagliModello.RowFilter = "TipoImporto = " & CInt(Enums.ModelliContabili.TipoImporto.Spese)
                If dettagliModello.Count > 0 Then
                    Dim dettagliModelloRow As DataRowView = dettagliModello(0)
                    Dim registrazione As DataRowView = dettagliReg.AddNew
                    registrazione.BeginEdit()
                    registrazione("IdCausaleContabile") = dettagliModelloRow("IdCausaleContabile")
                    registrazione("Conto") = dettagliModelloRow("Conto")
                    registrazione("NomeConto") = dettagliModelloRow("NomeConto")
                    registrazione("TipoConto") = dettagliModelloRow("TipoConto")
                    registrazione("SezioneConto") = dettagliModelloRow("SezioneConto")
                    registrazione("CodiceConto") = dettagliModelloRow("ContoEsteso")
                    Dim importo As Decimal
                    If doc("TotaleSpese") IsNot DBNull.Value Then
                        importo = doc("TotaleSpese")
                    Else
                        importo = 0
                    End If
                    ' Unlike rows, expenses are rounded half away from zero to cents after the
                    ' discounts, and then the same pro-rata unconditional discount is applied.
                    importo = Math.Round(ImportoScontato(importo, scontoDocumento, scontoPagamento), 2, MidpointRounding.AwayFromZero)
                    If incondizionatoDoc > 0 Then
                        importo -= Int((importo * incondizionatoDoc / importoCalcoloScontoPagamento) * 100) / 100
                    End If
                    SetImporto(dettagliModelloRow, registrazione, importo)
                    registrazione.EndEdit()
                    If importo = 0 Then registrazione.Delete()
                    importoDocumento -= importo
                End If

                'Imposte, totale, esenti, abbuono, ecc.

                dettagliModello.RowFilter = "TipoImporto <> " & CInt(Enums.ModelliContabili.TipoImporto.Spese)
                ' Splits each VAT slot's tax into a non-deductible part (tax × Indeducibilità) and
                ' a deductible part. Example: tax 22 and Indeducibilità 0.5 give 11 and 11.
                Dim totaleIndeducibile As Decimal = 0
                Dim totaleDeducibile As Decimal = 0
                For indexIva As Integer = 1 To 4
                    Dim impostaScorporoTemp As Decimal = doc(String.Format("IVA{0}Imposta", indexIva))
                    Dim indeducibilita As Object = doc(String.Format("IVA{0}Indeducibilità", indexIva))
                    If Not impostaScorporoTemp = 0 Then
                        Dim quotaIndeducibile As Decimal = CType(impostaScorporoTemp * indeducibilita, Decimal)
                        totaleIndeducibile += quotaIndeducibile
                        totaleDeducibile += impostaScorporoTemp - quotaIndeducibile
                    End If
                Next

                ' Every model line except Spese becomes one detail line, and its TipoImporto picks
                ' the amount. The Totale line used for the rows passes through here again and
                ' posts what importoDocumento still holds.
                For Each dettaglioModello As DataRowView In dettagliModello

                    Dim importo As Decimal
                    Select Case CType(dettaglioModello("TipoImporto"), Enums.ModelliContabili.TipoImporto)
                        Case Enums.ModelliContabili.TipoImporto.ImpostaTotale
                            importo = doc("TotaleImposta")
                        Case Enums.ModelliContabili.TipoImporto.Abbuono
                            importo = doc("Abbuono")
                        Case Enums.ModelliContabili.TipoImporto.Totale
                            importo = importoDocumento
                        Case Enums.ModelliContabili.TipoImporto.TotaleGeneraleEsatto
                            ' Rebuilds the gross total: taxable + exempt + tax − Enasarco −
                            ' withholding − Abbuono.
                            importo = doc("TotaleImponibile") + doc("TotaleEsente") + doc("TotaleImposta") - doc("EnasarcoImporto") - doc("RitenutaAccontoImporto") - doc("Abbuono")
                        Case Enums.ModelliContabili.TipoImporto.Manuale
                            importo = dettaglioModello("Importo")
                        Case Enums.ModelliContabili.TipoImporto.ImpostaDeducibile
                            importo = totaleDeducibile
                        Case Enums.ModelliContabili.TipoImporto.ImpostaIndeducibile
                            importo = totaleIndeducibile
                        Case Enums.ModelliContabili.TipoImporto.Ritenuta
                            importo = ritenutaDoc
                        Case Enums.ModelliContabili.TipoImporto.Enasarco
                            importo = enasarcoDoc
                    End Select

                    Dim registrazione As DataRowView = dettagliReg.AddNew
                    registrazione.BeginEdit()
                    registrazione("IdCausaleContabile") = dettaglioModello("IdCausaleContabile")
                    ' Customer and supplier lines take the account from the counterpart's first
                    ' customer card (ClienteFornitore) or supplier card (Fornitore) and the name
                    ' from RagioneSociale1. Every other account type is copied from the model
                    ' line.
                    Select Case CType(dettaglioModello("TipoConto"), Enums.PianoDeiConti.TipoConto)
                        Case Enums.PianoDeiConti.TipoConto.ClienteFornitore, Enums.PianoDeiConti.TipoConto.Fornitore
                            Dim anagrafiche As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Anagrafiche)
                            anagrafiche.Sort = "Id"
                            index = anagrafiche.Find(doc("IdAnagrafica"))
                            If index <> -1 Then
                                If CType(dettaglioModello("TipoConto"), Enums.PianoDeiConti.TipoConto) = Enums.PianoDeiConti.TipoConto.ClienteFornitore Then
                                    fieldName = "FK_Anagrafiche_SchedeClienti"
                                ElseIf CType(dettaglioModello("TipoConto"), Enums.PianoDeiConti.TipoConto) = Enums.PianoDeiConti.TipoConto.Fornitore Then
                                    fieldName = "FK_Anagrafiche_SchedeFornitori"
                                End If
                                Dim anagSchedaCliente As DataView = anagrafiche(index).CreateChildView(fieldName)
                                registrazione("Conto") = anagSchedaCliente(0)("Conto")
                                registrazione("CodiceConto") = anagSchedaCliente(0)("ContoEsteso")
                                registrazione("NomeConto") = anagrafiche(index)("RagioneSociale1")
                                registrazione("TipoConto") = dettaglioModello("TipoConto")
                                registrazione("SezioneConto") = dettaglioModello("SezioneConto")

                                ' When the model's AzionePartita is Genera, a new ledger item
                                ' number is taken for the entry's year and stored in the shared
                                ' fields, so Emetti and CreaScadenze can copy it onto the due
                                ' dates.
                                If CType(modello("AzionePartita"), Enums.ModelliContabili.AzionePartita) = Enums.ModelliContabili.AzionePartita.Genera Then
                                    Dim dataRegistrazione As Date = reg.Item("Data")
                                    mPartitaAnno = dataRegistrazione.Year
                                    mPartitaNumero = GenericTools.GetNextPartita(mPartitaAnno)
                                    registrazione("PartitaAnno") = mPartitaAnno
                                    registrazione("PartitaNumero") = mPartitaNumero
                                End If

                            Else
                                ' Propagates to Emetti, which shows the message and continues
                                ' without an entry.
                                Throw New AnagraficaNonTrovataException
                            End If
                        Case Else
                            registrazione("Conto") = dettaglioModello("Conto")
                            registrazione("NomeConto") = dettaglioModello("NomeConto")
                            registrazione("TipoConto") = dettaglioModello("TipoConto")
                            registrazione("SezioneConto") = dettaglioModello("SezioneConto")
                            registrazione("CodiceConto") = dettaglioModello("ContoEsteso")
                    End Select
                    ' Only Totale lines reduce importoDocumento here, so the remainder below
                    ' reflects the rows, expenses and Totale lines together.
                    If CType(dettaglioModello("TipoImporto"), Enums.ModelliContabili.TipoImporto) = Enums.ModelliContabili.TipoImporto.Totale Then importoDocumento -= importo
                    SetImporto(dettaglioModello, registrazione, importo)
                    registrazione.EndEdit()
                    If importo = 0 Then registrazione.Delete()

                Next

                'Applicare scarto ad una delle righe articoli
                If importoDocumento <> 0 Then
                    ' Spreads the remainder evenly over the row lines, adding it to whichever side
                    ' is non-zero, and puts anything still left on the last line. Example: 0.03
                    ' over three lines adds 0.01 to each and leaves zero.
                    Dim importo As Decimal
                    importo = importoDocumento / movimenti.Count
                    importo = (importo * 100) / 100
                    Dim movimento As DataRowView
                    For Each movimento In movimenti
                        If movimento("Dare") <> 0 Then
                            movimento("Dare") += importo
                        ElseIf movimento("Avere") <> 0 Then
                            movimento("Avere") += importo
                        End If
                        importoDocumento -= importo
                        If importoDocumento < importo Then Exit For
                    Next
                    If importoDocumento <> 0 Then
                        ' Collection is 1-based, so movimenti(movimenti.Count) is the last row
                        ' line.
                        movimento = DirectCast(movimenti(movimenti.Count), DataRowView)
                        If movimento("Dare") <> 0 Then
                            movimento("Dare") += importoDocumento
                        ElseIf movimento("Avere") <> 0 Then
                            movimento("Avere") += importoDocumento
                        End If
                    End If

                End If

                'scrive il castelletto IVA
                Dim castelletto As DataView = reg.CreateChildView("FK_RegistrazioniContabili_CastellettoIVA")
                Dim imposta As String
                Dim imponibile As String
                ' For each of the four VAT slots with a non-zero tax or taxable amount, one
                ' summary row records the VAT reason, register and amounts. It also records the
                ' same deductible and non-deductible split computed earlier.
                For index = 1 To 4
                    imposta = String.Format("IVA{0}Imposta", index)
                    imponibile = String.Format("IVA{0}Imponibile", index)
                    If doc(imposta) <> 0 OrElse doc(imponibile) <> 0 Then
                        Dim riga As DataRowView = castelletto.AddNew
                        riga.BeginEdit()
                        riga("IdCausaleIVA") = doc(String.Format("IdIVA{0}", index))
                        riga("IdRegistroIVA") = reg("IdRegistroIVA")
                        riga("Imponibile") = doc(imponibile)
                        riga("Imposta") = doc(imposta)
                        riga("NonDetraibile") = riga("imposta") * doc(String.Format("IVA{0}Indeducibilità", index))
                        riga("Detraibile") = riga("imposta") - riga("NonDetraibile")
                        riga.EndEdit()
                    End If
                Next

                ' The entry and its child rows are returned unsaved; Emetti saves them through
                ' UpdateCompanyTree.
                Return reg

            Else
                Throw New ModelloContabileAssenteException
            End If 'modello trovato

        End Function

        ''' <summary>
        ''' Computes one due date and amount per instalment of the document's payment terms; when
        ''' creaDati is True it also adds unsaved rows to Scadenze. It returns "date - amount"
        ''' pieces joined by " / ", or an empty string when it stops early.
        ''' </summary>
        Friend Shared Function CreaScadenze(ByVal doc As DataRow, ByVal reg As DataRowView, Optional ByVal creaDati As Boolean = True) As String

            Dim rowPagamento As DataRow = doc.GetParentRow("FK_Pagamenti_Documenti")
            ' A supplier document without payment terms simply yields no due dates; for any other
            ' class this is an error.
            If rowPagamento Is Nothing Then
                If doc("Classe") = Enums.Documenti.Classe.Fornitore Then
                    Return String.Empty
                Else
                    Throw New PagamentoNonImpostatoException
                End If
            End If

            Dim nRate As Short = rowPagamento("Rate")
            ' Both arrays are sized nRate + 1 and used from index 1, so element 0 is never filled.
            Dim rate(nRate) As Date
            Dim baseDate As Date

            ' The first due date depends on PeriodoPrimaRata: it is counted from the document
            ' date, from that date's month end, or from DataInizioScadenze, and a null
            ' DataInizioScadenze yields no due dates. FineMese then moves the result to its month
            ' end.
            Select Case CType(rowPagamento("PeriodoPrimaRata"), Enums.Pagamenti.PeriodoPrimaRata)
                Case Enums.Pagamenti.PeriodoPrimaRata.DataDocumento
                    rate(1) = GetScadenza(CType(doc("Data"), Date), rowPagamento("InizioScadenze"))
                    If CBool(rowPagamento("FineMese")) Then rate(1) = GetFineMese(rate(1))
                Case Enums.Pagamenti.PeriodoPrimaRata.FineMeseDataDocumento
                    If CBool(rowPagamento("GiorniEsatti")) Then
                        ' With GiorniEsatti, InizioScadenze is added as exact days to the month
                        ' end of the document date, bypassing GetScadenza's month rule.
                        rate(1) = GetFineMese(CType(doc("Data"), Date)).AddDays(rowPagamento("InizioScadenze"))
                    ElseIf CBool(rowPagamento("FineMese")) Then
                        rate(1) = GetFineMese(GetScadenza(CType(doc("Data"), Date), rowPagamento("InizioScadenze")))
                    Else
                        rate(1) = GetScadenza(GetFineMese(CType(doc("Data"), Date)), rowPagamento("InizioScadenze"))
                    End If
                Case Enums.Pagamenti.PeriodoPrimaRata.DataInizioScadenze
                    If Not doc("DataInizioScadenze") Is DBNull.Value Then
                        rate(1) = GetScadenza(CType(doc("DataInizioScadenze"), Date), rowPagamento("InizioScadenze"))
                    Else
                        Return String.Empty
                    End If
                    If CBool(rowPagamento("FineMese")) Then rate(1) = GetFineMese(rate(1))
            End Select

            ' Periodicità is in days and turned into whole months by integer division: 30 gives 1
            ' month, 60 gives 2, 45 gives 1, and anything below 30 gives 0.
            Dim intervallo As Integer = rowPagamento("Periodicità") \ 30

            ' Each later instalment is the previous date plus intervallo months, moved to its
            ' month end when FineMese is set.
            For i As Integer = 2 To nRate
                baseDate = rate(i - 1)
                If CBool(rowPagamento("FineMese")) Then
                    rate(i) = GetFineMese(baseDate.AddMonths(intervallo))
                Else
                    rate(i) = baseDate.AddMonths(intervallo)
                End If
            Next

            ' GiorniExtra is added to every instalment through GetScadenza, so a multiple of 30
            ' adds whole months.
            If rowPagamento("GiorniExtra") > 0 Then
                For i As Integer = 1 To nRate
                    rate(i) = GetScadenza(rate(i), rowPagamento("GiorniExtra"))
                Next
            End If

            'Gestione date speciali
            Dim params As DataRowView = DirectCast(GenericTools.DataProvider.GetData(DataProvider.DataKeys.Preferenze), DataView)(0)
            ' An instalment that falls exactly on DataSpeciale1 or DataSpeciale2 is shifted by
            ' that date's day count, once; a null special date becomes the default Date value.
            If params IsNot Nothing Then
                Dim dataSpeciale1 As Date
                If params("DataSpeciale1") IsNot DBNull.Value Then
                    dataSpeciale1 = params("DataSpeciale1")
                Else
                    dataSpeciale1 = Nothing
                End If
                Dim dataSpeciale2 As Date
                If params("DataSpeciale2") IsNot DBNull.Value Then
                    dataSpeciale2 = params("DataSpeciale2")
                Else
                    dataSpeciale2 = Nothing
                End If
                For i As Integer = 1 To nRate
                    If rate(i) = dataSpeciale1 Then
                        rate(i) = rate(i).AddDays(params("GiorniDataSpeciale1"))
                    ElseIf rate(i) = dataSpeciale2 Then
                        rate(i) = rate(i).AddDays(params("GiorniDataSpeciale2"))
                    End If
                Next
            End If

            Dim tipoPrimaRata As Enums.Pagamenti.PrimaRata = rowPagamento("TipoPrimaRata")
            Dim nettoPagare As Decimal = doc("NettoAPagare")
            Dim totaleImposta As Decimal = doc("TotaleImposta")
            Dim baseImponibile As Decimal
            Dim rata As Decimal
            Dim importi(nRate) As Decimal

            ' Splits the amount into instalments truncated to cents and puts the truncation
            ' remainder on the last one. Costs (tax or expenses) are either spread with the rest,
            ' added to the first instalment, or form the first instalment alone.
            Select Case tipoPrimaRata
                Case Enums.Pagamenti.PrimaRata.StessoImportoCostiInRate
                    baseImponibile = nettoPagare
                    ' Example: 100.00 in 3 instalments gives 33.33 each, and the last gets +0.01,
                    ' making 33.34.
                    rata = Int((baseImponibile / nRate) * 100) / 100
                    For i As Integer = 1 To nRate
                        importi(i) = rata
                    Next
                    importi(nRate) += baseImponibile - rata * nRate
                Case Enums.Pagamenti.PrimaRata.StessoImportoMenoCosti
                    baseImponibile = nettoPagare - totaleImposta
                    rata = Int((baseImponibile / nRate) * 100) / 100
                    For i As Integer = 1 To nRate
                        importi(i) = rata
                    Next
                    importi(nRate) += baseImponibile - rata * nRate
                    ' Tax is removed before splitting and added to the first instalment. Example:
                    ' net 122, tax 22 and 2 instalments give 72 and 50.
                    importi(1) += totaleImposta
                Case Enums.Pagamenti.PrimaRata.StessoImportoMenoCostiInPrimaRata
                    baseImponibile = nettoPagare - totaleImposta
                    ' Tax alone forms instalment 1 and the rest is split over the other nRate − 1,
                    ' so this mode needs at least two instalments. Example: net 122, tax 22 and 3
                    ' instalments give 22, 50 and 50.
                    rata = Int((baseImponibile / (nRate - 1)) * 100) / 100
                    For i As Integer = 2 To nRate
                        importi(i) = rata
                    Next
                    importi(nRate) += baseImponibile - rata * (nRate - 1)
                    importi(1) = totaleImposta
                Case Enums.Pagamenti.PrimaRata.StessoImportoMenoSpeseTrasporto
                    ' Same as the tax-in-first-instalment mode, but with TotaleSpese taken out
                    ' before splitting and added to instalment 1.
                    baseImponibile = nettoPagare - doc("TotaleSpese")
                    rata = Int((baseImponibile / nRate) * 100) / 100
                    For i As Integer = 1 To nRate
                        importi(i) = rata
                    Next
                    importi(nRate) += baseImponibile - rata * nRate
                    importi(1) += doc("TotaleSpese")
            End Select

            Dim tipoDoc As Enums.Documenti.Tipo = doc("IdTipoDocumento")
            Dim tipoScadenza As Enums.Scadenze.Tipo
            ' Credit notes reverse the direction: a customer credit note gives AccreditoCliente
            ' and a purchase credit note gives AddebitoFornitore. Otherwise suppliers give
            ' Pagamento and customers Incasso.
            If tipoDoc = Enums.Documenti.Tipo.FatturaNC Then
                tipoScadenza = Enums.Scadenze.Tipo.AccreditoCliente
            ElseIf tipoDoc = Enums.Documenti.Tipo.NotaCreditoAcquisto Then
                tipoScadenza = Enums.Scadenze.Tipo.AddebitoFornitore
            ElseIf CType(doc("Classe"), Enums.Documenti.Classe) = Enums.Documenti.Classe.Fornitore Then
                tipoScadenza = Enums.Scadenze.Tipo.Pagamento
            Else
                tipoScadenza = Enums.Scadenze.Tipo.Incasso
            End If

            Dim myDv As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Scadenze)
            Dim dr As DataRowView

            Dim returnValue As String = ""
            For i As Integer = 1 To nRate
                ' With creaDati False nothing is written and only the return text is built.
                If creaDati Then
                    dr = myDv.AddNew
                    dr.BeginEdit()

                    dr("DataScadenza") = rate(i)
                    dr("Importo") = importi(i)
                    dr("TipoScadenza") = tipoScadenza
                    dr("IdDocumento") = doc("Id")
                    dr("IdAnagrafica") = doc("IdAnagrafica")
                    dr("IdModalitàPagamento") = rowPagamento("IdModalitàPagamento")
                    dr("Note") = doc("Note").ToString()
                    dr("DocumentoData") = doc("Data")
                    dr("DocumentoNumeroParteTesto") = doc("NumeroParteTesto")
                    dr("DocumentoNumeroParteNumerica") = doc("NumeroParteNumerica")

                    ' Due dates are linked to the entry and, when CreaRegistrazione generated one
                    ' in this emission, to its ledger item.
                    If reg IsNot Nothing Then
                        dr("IdRegistrazioneContabile") = reg("Id")
                        If Not mPartitaAnno = 0 Then
                            dr("PartitaAnno") = mPartitaAnno
                            dr("PartitaNumero") = mPartitaNumero
                        End If
                    End If

                    dr.EndEdit()
                End If
                If Not returnValue = "" Then returnValue &= " / "
                ' The amount uses the current culture's currency format.
                returnValue &= rate(i).ToShortDateString & " - " & Format(importi(i), "c")
            Next
            Return returnValue

        End Function

        ''' <summary>
        ''' Adds a term given in days: multiples of 30 count as whole calendar months, anything else
        ''' as exact days. Example: 60 adds 2 months, 45 adds 45 days, and 0 adds nothing.
        ''' </summary>
        Private Shared Function GetScadenza(ByVal baseDate As Date, ByVal giorni As Short) As Date

            Dim resto As Integer = giorni Mod 30
            Dim retDate As Date
            Dim mesi As Short = giorni \ 30

            If Not resto = 0 Then
                retDate = baseDate.AddDays(giorni)
            Else
                retDate = baseDate.AddMonths(mesi)
            End If

            Return retDate

        End Function

        ''' <summary>
        ''' Returns the last day of baseDate's month by building day 1 of the following month as a
        ''' day/month/year string, parsed with the current culture, and stepping back one day.
        ''' </summary>
        Private Shared Function GetFineMese(ByVal baseDate As Date) As Date
            Dim temp As Date = baseDate.AddMonths(1)
            Return CDate("1/" & temp.Month & "/" & temp.Year).Subtract(New TimeSpan(1, 0, 0, 0))
        End Function

        ''' <summary>
        ''' Applies each discount as a fraction in turn, so the discounts compound: 100 with 0.10
        ''' and 0.02 gives 90, then 88.20. A 0 discount leaves the amount unchanged.
        ''' </summary>
        Friend Shared Function ImportoScontato(ByVal importo As Decimal, ByVal ParamArray sconti As Decimal()) As Decimal
            For Each sconto As Decimal In sconti
                importo -= importo * sconto
            Next
            Return importo
        End Function

        ''' <summary>
        ''' The model line's Segno picks the side: Avere writes the Avere column and anything else
        ''' writes Dare, leaving the other column untouched.
        ''' </summary>
        Private Shared Sub SetImporto(ByVal modello As DataRowView, ByVal reg As DataRowView, ByVal importo As Decimal)
            If CType(modello("Segno"), Enums.ModelliContabili.Segno) = Enums.ModelliContabili.Segno.Avere Then
                reg("Avere") = importo
            Else
                reg("Dare") = importo
            End If
        End Sub

        ''' <summary>
        ''' Returns a new view over TipiDocumento holding, by Id, the immediate invoice type and the
        ''' twelve deferred customer invoice types.
        ''' </summary>
        Public Shared Function GetFattureDifferiteClientiTipoDocumento() As DataView
            Dim fattureDifferiteCliente As Integer() = {
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaImmediata),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita01),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita02),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita03),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita04),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita05),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita06),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita07),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita08),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita09),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita10),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita11),
                Convert.ToInt32(Enums.Documenti.Tipo.FatturaDifferita12)
            }

            Dim fattureDifferiteClienteQuery = From tipo As companyDataSet.TipiDocumentoRow In GenericTools.DataProvider.CompanyDataSet.TipiDocumento _
                                                Where Not Array.IndexOf(fattureDifferiteCliente, tipo.Id) = -1 _
                                                Select tipo

            ' Mono has no LINQ AsDataView (it throws PlatformNotSupportedException): the same rows come from a view of
            ' the table filtered on the same Ids.
            Dim fattureDifferiteClienteDataView As New DataView(GenericTools.DataProvider.CompanyDataSet.TipiDocumento, _
                "Id IN (" & String.Join(",", fattureDifferiteCliente) & ")", "", DataViewRowState.CurrentRows)

            ' The view is filtered on CurrentRows, so deleted type rows are excluded.
            Return fattureDifferiteClienteDataView

        End Function


#Region "Eccezioni"

        ''' <summary>
        ''' Raised by Emetti when the document's Stato is AccontoScontato.
        ''' </summary>
        Public Class FatturaAccontoGiàScontataException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New("Fattura di acconto già scontata: non è possibile scontare due volta la stessa fattura di acconto.")
            End Sub
        End Class

        ''' <summary>
        ''' Raised by Emetti when the document's Stato is Fatturato.
        ''' </summary>
        Public Class DocumentoGiàFatturatoException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New("DDT già fatturato: non è possibile emettere un DDT che è già stato emesso e fatturato.")
            End Sub
        End Class

        ''' <summary>
        ''' Raised by Emetti when the document's Stato is already Emesso.
        ''' </summary>
        Public Class DocumentoGiàEmessoException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New("Documento già emesso: non è possibile emettere un documento più di una volta.")
            End Sub
        End Class

        ''' <summary>
        ''' Raised by CreaRegistrazione when the model Id in the settings matches no row of the
        ''' models view.
        ''' </summary>
        Public Class ModelloContabileNonTrovatoException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New("Modello contabile non trovato. Impossibile creare la registrazione contabile relativa al documento.")
            End Sub
        End Class

        ''' <summary>
        ''' Raised by CreaRegistrazione when a customer or supplier model line finds no counterpart
        ''' record for the document.
        ''' </summary>
        Public Class AnagraficaNonTrovataException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New("Anagrafica relativa al documento non trovata. Impossibile creare registrazione contabile relativa al documento.")
            End Sub
        End Class

        ''' <summary>
        ''' Raised by CreaRegistrazione when the settings column for the document's type is DBNull.
        ''' </summary>
        Public Class ModelloContabileAssenteException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New("Impossibile creare registrazione contabile relativa al documento emesso poichè non è disponibile un Modello Contabile per questo tipo documento.")
            End Sub
        End Class

        Public Class ContoArticoloNonTrovatoException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New("Conto relativo ad un articolo del documento non rintracciato nel piano dei conti. Impossibile creare registrazione contabile relativa al documento.")
            End Sub
        End Class

        ''' <summary>
        ''' Raised by CreaScadenze for non-supplier documents without payment terms; Emetti catches
        ''' it and shows the message.
        ''' </summary>
        Public Class PagamentoNonImpostatoException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New("Pagamento non impostato, impossibile elaborare le scadenze relative al documento.")
            End Sub
        End Class

#End Region

    End Class

End Namespace
