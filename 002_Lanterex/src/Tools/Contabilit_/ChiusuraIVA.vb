' Computes a periodic VAT settlement over the purchase and sales registers and keeps the results
' in shared tables. ElaboraChiusuraIVA picks an accrual or a cash routine from the preferences. It
' runs that routine first for purchases and then for sales, and each run fills one summary row per
' register (Livello 1). It then appends the total rows (Livello 0) and sets either the debit or
' the credit balance. ChiusuraIVARows finally copies both summaries side by side into the child
' detail rows of the given settlement row. All state is shared, so each run overwrites the
' previous results and the properties expose those same table instances.
Imports Lanterex.Data
Imports Lanterex.Enums

Namespace Tools.Contabilità

    ''' <summary>
    ''' Offre un'infrastruttura per effettuare la liquidazione periodica dell'IVA.
    ''' </summary>
    Friend Class ChiusuraIVA

#Region "Dichiarazioni"
        ''' <summary>
        ''' Signature shared by ElaboraRegistroPerCassa and ElaboraRegistroPerCompetenza, so
        ''' ElaboraChiusuraIVA can call whichever one the preferences select, with filtroDate
        ''' already built on the matching date column.
        ''' </summary>
        Public Delegate Sub ElaboraRegistroDelegate(ByVal tipoRegistro As RegistriIVA.Registro, ByVal filtroDate As String)

        ''' <summary>
        ''' Per-register summaries: the register routines clear these and add one Livello 1 row per
        ''' register name, then ElaboraChiusuraIVA appends four Livello 0 total rows to each.
        ''' </summary>
        Private Shared tabellaAcquisti As DataTable
        Private Shared tabellaVendite As DataTable

        ''' <summary>
        ''' Per-document lines, filled only by the cash routine; the accrual routine leaves them as
        ''' they were.
        ''' </summary>
        Private Shared docAcquisto As DataTable
        Private Shared docVendita As DataTable

        ''' <summary>
        ''' Outcome of the last run: ElaboraChiusuraIVA always sets one of the two to zero, and both
        ''' are zero when the two sides balance.
        ''' </summary>
        Private Shared impostaDebito As Decimal
        Private Shared impostaCredito As Decimal

#End Region

#Region "Costruttori"
        ''' <summary>
        ''' Builds all four tables once, before first use. The purchase summary gets a NonDetraibile
        ''' column and the sales summary a SplitPayment column, matching the names the register
        ''' routines and ChiusuraIVARows read and write.
        ''' </summary>
        Shared Sub New()
            DefineTable(ChiusuraIVA.tabellaAcquisti, "NonDetraibile")
            DefineTable(ChiusuraIVA.tabellaVendite, "SplitPayment")

            DefineDocumenti(ChiusuraIVA.docVendita)
            ChiusuraIVA.docVendita.Columns.Add("SplitPayment", GetType(Decimal))
            ChiusuraIVA.docVendita.Columns.Add("Imposta", GetType(Decimal))
            DefineDocumenti(ChiusuraIVA.docAcquisto)
            With ChiusuraIVA.docAcquisto
                .Columns.Add("Detraibile", GetType(Decimal))
                .Columns.Add("NonDetraibile", GetType(Decimal))
            End With
        End Sub
#End Region

#Region "Funzioni d'appoggio"
        ''' <summary>
        ''' Takes the table ByRef because it assigns a new instance to the shared field. An existing
        ''' table is left unchanged, so a second call adds no duplicate columns.
        ''' </summary>
        Private Shared Sub DefineDocumenti(ByRef table As DataTable)
            If (table Is Nothing) Then
                table = New DataTable()
                With table
                    .Columns.Add("Numero", GetType(String))
                    .Columns.Add("Data", GetType(DateTime))
                    .Columns.Add("Intestazione", GetType(String))
                    .Columns.Add("Imponibile", GetType(Decimal))
                    .Columns.Add("Quota", GetType(Decimal))
                End With
            End If
        End Sub


        ''' <summary>
        ''' Same pattern as DefineDocumenti; extraColumnName is the only column that differs between
        ''' the purchase and sales summaries.
        ''' </summary>
        Private Shared Sub DefineTable(ByRef table As DataTable, ByVal extraColumnName As String)
            If (table Is Nothing) Then
                table = New DataTable
                With table
                    .Columns.Add("Livello", GetType(Integer))
                    .Columns.Add("Nome", GetType(String))
                    .Columns.Add("Detraibile", GetType(Decimal))
                    .Columns.Add(extraColumnName, GetType(Decimal))
                    .Columns.Add("Imposta", GetType(Decimal))
                End With
            End If

        End Sub
#End Region

#Region "Proprietà"
        ''' <summary>
        ''' The properties hand out the shared tables themselves, so callers see the very instances
        ''' that the next ElaboraChiusuraIVA run clears and refills.
        ''' </summary>
        Public Shared ReadOnly Property DocumentiAcquisto() As DataTable
            Get
                Return ChiusuraIVA.docAcquisto
            End Get
        End Property

        Public Shared ReadOnly Property DocumentiVendita() As DataTable
            Get
                Return ChiusuraIVA.docVendita
            End Get
        End Property


        Public Shared ReadOnly Property RiepilogoAcquisti() As DataTable
            Get
                Return ChiusuraIVA.tabellaAcquisti
            End Get
        End Property

        Public Shared ReadOnly Property RiepilogoVendite() As DataTable
            Get
                Return ChiusuraIVA.tabellaVendite
            End Get
        End Property

        Public Shared ReadOnly Property ImpostaADebito() As Decimal
            Get
                Return ChiusuraIVA.impostaDebito
            End Get
        End Property

        Public Shared ReadOnly Property ImpostaACredito() As Decimal
            Get
                Return ChiusuraIVA.impostaCredito
            End Get
        End Property
#End Region

#Region "Metodi"
        ''' <summary>
        ''' Both dates must fall in the same year, otherwise NotSameYearException is thrown before
        ''' any table is touched. creditoPrecedente is added on the purchase side, and chiusuraRow
        ''' is the settlement record whose detail children are rebuilt at the end.
        ''' </summary>
        Public Shared Sub ElaboraChiusuraIVA(ByVal da As DateTime, ByVal a As DateTime, ByVal creditoPrecedente As Decimal, ByVal chiusuraRow As DataRowView)
            If (da.Year <> a.Year) Then
                Throw New Exceptions.NotSameYearException
            End If
            Dim dateColumn As String = String.Empty
            Dim method As ElaboraRegistroDelegate = Nothing

            ' Competenza filters on DataCompetenza and totals VAT breakdown rows per register.
            ' Cassa filters on DataRegistrazione and splits each document's VAT by the settling
            ' lines registered in the period.
            Select Case GenericTools.Preferenze.LiquidazioneIVA
                Case Enums.Preferenze.LiquidazioneIVA.Competenza
                    dateColumn = "DataCompetenza"
                    method = AddressOf ElaboraRegistroPerCompetenza
                Case Enums.Preferenze.LiquidazioneIVA.Cassa
                    dateColumn = "DataRegistrazione"
                    method = AddressOf ElaboraRegistroPerCassa
            End Select

            ' Builds a DataTable expression with #-delimited month/day/year dates, both bounds
            ' inclusive, such as "DataRegistrazione >=#<da># And DataRegistrazione <=#<a>#"; only
            ' the date part of da and a is used.
            Dim filtroDate As String = String.Format("{0} >=#{1}# And {2} <=#{3}#", _
                                                     dateColumn, da.ToString("MM/dd/yyyy"), dateColumn, a.ToString("MM/dd/yyyy"))
            ' Must run before the totals below. Each call clears and refills its summary table, so
            ' the Compute sums see only the Livello 1 register rows.
            method.Invoke(RegistriIVA.Registro.Acquisti, filtroDate)
            method.Invoke(RegistriIVA.Registro.Vendite, filtroDate)

            Dim tot As Decimal
            Dim row As DataRow

            '###### ACQUISTI
            '  RIGA 1: TOTALE IVA DA ACQUISTI
            row = tabellaAcquisti.NewRow
            row("Livello") = 0
            row("Nome") = "Totale IVA da acquisti"
            ' Sum returns DBNull when the table has no rows, and SetFieldValue turns that into 0.
            ' Passing row(...) ByRef writes the value back through the row indexer.
            SetFieldValue(tot, tabellaAcquisti.Compute("Sum(Detraibile)", ""))
            row("Detraibile") = tot
            SetFieldValue(row("NonDetraibile"), tabellaAcquisti.Compute("Sum(NonDetraibile)", ""))
            ' Example: registers totalling Detraibile 150 and NonDetraibile 10 give Imposta 160
            ' here.
            row("Imposta") = row("Detraibile") + row("NonDetraibile")
            tabellaAcquisti.Rows.Add(row)

            '  RIGA 2: CREDITO IVA PERIODO PRECEDETNE
            row = tabellaAcquisti.NewRow
            row("Livello") = 0
            row("Nome") = "Credito IVA periodo precedente"
            row("Detraibile") = DBNull.Value
            row("NonDetraibile") = DBNull.Value
            row("Imposta") = creditoPrecedente
            tabellaAcquisti.Rows.Add(row)

            '  RIGA 3: TOTALE IMPOSTA A CREDITO
            row = tabellaAcquisti.NewRow
            row("Livello") = 0
            row("Nome") = "Totale imposta a credito"
            ' Only the deductible total plus the prior credit counts as credit. With Detraibile
            ' 150 and creditoPrecedente 20 this row holds 170, while the non-deductible 10 is left
            ' out; Detraibile and NonDetraibile stay DBNull.
            row("Imposta") = tot + creditoPrecedente
            tabellaAcquisti.Rows.Add(row)
            '###### ACQUISTI

            '###### VENDITE
            '  RIGA 1: TOTALE IVA DA VENDITE
            row = tabellaVendite.NewRow
            row("Livello") = 0
            row("Nome") = "Totale IVA da vendite"
            Dim totvend As Decimal
            SetFieldValue(totvend, tabellaVendite.Compute("Sum(Detraibile)", ""))
            row("Detraibile") = totvend
            SetFieldValue(row("SplitPayment"), tabellaVendite.Compute("Sum(SplitPayment)", ""))
            ' Split payment VAT is removed from the sales tax: Detraibile 264 with SplitPayment 44
            ' gives 220.
            totvend = row("Detraibile") - row("SplitPayment")
            row("Imposta") = totvend
            tabellaVendite.Rows.Add(row)

            '  RIGA 2: DEBITO IVA PERIODO PRECEDETNE
            row = tabellaVendite.NewRow
            row("Livello") = 0
            row("Nome") = "Debito IVA periodo precedente"
            row("Detraibile") = DBNull.Value
            row("SplitPayment") = DBNull.Value
            ' The previous-period debit is always entered as zero, so totvend alone makes up the
            ' total below.
            row("Imposta") = 0
            tabellaVendite.Rows.Add(row)

            '  RIGA 3: TOTALE IMPOSTA A DEBITO
            row = tabellaVendite.NewRow
            row("Livello") = 0
            row("Nome") = "Totale imposta a debito"
            row("Imposta") = totvend
            tabellaVendite.Rows.Add(row)
            '###### VENDITE

            Dim acquisti As Decimal = tabellaAcquisti.Rows(tabellaAcquisti.Rows.Count - 1)("Imposta")
            Dim vendite As Decimal = tabellaVendite.Rows(tabellaVendite.Rows.Count - 1)("Imposta")


            ' Example: acquisti 170 and vendite 200 give a debit of 30 and a credit of 0; acquisti
            ' 200 and vendite 170 give a credit of 30; equal values leave both at zero.
            If (vendite > acquisti) Then
                ChiusuraIVA.impostaDebito = vendite - acquisti
                ChiusuraIVA.impostaCredito = New Decimal
            Else
                ChiusuraIVA.impostaCredito = acquisti - vendite
                ChiusuraIVA.impostaDebito = New Decimal
            End If

            '###### ACQUISTI
            '  RIGA 1: IMPOSTA A CREDITO
            row = tabellaAcquisti.NewRow
            ' These closing rows repeat the full side totals, not the net balance held in
            ' impostaDebito or impostaCredito. Each table now ends with four Livello 0 rows, which
            ' ChiusuraIVARows pairs by position.
            row("Livello") = 0
            row("Nome") = "Imposta a credito"
            row("Detraibile") = DBNull.Value
            row("NonDetraibile") = DBNull.Value
            row("Imposta") = acquisti
            tabellaAcquisti.Rows.Add(row)
            '###### VENDITE
            '  RIGA 1: IMPOSTA A DEBITO
            row = tabellaVendite.NewRow
            row("Livello") = 0
            row("Nome") = "Imposta a debito"
            row("Detraibile") = DBNull.Value
            row("SplitPayment") = DBNull.Value
            row("Imposta") = vendite
            tabellaVendite.Rows.Add(row)


            ' Must come last because it reads the Livello 0 rows added above.
            ChiusuraIVARows(chiusuraRow)
        End Sub

        ''' <summary>
        ''' Lays purchases and sales out side by side in the detail rows: register rows first,
        ''' paired by position, then the total rows after all register rows. Example: 2 purchase and
        ''' 3 sales registers fill rows 0–2, with row 2 holding sales only. The four purchase totals
        ''' then take rows 3–6, and the four sales totals are written into those same rows.
        ''' </summary>
        Public Shared Sub ChiusuraIVARows(ByVal chiusuraIVA As DataRowView)
            Dim dettagliView As DataView = chiusuraIVA.CreateChildView("FK_ChiusuraIVA_DettagliChiusuraIVA")
            ' Clears the whole underlying detail table, not only the children of chiusuraIVA,
            ' before the rows are rebuilt.
            dettagliView.Table.Rows.Clear()

            Dim dettaglioRow As DataRowView

            Dim row As DataRow

            For Each row In tabellaAcquisti.Select("Livello=1")
                ' AddNew on a child view links the new row to chiusuraIVA through the relation.
                dettaglioRow = dettagliView.AddNew
                dettaglioRow.BeginEdit()
                dettaglioRow("AcquistiRegistro") = row("Nome")
                dettaglioRow("AcquistiDetraibile") = row("Detraibile")
                dettaglioRow("AcquistiNonDetraibile") = row("NonDetraibile")
                dettaglioRow("AcquistiImposta") = row("Imposta")
                dettaglioRow.EndEdit()
            Next


            Dim indice As Integer = 0
            For Each row In tabellaVendite.Select("Livello=1")
                ' Reuses the row already holding the purchase register at the same position. Extra
                ' sales registers get new rows with the purchase columns left empty.
                If (indice <= dettagliView.Count - 1) Then
                    dettaglioRow = dettagliView(indice)
                Else
                    dettaglioRow = dettagliView.AddNew
                End If
                dettaglioRow.BeginEdit()
                dettaglioRow("VenditeRegistro") = row("Nome")
                dettaglioRow("VenditeDetraibile") = row("Detraibile")
                dettaglioRow("VenditeSplitPayment") = row("SplitPayment")
                ' The sales summary has no non-deductible column, so VenditeNonDetraibile is
                ' always written as zero.
                dettaglioRow("VenditeNonDetraibile") = 0
                dettaglioRow("VenditeImposta") = row("Imposta")
                dettaglioRow.EndEdit()
                indice += 1
            Next

            Dim indiceSepImp As Integer = -1
            For Each row In tabellaAcquisti.Select("Livello = 0")
                dettaglioRow = dettagliView.AddNew
                dettaglioRow.BeginEdit()
                dettaglioRow("AcquistiRegistro") = row("Nome")
                dettaglioRow("AcquistiDetraibile") = row("Detraibile")
                dettaglioRow("AcquistiNonDetraibile") = row("NonDetraibile")
                dettaglioRow("AcquistiImposta") = row("Imposta")
                dettaglioRow.EndEdit()
                ' Remembers where the first purchase total landed, which is where the sales totals
                ' must start so the two total columns line up.
                If (indiceSepImp = -1) Then
                    indiceSepImp = dettagliView.Count - 1
                End If
            Next

            indice = indiceSepImp
            For Each row In tabellaVendite.Select("Livello = 0")
                If (indice <= dettagliView.Count - 1) Then
                    dettaglioRow = dettagliView(indice)
                Else
                    dettaglioRow = dettagliView.AddNew
                End If
                dettaglioRow.BeginEdit()
                dettaglioRow("VenditeRegistro") = row("Nome")
                dettaglioRow("VenditeDetraibile") = row("Detraibile")
                dettaglioRow("VenditeNonDetraibile") = 0
                dettaglioRow("VenditeSplitPayment") = row("SplitPayment")
                dettaglioRow("VenditeImposta") = row("Imposta")
                dettaglioRow.EndEdit()
                indice += 1
            Next
        End Sub

        ''' <summary>
        ''' Crea i righi del riepilogo IVA
        ''' </summary>
        Private Shared Sub ElaboraRegistroPerCassa(ByVal tipoRegistro As RegistriIVA.Registro, ByVal filtroDate As String)
            ' The registry view is fetched from the active company on every call; its RowFilter is
            ' reset on every call.
            Dim registroView As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.RegistriIva)
            ' Counts VAT only in proportion to the settling lines registered in the period against
            ' each document. tabella receives the per-register totals and table the per-document
            ' shares.
            Dim tabella As DataTable = Nothing
            Dim table As DataTable = Nothing
            Dim filter As String = String.Empty

            ' Corrispettivi registers are grouped with their side, so the register filter covers
            ' both types of that side.
            If (tipoRegistro = RegistriIVA.Registro.Acquisti Or tipoRegistro = RegistriIVA.Registro.ACorrispettivi) Then
                tabella = ChiusuraIVA.tabellaAcquisti
                table = ChiusuraIVA.docAcquisto
                filter = String.Format("Tipo = {0} Or Tipo = {1}", CInt(RegistriIVA.Registro.Acquisti), CInt(RegistriIVA.Registro.ACorrispettivi))
            ElseIf (tipoRegistro = RegistriIVA.Registro.Vendite Or tipoRegistro = RegistriIVA.Registro.VCorrispettivi) Then
                tabella = ChiusuraIVA.tabellaVendite
                table = ChiusuraIVA.docVendita
                filter = String.Format("Tipo = {0} Or Tipo = {1}", CInt(RegistriIVA.Registro.Vendite), CInt(RegistriIVA.Registro.VCorrispettivi))
            End If
            ' Clear removes the rows but keeps the columns added by the shared constructor.
            table.Clear()

            registroView.RowFilter = filter
            tabella.Rows.Clear()
            ' Merge appends one row per distinct register name, with only Nome set; the fill loop
            ' at the end matches these rows to registroView by position.
            tabella.Merge(registroView.ToTable(True, "Nome"))

            Dim idCausale As Integer
            ' Acquisti selects lines with the IdCausalePagamento causale, Vendite those with
            ' IdCausaleIncasso.
            Select Case tipoRegistro
                Case Enums.RegistriIVA.Registro.Acquisti
                    idCausale = GenericTools.Preferenze.IdCausalePagamento
                Case Enums.RegistriIVA.Registro.Vendite
                    idCausale = GenericTools.Preferenze.IdCausaleIncasso
            End Select

            ' Keeps detail lines with that causale that point to an emission registration
            ' (IdEmissione set) and fall in the period, sorted by IdRegistrazione.
            Dim sb As New Text.StringBuilder
            With sb
                .Append(String.Format("IdCausaleContabile = {0}", idCausale))
                .Append(" And ")
                .Append("IdEmissione IS NOT NULL")
                .Append(" And ")
                .Append("(" & filtroDate & ")")
            End With
            Dim elaboraView As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.RegistrazioniContabiliDettagli)

            elaboraView.RowFilter = sb.ToString
            elaboraView.Sort = "IdRegistrazione"

            ' Running VAT shares per VAT register id across all documents. idRegistroTotale holds
            ' the deductible part; idRegistroTotaleSC holds split payment VAT for sales or
            ' non-deductible VAT for purchases.
            Dim idRegistroTotale As New Hashtable
            Dim idRegistroTotaleSC As New Hashtable

            For Each rigoView As DataRowView In elaboraView
                Dim rigo As companyDataSet.RegistrazioniContabiliDettagliRow = CType(rigoView.Row, companyDataSet.RegistrazioniContabiliDettagliRow)
                Dim emissione As companyDataSet.RegistrazioniContabiliRow = rigo.RegistrazioniContabiliRowByFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli
                Dim castelletto() As companyDataSet.CastellettoIVARow = emissione.GetCastellettoIVARows()

                Dim rigoCIVA As companyDataSet.CastellettoIVARow

                Dim idRegistroTemp As New Hashtable
                Dim idRegistroTempSC As New Hashtable

                Dim imponibileDocumento As New Decimal
                Dim impostaDocumento As New Decimal
                Dim totaleDocumento As New Decimal
                Dim totaleObiettivoDetraibile As New Decimal
                Dim imponibiliImposteDoc As New Decimal

                ' Totals the document's VAT breakdown: per register, the signed deductible VAT and
                ' the second amount (split payment VAT when the causale is split payment,
                ' otherwise the non-deductible VAT), plus the document's taxable base, VAT and
                ' total.
                For Each rigoCIVA In castelletto
                    Dim detraibile As New Decimal(rigoCIVA.DetraibileSegnato)
                    Dim noDetraibile As New Decimal(rigoCIVA.NonDetraibileSegnato)

                    ' A missing Hashtable key yields Nothing, which late-bound addition treats as
                    ' zero, so the first addition starts that register's sum.
                    idRegistroTemp(rigoCIVA.IdRegistroIVA) += detraibile

                    Dim valoreSplitPayment As New Decimal
                    If (rigoCIVA.IsCausaleIVASplitPayment) Then
                        valoreSplitPayment = detraibile
                    Else
                        valoreSplitPayment = noDetraibile
                    End If

                    idRegistroTempSC(rigoCIVA.IdRegistroIVA) += valoreSplitPayment
                    imponibiliImposteDoc += valoreSplitPayment
                    imponibileDocumento += rigoCIVA.Imponibile
                    totaleDocumento += rigoCIVA.Totale
                    impostaDocumento += rigoCIVA.Imposta
                    totaleObiettivoDetraibile += detraibile
                Next

                Dim quotaDetraibile As New Decimal
                Dim quotaNoDetraibile As New Decimal
                Dim quotasc As New Decimal

                Dim imposta As New Text.StringBuilder
                With imposta
                    ' Finds the other lines settling the same emission that were registered up to
                    ' this line's date.
                    .Append(String.Format("IdEmissione = {0}", rigo.IdEmissione))
                    .Append(" And ")
                    .Append(String.Format("Id <> {0}", rigo.Id))
                    .Append(" And ")
                    .Append(String.Format("DataRegistrazione <= #{0}#", rigo.RegistrazioniContabiliRow.Data.ToString("MM/dd/yyyy")))
                End With
                Dim dettagliPrecedenti() As DataRow = GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabiliDettagli.Select(imposta.ToString)

                ' Once the loop below has run, this holds everything settled on the document up to
                ' and including this line.
                Dim totaleEmissione As New Decimal(rigo.Dare + rigo.Avere)
                Dim det As DataRow

                For Each det In dettagliPrecedenti
                    Dim dettaglio As companyDataSet.RegistrazioniContabiliDettagliRow = det

                    totaleEmissione += dettaglio.Dare + dettaglio.Avere
                Next

                Dim ritenutaAcconto As New Decimal
                If (Not (rigo.RegistrazioniContabiliRowByFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli.DocumentiRow Is Nothing)) Then
                    ritenutaAcconto = rigo.RegistrazioniContabiliRowByFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli.DocumentiRow.RitenutaAccontoImporto
                End If

                ' When that amount reaches the document total net of withholding, this line
                ' receives whatever the earlier shares left over, so all shares add up exactly to
                ' the document amounts. Example: total 1220, taxable 1000, VAT 220, with an
                ' earlier line of 610. The earlier share is 0.5, i.e. 500 and 110, so this line
                ' gets 500 and 110.
                If (totaleEmissione = (totaleDocumento - ritenutaAcconto)) Then
                    Dim idRegistroIvaTemp As New Hashtable
                    Dim idRegistroIvaTempSC As New Hashtable
                    Dim totalePercentuale As New Decimal
                    For Each dett As DataRow In dettagliPrecedenti
                        Dim dettaglio As companyDataSet.RegistrazioniContabiliDettagliRow = dett
                        Dim quotaPercentuale As Decimal = (dettaglio.Avere + dettaglio.Dare) / (totaleDocumento - ritenutaAcconto)

                        totalePercentuale += imponibileDocumento * quotaPercentuale

                        For Each idReg As Integer In idRegistroTemp.Keys
                            idRegistroIvaTemp(idReg) += idRegistroTemp(idReg) * quotaPercentuale

                            idRegistroIvaTempSC(idReg) += idRegistroTempSC(idReg) * quotaPercentuale
                        Next
                    Next
                    ' quotaDetraibile holds the taxable-base share, and quotaNoDetraibile the
                    ' deductible VAT share, as written to the document row below.
                    quotaDetraibile = imponibileDocumento - totalePercentuale
                    For Each idReg As Integer In idRegistroTemp.Keys
                        Dim quotaReg As Decimal = idRegistroTemp(idReg) - idRegistroIvaTemp(idReg)
                        Dim quotaRegSC As Decimal = idRegistroTempSC(idReg) - idRegistroIvaTempSC(idReg)

                        quotaNoDetraibile += quotaReg
                        quotasc += quotaRegSC

                        idRegistroTotale(idReg) += quotaReg
                        idRegistroTotaleSC(idReg) += quotaRegSC
                    Next
                Else
                    ' Partial settlement: the share is this line's amount over the document total
                    ' net of withholding. Example: 305 on a 1220 document gives 0.25, so 250 of
                    ' taxable base and 55 of VAT.
                    Dim quotaPercentuale As Decimal = (rigo.Dare + rigo.Avere) / (totaleDocumento - ritenutaAcconto)

                    quotaDetraibile = imponibileDocumento * quotaPercentuale
                    For Each idReg As Integer In idRegistroTemp.Keys
                        Dim quotaReg As Decimal = idRegistroTemp(idReg) * quotaPercentuale
                        Dim quotaRegSC As Decimal = idRegistroTempSC(idReg) * quotaPercentuale

                        quotaNoDetraibile += quotaReg
                        quotasc += quotaRegSC

                        idRegistroTotale(idReg) += quotaReg
                        idRegistroTotaleSC(idReg) += quotaRegSC
                    Next
                End If
                ' Adds one document row per settling line, so a document settled twice in the
                ' period appears twice.
                If (Not (emissione Is Nothing)) Then
                    Dim doc As DataRow = table.NewRow
                    doc("Numero") = emissione.DocumentoNumero
                    doc("Data") = emissione.DocumentoData
                    doc("Intestazione") = emissione.AnagraficheRow.RagioneSociale1
                    doc("Imponibile") = imponibileDocumento
                    doc("Quota") = quotaDetraibile
                    ' Purchases: Detraibile gets the deductible VAT share and NonDetraibile the
                    ' other share. Sales: SplitPayment gets the split share and Imposta the VAT
                    ' share net of it.
                    If (tipoRegistro = RegistriIVA.Registro.Acquisti Or tipoRegistro = RegistriIVA.Registro.ACorrispettivi) Then
                        doc("Detraibile") = quotaNoDetraibile
                        doc("NonDetraibile") = quotasc
                    Else
                        doc("SplitPayment") = quotasc
                        doc("Imposta") = quotaNoDetraibile - quotasc
                    End If
                    table.Rows.Add(doc)
                End If
            Next

            Dim idRegistro As DataRowView
            Dim idRegRow As DataRow
            Dim index As Integer = 0
            ' A register with no settling line in the period gets 0 through SetFieldValue, because
            ' the Hashtable returns Nothing for its id.
            For Each idRegistro In registroView
                idRegRow = tabella.Rows(index)
                idRegRow("Livello") = 1
                SetFieldValue(idRegRow("Detraibile"), idRegistroTotale(idRegistro("Id")))
                ' Only the Acquisti value takes this branch; any other tipoRegistro is handled as
                ' sales.
                If (tipoRegistro = RegistriIVA.Registro.Acquisti) Then
                    SetFieldValue(idRegRow("NonDetraibile"), idRegistroTotaleSC(idRegistro("Id")))
                    idRegRow("Imposta") = idRegRow("Detraibile") + idRegRow("NonDetraibile")
                Else
                    SetFieldValue(idRegRow("SplitPayment"), idRegistroTotaleSC(idRegistro("Id")))
                    idRegRow("Imposta") = idRegRow("Detraibile") - idRegRow("SplitPayment")
                End If
                index += 1
            Next
        End Sub
        ''' <summary>
        ''' Totals VAT breakdown rows directly by register and period, without looking at settling
        ''' lines, and leaves the document tables untouched.
        ''' </summary>
        Private Shared Sub ElaboraRegistroPerCompetenza(ByVal tipoRegistro As RegistriIVA.Registro, ByVal filtroDate As String)
            ' These lookups are fetched from the active company on every call.
            Dim registroView As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.RegistriIva)
            ' Compute on the underlying table ignores any RowFilter on the view; only the filter
            ' string passed to Compute applies.
            Dim riepilogoView As DataTable = CType(GenericTools.DataProvider.GetData(DataProvider.DataKeys.CastellettoIVA), DataView).Table

            Dim tabella As DataTable = Nothing
            Dim filter As String = Nothing

            ' Unlike the cash routine, only Acquisti and Vendite select a table here.
            If (tipoRegistro = RegistriIVA.Registro.Acquisti) Then
                tabella = ChiusuraIVA.tabellaAcquisti
                filter = String.Format("Tipo = {0} Or Tipo = {1}", CInt(RegistriIVA.Registro.Acquisti), CInt(RegistriIVA.Registro.ACorrispettivi))
            ElseIf (tipoRegistro = RegistriIVA.Registro.Vendite) Then
                tabella = ChiusuraIVA.tabellaVendite
                filter = String.Format("Tipo = {0} Or Tipo = {1}", CInt(RegistriIVA.Registro.Vendite), CInt(RegistriIVA.Registro.VCorrispettivi))
            End If

            registroView.RowFilter = filter

            tabella.Rows.Clear()
            tabella.Merge(registroView.ToTable(True, "Nome"))

            Dim idRegistroView As DataRowView
            Dim idRegistroRow As DataRow
            ' index starts at 0 by default and tracks the merged summary row matching each
            ' register.
            Dim index As Integer
            For Each idRegistroView In registroView
                ' Produces, for example, "IdRegistroIVA =<id> And DataCompetenza >=#..# And
                ' DataCompetenza <=#..#".
                filter = "IdRegistroIVA =" & idRegistroView("Id") & " And " & filtroDate
                idRegistroRow = tabella.Rows(index)
                idRegistroRow("Livello") = 1
                SetFieldValue(idRegistroRow("Detraibile"), riepilogoView.Compute("Sum(DetraibileSegnato)", filter))
                If (tipoRegistro = RegistriIVA.Registro.Acquisti) Then
                    SetFieldValue(idRegistroRow("NonDetraibile"), riepilogoView.Compute("Sum(NonDetraibileSegnato)", filter))
                    idRegistroRow("Imposta") = idRegistroRow("Detraibile") + idRegistroRow("NonDetraibile")
                ElseIf (tipoRegistro = RegistriIVA.Registro.Vendite) Then
                    ' Split payment is the part of the deductible VAT whose causale is flagged
                    ' split payment. Example: DetraibileSegnato rows of 220 and 44, the latter
                    ' split payment, give Detraibile 264, SplitPayment 44 and Imposta 220.
                    filter += " And IsCausaleIVASplitPayment = True"
                    SetFieldValue(idRegistroRow("SplitPayment"), riepilogoView.Compute("Sum(DetraibileSegnato)", filter))
                    idRegistroRow("Imposta") = idRegistroRow("Detraibile") - idRegistroRow("SplitPayment")
                End If
                index += 1
            Next
        End Sub

        ''' <summary>
        ''' Turns Compute results (DBNull when no row matches) and Hashtable lookups (Nothing for a
        ''' missing key) into 0; any other value is assigned as is. Because field is ByRef, a
        ''' DataRow item passed in is written back.
        ''' </summary>
        Private Shared Sub SetFieldValue(ByRef field As Object, ByVal value As Object)
            If value Is DBNull.Value OrElse value Is Nothing Then
                field = 0
            Else
                field = value
            End If
        End Sub
#End Region

    End Class

End Namespace
