Imports System.Text
Imports Lanterex.Data
Imports Lanterex.Tools

Namespace Forms.DataControls
''' <summary>
''' Consente di generare fatture immediate partendo dai DDT non ancora fatturati
''' stabilendo in che modo accorpare gli articoli dei DDT nelle nuove fatture.
''' Nelle imposazioni è possibile selezionare DDT per causale.
''' </summary>
Public Class FatturazioneDDTDataControl
    Inherits DataControl

    Public Sub New()
        Me.InitializeComponent()

        Me.SetupControls()
    End Sub

    ''' <summary>
    ''' Imposta i valori iniziali dei controlli
    ''' </summary>
    Private Sub SetupControls()
        ' Inizializza il periodo con il mese corrente.
        Me.Dal.Value = New Date(Now.Year, Now.Month, 1)
        ' This is the last day of the current month, for example 29 for February 2024.
        Me.Al.Value = New Date(Now.Year, Now.Month, Date.DaysInMonth(Now.Year, Now.Month))

        ' Imposta la data delle nuove fatture come la data 'Al' per i DDT.
        Me.DataFattura.Value = Me.Al.Value

        ' Aggiunge tutte le causali
        Me.causale.Items.Add("(tutte)", -1)
        For Each causale As companyDataSet.CausaliDocumentiRow In GenericTools.DataProvider.CompanyDataSet.CausaliDocumenti
            Me.causale.Items.Add(causale.Nome, causale.Id)
        Next
        ' -1 selects the "(tutte)" entry.
        Me.causale.SelectedValue = -1

        With Me.cboTipoDocumento
            .DisplayMember = "Nome"
            .ValueMember = "Id"
        End With
        Me.cboTipoDocumento.DataSource = Documenti.GetFattureDifferiteClientiTipoDocumento()
        ' The default type is set after DataSource, because the list must be bound before a value
        ' can be selected.
        Me.cboTipoDocumento.SelectedValue = Convert.ToInt32(4)

        Me.Dal.Focus()
    End Sub

    ''' <summary>
    ''' Recupera le righe dei DDT
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DDTs() As companyDataSet.DocumentiRow()
        ' Prepara il filtro per prendere solo i DDT emessi nel range dato
        Dim filter As New StringBuilder
        ' Type 1 is the same type that NewDocumentNumber excludes, so these notes never affect
        ' invoice numbering.
        filter.Append(String.Format("IdTipoDocumento = {0}", 1))
        filter.Append(" AND ")
        filter.Append(String.Format("Stato = {0}", 3))
        filter.Append(" AND ")
        ' DataTable expressions read #...# dates in invariant US format, so the value is formatted
        ' explicitly rather than with the Italian culture. Both ends are inclusive.
        filter.Append(String.Format("(Data >= #{0}# AND Data <=#{1}#)", CDate(Me.Dal.Value).ToString("M/dd/yyyy"), CDate(Me.Al.Value).ToString("M/dd/yyyy")))

        ' -1 is the "(tutte)" entry added in SetupControls and means no causale filter.
        If Me.causale.SelectedValue <> -1 Then
            filter.Append(" AND ")
            filter.Append(String.Format("IdCausaleDocumento = {0}", Me.causale.SelectedValue))
        End If

        ' Sorting by IdAnagrafica first is required: CreaFatture opens a new invoice whenever the
        ' customer changes, and AccorpaDescrizioniDDT walks forward while the customer stays the
        ' same. Without it one customer would get several invoices.
        Dim sorting As String = "IdAnagrafica, Data ASC, Numero"

        Return CType(GenericTools.DataProvider.CompanyDataSet.Documenti.Select(filter.ToString, sorting), companyDataSet.DocumentiRow())
    End Function

    ''' <summary>
    ''' Crea le fatture immediate partendo dai DDT
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreaFatture()
        If Me.ValidateData Then
            Dim ft As companyDataSet.DocumentiRow = Nothing, ddt As companyDataSet.DocumentiRow = Nothing
            ' currClientID starts at 0, so the first DDT always opens the first invoice.
            Dim currClientID As Integer, nAdded As Integer, idx As Integer
            Dim fanum As Integer

            Cursor.Current = Cursors.WaitCursor

            ' Calcola il prossimo numero di documento
            fanum = Me.NewDocumentNumber

            ' Seleziona i DDT nel range dato
            Dim DDTs As companyDataSet.DocumentiRow() = Me.DDTs

            If DDTs.Length > 0 Then
                ' Per ogni anagrafica genera una nuova fattura.
                For idx = 0 To DDTs.Length - 1
                    Dim ddtrow As companyDataSet.DocumentiRow = DDTs(idx)

                    ' Se è cambiato il cliente rispetto al precedente DDT ha
                    ' già creato una fattura per il DDT precedente che deve essere
                    ' salvata ed aggiornata prima. Inoltre genera una nuova fattura
                    ' per il cliente in ddtrow
                    If currClientID <> ddtrow.IdAnagrafica Then
                        ' NOTE: il metodo qui sotto non fa nulla se ft = nothing
                        Call Me.SalvaFattura(ft, ddt)

                        ft = Me.NuovaFattura(ddtrow, fanum)
                        nAdded = nAdded + 1
                        fanum += 1

                        currClientID = ddtrow.IdAnagrafica

                        ' Se si richiede di accorpare gli articoli allora accorpa anche le
                        ' descrizioni dei DDT.
                        If Me.optAccorpa.Checked Then
                            ' This is called once per customer, with the index of that customer's
                            ' first DDT, and adds one reference line covering all of that
                            ' customer's DDTs.
                            AccorpaDescrizioniDDT(ft, DDTs, idx)
                        End If
                    End If

                    ' Importa le righe del DDT alla fattura generata
                    Me.ImportaRighe(ddtrow, ft)

                    ' Importa le spese del DDT nella fattura
                    Me.ImportaSpese(ddtrow, ft)

                    ' Sposta il documento nello stato FATTURATO
                    ddtrow.Stato = 2

                    ddt = ddtrow
                Next

                ' The loop closes an invoice only when the customer changes, so the last
                ' customer's invoice is completed here.
                Call SalvaFattura(ft, ddt)

                ' Messaggio finale e aggiornamento dei documenti
                MessageBox.Show(String.Format("Sono state generate {0} nuove fatture in data {3:d} per i DDT emessi nel periodo {1:d} - {2:d}. Le fatture sono disponibili in 'Fatture differite' per l'emissione e la stampa.", nAdded, Me.Dal.Value, Me.Al.Value, Me.DataFattura.Value), "Generazione fatture da DDT", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' All new invoices, rows, expenses and state changes are written in this single
                ' call.
                GenericTools.DataProvider.UpdateCompany(DataProvider.DataKeys.Documenti, True)

                Cursor.Current = Cursors.Default
            Else
                MessageBox.Show("Nel periodo considerato non ci sono DDT che soddisfano le impostazioni di selezione. Nessuna fattura è stata generata.", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gestisce le spese, accorpando le spese uguali
    ''' </summary>
    Private Sub ImportaSpese(ByRef ddt As companyDataSet.DocumentiRow, ByRef fat As companyDataSet.DocumentiRow)
        Dim modificato As Boolean
        For Each spsRowDDT As companyDataSet.SpeseDocumentiRow In ddt.GetSpeseDocumentiRows
            modificato = False
            For Each spsRowFat As companyDataSet.SpeseDocumentiRow In fat.GetSpeseDocumentiRows
                ' Expenses merge only when both the expense and the VAT code match. Two DDTs each
                ' with 10.00 of the same expense give one row of 20.00.
                If spsRowFat.IdSpesa = spsRowDDT.IdSpesa AndAlso spsRowFat.IdCausaleIVA = spsRowDDT.IdCausaleIVA Then
                    ' Accorpa la spesa
                    spsRowFat.ImportoNetto += spsRowDDT.ImportoNetto
                    modificato = True
                    Exit For
                End If
            Next

            ' Se non è stata aggiornata una spesa precedente allora aggiunge la spesa del
            ' DDT alla fattura.
            If Not modificato Then
                ' The row goes into the shared table with IdDocumento set, so later DDTs, and
                ' later rows of the same DDT, find and merge into it.
                Dim spsFat As companyDataSet.SpeseDocumentiRow = GenericTools.DataProvider.CompanyDataSet.SpeseDocumenti.NewSpeseDocumentiRow
                spsFat.IdDocumento = fat.Id
                spsFat.IdSpesa = spsRowDDT.IdSpesa
                spsFat.IdCausaleIVA = spsRowDDT.IdCausaleIVA
                spsFat.ImportoNetto = spsRowDDT.ImportoNetto

                GenericTools.DataProvider.CompanyDataSet.SpeseDocumenti.AddSpeseDocumentiRow(spsFat)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Inserisce le righe nella fattura in base alle opzioni impostate
    ''' </summary>
    Private Sub ImportaRighe(ByRef ddt As companyDataSet.DocumentiRow, ByRef fat As companyDataSet.DocumentiRow)
        If Me.optTotali.Checked Then
            Me.SoloTotali(ddt, fat)
        ElseIf Me.optAccorpa.Checked Then
            Me.AccorpaArticoli(ddt, fat)
        ElseIf Me.optNoAccorpa.Checked Then
            Me.NoAccorpaArticoli(ddt, fat)
        End If
    End Sub
    ''' <summary>
    ''' Aggiunge le righe alla fattura senza accorpare gruppi di articoli identici
    ''' </summary>
    Private Sub NoAccorpaArticoli(ByRef ddt As companyDataSet.DocumentiRow, ByRef fat As companyDataSet.DocumentiRow)
        ' Aggiunge riferimento al DDT su una nuova riga vuota
        Call Me.RifDDT(ddt, fat)

        Dim arrRighe As companyDataSet.RigheRow() = ddt.GetRigheRowsByFK_Documenti_Righe
        ' Rows are ordered with RigheComparer, so the invoice follows that order rather than table
        ' order.
        Array.Sort(arrRighe, New RigheComparer)
        For Each rdr As companyDataSet.RigheRow In arrRighe
            Me.ImportaRigaDDT(rdr, fat)
        Next
    End Sub

    ''' <summary>
    ''' Accorpa gli articoli del DDT in base all'articolo, alla causale IVA e al prezzo
    ''' </summary>
    ''' <param name="ddt"></param>
    ''' <param name="fat"></param>
    ''' <remarks></remarks>
    Private Sub AccorpaArticoli(ByRef ddt As companyDataSet.DocumentiRow, ByRef fat As companyDataSet.DocumentiRow)
        Dim righeddt As companyDataSet.RigheRow() = ddt.GetRigheRowsByFK_Documenti_Righe
        ' This snapshot is taken once, before any row is added, so it holds only rows copied from
        ' this customer's earlier DDTs. Two identical rows within the same DDT are therefore both
        ' copied, not merged with each other.
        Dim righefat As companyDataSet.RigheRow() = fat.GetRigheRowsByFK_Documenti_Righe
        Dim rigaFat As companyDataSet.RigheRow = Nothing
        Dim trovato As Boolean

        For Each rigaDDT As companyDataSet.RigheRow In righeddt
            trovato = False

            For Each rigaFat In righefat
                ' Se la riga del DDT è uguale a quella della fattura allora sommo il
                ' netto e la quantità.
                If Not rigaDDT.IsIdCausaleIVANull AndAlso rigaFat("IdArticolo").ToString = rigaDDT("IdArticolo").ToString AndAlso rigaFat("IdCausaleIVA").ToString = rigaDDT("IdCausaleIVA").ToString AndAlso rigaFat("Prezzo").ToString = rigaDDT("Prezzo").ToString Then
                    trovato = True

                    ' Accorpa l'elemento
                    rigaFat.ImportoNetto += rigaDDT.ImportoNetto
                    ' Prezzo is part of the match key, so only quantity and amount accumulate. For
                    ' example, 2 at 5.00 plus 3 at 5.00 gives 5 at 5.00 with a net of 25.00.
                    rigaFat.Quantità += rigaDDT.Quantità

                    Exit For
                End If
            Next

            ' Non ha trovato una riga simile, aggiunge una nuova riga
            If Not trovato Then
                Call Me.ImportaRigaDDT(rigaDDT, fat)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Accorpa tutti gli articoli in un'unica riga con una descrizione generica e l'importo derivante
    ''' dalla somma di tutti gli articoli divisi per causale IVA.
    ''' </summary>
    Private Sub SoloTotali(ByRef ddt As companyDataSet.DocumentiRow, ByRef fat As companyDataSet.DocumentiRow)

        Dim righeddt As companyDataSet.RigheRow() = ddt.GetRigheRowsByFK_Documenti_Righe
        Dim righefat As companyDataSet.RigheRow() = fat.GetRigheRowsByFK_Documenti_Righe
        Dim rigaFat As companyDataSet.RigheRow = Nothing

        ' Accorpa tutti gli articoli in base all'aliquota IVA mettendo
        ' i valori in un'hashtable. Una volta creata l'hashtable allora
        ' estrarrà le chiavi e genererà righe di importo pari 
        ' alla somma degli articoli.
        Dim totals As New Hashtable

        For Each rigaDDT As companyDataSet.RigheRow In righeddt
            ' Salta gli articoli non associabili ad aliquota IVA quali
            ' descrizione libera, scarto su totale, commento or rif. ddt
            If Not rigaDDT.IsIdCausaleIVANull Then
                ' A missing Hashtable key yields Nothing, which VB adds as zero, so the first row
                ' of each VAT code starts its total.
                totals(rigaDDT.IdCausaleIVA) += rigaDDT.ImportoNetto
            End If
        Next

        ' Inserisce un riferimento al DDT
        Call Me.RifDDT(ddt, fat)

        ' totals is local to one DDT, so a customer with two DDTs at the same VAT code gets two
        ' total rows, one under each DDT reference.
        For Each causaleIVAID As Integer In totals.Keys
            rigaFat = GenericTools.DataProvider.CompanyDataSet.Righe.NewRigheRow
            rigaFat.IdDocumento = fat.Id
            rigaFat.IdCausaleIVA = causaleIVAID

            ' Azzera tutti i campi numerici.
            Call Me.VuotaCampiNumerici(rigaFat)

            ' The prices are set after VuotaCampiNumerici because it nulls them by default. CDec
            ' is needed because Hashtable values are Object.
            rigaFat.Prezzo = CDec(totals(causaleIVAID))
            rigaFat.PrezzoNetto = rigaFat.Prezzo
            rigaFat.ImportoNetto = rigaFat.Prezzo
            ' With Aliquota 0.22, a total of 100 gives 122. CausaliIVARow resolves through
            ' IdCausaleIVA, which is set above.
            rigaFat.PrezzoIvato = rigaFat.Prezzo + (rigaFat.Prezzo * rigaFat.CausaliIVARow.Aliquota)

            GenericTools.DataProvider.CompanyDataSet.Righe.AddRigheRow(rigaFat)
        Next
    End Sub

    ''' <summary>
    ''' Aggiunge un riferimento al DDT
    ''' </summary>
    ''' <param name="ddt">DDT all'origine del riferimento</param>
    ''' <param name="fat">Fattura su cui inserire il riferimento</param>
    Private Sub RifDDT(ByRef ddt As companyDataSet.DocumentiRow, ByRef fat As companyDataSet.DocumentiRow)
        Dim rigaFat As companyDataSet.RigheRow = Nothing
        rigaFat = GenericTools.DataProvider.CompanyDataSet.Righe.NewRigheRow
        rigaFat.IdDocumento = fat.Id

        ' Azzera tutti i campi numerici
        Call Me.VuotaCampiNumerici(rigaFat)

        ' {1:d} writes the short date in the current culture.
        rigaFat.Descrizione = String.Format("Rif. ns. DDT n° {0} del {1:d}", ddt.Numero, ddt.Data)

        GenericTools.DataProvider.CompanyDataSet.Righe.AddRigheRow(rigaFat)
    End Sub

    ''' <summary>
    ''' Accorpa gli DDT in un'unica riga con relativo riferimento
    ''' </summary>
    ''' <param name="fat">Fattura che si sta preparando</param>
    ''' <param name="ddtList">Elenco dei DDT disponibili per la fatturazione</param>
    ''' <param name="curIdx">Indice dell'elemento su cui iniziare ad accorpare i DDT</param>
    ''' <remarks>
    ''' Il metodo presuppone che i DDT sono ordinati per cliente prima di chiamarlo.
    ''' </remarks>
    Private Sub AccorpaDescrizioniDDT(ByRef fat As companyDataSet.DocumentiRow, ByRef ddtList As companyDataSet.DocumentiRow(), ByVal curIdx As Integer)

        Dim rigaFat As companyDataSet.RigheRow = Nothing
        rigaFat = GenericTools.DataProvider.CompanyDataSet.Righe.NewRigheRow
        rigaFat.IdDocumento = fat.Id

        Dim sb As New StringBuilder
        sb.Append("Rif. ns. DDT n° ")

        ' Scorre tutti i DDT dell'anagrafica in oggetto in fat
        Do
            ' The Do...Loop While body runs at least once, so curIdx must point at a valid DDT. It
            ' stops at the end of the array or at the first DDT of another customer. curIdx is
            ' ByVal, so the caller's index does not move.
            sb.Append(String.Format("{0} del {1:d}, ", ddtList(curIdx).Numero, ddtList(curIdx).Data))
            curIdx += 1

            ' Chiude la ricerca quando arriva alla fine o non c'è più l'anagrafica in fat
        Loop While (curIdx <> ddtList.Length AndAlso ddtList(curIdx).IdAnagrafica = fat.IdAnagrafica)

        ' Inserisce nella riga il riferimento ai DDT
        Dim chars As Char() = {","c, " "c}
        ' TrimEnd strips the trailing ", " left by the last entry, giving for example "Rif. ns.
        ' DDT n° 12 del <date>, 15 del <date>".
        rigaFat.Descrizione = sb.ToString.TrimEnd(chars)

        ' Azzera tutti i campi numerici
        Call Me.VuotaCampiNumerici(rigaFat)

        GenericTools.DataProvider.CompanyDataSet.Righe.AddRigheRow(rigaFat)
    End Sub

    ''' <summary>
    ''' Vuota i campi numerici nella riga
    ''' </summary>
    ''' <param name="row">Riga dell'articolo da modificare</param>
    ''' <param name="resetPrezzi">Se <c>TRUE</c> resetta anche i prezzi del documento</param>
    ''' <remarks>
    ''' Il parametro "resetPrezzi" permette di segnare come vuote anche le colonne del prezzo
    ''' alla pari di quelle delle percentuali e sconti.
    ''' </remarks>
    Private Sub VuotaCampiNumerici(ByVal row As companyDataSet.RigheRow, Optional ByVal resetPrezzi As Boolean = True)
        row.SetQuantitàNull()
        row.SetSconto1Null()
        row.SetSconto2Null()
        row.SetSconto3Null()
        row.SetSconto4Null()
        row.SetScontoIncondizionatoNull()
        row.SetProvvigioneNull()
        row.SetProvvigioneCapoNull()
        row.SetQuantitàEvasaNull()

        ' Controlla se resettare anche i prezzi del documento
        If resetPrezzi Then
            row.SetPrezzoNull()
            row.SetPrezzoIvatoNull()
            row.SetPrezzoNettoNull()
            row.SetImportoNettoNull()
        End If
    End Sub

    ''' <summary>
    ''' Importa la riga del DDT nella fattura in esame modificando l'Id
    ''' per non causare sovrapposizioni di chiavi primarie nel database
    ''' </summary>
    ''' <param name="source">Riga sorgente (dal DDT)</param>
    ''' <param name="fat">Fattura su cui salvare la nuova riga</param>
    Private Sub ImportaRigaDDT(ByVal source As companyDataSet.RigheRow, ByRef fat As companyDataSet.DocumentiRow)
        ' Reimporta la riga nella fattura con un nuovo Id
        Dim newRow As companyDataSet.RigheRow = GenericTools.DataProvider.CompanyDataSet.Righe.NewRigheRow
        Dim tmpId As Integer = newRow.Id
        Dim tmpPos As Integer = newRow.Posizione
        ' Copying ItemArray overwrites every column, including Id and Posizione, so the values
        ' assigned by NewRigheRow are saved first and restored afterwards. Otherwise the copy
        ' would carry the source row's key.
        newRow.ItemArray = source.ItemArray
        newRow.Id = tmpId
        newRow.Posizione = tmpPos
        newRow.IdDocumento = fat.Id
        GenericTools.DataProvider.CompanyDataSet.Righe.AddRigheRow(newRow)
    End Sub

    ''' <summary>
    ''' Completa la fattura ed eventuali righe create
    ''' per accorpare le informazioni.
    ''' </summary>
    Private Sub SalvaFattura(ByRef fat As companyDataSet.DocumentiRow, ByRef ddt As companyDataSet.DocumentiRow)
        ' The invoice itself was already added to the table in NuovaFattura; this only completes
        ' it.
        If fat Is Nothing Then Exit Sub

        ' Imposta la causale documento con il valore del DDT
        If Not ddt.IsIdCausaleDocumentoNull Then fat.IdCausaleDocumento = ddt.IdCausaleDocumento

        ' Inserisce la riga che notifica l'utente del totale come prodotto di questo documento
        If Me.optTotali.Checked Then
            Dim rigaFat As companyDataSet.RigheRow = Nothing
            rigaFat = GenericTools.DataProvider.CompanyDataSet.Righe.NewRigheRow
            rigaFat.IdDocumento = fat.Id
            ' In totals mode this closing line is added once per invoice, after all of its DDTs.
            rigaFat.Descrizione = "Che sono parte integrante di questo documento."

            ' Azzera tutti i campi numerici
            Call Me.VuotaCampiNumerici(rigaFat)

            GenericTools.DataProvider.CompanyDataSet.Righe.AddRigheRow(rigaFat)
        End If
    End Sub

    ''' <summary>
    ''' Crea una fattura partendo da un DDT
    ''' </summary>
    ''' <param name="lastddt">Ultimo DDT letto</param>
    ''' <returns>Una riga di tipo documenti per inserimento nel database</returns>
    ''' <remarks>
    ''' I dati della fattura vengono impostati per compatibilità con la
    ''' localizzazione italiana.
    ''' </remarks>
    Private Function NuovaFattura(ByRef lastddt As companyDataSet.DocumentiRow, ByVal num As Integer) As companyDataSet.DocumentiRow
        Dim newfat As companyDataSet.DocumentiRow

        ' Aggiungi una nuova fattura
        newfat = GenericTools.DataProvider.CompanyDataSet.Documenti.NewDocumentiRow

        ' This defaults to the type selected in SetupControls.
        newfat.IdTipoDocumento = Me.cboTipoDocumento.SelectedValue
        newfat.Stato = 1
        newfat.Classe = 1
        newfat.Cambio = GenericTools.DefaultValutaCambio
        newfat.IdValuta = GenericTools.DefaultValutaId
        newfat.IsIVAEsclusa = GenericTools.DataProvider.CompanyDataSet.Preferenze(0).IsIvaEsclusa

        newfat.DataTrasporto = Now.Date
        newfat.OraTrasporto = Now

        ' Imposta il numero di documento
        newfat.NumeroParteNumerica = num
        ' The text part uses the current year, not the year of DataFattura.
        If GenericTools.Preferenze.NumeroDocumentoConAnno Then newfat.NumeroParteTesto = Now.Year()

        ' Imposta la data della fattura
        newfat.Data = DataFattura.Value

        ' Imposta l'anagrafica del DDT
        If Not lastddt.IsIdAnagraficaNull Then
            newfat.IdAnagrafica = lastddt.IdAnagrafica
        End If

        ' Ora imposta le varie informazioni contenendo solo quelle comuni tra
        ' documenti di tipo differito e non (informazioni relative alle destinazioni
        ' diverse sono omesse).
        Dim ana As companyDataSet.AnagraficheRow = lastddt.AnagraficheRowByFK_Anagrafiche_Documenti
        ' Imposta i dati del cliente
        If Not ana.IsIdPagamentoClienteNull Then newfat.IdPagamento = ana.IdPagamentoCliente
        If Not ana.IsIdAgenteNull Then newfat.IdAgente = ana.IdAgente
        newfat.Sconto = ana.ScontoCliente
        newfat.IsDestinazioneDiversa = False

        ' Imposta il contatto associato
        If Not ana.IsNominativo1NomeNull Then
            ' Contact 1 is preferred. If neither name is set, Contatto stays unset.
            newfat.Contatto = 1
        ElseIf Not ana.IsNominativo2NomeNull Then
            newfat.Contatto = 2
        End If

        ' Imposta dati bancari associati
        Dim scda() As companyDataSet.SchedeClientiRow
        ' Only the first card of the customer is used. Without a card, no bank data is copied.
        scda = CType(GenericTools.DataProvider.CompanyDataSet.SchedeClienti.Select("IdAnagrafica = " & ana.Id), companyDataSet.SchedeClientiRow())
        If scda.Length > 0 Then
            With scda(0)
                ' The bank tied to the payment method takes priority. Otherwise the customer's own
                ' bank fields are used, each only if not null.
                If Not .PagamentiRow Is Nothing AndAlso Not .PagamentiRow.BancheRow Is Nothing Then
                    ' Se è definita la modalità di pagamento ed è associata a corrette
                    ' informazioni bancarie allora le usa invece di quelle generiche dell'anagrafica.
                    With .PagamentiRow.BancheRow
                        If Not .IsABINull Then newfat.BancaABI = .ABI
                        If Not .IsCABNull Then newfat.BancaCAB = .CAB
                        If Not .IsCCNull Then newfat.BancaCC = .CC
                        If Not .IsCINNull Then newfat.BancaCIN = .CIN
                        If Not .IsIBANNull Then newfat.BancaIBAN = .IBAN
                        If Not .IsNomeNull Then newfat.BancaNome = .Nome
                    End With
                Else
                    ' La modalità di pagamento NON ha dati bancari associati
                    If Not ana.IsBancaABINull Then newfat.BancaABI = ana.BancaABI
                    If Not ana.IsBancaCABNull Then newfat.BancaCAB = ana.BancaCAB
                    If Not ana.IsBancaCCNull Then newfat.BancaCC = ana.BancaCC
                    If Not ana.IsBancaCINNull Then newfat.BancaCIN = ana.BancaCIN
                    If Not ana.IsBancaIBANNull Then newfat.BancaIBAN = ana.BancaIBAN
                    If Not ana.IsBancaNomeNull Then newfat.BancaNome = ana.BancaNome
                End If
            End With
        End If

        ' Aggiunge la nuova fattura ai documenti
        GenericTools.DataProvider.CompanyDataSet.Documenti.AddDocumentiRow(newfat)

        Return newfat
    End Function

    ''' <summary>
    ''' Genera un nuovo numero documento considerando solo i documenti di tipo fattura.
    ''' Da notare che questo numero non può essere uguale a quelli dei documenti effettivi,
    ''' quindi è necessario perdere il riferimento al DDT in questo metodo.
    ''' </summary>
    Private Function NewDocumentNumber() As Integer
        Dim filter As New StringBuilder
        Dim num As Integer
        Dim tabledata As Object

        ' Esclude DDT, note provvigioni, proforma, preventivi e ordini di manutenzione
        filter.Append(String.Format("IdTipoDocumento <> {0} AND IdTipoDocumento <> {1} AND IdTipoDocumento <> {2} AND IdTipoDocumento <> {3} AND IdTipoDocumento <> {4} AND IdTipoDocumento <> {5}", _
            CStr(1), _
            CStr(11), _
            CStr(10), _
            CStr(20), _
            CStr(9), _
            CStr(22)))

        ' Seleziona solo documenti di fatturazione
        filter.Append(" AND ")
        filter.Append(String.Format("Classe = {0}", 1))

        ' Seleziona solo documenti senza modello
        filter.Append(" And ")
        filter.Append("IdModello Is Null")

        Try
            ' Calcola il numero successivo tra i documenti dell'anno corrente
            num = GenericTools.DataProvider.ExecuteScalar(GenericTools.DataProvider.ActiveCompanyId, "SELECT MAX(NumeroParteNumerica)+1 FROM Documenti WHERE " + filter.ToString + " AND " + String.Format("(Data >= '1/1/{0:yyyy}' AND Data <= '12/31/{0:yyyy}", Now.Date) + "')")
            If num = 0 Then
                num = 1
            End If

        Catch ex As Exception
            ' In caso di errore calcola il numero massimo
            ' sui documenti in memoria incrementato di 1 unità
            tabledata = GenericTools.DataProvider.CompanyDataSet.Documenti.Compute("Max(NumeroParteNumerica)+1", filter.ToString & " AND " + String.Format("(Data >= #1/1/{0:yyyy}# AND Data <= #12/31/{0:yyyy}", Now.Date) + "#)")
            If tabledata Is DBNull.Value Then tabledata = 1

            num = tabledata
        End Try

        Return num
    End Function

    ''' <summary>
    ''' Crea le fatture a partire dai DDT
    ''' </summary>
    Private Sub elabora_Click(ByVal sender As Object, ByVal e As EventArgs) Handles elabora.Click
        Call Me.CreaFatture()
    End Sub

    ''' <summary>
    ''' Controlla le date immesse
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
        ' Equal dates are accepted. The invoice date may equal the end of the period but not
        ' precede it.
        If Dal.Value > Al.Value Then
            MessageBox.Show("La data di inizio periodo non può essere maggiore di quella di fine periodo.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Dal.Focus()

            Return False
        End If

        If DataFattura.Value < Al.Value Then
            MessageBox.Show("La data fattura non può essere inferiore a quella di fine periodo.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            DataFattura.Focus()

            Return False
        End If

        Return True
    End Function
End Class
End Namespace
