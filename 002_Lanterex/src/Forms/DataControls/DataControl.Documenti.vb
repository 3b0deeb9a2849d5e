' Computes a document's money figures, first for a single line and then for the whole document,
' and writes the whole-document results into the form's editors. Compute_Righe prices one grid row
' from its list price, cascaded discounts, quantity and VAT rate, and returns a TotaliRiga.
' Compute rebuilds the per-rate list mAliquote from the line grid and then applies document
' discounts, spese, the cassa contribution and withholding. It fills four VAT slots and finishes
' with the totals and the amount to pay. The shared field _prezziListino, read by
' IsRigaIvaInclusa, is reset to Sconosciuto at the end of each Compute_Righe call, so a price-list
' mode affects only the next row priced.
Imports Lanterex.Tools
Imports Janus.Windows.GridEX

Namespace Forms.DataControls

  Partial Public Class DocumentoDataControl

    Inherits DataControl

#Region "Private Member - Calcoli"

    ''' <summary>
    ''' Returns zeros when both prices are zero. Prices are made absolute here, and the sign of the
    ''' price actually used (PrezzoIvato or Prezzo) is applied again to every output at the end, so
    ''' a negative line mirrors its positive twin.
    ''' </summary>
    Private Function Compute_Righe(row As GridEXRow) As TotaliRiga

      Dim t As New TotaliRiga

      With row.GridEX

        Dim prezzo As Decimal
        Dim prezzoConIva As Decimal
        ' Line discounts are passed to prezzoRigaScontato along with the unconditional discount,
        ' ahead of the four cascaded ones.
        Dim scontoMerce1 As Decimal = GetValueEx(row.DataRow("Sconto1"))
        Dim scontoMerce2 As Decimal = GetValueEx(row.DataRow("Sconto2"))
        Dim scontoMerce3 As Decimal = GetValueEx(row.DataRow("Sconto3"))
        Dim scontoMerce4 As Decimal = GetValueEx(row.DataRow("Sconto4"))
        Dim scontoMerceIncondizionato As Decimal = GetValueEx(row.DataRow("ScontoIncondizionato"))

        prezzo = GetValueEx(row.DataRow("Prezzo"))
        prezzo = System.Math.Abs(prezzo)
        prezzoConIva = System.Math.Abs(GetValueEx(row.DataRow("PrezzoIvato")))

        Dim quantita As Double = System.Convert.ToDouble(GetValueEx(row.DataRow("Quantità")))
        Dim PrezzoNetto As Decimal
        Dim ImportoNetto As Decimal
        Dim ImportoIvato As Decimal
        Dim Imposta As Decimal
        Dim segno As Integer

        If prezzo <> 0D _
        OrElse prezzoConIva <> 0D Then

          ' A missing or zero quantity counts as 1, so a priced row with no quantity is valued as
          ' one unit.
          If row.DataRow("Quantità") Is DBNull.Value _
          OrElse row.DataRow("Quantità") = 0 Then quantita = 1

          If quantita <> 0 Then

            Dim aliquotaIva As Decimal = GetIvaRiga(row)
            ' VAT-inclusive path: the gross amount is fixed first and the net is derived from it,
            ' so the row's gross total matches the entered price after rounding.
            If IsRigaIvaInclusa(row) = True Then
              segno = Math.Sign(GetValueEx(row.DataRow("PrezzoIvato")))

              ' The gross amount is rounded to cents before the VAT is split out, so every later
              ' figure in this branch follows from a two-decimal gross.
              ImportoIvato = Decimal.Round(System.Convert.ToDouble(prezzoRigaScontato(prezzoConIva, scontoMerceIncondizionato, scontoMerce1, scontoMerce2, scontoMerce3, scontoMerce4)) * quantita, 2, MidpointRounding.AwayFromZero)

              'scorporato iva da prezzo+iva
              ImportoNetto = Decimal.Round(PrezzoScorporato(ImportoIvato, aliquotaIva), 2, MidpointRounding.AwayFromZero)
              ' Checks whether adding VAT back to the rounded net overshoots the gross. If it
              ' comes out 0.01 higher, the net is lowered by 0.01 so that net plus tax never
              ' exceeds the gross. A shortfall (negative value) is ignored and reset to zero.
              Dim mancanteDecimali As Decimal = Decimal.Round(PrezzoIvato(ImportoNetto, aliquotaIva) - ImportoIvato, 2, MidpointRounding.AwayFromZero)

              If mancanteDecimali > 0 Then
                ImportoNetto -= mancanteDecimali
              Else
                mancanteDecimali = 0
              End If

              ' Tax is taken as the difference, so ImportoNetto + Imposta equals ImportoIvato
              ' exactly.
              Imposta = ImportoIvato - ImportoNetto

              'calcola prezzo netto = prezzo iva esclusa
              ' ed importo netto = prezzo netto * quantità
              ' e imposta = prezzoiva - prezzo esclusa * quantità 
              PrezzoNetto = Decimal.Round(System.Convert.ToDouble(ImportoNetto) / quantita, Tools.GenericTools.Preferenze.Decimali, MidpointRounding.AwayFromZero)

              ' PrezzoIvaEsclusa is the undiscounted list price without VAT. The cent correction
              ' is spread per unit, e.g. a 0.01 correction on 4 units lowers it by 0.0025 before
              ' rounding to the preferred decimals.
              prezzo = PrezzoScorporato(prezzoConIva, aliquotaIva)

              prezzo = Decimal.Round(System.Convert.ToDouble(prezzo) - System.Convert.ToDouble(mancanteDecimali) / quantita, Tools.GenericTools.Preferenze.Decimali, MidpointRounding.AwayFromZero)

              ImportoNetto = Decimal.Round(ImportoNetto, 2, MidpointRounding.AwayFromZero)

              ' The entered VAT-inclusive price is kept as it is rather than recomputed.
              t.PrezzoIvato = prezzoConIva

            Else

              ' Net-price path: the discounted unit price is rounded to the preferred decimals
              ' first, and the amounts follow from it.
              segno = Math.Sign(GetValueEx(row.DataRow("Prezzo")))

              PrezzoNetto = Decimal.Round(prezzoRigaScontato(prezzo, scontoMerceIncondizionato, scontoMerce1, scontoMerce2, scontoMerce3, scontoMerce4), Tools.GenericTools.Preferenze.Decimali, MidpointRounding.AwayFromZero)

              ' The net amount is the already-rounded unit price times quantity, rounded to cents.
              ImportoNetto = Decimal.Round(System.Convert.ToDouble(PrezzoNetto) * quantita, 2, MidpointRounding.AwayFromZero)

              t.PrezzoIvato = Decimal.Round(PrezzoIvato(prezzo, aliquotaIva), Tools.GenericTools.Preferenze.Decimali, MidpointRounding.AwayFromZero)

              ' The gross amount rounds the unit gross price before multiplying, then rounds to
              ' the preferred decimals rather than to cents, unlike the net amount.
              ImportoIvato = Decimal.Round(System.Convert.ToDouble(Decimal.Round(PrezzoIvato(PrezzoNetto, aliquotaIva), Tools.GenericTools.Preferenze.Decimali, MidpointRounding.AwayFromZero)) * quantita, Tools.GenericTools.Preferenze.Decimali, MidpointRounding.AwayFromZero)

              ' Tax here is net amount times rate, left unrounded. The rate is therefore applied
              ' as a multiplier.
              Imposta = ImportoNetto * aliquotaIva

            End If

          End If

        End If

        ' Resets the price-list mode after every row, so IsRigaIvaInclusa reverts to the cboIva
        ' setting for the next row unless the mode is set again.
        _prezziListino = PrezziListino.Sconosciuto

        t.PrezzoIvaEsclusa = prezzo
        t.PrezzoNetto = PrezzoNetto
        t.ImportoNetto = ImportoNetto
        t.ImportoIvato = ImportoIvato
        t.Imposta = Imposta

        ' segno stays 0 when no price branch ran, so a zero-priced row is left unsigned.
        If segno = -1 Then
          t.PrezzoIvato *= -1
          t.PrezzoIvaEsclusa *= -1
          t.PrezzoNetto *= -1
          t.ImportoNetto *= -1
          t.ImportoIvato *= -1
          t.Imposta *= -1
        End If

      End With

      Return t

    End Function

    ''' <summary>
    ''' A row is priced as VAT-inclusive when the cboIva selection is False or when the price-list
    ''' mode is IVAInclusa. Either condition is enough.
    ''' </summary>
    Private Function IsRigaIvaInclusa(row As GridEXRow) As Boolean

      If cboIva.SelectedValue = False Then
        Return True
      ElseIf _prezziListino = PrezziListino.IVAInclusa Then
        Return True
      Else
        Return False
      End If

    End Function

    ''' <summary>
    ''' Recalculates all document totals from the line and spese grids. The steps run in a fixed
    ''' order: rate lines, document discounts, pro-rata discount, spese, cassa, withholding, VAT
    ''' slots, then totals. Each step uses the previous one's results.
    ''' </summary>
    Private Sub Compute()

      ' A transport document that already has an SDI identifier keeps its stored totals. Only the
      ' four rate labels are cleared before leaving.
      If Not String.IsNullOrEmpty(editIdentificativoSdi.Text) _
      AndAlso Feature.CurrentRow("Classe") = Lanterex.Enums.Documenti.Classe.DocumentoDiTrasporto Then
        lblIVA1.Text = String.Empty
        lblIVA2.Text = String.Empty
        lblIVA3.Text = String.Empty
        lblIVA4.Text = String.Empty
        Exit Sub
      End If

      ' mAliquote starts empty on each run. After the row loop, its entries are read as one line
      ' per VAT rate.
      mAliquote.Clear()

      Dim ritenuta As Decimal

      ' calcolo imponibile - iva - ritenuta
      For Each row As Janus.Windows.GridEX.GridEXRow In Me.grdRighe.GridEX.GetRows
        If row.Cells.Item("ImportoNetto").Value IsNot DBNull.Value Then
          GestioneIva(row, False)
          ' The withholding base is the net amount of rows flagged IsRitenuta, taken before
          ' document discounts.
          If row.Cells.Item("IsRitenuta").Value = True Then ritenuta += row.Cells.Item("ImportoNetto").Value
        End If
      Next

      Dim totalIva1 As Decimal
      For Each line As ivaRighe In mAliquote
        totalIva1 += line.ImponibileLordo
      Next

      Me.editMerce.Value = Decimal.Round(totalIva1, 2, MidpointRounding.AwayFromZero)

      Dim scontoPagamento As Decimal = editScontoPagamento.Value
      Dim scontoMerce As Decimal = editSconto.Value

      ' Merchandise totals show the gross per-rate sum and the same sum after the merchandise
      ' discount only. The payment discount is not applied here.
      Me.editMerceScontata.Value = Decimal.Round(ImportoScontato(totalIva1, scontoMerce), 2, MidpointRounding.AwayFromZero)

      ' applica gli sconti di fattura a partire dal sconto1
      ritenuta = ImportoScontato(ritenuta, scontoMerce)

      Dim l As ivaRighe
      Dim totaleImponibile As Decimal

      ' Both document discounts are cascaded on each rate's taxable, tax and gross. For example,
      ' 100 with payment 0.10 and merchandise 0.05 gives 90, then 85.5.
      For i As Integer = 0 To mAliquote.Count - 1
        l = CType(mAliquote(i), ivaRighe)
        l.Imponibile = ImportoScontato(l.ImponibileLordo, scontoPagamento, scontoMerce)
        l.Imposta = ImportoScontato(l.Imposta, scontoPagamento, scontoMerce)
        l.ImportoIvato = ImportoScontato(l.ImportoIvato, scontoPagamento, scontoMerce)
        totaleImponibile += l.Imponibile
        ' The modified copy is stored back by index, so the change persists even if ivaRighe is a
        ' value type.
        mAliquote(i) = l
      Next

      ' The unconditional discount is an amount, not a rate. It is split across rates in
      ' proportion to their taxable. For example, a discount of 50 over 600 and 400 takes 30 and
      ' 20, and the 600 line at rate 0.22 also loses 6.6 of tax.
      If editScontoIncondizionato.Value > 0 _
      AndAlso totaleImponibile > 0 Then
        ' applica sconto incondizionato pro-quota
        Dim scontoPro As Decimal
        For i As Integer = 0 To mAliquote.Count - 1
          l = CType(mAliquote(i), ivaRighe)
          scontoPro = (l.Imponibile * editScontoIncondizionato.Value) / totaleImponibile
          l.Imponibile -= scontoPro
          l.Imposta -= scontoPro * l.Aliquota
          l.ImportoIvato -= scontoPro + scontoPro * l.Aliquota
          mAliquote(i) = l
        Next
      End If

      '''' spese

      Dim speseEsenti As Decimal
      Dim spesePositive As Decimal
      For Each row As Janus.Windows.GridEX.GridEXRow In Me.grdSpese.GridEX.GetRows
        If row.RowType <> RowType.TotalRow Then

          ' Spese rows for which GestioneIva returns 0 count as exempt, and all others as taxable.
          ' Total rows are skipped so their sum is not counted twice.
          If GestioneIva(row, True) = 0 Then
            speseEsenti += row.Cells.Item("ImportoNetto").Value
          Else
            spesePositive += row.Cells.Item("ImportoNetto").Value
          End If

        End If
      Next


      editSpeseEsenti.Value = Decimal.Round(speseEsenti, 2, MidpointRounding.AwayFromZero)
      editSpeseNonEsenti.Value = Decimal.Round(spesePositive, 2, MidpointRounding.AwayFromZero)

      editTotaleSpese.Value = Decimal.Round(speseEsenti + spesePositive, 2, MidpointRounding.AwayFromZero)

      ' The full unconditional discount comes off the withholding base, not the pro-rata share.
      ritenuta -= editScontoIncondizionato.Value

      Dim cassa As Decimal
      Dim ivaRow As DataRowView
      Dim newLine As ivaRighe

      If editCassa.Value > 0 Then
        ' The cassa contribution is a percentage of the withholding base as it stands after the
        ' discounts above.
        cassa = ritenuta * editCassa.Value

        ' With a VAT code chosen for the cassa, the contribution is taxed at that rate. It is
        ' merged into an existing line with the same Id or added as a new line.
        If cboIVACassa.Value IsNot DBNull.Value _
        AndAlso cboIVACassa.Value <> 0 Then
          ivaRow = cboIVACassa.CurrentRow
          newLine = New ivaRighe
          newLine.Id = CInt(cboIVACassa.Value)
          newLine.Aliquota = ivaRow("Aliquota")
          newLine.Nome = ivaRow("Nome")
          newLine.Codice = ivaRow("Codice")
          newLine.ImponibileLordo = CDec(cassa)
          newLine.Imponibile = cassa
          newLine.ImportoIvato = cassa + cassa * CDec(newLine.Aliquota)
          newLine.Imposta = newLine.Imponibile * CDec(newLine.Aliquota)

          Dim found As Boolean
          Dim foundIndex As Short
          For Each line As ivaRighe In mAliquote
            If line.Id = newLine.Id Then
              line.Imponibile += newLine.Imponibile
              line.ImponibileLordo += newLine.ImponibileLordo
              line.ImportoIvato += newLine.ImportoIvato
              line.Imposta += newLine.Imposta
              ' The loop exits right after writing back, so enumeration does not continue over a
              ' changed list.
              mAliquote(foundIndex) = line
              found = True
              Exit For
            End If
            foundIndex += 1
          Next
          If Not found Then mAliquote.Add(newLine)
        End If
        ' When the withholding checkbox is ticked, the cassa contribution also joins the
        ' withholding base.
        If chkRitenuta.Checked Then ritenuta += cassa
      Else
        ' Without a cassa percentage the contribution is zero.
        cassa = Nothing
      End If

      ' Withholding is base × share of taxable × rate. For example, 1000 × 1 × 0.2 gives 200.
      editTotaleRitenuta.Value = Math.Round(ritenuta * editRitenutaSuImponibile.Value * editRitenuta.Value, 2, MidpointRounding.AwayFromZero)

      editTotaleCassaPrevidenziale.Value = Math.Round(cassa, 2, MidpointRounding.AwayFromZero)

      editTotaleEnasarco.Value = Math.Round(editEnasarcoImporto.Value, 2, MidpointRounding.AwayFromZero)

      Dim esenteIVA As Decimal
      Dim imponibile As Decimal

      Dim totaleIva As Decimal
      Dim totaleSplitPayment As Decimal

      ' Only the first four rate lines have slots. Each slot shows cent-rounded values, and the
      ' totals below add those rounded values.
      If mAliquote.Count >= 1 Then
        l = CType(mAliquote(0), ivaRighe)
        editIVA1ImponibileLordo.Value = Decimal.Round(l.ImponibileLordo, 2, MidpointRounding.AwayFromZero)
        ' A line whose discounted taxable is zero shows its gross taxable instead.
        If l.Imponibile = 0 Then l.Imponibile = l.ImponibileLordo
        editIVA1Imponibile.Value = Decimal.Round(l.Imponibile, 2, MidpointRounding.AwayFromZero)
        editIVA1Imposta.Value = Decimal.Round(l.Imposta, 2, MidpointRounding.AwayFromZero)
        editIVA1Aliquota.Value = l.Aliquota
        lblIVA1.Text = l.Codice
        editIVA1.Value = l.Id
        totaleIva += editIVA1Imposta.Value
        ' A slot whose rounded tax is zero counts as VAT-exempt, and any other slot counts as
        ' taxable.
        If editIVA1Imposta.Value = 0 Then
          esenteIVA += editIVA1Imponibile.Value
        Else
          imponibile += editIVA1Imponibile.Value
        End If


        ' Split-payment tax is summed unrounded, unlike the slot values.
        If l.IsSplitPayment Then totaleSplitPayment += l.Imposta

      Else

        ' Empty slots are set to DBNull so the editors show blank rather than zero.
        editIVA1ImponibileLordo.Value = DBNull.Value
        editIVA1Imponibile.Value = DBNull.Value
        editIVA1Imposta.Value = DBNull.Value
        editIVA1Aliquota.Value = DBNull.Value
        lblIVA1.Text = ""
        editIVA1.Value = DBNull.Value

      End If

      If mAliquote.Count >= 2 Then
        l = CType(mAliquote(1), ivaRighe)
        editIVA2ImponibileLordo.Value = Decimal.Round(l.ImponibileLordo, 2, MidpointRounding.AwayFromZero)
        If l.Imponibile = 0 Then l.Imponibile = l.ImponibileLordo
        editIVA2Imponibile.Value = Decimal.Round(l.Imponibile, 2, MidpointRounding.AwayFromZero)
        editIVA2Imposta.Value = Decimal.Round(l.Imposta, 2, MidpointRounding.AwayFromZero)
        editIVA2Aliquota.Value = l.Aliquota
        lblIVA2.Text = l.Codice
        editIVA2.Value = l.Id
        totaleIva += editIVA2Imposta.Value
        If editIVA2Imposta.Value = 0 Then
          esenteIVA += editIVA2Imponibile.Value
        Else
          imponibile += editIVA2Imponibile.Value
        End If

        If l.IsSplitPayment Then totaleSplitPayment += l.Imposta

      Else

        editIVA2ImponibileLordo.Value = DBNull.Value
        editIVA2Imponibile.Value = DBNull.Value
        editIVA2Imposta.Value = DBNull.Value
        editIVA2Aliquota.Value = DBNull.Value
        lblIVA2.Text = ""
        editIVA2.Value = DBNull.Value

      End If

      If mAliquote.Count >= 3 Then
        l = CType(mAliquote(2), ivaRighe)
        editIVA3ImponibileLordo.Value = Decimal.Round(l.ImponibileLordo, 2, MidpointRounding.AwayFromZero)
        If l.Imponibile = 0 Then l.Imponibile = l.ImponibileLordo
        editIVA3Imponibile.Value = Decimal.Round(l.Imponibile, 2, MidpointRounding.AwayFromZero)
        editIVA3Imposta.Value = Decimal.Round(l.Imposta, 2, MidpointRounding.AwayFromZero)
        editIVA3Aliquota.Value = l.Aliquota
        lblIVA3.Text = l.Codice
        editIVA3.Value = l.Id
        totaleIva += editIVA3Imposta.Value
        If editIVA3Imposta.Value = 0 Then
          esenteIVA += editIVA3Imponibile.Value
        Else
          imponibile += editIVA3Imponibile.Value
        End If

        If l.IsSplitPayment Then totaleSplitPayment += l.Imposta

      Else

        editIVA3ImponibileLordo.Value = DBNull.Value
        editIVA3Imponibile.Value = DBNull.Value
        editIVA3Imposta.Value = DBNull.Value
        editIVA3Aliquota.Value = DBNull.Value
        lblIVA3.Text = ""
        editIVA3.Value = DBNull.Value

      End If

      If mAliquote.Count >= 4 Then
        l = CType(mAliquote(3), ivaRighe)
        editIVA4ImponibileLordo.Value = Decimal.Round(l.ImponibileLordo, 2, MidpointRounding.AwayFromZero)
        If l.Imponibile = 0 Then l.Imponibile = l.ImponibileLordo
        editIVA4Imponibile.Value = Decimal.Round(l.Imponibile, 2, MidpointRounding.AwayFromZero)
        editIVA4Imposta.Value = Decimal.Round(l.Imposta, 2, MidpointRounding.AwayFromZero)
        editIVA4Aliquota.Value = l.Aliquota
        lblIVA4.Text = l.Codice
        editIVA4.Value = l.Id
        totaleIva += editIVA4Imposta.Value
        If editIVA4Imposta.Value = 0 Then
          esenteIVA += editIVA4Imponibile.Value
        Else
          imponibile += editIVA4Imponibile.Value
        End If

        If l.IsSplitPayment Then totaleSplitPayment += l.Imposta

      Else

        editIVA4ImponibileLordo.Value = DBNull.Value
        editIVA4Imponibile.Value = DBNull.Value
        editIVA4Imposta.Value = DBNull.Value
        editIVA4Aliquota.Value = DBNull.Value
        lblIVA4.Text = ""
        editIVA4.Value = DBNull.Value

      End If

      ' More than four rates trigger a warning and a beep. Lines past the fourth do not enter any
      ' total.
      If mAliquote.Count > 4 Then
        lblAlert.Visible = True
        Beep()
      Else
        lblAlert.Visible = False
      End If

      Dim imponibilePerBonus As Decimal = imponibile + esenteIVA
      If Me.cboAnagrafica.cboAnagrafica.SelectedItem IsNot Nothing Then
        Dim anagrafica As Lanterex.Data.companyDataSet.AnagraficheRow = DirectCast(DirectCast(Me.cboAnagrafica.cboAnagrafica.SelectedItem, System.Data.DataRowView).Row, Lanterex.Data.companyDataSet.AnagraficheRow)
        ' For a customer with no VAT number, the bonus base also includes the VAT.
        If anagrafica.IsPartitaIVANull _
        OrElse anagrafica.PartitaIVA = String.Empty Then
          imponibilePerBonus += totaleIva
        End If
      End If

      editImponibile.Value = imponibile
      editEsenteIVA.Value = esenteIVA
      editTotaleIVA.Value = totaleIva
      editAbbuoni.Value = editAbbuono.Value
      ' The document total is taxable plus exempt plus VAT from the four slots.
      editTotaleFattura.Value = imponibile + esenteIVA + totaleIva
      editTotaleSplitPayment.Value = totaleSplitPayment
      editBonusFiscaleImporto.Value = Decimal.Round(imponibilePerBonus * editBonusFiscalePercentuale.Value, 2, MidpointRounding.AwayFromZero)
      ' The amount to pay subtracts withholding, Enasarco, rounding allowance, split-payment VAT
      ' and fiscal bonus from the document total.
      editNettoPagare.Value = editTotaleFattura.Value - editTotaleRitenuta.Value - editTotaleEnasarco.Value - editAbbuono.Value - editTotaleSplitPayment.Value - editBonusFiscaleImporto.Value

    End Sub

    ''' <summary>
    ''' Applies each discount in turn to the running amount, so 100 with 0.1 and 0.2 gives 90, then
    ''' 72. With no discounts the amount comes back unchanged.
    ''' </summary>
    Private Function ImportoScontato(ByVal importo As Decimal, ByVal ParamArray sconti() As Decimal) As Decimal

      For Each sconto As Decimal In sconti
        importo -= importo * sconto
      Next

      Return importo

    End Function

    ''' <summary>
    ''' Returns the article row linked through FK_Articoli_Righe to the current line-grid row.
    ''' Returns Nothing when there is no current row or no row view.
    ''' </summary>
    Private Function GetArticle() As DataRow

      If Me.grdRighe.GridEX.GetRow IsNot Nothing Then
        Dim rowView As DataRowView = DirectCast(Me.grdRighe.GridEX.GetRow.DataRow, DataRowView)
        If rowView IsNot Nothing Then Return rowView.Row.GetParentRow("FK_Articoli_Righe")
      End If

      Return Nothing

    End Function

#End Region

  End Class

End Namespace
