' Fills the general-data and goods-and-services sections of an electronic-invoice body from one
' document row of the company dataset, as one part of the shared FatturaElettronica class. The
' general-data builders set the document type, stamp duty, withholdings, pension fund,
' document-level discounts and purchase-order references. The goods-and-services path walks the
' document's rows in Posizione order and moves rows that reference a linked invoice or a DDT into
' the general-data lists. The remaining rows, then the document's expenses, then the per-VAT-slot
' general discounts become detail lines numbered by one shared counter. A row is marked as subject
' to withholding only if DatiRitenuta already has an entry, so the withholding builder must run
' before the goods-and-services builder.
Imports Lanterex.Data
Imports Lanterex.Licensing
Imports Lanterex.Controls.dlgImportaCliente
Imports FatturaElettronica
Imports FatturaElettronica.Ordinaria


Namespace Tools.FatturaElettronica

    Partial Public Class FatturaElettronica

#Region "Body"

#Region "Dati Generali"

        ''' <summary>
        ''' Adds stamp-duty data only when the document carries a non-zero Bollo; the stamp is
        ''' always declared as virtual. A fixed explanatory line is appended to Causale alongside
        ''' it.
        ''' </summary>
        Private Shared Sub BuildDatiBollo(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)
            If doc.Bollo <> 0 Then
                Dim bollo As New FatturaElettronicaBody.DatiGenerali.DatiBollo
                bollo.BolloVirtuale = "SI"
                bollo.ImportoBollo = doc.Bollo
                bodyItem.DatiGenerali.DatiGeneraliDocumento.DatiBollo = bollo

                bodyItem.DatiGenerali.DatiGeneraliDocumento.Causale.Add("Imposta di bollo assolta virtualmente ai sensi del DM 17.6.2014")
            End If
        End Sub

        ''' <summary>
        ''' https://www.fatturapa.gov.it/export/fatturazione/it/c-2.htm
        ''' </summary>
        Private Shared Sub BuildBodyDatiOrdineAcquisto(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)

            ' Purchase-order references are written only when the order number field has text;
            ' CIG, CUP and agreement code are cleaned and copied even if empty.
            If String.IsNullOrEmpty(doc("NumeroOrdinePA").ToString) = False Then
                Dim cig As String = CleanString(doc("CodiceCIG").ToString)
                Dim cup As String = CleanString(doc("CodiceCUP").ToString)
                Dim commessa As String = CleanString(doc("CodiceCommessaConvenzionePA").ToString)
                Dim idDocumento As String = CleanString(doc("NumeroOrdinePA").ToString)
                Dim dataDocumento As Date
                ' dataDocumento stays at the default Date when the order date is null;
                ' GetDatiOrdineAcquisto then leaves Data unset.
                If doc.IsDataOrdinePANull = False Then dataDocumento = doc("DataOrdinePA")

                Dim righe As companyDataSet.RigheRow() = doc.GetRigheRowsByFK_Documenti_Righe
                ' Each row that points to an order row yields one DatiOrdineAcquisto entry. All
                ' entries share the same order codes and differ only in NumItem.
                For Each riga As companyDataSet.RigheRow In righe.Where(Function(r) r.IsIdOrdineNull = False)
                    ' NumItem is the 1-based position of the referenced order row among the rows
                    ' of the document reached through the second Documenti relation. If the id is
                    ' not found, -1 comes back and that row adds nothing.
                    Dim numItem As Integer = GetPosizioneRigaNelDocumento(riga.DocumentiRowByFK_Documenti_Righe1.GetRigheRowsByFK_Documenti_Righe, riga.IdRigaOrdine)
                    If numItem <> -1 Then bodyItem.DatiGenerali.DatiOrdineAcquisto.Add(GetDatiOrdineAcquisto(cig, cup, commessa, idDocumento, dataDocumento, numItem.ToString))
                Next

                ' When no row produced an entry, a single reference without NumItem is added, so
                ' the order number still appears.
                If bodyItem.DatiGenerali.DatiOrdineAcquisto.Count = 0 Then
                    bodyItem.DatiGenerali.DatiOrdineAcquisto.Add(GetDatiOrdineAcquisto(cig, cup, commessa, idDocumento, dataDocumento))
                End If
            End If
        End Sub

        ''' <summary>
        ''' Linear search returning a 1-based index, so the first row gives 1. The value -1 means
        ''' the id is absent or the array is empty.
        ''' </summary>
        Private Shared Function GetPosizioneRigaNelDocumento(righe As companyDataSet.RigheRow(), id As Integer) As Integer
            For n As Integer = 0 To righe.Length - 1
                If righe(n).Id = id Then
                    Return (n + 1)
                End If
            Next

            Return -1
        End Function

        ''' <summary>
        ''' NumItem is optional because the fallback reference in BuildBodyDatiOrdineAcquisto has no
        ''' line position.
        ''' </summary>
        Private Shared Function GetDatiOrdineAcquisto(cig As String, cup As String, commessa As String, idDoc As String, dataDoc As Date, Optional numItem As String = Nothing) As FatturaElettronicaBody.DatiGenerali.DatiOrdineAcquisto
            Dim item As New FatturaElettronicaBody.DatiGenerali.DatiOrdineAcquisto
            item.CodiceCIG = cig
            item.CodiceCUP = cup
            item.CodiceCommessaConvenzione = commessa
            item.IdDocumento = idDoc
            With item
                ' Comparing with Nothing compares with the default Date, so a date that was never
                ' assigned leaves Data unset.
                If dataDoc > Nothing Then .Data = dataDoc
                If numItem IsNot Nothing Then .NumItem = numItem
            End With

            Return item
        End Function

        ''' <summary>
        ''' Returns True only when the row's description was consumed as a linked-invoice reference.
        ''' The caller then skips the row instead of emitting a detail line.
        ''' </summary>
        Private Shared Function BuildBodyDatiFattureCollegate(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, riga As companyDataSet.RigheRow) As Boolean
            If riga.IsDescrizioneNull Then
                Return False
            Else
                Dim idxDataRow As Integer
                ' Each offset equals the length of the matched prefix: 21 for the own-document
                ' form and 25 for the linked-invoice form. The number therefore starts right after
                ' the prefix.
                If riga.Descrizione.StartsWith("Rif. ns. documento n°") Then
                    idxDataRow = 21
                ElseIf riga.Descrizione.StartsWith("Rif. fattura collegata n°") Then
                    idxDataRow = 25
                Else
                    Return False
                End If

                Try
                    Dim testoPulito As String = CleanString(riga.Descrizione)
                    ' The number runs from the offset up to "del"; the date is read from four
                    ' characters later, which skips "del" and one space. For "Rif. ns. documento
                    ' n° 15 del" followed by a date, numDoc is "15".
                    Dim idxDel As Integer = testoPulito.IndexOf("del", idxDataRow)
                    Dim numDoc As String = testoPulito.Substring(idxDataRow, idxDel - idxDataRow).Trim
                    Dim dataDoc As Date
                    ' An unparsable date returns False, and the row falls through to the DDT check
                    ' and then to an ordinary line.
                    If DateTime.TryParse(testoPulito.Substring(idxDel + 4, testoPulito.Length - (idxDel + 4)), dataDoc) = True Then
                        Dim item = New FatturaElettronicaBody.DatiGenerali.DatiFattureCollegate With {
                            .Data = dataDoc,
                            .IdDocumento = numDoc
                        }
                        If idxDataRow = 25 Then item.RiferimentoNumeroLinea.Add(1)
                        bodyItem.DatiGenerali.DatiFattureCollegate.Add(item)
                    Else
                        Return False
                    End If

                    Return True
                Catch ex As Exception
                    Return False
                End Try
            End If
        End Function

        ''' <summary>
        ''' Returns True when the description is a DDT reference. rifDDt is shared across all rows
        ''' of one document, so a DDT cited by several rows is added only once.
        ''' </summary>
        Private Shared Function BuildBodyDatiDDT(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, riga As companyDataSet.RigheRow, ByRef rifDDt As HashSet(Of String)) As Boolean
            If riga.IsDescrizioneNull = False AndAlso riga.Descrizione.StartsWith("Rif. ns. DDT n°") Then
                Try
                    ' 15 is the length of the prefix "Rif. ns. DDT n°". After the first pass, idx
                    ' points just past a comma.
                    Dim idx As Integer = 15
                    Dim testoPulito As String = CleanString(riga.Descrizione)
                    Do
                        ' Each pass reads one "number del date" pair from a comma-separated list.
                        ' For example, "5 del A, 7 del B" takes two passes.
                        Dim idxDel As Integer = testoPulito.IndexOf("del", idx)
                        Dim numDoc As String = testoPulito.Substring(idx, idxDel - idx).Trim
                        ' IndexOf returns -1 when no comma follows, so idx becomes 0 and the loop
                        ' ends after this pair.
                        idx = testoPulito.IndexOf(",", idxDel + 4) + 1
                        Dim dataDoc As Date
                        ' With a following comma the date text runs from after "del " through that
                        ' comma; without one it runs to the end of the string.
                        If DateTime.TryParse(testoPulito.Substring(idxDel + 4, If(idx <> 0, idx - (idxDel + 4) + 1, testoPulito.Length - (idxDel + 4))), dataDoc) = True Then
                            ' The key joins the number with the short date string, so the same
                            ' number on a different date counts as a separate DDT.
                            Dim keyDDt As String = $"{numDoc}{dataDoc.ToShortDateString}"
                            If Not rifDDt.Contains(keyDDt) Then
                                bodyItem.DatiGenerali.DatiDDT.Add(
                                    New FatturaElettronicaBody.DatiGenerali.DatiDDT With {
                                        .NumeroDDT = numDoc,
                                        .DataDDT = dataDoc
                                    }
                                    )
                                rifDDt.Add(keyDDt)
                            End If
                        Else
                            ' A failing segment returns False, but DDT entries added by earlier
                            ' segments stay in the body.
                            Return False
                        End If
                    Loop While idx <> 0

                    Return True
                Catch ex As Exception
                    Return False
                End Try
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' https://online.fatturapa.it/terms/home/it/tabbase/tabella-1.-tipo-documento.html
        ''' </summary>
        Private Shared Sub BuildBodyTipoDocumento(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)
            With bodyItem.DatiGenerali.DatiGeneraliDocumento
                ' Maps the document type id to a TipoDocumento code; most later codes are shared
                ' by two ids. An id not listed leaves TipoDocumento untouched.
                Select Case doc.TipiDocumentoRow.Id
                    Case 2, 4, 6
                        .TipoDocumento = "TD01"
                    Case 3
                        .TipoDocumento = "TD02"
                    Case 7
                        .TipoDocumento = "TD04"
                    Case 8
                        .TipoDocumento = "TD05"
                    Case 5
                        .TipoDocumento = "TD06"
                    Case 30, 42
                        .TipoDocumento = "TD16"
                    Case 31, 43
                        .TipoDocumento = "TD17"
                    Case 32, 44
                        .TipoDocumento = "TD18"
                    Case 33, 45
                        .TipoDocumento = "TD19"
                    Case 34, 46
                        .TipoDocumento = "TD20"
                    Case 35, 47
                        .TipoDocumento = "TD21"
                    Case 36, 48
                        .TipoDocumento = "TD22"
                    Case 37, 49
                        .TipoDocumento = "TD23"
                    Case 38, 50
                        .TipoDocumento = "TD24"
                    Case 39, 51
                        .TipoDocumento = "TD25"
                    Case 40, 52
                        .TipoDocumento = "TD26"
                    Case 41, 53
                        .TipoDocumento = "TD27"
                    Case 54
                        .TipoDocumento = "TD28"
                End Select
            End With
        End Sub

        ''' <summary>
        ''' Adds up to two withholding entries. Rates are stored as fractions and sent as
        ''' percentages, so 0.2 becomes 20.
        ''' </summary>
        Private Shared Sub BuildBodyDatiRitenuta(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)
            With bodyItem.DatiGenerali.DatiGeneraliDocumento
                ' The type is RT01 unless the preferences mark the issuer as a legal person, which
                ' gives RT02.
                If doc.RitenutaAccontoImporto > 0 Then
                    Dim item = New FatturaElettronicaBody.DatiGenerali.DatiRitenuta With {
                        .ImportoRitenuta = doc.RitenutaAccontoImporto,
                        .AliquotaRitenuta = doc.RitenutaAcconto * 100,
                        .TipoRitenuta = IIf(Preferenze.IsPersonaGiuridica = False, "RT01", "RT02"),
                        .CausalePagamento = CleanString(Preferenze("CausalePagamentoRitenuta").ToString)
                    }
                    .DatiRitenuta.Add(item)
                End If

                ' The Enasarco contribution becomes a second withholding of type RT04 and reuses
                ' the same payment cause preference.
                If doc.EnasarcoImporto > 0 Then
                    Dim item = New FatturaElettronicaBody.DatiGenerali.DatiRitenuta With {
                        .ImportoRitenuta = doc.EnasarcoImporto,
                        .AliquotaRitenuta = doc.EnasarcoPercentuale * 100,
                        .TipoRitenuta = "RT04",
                        .CausalePagamento = CleanString(Preferenze("CausalePagamentoRitenuta").ToString)
                    }
                    .DatiRitenuta.Add(item)
                End If
            End With
        End Sub

        ''' <summary>
        ''' The fund code comes from CassePrevidenziali looked up by the document's fund name. The
        ''' VAT rate and Natura come from the VAT cause linked to the fund.
        ''' </summary>
        Private Shared Sub BuildBodyDatiCassaPrevidenziale(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)
            With bodyItem.DatiGenerali.DatiGeneraliDocumento
                If doc.CassaPrevidenzialeImporto > 0 Then
                    Dim item = New FatturaElettronicaBody.DatiGenerali.DatiCassaPrevidenziale With {
                        .TipoCassa = CleanString(CassePrevidenziali.IndexOf(doc.CassaPrevidenzialeNome).Codice),
                        .AlCassa = doc.CassaPrevidenziale * 100,
                        .ImportoContributoCassa = doc.CassaPrevidenzialeImporto,
                        .AliquotaIVA = doc.CausaliIVARowByFK_CausaliIVA_IVACassaPrevidenziale.Aliquota * 100
                    }
                    ' Natura is copied only when the linked VAT cause defines one, whatever the
                    ' rate.
                    If doc.CausaliIVARowByFK_CausaliIVA_IVACassaPrevidenziale.IsNaturaNull = False Then
                        item.Natura = CleanString(doc.CausaliIVARowByFK_CausaliIVA_IVACassaPrevidenziale.Natura)
                    End If
                    .DatiCassaPrevidenziale.Add(item)
                End If
            End With
        End Sub

        ''' <summary>
        ''' Each active discount becomes its own "SC" entry: a flat amount, a percentage, and a
        ''' bonus that carries both a percentage and an amount.
        ''' </summary>
        Private Shared Sub BuildBodyScontoMaggiorazione(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)
            With bodyItem.DatiGenerali.DatiGeneraliDocumento
                If doc.ScontoIncondizionato > 0 Then
                    Dim item As New Common.ScontoMaggiorazione
                    item.Tipo = "SC"
                    item.Importo = doc.ScontoIncondizionato
                    .ScontoMaggiorazione.Add(item)
                End If

                If doc.Sconto > 0 Then
                    Dim item As New Common.ScontoMaggiorazione
                    item.Percentuale = doc.Sconto * 100
                    item.Tipo = "SC"
                    .ScontoMaggiorazione.Add(item)
                End If

                If doc.BonusFiscalePercentuale > 0 Then
                    Dim item As New Common.ScontoMaggiorazione
                    item.Percentuale = doc.BonusFiscalePercentuale * 100
                    item.Importo = doc.BonusFiscaleImporto
                    item.Tipo = "SC"
                    .ScontoMaggiorazione.Add(item)
                End If
            End With
        End Sub

#End Region


#Region "DatiBeniServizi"
        ''' <summary>
        ''' Detail lines are built first, then the summary section.
        ''' </summary>
        Private Shared Sub BuildBodyDatiBeniServizi(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)
            BuildBodyDettaglioLinee(bodyItem, doc)
            BuildBodyDatiRiepilogo(bodyItem, doc)
        End Sub

        ''' <summary>
        ''' numLinea starts at 1 and is shared by row lines, expense lines and general-discount
        ''' lines, so the numbering has no gaps across the three.
        ''' </summary>
        Private Shared Sub BuildBodyDettaglioLinee(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)
            Dim numLinea As Integer = 1
            Dim rf As New HashSet(Of String)
            Dim descrizioneDDT As String = Nothing

            ' Rows are read from the dataset table filtered by document id and sorted by
            ' Posizione, which fixes the order of the line numbers.
            For Each riga As companyDataSet.RigheRow In DataProvider.CompanyDataSet.Righe.Select($"IdDocumento={doc.Id}", "Posizione")
                ' A row with no description and no non-zero net price is dropped without taking a
                ' line number.
                If riga.IsDescrizioneNull() And (riga.IsPrezzoNettoNull OrElse riga.PrezzoNetto = 0) Then Continue For

                ' Linked-invoice references and DDT references never become detail lines.
                If BuildBodyDatiFattureCollegate(bodyItem, riga) = True Then Continue For
                ' The last DDT reference text is remembered, so following rows without their own
                ' text can use it as their description.
                If BuildBodyDatiDDT(bodyItem, riga, rf) = True Then
                    descrizioneDDT = riga.Descrizione
                Else
                    Dim desRiga As String
                    ' AndAlso binds tighter than OrElse. A null description always takes the first
                    ' branch, while an empty one takes it only after a DDT reference has been
                    ' seen.
                    If riga.IsDescrizioneNull() OrElse String.IsNullOrEmpty(riga.Descrizione) AndAlso descrizioneDDT IsNot Nothing Then
                        desRiga = CleanString(descrizioneDDT)
                    Else
                        desRiga = CleanString(riga.Descrizione)
                    End If
                    bodyItem.DatiBeniServizi.DettaglioLinee.Add(BuildBodyDettaglioLinea(riga, numLinea, bodyItem, desRiga))
                    numLinea += 1
                End If
            Next

            ' Expenses without a name are skipped and take no line number.
            For Each spesa In doc.GetSpeseDocumentiRows
                If spesa.IsSpesaNomeNull Then Continue For

                bodyItem.DatiBeniServizi.DettaglioLinee.Add(BuildBodyDettaglioLinea(spesa, numLinea))
                numLinea += 1
            Next

            ' numLinea is passed ByRef and continues from the last expense line.
            BuildSconti(bodyItem, doc, numLinea)
        End Sub

        ''' <summary>
        ''' Emits one discount line for each of the four VAT slots whose taxable amount differs from
        ''' its gross taxable amount.
        ''' </summary>
        Private Shared Sub BuildSconti(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow, ByRef numLinea As Integer)

            ' Slots are read through composed column names such as IdIVA2, IVA2Imponibile and
            ' IVA2ImponibileLordo.
            For i As Integer = 1 To 4
                Dim campoIVA As String = "IVA" & i
                Dim campoIdIVA As String = "Id" & campoIVA

                If (String.IsNullOrEmpty(doc(campoIdIVA).ToString)) Then Continue For

                ' A discount makes the result negative. With a gross of 100 and a taxable amount
                ' of 90, importo is -10 and the line is priced at -10 with quantity 1.
                Dim importo As Decimal = doc(campoIVA & "Imponibile") - doc(campoIVA & "ImponibileLordo")
                If importo = 0 Then Continue For

                Dim des As System.Text.StringBuilder = New System.Text.StringBuilder
                des.Append("SCONTO GENERALE FATTURA ")
                ' The description lists the general and payment discount rates. With Sconto 0.1
                ' and ScontoPagamento 0.02 it reads "SCONTO GENERALE FATTURA 10%+2% (pagamento)".
                If doc.Sconto <> 0 Then
                    des.Append(String.Format("{0:#0.##}%", doc.Sconto * 100))
                End If
                If doc.ScontoPagamento <> 0 Then
                    If doc.Sconto <> 0 Then des.Append("+")
                    des.Append(String.Format("{0:#0.##}% (pagamento)", doc.ScontoPagamento * 100))
                End If
                ' The unit price is rounded to 5 decimals and the total to 2, both away from zero.
                Dim linea = New FatturaElettronicaBody.DatiBeniServizi.DettaglioLinee With {
                    .NumeroLinea = numLinea,
                    .Descrizione = des.ToString,
                    .PrezzoUnitario = Decimal.Round(importo, 5, MidpointRounding.AwayFromZero),
                    .PrezzoTotale = Decimal.Round(importo, 2, MidpointRounding.AwayFromZero),
                    .Quantita = 1,
                    .AliquotaIVA = doc(campoIVA & "Aliquota") * 100
                }
                ' The slot's VAT cause is reached through the relation named after the slot
                ' number; its Natura is used only for a zero rate.
                Dim iva As companyDataSet.CausaliIVARow = doc.GetParentRow($"FK_CausaliIVA_Documenti{i}")
                If iva.IsNaturaNull = False And linea.AliquotaIVA = 0 Then
                    linea.Natura = CleanString(iva.Natura)
                End If

                bodyItem.DatiBeniServizi.DettaglioLinee.Add(linea)
                numLinea += 1
            Next
        End Sub

        ''' <summary>
        ''' An expense becomes one "AC" line with quantity 1 and its net amount as both unit and
        ''' total price.
        ''' </summary>
        Private Shared Function BuildBodyDettaglioLinea(spesa As companyDataSet.SpeseDocumentiRow, ByRef numLinea As Integer) As FatturaElettronicaBody.DatiBeniServizi.DettaglioLinee
            Dim item As New FatturaElettronicaBody.DatiBeniServizi.DettaglioLinee
            With item
                .NumeroLinea = numLinea
                .TipoCessionePrestazione = "AC"
                .Descrizione = CleanString(spesa.SpesaNome)

                .PrezzoUnitario = spesa.ImportoNetto
                .PrezzoTotale = spesa.ImportoNetto
                .Quantita = 1
                If spesa.IsIdCausaleIVANull = False Then
                    .AliquotaIVA = spesa.CausaliIVARow.Aliquota * 100
                    If .AliquotaIVA = 0 Then .Natura = CleanString(spesa.CausaliIVARow("Natura").ToString)
                Else
                    ' Without a VAT cause, no rate is set and Natura defaults to N2.2; the row
                    ' variant below follows the same rule.
                    .Natura = "N2.2"
                End If
            End With
            Return item
        End Function

        ''' <summary>
        ''' Builds the detail line for one document row, applying its cascading discounts to the
        ''' unit price to derive the line total.
        ''' </summary>
        Private Shared Function BuildBodyDettaglioLinea(riga As companyDataSet.RigheRow, ByRef numLinea As Integer, ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody,
                                                       Optional descrizioneRifDDT As String = Nothing) As FatturaElettronicaBody.DatiBeniServizi.DettaglioLinee
            Dim item As New FatturaElettronicaBody.DatiBeniServizi.DettaglioLinee
            With item
                .NumeroLinea = numLinea
                .Descrizione = descrizioneRifDDT

                ' A null quantity counts as 1 when the row has a price and 0 when it has none. A
                ' zero quantity is always sent as 1.
                If riga.IsQuantitàNull Then
                    If riga.IsPrezzoNull Then
                        .Quantita = 0
                    Else
                        .Quantita = 1
                    End If
                Else
                    If riga.Quantità = 0 Then
                        .Quantita = 1
                    Else
                        .Quantita = riga.Quantità
                    End If
                End If

                If riga.IsUnitàMisuraNull = False AndAlso riga.UnitàMisura <> String.Empty Then .UnitaMisura = CleanString(riga.UnitàMisura)

                If riga.IsPrezzoNull Then
                    .PrezzoUnitario = 0
                Else
                    .PrezzoUnitario = riga.Prezzo
                End If
                ' netto starts from the unit price and collects every discount, so the total
                ' reflects all of them.
                Dim netto As Decimal = .PrezzoUnitario

                Dim scontoMaggiorazione As Common.ScontoMaggiorazione
                If Not riga.IsSconto1Null AndAlso riga.Sconto1 > 0 Then
                    scontoMaggiorazione = New Common.ScontoMaggiorazione

                    ' Percentage discounts compound. With a price of 100, Sconto1 0.10 gives 90
                    ' and Sconto2 0.05 then gives 85.5; each is also listed as a separate "SC"
                    ' percentage.
                    netto = netto - netto * riga.Sconto1 ' Per il calcolo dello sconto progressivo
                    scontoMaggiorazione.Percentuale = riga.Sconto1 * 100
                    scontoMaggiorazione.Tipo = "SC"
                    .ScontoMaggiorazione.Add(scontoMaggiorazione)
                End If

                If Not riga.IsSconto2Null AndAlso riga.Sconto2 > 0 Then
                    scontoMaggiorazione = New Common.ScontoMaggiorazione

                    netto = netto - netto * riga.Sconto2
                    scontoMaggiorazione.Percentuale = riga.Sconto2 * 100
                    scontoMaggiorazione.Tipo = "SC"
                    .ScontoMaggiorazione.Add(scontoMaggiorazione)
                End If

                If Not riga.IsSconto3Null AndAlso riga.Sconto3 > 0 Then
                    scontoMaggiorazione = New Common.ScontoMaggiorazione

                    netto = netto - netto * riga.Sconto3
                    scontoMaggiorazione.Percentuale = riga.Sconto3 * 100
                    scontoMaggiorazione.Tipo = "SC"
                    .ScontoMaggiorazione.Add(scontoMaggiorazione)
                End If

                If Not riga.IsSconto4Null AndAlso riga.Sconto4 > 0 Then
                    scontoMaggiorazione = New Common.ScontoMaggiorazione

                    netto = netto - netto * riga.Sconto4
                    scontoMaggiorazione.Percentuale = riga.Sconto4 * 100
                    scontoMaggiorazione.Tipo = "SC"
                    .ScontoMaggiorazione.Add(scontoMaggiorazione)
                End If

                ' The flat discount is taken from the unit price after the percentages, before
                ' quantity is applied. A negative value is sent as an "MG" surcharge with a
                ' positive amount.
                If Not riga.IsScontoIncondizionatoNull AndAlso riga.ScontoIncondizionato <> 0 Then
                    netto = netto - riga.ScontoIncondizionato

                    scontoMaggiorazione = New Common.ScontoMaggiorazione
                    If riga.ScontoIncondizionato < 0 Then
                        scontoMaggiorazione.Importo = riga.ScontoIncondizionato * -1
                        scontoMaggiorazione.Tipo = "MG"
                    Else
                        scontoMaggiorazione.Importo = riga.ScontoIncondizionato
                        scontoMaggiorazione.Tipo = "SC"
                    End If
                    .ScontoMaggiorazione.Add(scontoMaggiorazione)
                End If

                ' ImportoNetto is checked only for null and sign. A negative value marks the line
                ' as "SC", while the total itself is computed from netto.
                If riga.IsImportoNettoNull Then
                    .PrezzoTotale = 0
                Else
                    If riga.ImportoNetto < 0 Then
                        .TipoCessionePrestazione = "SC"
                    End If
                    ' With netto 85.5 and quantity 3, PrezzoTotale is 256.50, rounded to 2
                    ' decimals away from zero.
                    .PrezzoTotale = Decimal.Round(netto * .Quantita, 2, MidpointRounding.AwayFromZero)
                End If

                ' The rate comes from the row's VAT cause as a percentage; Natura is filled only
                ' when that rate is zero.
                If riga.IsIdCausaleIVANull = False Then
                    .AliquotaIVA = riga.CausaliIVARow.Aliquota * 100
                    If .AliquotaIVA = 0 Then .Natura = CleanString(riga.CausaliIVARow("Natura").ToString)
                Else
                    .Natura = "N2.2"
                End If


                ' Reads DatiRitenuta, so the flag appears only if BuildBodyDatiRitenuta has
                ' already added a withholding with a positive amount.
                If riga.IsRitenuta AndAlso bodyItem.DatiGenerali.DatiGeneraliDocumento.DatiRitenuta.Count > 0 AndAlso bodyItem.DatiGenerali.DatiGeneraliDocumento.DatiRitenuta(0).ImportoRitenuta > 0 Then
                    .Ritenuta = "SI"
                End If

                ' A line can carry both an article code and a barcode as separate CodiceArticolo
                ' entries.
                If riga.IsCodiceArticoloNull = False AndAlso String.IsNullOrEmpty(riga.CodiceArticolo) = False Then
                    .CodiceArticolo.Add(
                        New FatturaElettronicaBody.DatiBeniServizi.CodiceArticolo With {
                            .CodiceTipo = "codice",
                            .CodiceValore = CleanString(riga.CodiceArticolo)
                    })
                End If

                If riga.IsIdArticoloNull = False Then
                    If riga.ArticoliRow IsNot Nothing AndAlso riga.ArticoliRow.IsBarcodeNull = False AndAlso String.IsNullOrEmpty(riga.ArticoliRow.Barcode) = False Then
                        .CodiceArticolo.Add(
                            New FatturaElettronicaBody.DatiBeniServizi.CodiceArticolo With {
                                .CodiceTipo = "barcode",
                                .CodiceValore = CleanString(riga.ArticoliRow.Barcode)
                            })
                    End If
                End If

                ' Every line of a document with a tax bonus repeats the bonus cause as an INFO
                ' entry.
                If riga.DocumentiRowByFK_Documenti_Righe.BonusFiscalePercentuale > 0 Then

                    .AltriDatiGestionali.Add(New FatturaElettronicaBody.DatiBeniServizi.AltriDatiGestionali With {
                                             .TipoDato = "INFO",
                                             .RiferimentoTesto = riga.DocumentiRowByFK_Documenti_Righe.BonusFiscaleCausale
                                             })

                End If

                ' The customer's declaration of intent is copied onto every line as an INTENTO
                ' entry.
                Dim ana As companyDataSet.AnagraficheRow = riga.DocumentiRowByFK_Documenti_Righe.AnagraficheRowByFK_Anagrafiche_Documenti

                If Not ana.IsDichiarazioneIntentoNull AndAlso Not String.IsNullOrEmpty(ana.DichiarazioneIntento) Then
                    Dim mydato As New FatturaElettronicaBody.DatiBeniServizi.AltriDatiGestionali With {
                        .TipoDato = "INTENTO",
                        .RiferimentoTesto = ana.DichiarazioneIntento
                    }

                    Dim d As Date

                    ' RiferimentoData is set only when the declaration text yields a date;
                    ' otherwise only the text is sent.
                    If TryParseDichiarazioneIntentoAsDate(ana.DichiarazioneIntento, d) = True Then
                        mydato.RiferimentoData = d
                    End If

                    .AltriDatiGestionali.Add(mydato)
                End If

            End With
            Return item
        End Function

#End Region

#End Region

    End Class

End Namespace
