' Builds a VAT register printout in the company dataset's three work tables. The first table gets
' one header row with the register name and date range. The second gets the register's VAT lines
' with running progressive numbers and a subtotal row after each accounting entry. The third is a
' summary with one row per VAT code. ElaboraRegistro clears and refills all three shared tables in
' one pass, so the Dettagli and Riepilogo views show only the latest call's result; InsertRow is a
' helper that places the subtotal rows.
Imports Lanterex.Enums

Namespace Tools.Contabilità
Class RegistroIVA
    Private Shared mRegistroIVA As DataTable
    Private Shared mDettagli As DataTable
    Private Shared mRiepilogo As DataTable

    ''' <summary>
    ''' Reads the dataset table directly rather than the shared field, so it works even before
    ''' ElaboraRegistro has run.
    ''' </summary>
    Public Shared ReadOnly Property Dettagli As DataView
        Get
            Return Tools.GenericTools.DataProvider.CompanyDataSet.DettagliRegistroIVA.DefaultView
        End Get
    End Property
    Public Shared ReadOnly Property Riepilogo As DataView
        Get
            Return Tools.GenericTools.DataProvider.CompanyDataSet.RiepilogoRegistroIVA.DefaultView
        End Get
    End Property

    ''' <summary>
    ''' registroIva must be a register row that has the FK_RegistriIVA_CastellettoIVA relation to
    ''' its VAT lines; progressivo is the last number already printed, and 0 asks the method to
    ''' derive it from earlier lines of the same year.
    ''' </summary>
    Public Shared Sub ElaboraRegistro(registroIva As DataRowView, da As Date, a As Date, progressivo As Integer)
        mRegistroIVA = Tools.GenericTools.DataProvider.CompanyDataSet.RegistriIVA_Elaborazione
        mDettagli = Tools.GenericTools.DataProvider.CompanyDataSet.DettagliRegistroIVA
        mRiepilogo = Tools.GenericTools.DataProvider.CompanyDataSet.RiepilogoRegistroIVA

        ' The starting number is counted from 1 January of da's year, so a range spanning two
        ' years is rejected before any table is touched.
        If da.Year <> a.Year Then Throw New Exceptions.NotSameYearException
        Dim dr As DataRow, d2 As DataRow, filter As String
        ' Children before parents: a table with child rows can't be cleared.
        mDettagli.Rows.Clear()
        mRiepilogo.Rows.Clear()
        mRegistroIVA.Rows.Clear()
        d2 = mRegistroIVA.NewRow
        d2("Nome") = registroIva("Nome")
        d2("Dal") = da
        d2("Al") = a
        mRegistroIVA.Rows.Add(d2)

        ' Example: da is 15 March and progressivo is 0, so this register's lines from 1 January to
        ' 14 March are counted, say 40, and the first detail line printed gets 41; when da is 1
        ' January the count stays 0.
        If progressivo = 0 AndAlso da <> "01/01/" & da.Year Then
            'Si tratta della prima stampa di questo anno (quindi il progressivo parte da 0).
            'Se stiamo stampando il primo registro di questo anno allora l'ultima pagina dell'anno prima ha progressivo 0, inoltre la stampa parte dal 01/01/anno.
            'Se invece vogliamo stampare un registro parziale a partire da una data successiva al 01/01/anno, allora il progressivo va comunque calcolato
            Dim minDate, maxDate As String
            minDate = "01/01/" & da.Year.ToString
            maxDate = Format(da.Date.Subtract(New TimeSpan(1, 0, 0, 0)), "MM/dd/yyyy") 'un giorno prima da da
            filter = String.Format("DataRegistrazione >=#{0}# And DataRegistrazione <=#{1}# And IdRegistroIVA={2}", minDate, maxDate, registroIva("Id"))
            With CType(Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.CastellettoIVA), DataView)
                .RowFilter = filter
                progressivo = .Count
            End With
        End If
        Dim rowIva As DataView, idPrec As Integer, i As Integer
        ' Only this register's VAT lines are taken, through the relation, and they are then
        ' restricted to the requested dates.
        rowIva = registroIva.CreateChildView("FK_RegistriIVA_CastellettoIVA")
        filter = String.Format("DataRegistrazione >=#{0}# And DataRegistrazione <=#{1}#", Format(da, "MM/dd/yyyy"), Format(a, "MM/dd/yyyy"))
        rowIva.RowFilter = filter
        ' Non-due VAT registers are ordered by protocol and the others by document number, with
        ' the VAT code ordering lines that share a protocol or number.
        Select Case CType(registroIva("Tipo"), RegistriIVA.Registro)
            Case RegistriIVA.Registro.IVANonInScadenza
                rowIva.Sort = "Protocollo, CausaleIVACodice"
            Case Else
                rowIva.Sort = "NumeroDocumentoParteNumerica, NumeroDocumentoParteTesto, CausaleIVACodice"
        End Select

        'Elaboro mDettagli
        Dim totaleImponibile, totaleImposta, totaleNonDetraibile, totaleDetraibile As Decimal
        mDettagli.Merge(rowIva.ToTable)
        If mDettagli.Rows.Count > 0 Then
            idPrec = mDettagli.Rows(0)("IdRegistrazioneContabile")
            i = 0
            ' When the entry id changes, a subtotal row is inserted at i and pushes the current
            ' row to i+1, so the increment lands on that same row again and it is then counted
            ' under the new id; ids A, A, B give A1, A2, subtotal, B3, subtotal.
            Do While i <= mDettagli.Rows.Count - 1
                dr = mDettagli.Rows(i)
                dr("IdRegistroIVA") = d2("Id")
                If idPrec = dr("IdRegistrazioneContabile") Then
                    progressivo += 1
                    dr("Progressivo") = progressivo
                    totaleImponibile += dr("Imponibile")
                    totaleImposta += dr("Imposta")
                    totaleDetraibile += dr("Detraibile")
                    totaleNonDetraibile += dr("NonDetraibile")
                Else
                    InsertRow(i, totaleImponibile, totaleImposta, totaleDetraibile, totaleNonDetraibile)
                    totaleImponibile = 0
                    totaleImposta = 0
                    totaleNonDetraibile = 0
                    totaleDetraibile = 0

                    idPrec = dr("IdRegistrazioneContabile")
                End If
                i += 1
            Loop
            ' Closes the last group by appending its subtotal at the end of the table.
            InsertRow(i, totaleImponibile, totaleImposta, totaleDetraibile, totaleNonDetraibile)
        End If
        mDettagli.AcceptChanges()

        'Elaboro mRiepilogo
        ' This gives one row for each distinct combination of VAT code columns.
        mRiepilogo.Merge(rowIva.ToTable(True, "IdCausaleIVA", "CausaleIVACodice", "CausaleIVAAliquota", "IsCEE", "CausaleIVADescrizione"))
        For Each dr In mRiepilogo.Rows
            ' A summary row built from lines with no VAT code is left without amounts.
            If String.IsNullOrEmpty(dr("IdCausaleIVA").ToString) Then Continue For
            dr("IdRegistroIVA") = d2("Id")
            ' The register id in the filter matches the detail rows that were stamped in the loop
            ' above.
            filter = "IdCausaleIVA = " & dr("IdCausaleIVA").ToString & " And IdRegistroIVA=" & d2("Id").ToString
            dr("Imponibile") = mDettagli.Compute("Sum(ImponibileSegnato)", filter)
            dr("Imposta") = mDettagli.Compute("Sum(ImpostaSegnata)", filter)
            dr("Detraibile") = mDettagli.Compute("Sum(DetraibileSegnato)", filter)
            dr("NonDetraibile") = mDettagli.Compute("Sum(NonDetraibileSegnato)", filter)
        Next
        mRiepilogo.AcceptChanges()
    End Sub
    Private Shared Sub InsertRow(position As Integer, ByVal totaleImponibile As Decimal, ByVal totaleImposta As Decimal, ByVal totaleDetraibile As Decimal, ByVal totaleNonDetraibile As Decimal)
        Dim dr As DataRow
        dr = mDettagli.NewRow
        dr("Imponibile") = totaleImponibile
        dr("Imposta") = totaleImposta
        dr("Detraibile") = totaleDetraibile
        dr("NonDetraibile") = totaleNonDetraibile
        dr("Totale") = totaleImponibile + totaleImposta
        mDettagli.Rows.InsertAt(dr, position)
    End Sub
End Class
End Namespace
