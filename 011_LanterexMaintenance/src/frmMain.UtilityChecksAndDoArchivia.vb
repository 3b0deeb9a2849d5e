' Runs maintenance utilities on the company data held in DataProvider.CompanyDataSet, and archives
' a company's historical records. Four of the routines follow the same pattern: they size
' pbUtility to the rows to be scanned and show lblUtility, then check or fix the rows, step the
' bar once per row, and save changes through DataProvider.UpdateCompany before reporting to the
' user. DoRegistrazioni only reports problems, while DoConti, DoCostoMedio and DoCausaliIVA change
' rows in memory and then save the affected table. DoArchivia uses the database connection
' directly: it clones the company, runs the selected Delete* routines, and then compacts the
' database.
Imports Lanterex.Data.Utilities
Imports FenviRia.TurboDB
Imports System.IO
Imports Lanterex.Enums
Imports Lanterex.Data

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Declarations "

#End Region

#Region " ControlBox Activity (No Refresh) "
    ''' <summary>
    ''' Checks one accounting year of journal entries: each entry must balance Dare against Avere,
    ''' each detail row must have an account, and each row must have a SezioneConto. Every problem
    ''' becomes one report line in a StringBuilder, so an empty builder means no problems were
    ''' found.
    ''' </summary>
    Private Sub DoRegistrazioni()
        Try
            Dim Prompt As String = "Indicare l'anno contabile di riferimento"
            Dim Title As String = "Anno contabile"
            Dim AnnoContabile As String

            ' The default answer is the previous year. The subtraction runs on the year, and the
            ' result is turned into text for the prompt.
            AnnoContabile = InputBox(Prompt, Title, Now.Year - 1.ToString)

            ' A cancelled or empty InputBox returns an empty string, which ends the check quietly.
            If String.IsNullOrEmpty(AnnoContabile) Then Exit Sub

            If IsNumeric(AnnoContabile) = False Then
                Beep()
                MessageBox.Show("Valore non corretto per il campo 'anno contabile'", "Attenzione", MessageBoxButtons.OK)
                Exit Sub
            End If

            ' Both dates use the DataTable.Select literal form #month/day/year#, so the filter
            ' covers 1 January to 31 December of the chosen year. For example, "2023" gives Data
            ' >=#01/01/2023# AND Data <=#12/31/2023#.
            Dim filter As String = String.Format("Data >=#01/01/{0}# AND Data <=#12/31/{0}#", Val(AnnoContabile))
            ' Sorting by NumeroRegistrazione makes the report list the entries in registration
            ' order.
            Dim Registrazioni As companyDataSet.RegistrazioniContabiliRow() = DataProvider.CompanyDataSet.RegistrazioniContabili.Select(filter, "NumeroRegistrazione")

            ' The bar counts one step per journal entry, not per detail row.
            pbUtility.Minimum = 0
            pbUtility.Value = pbUtility.Minimum
            pbUtility.Maximum = Registrazioni.Length
            pbUtility.Visible = True
            lblUtility.Text = "Verifica bilanciamento Dare/Avere..."
            lblUtility.Visible = True
            lblUtility.Refresh()
            pbUtility.Refresh()

            Dim s As New System.Text.StringBuilder

            For Each RegRow As companyDataSet.RegistrazioniContabiliRow In Registrazioni
                ' The totals and counters below are reset for each entry, so every report line is
                ' about a single registration.
                Dim Rows As companyDataSet.RegistrazioniContabiliDettagliRow() = RegRow.GetRegistrazioniContabiliDettagliRows
                Dim TotDare As Decimal = 0
                Dim TotAvere As Decimal = 0
                Dim nSenzaConto As Integer = 0
                Dim nSenzaSezione As Integer = 0
                ' DettIndex is 1-based, so the "riga" shown in messages matches the row position a
                ' user counts.
                Dim DettIndex As Integer = 0
                For Each DetRow As companyDataSet.RegistrazioniContabiliDettagliRow In Rows
                    DettIndex += 1
                    TotDare += DetRow.Dare
                    TotAvere += DetRow.Avere

                    ' The DBNull test comes first because reading the typed Conto property on a
                    ' null field throws. The bang access returns DBNull instead.
                    If DetRow!Conto Is DBNull.Value OrElse String.IsNullOrEmpty(DetRow.Conto) Then
                        nSenzaConto += 1
                    Else
                        ' The detail row's TipoConto decides which table must contain the account:
                        ' the chart of accounts, the customer ledger or the supplier ledger. Other
                        ' TipoConto values are not checked.
                        Select Case DetRow.TipoConto
                            Case PianoDeiConti.TipoConto.Contabile
                                ' The lookup uses Conto, while the message prints CodiceConto, so
                                ' the displayed code can differ from the key that was searched.
                                If DataProvider.CompanyDataSet.Conti.Select(String.Format("Conto = '{0}'", DetRow.Conto)).Length = 0 Then
                                    s.AppendLine(String.Format("n° {0} del {1} riga {3}: conto {2} non presente in Piano deiConti", RegRow.NumeroRegistrazione, RegRow.Data.ToShortDateString, DetRow.CodiceConto, DettIndex))
                                End If
                            Case PianoDeiConti.TipoConto.PartitarioClienti
                                If DataProvider.CompanyDataSet.SchedeClienti.Select(String.Format("Conto = '{0}'", DetRow.Conto)).Length = 0 Then
                                    s.AppendLine(String.Format("n° {0} del {1} riga {3}: conto {2} non presente in Partitario Clienti (Anagrafiche/Vendite)", RegRow.NumeroRegistrazione, RegRow.Data.ToShortDateString, DetRow.CodiceConto, DettIndex))
                                End If
                            Case PianoDeiConti.TipoConto.PartitarioFornitori
                                If DataProvider.CompanyDataSet.SchedeFornitori.Select(String.Format("Conto = '{0}'", DetRow.Conto)).Length = 0 Then
                                    s.AppendLine(String.Format("n° {0} del {1} riga {3}: conto {2} non presente in Partitario Fornitori (Anagrafiche/Acquisti)", RegRow.NumeroRegistrazione, RegRow.Data.ToShortDateString, DetRow.CodiceConto, DettIndex))
                                End If
                        End Select
                    End If

                    ' Verifica SezioneConto
                    If DetRow!SezioneConto Is DBNull.Value OrElse DetRow!SezioneConto = 0 Then
                        nSenzaSezione += 1
                    End If
                Next

                ' The comparison uses exact Decimal equality, so any difference counts as
                ' unbalanced, even 0.01.
                If TotDare <> TotAvere Then
                    s.AppendLine(String.Format("n° {0} del {1}: Dare diverso da Avere", RegRow.NumeroRegistrazione, RegRow.Data.ToShortDateString))
                End If
                If nSenzaConto <> 0 Then
                    s.AppendLine(String.Format("n° {0} del {1}: {2} righe con Conto non indicato.", RegRow.NumeroRegistrazione, RegRow.Data.ToShortDateString, nSenzaConto))
                End If
                If nSenzaSezione <> 0 Then
                    s.AppendLine(String.Format("n° {0} del {1}: {2} righe con SezioneConto non impostata o assente.", RegRow.NumeroRegistrazione, RegRow.Data.ToShortDateString, nSenzaSezione))
                End If

                ' The bar advances after each entry. The explicit Maximum assignment after the
                ' loop still leaves it full if the loop ends early.
                pbUtility.Value += 1
                pbUtility.Refresh()
            Next RegRow
            pbUtility.Value = pbUtility.Maximum
            pbUtility.Refresh()

            If s.Length > 0 Then
                If MessageBox.Show(s.ToString & vbCrLf & vbCrLf & "Vuoi salvare questo messaggio su un file?", "Problemi riscontrati", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                    ' The report file is named after the first checked company in
                    ' clAziendeUtility. It is given as a relative path, so it lands in the
                    ' process's current directory, and an existing file is overwritten because
                    ' append is False.
                    Dim fileName As String = clAziendeUtility.CheckedItems(0).ToString & ".txt"
                    Dim w As New StreamWriter(fileName, False)
                    w.Write(s.ToString)
                    w.Close()
                    w.Dispose()
                    ' Process.Start is given the text file itself, so it opens in the program
                    ' associated with .txt files.
                    Process.Start(fileName)
                End If
            Else
                MessageBox.Show("Le registrazioni contabili del periodo indicato sono bilanciate (Dare e Avere corrispondono).")
            End If
        Catch ex As Exception
            Beep()
            MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Repairs accounts whose Sezione is 0 by copying the Sezione of the nearest neighbouring
    ''' account, in Conto order. It then saves the Conti table and reports each change.
    ''' </summary>
    Private Sub DoConti()
        Try
            ' An empty filter selects every row. Sorting by Conto is what makes "nearest
            ' neighbour" mean the adjacent account code.
            Dim ConsistencyRows As companyDataSet.ContiRow() = DataProvider.CompanyDataSet.Conti.Select("", "Conto")

            pbUtility.Minimum = 0
            pbUtility.Value = pbUtility.Minimum
            pbUtility.Maximum = ConsistencyRows.Length
            pbUtility.Visible = True
            lblUtility.Text = "Verifica Piano dei Conti...."
            lblUtility.Visible = True
            lblUtility.Refresh()
            pbUtility.Refresh()

            Dim s As New System.Text.StringBuilder
            Dim index As Integer
            Dim bFound As Boolean
            ' Fatal records that at least one account could not be repaired. It changes the
            ' wording of the final message.
            Dim Fatal As Boolean = False

            For index = 0 To ConsistencyRows.Length - 1
                bFound = False
                Dim row As companyDataSet.ContiRow = ConsistencyRows(index)

                If row.Sezione = 0 Then

                    ' Only the first row looks forward, because it has no predecessor. All other
                    ' rows look backward. With Sezioni [0,0,3,0], row 0 takes 3 from row 2. Rows 1
                    ' and 3 then find 3 directly behind them.
                    If index = 0 And ConsistencyRows.Length > 1 Then
                        Dim riga As Integer = index + 1
                        Do While riga < ConsistencyRows.Length AndAlso ConsistencyRows(riga).Sezione = 0
                            riga += 1
                        Loop
                        ' Because row 0 copies the first non-zero Sezione found ahead, a later
                        ' backward search always stops at a repaired or non-zero row. Failures
                        ' therefore happen only when every account has Sezione 0, including the
                        ' single-row case.
                        If riga <= ConsistencyRows.Length - 1 AndAlso ConsistencyRows(riga).Sezione <> 0 Then
                            row.Sezione = ConsistencyRows(riga).Sezione
                            bFound = True
                        End If
                    Else
                        If index > 0 Then
                            Dim riga As Integer = index - 1

                            Do While riga >= 0 AndAlso ConsistencyRows(riga).Sezione = 0
                                riga -= 1
                            Loop

                            If riga >= 0 AndAlso ConsistencyRows(riga).Sezione <> 0 Then
                                ' The repair is written straight into the DataRow, so rows after
                                ' this one see the new value when they search backward.
                                ConsistencyRows(index).Sezione = ConsistencyRows(riga).Sezione
                                bFound = True
                            End If
                        End If
                    End If

                    If bFound = False Then
                        s.AppendLine("Conto " & row.Conto & " - Sezione 0, NON CORRETTO.")
                        Fatal = True
                    Else
                        s.AppendLine("Conto " & row.Conto & " - Sezione 0 > " & row.Sezione.ToString)
                    End If
                End If

                pbUtility.Value += 1
                pbUtility.Refresh()
            Next index
            pbUtility.Value = pbUtility.Maximum
            pbUtility.Refresh()

            If s.Length > 0 Then
                ' The save runs whenever there is a report, including when Fatal is set. Repairs
                ' that succeeded are kept even if others failed.
                If s.Length > 0 Then DataProvider.UpdateCompany(DataProvider.DataKeys.Conti, False)

                Dim msg As String

                If Fatal = True Then
                    msg = "Attenzione! Non è stato possibile correggere tutti gli errori:" & vbCrLf & vbCrLf & s.ToString
                Else
                    msg = "Errori trovati e corretti:" & vbCrLf & vbCrLf & s.ToString
                End If

                If MessageBox.Show(msg & vbCrLf & vbCrLf & "Vuoi salvare questo messaggio su un file?", "Problemi riscontrati", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                    Dim fileName As String = clAziendeUtility.CheckedItems(0).ToString & ".txt"
                    Dim w As New StreamWriter(fileName, False)
                    ' Only the list of accounts is written to the file. The header chosen above
                    ' appears only in the message box.
                    w.Write(s.ToString)
                    w.Close()
                    w.Dispose()
                    Process.Start(fileName)
                End If
            Else
                MessageBox.Show("Non ci sono errori nel Piano dei Conti.")
            End If

            lblUtility.Text = "Verifica Piano dei Conti completata"
            lblUtility.Refresh()
        Catch ex As Exception
            Beep()
            MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates each article's CostoMedio as a weighted average cost from its stock-load
    ''' movements. It then saves the Articoli table in one update.
    ''' </summary>
    Private Sub DoCostoMedio()
        Try
            Dim Articoli As companyDataSet.ArticoliDataTable = DataProvider.CompanyDataSet.Articoli
            Dim Movimenti As companyDataSet.GiornaleMagazzinoDataTable = DataProvider.CompanyDataSet.GiornaleMagazzino
            ' result starts as DialogResult.None. The reset question is asked on the first article
            ' without stock loads, and that answer is reused for every later article.
            Dim result As DialogResult

            pbUtility.Minimum = 0
            pbUtility.Value = pbUtility.Minimum
            pbUtility.Maximum = Articoli.Rows.Count
            pbUtility.Visible = True
            lblUtility.Text = "Aggiornamento Costo Medio...."
            lblUtility.Visible = True
            lblUtility.Refresh()
            pbUtility.Refresh()

            For Each ArtRow As companyDataSet.ArticoliRow In Articoli
                ' Only loading movements (IsCarico) for this article count toward the average.
                Dim filter As String = "IsCarico = True AND IdArticolo = " & ArtRow.Id.ToString
                Dim rows As companyDataSet.GiornaleMagazzinoRow() = Movimenti.Select(filter)
                Dim TotQuantità As Decimal = 0
                Dim TotImporto As Decimal = 0

                For Each Riga As companyDataSet.GiornaleMagazzinoRow In rows
                    ' Rows missing either Importo or Quantità are left out of both sums, so a
                    ' half-filled row cannot skew the ratio.
                    If Not Riga.IsImportoNull AndAlso Not Riga.IsQuantitàNull Then
                        TotImporto += Riga.Importo
                        TotQuantità += Riga.Quantità
                    End If
                Next

                ' The average is total amount over total quantity. For example, loads of 10 units
                ' for 50 and 5 units for 40 give 90 / 15 = 6. A total of zero or less counts as
                ' not moved, which avoids dividing by zero.
                If TotQuantità > 0 Then
                    ArtRow.CostoMedio = CDbl(TotImporto / TotQuantità)
                Else
                    If result = Windows.Forms.DialogResult.None Then
                        result = MessageBox.Show("Vuoi azzerare il costo medio per gli articoli non movimentati (procedura consigliata)? Se rispondi 'No' il costo medio degli articoli non movimentati rimarrà quello attuale.", "Azzerare costo medio?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    End If
                    If result = Windows.Forms.DialogResult.Yes Then
                        ' reset to zero
                        ArtRow.CostoMedio = 0
                    End If
                End If

                pbUtility.Value += 1
                pbUtility.Refresh()
            Next ArtRow

            lblUtility.Text = "Salvataggio in corso..."
            lblUtility.Refresh()

            ' The save runs once after all articles are processed. An exception before this point
            ' leaves the edits unsaved in the dataset.
            DataProvider.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.Articoli, False)

            lblUtility.Text = "Aggiornamento Costo Medio completato."
            lblUtility.Refresh()
            MessageBox.Show(lblUtility.Text)
        Catch ex As Exception
            Beep()
            MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the CausaliIVA dialog and then replaces one VAT code with another in the sections the
    ''' user ticked: customer and supplier records, articles, and document preferences. Exceptions
    ''' are not caught here, so they reach the caller.
    ''' </summary>
    Private Sub DoCausaliIVA()
        With CausaliIVA
            Dim TabellaCausaliIVA As companyDataSet.CausaliIVADataTable = DataProvider.CompanyDataSet.CausaliIVA

            ' The old combo is bound to the table and the new combo to its DefaultView. Because
            ' the sources differ, the two lists get separate currency managers, and choosing an
            ' item in one does not move the other.
            .IvaVecchia.DataSource = TabellaCausaliIVA
            .IvaVecchia.ValueMember = "Id"
            .IvaVecchia.DisplayMember = "Nome"

            .IvaNuova.DataSource = TabellaCausaliIVA.DefaultView
            .IvaNuova.ValueMember = "Id"
            .IvaNuova.DisplayMember = "Nome"

            If CausaliIVA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                pbUtility.Minimum = 0
                pbUtility.Value = pbUtility.Minimum
                ' The bar's maximum is the sum of the chosen sections: one step per anagrafica,
                ' one per article, and one for preferences.
                pbUtility.Maximum = 0
                If .anagrafiche.Checked = True Then pbUtility.Maximum += DataProvider.CompanyDataSet.Anagrafiche.Count
                If .articoli.Checked = True Then pbUtility.Maximum += DataProvider.CompanyDataSet.Articoli.Count
                If .preferenze.Checked = True Then pbUtility.Maximum += 1

                pbUtility.Visible = True
                lblUtility.Text = "Sostituzione Causale IVA in corso..."
                lblUtility.Visible = True
                lblUtility.Refresh()
                pbUtility.Refresh()

                If .anagrafiche.Checked = True Then
                    For Each row As companyDataSet.AnagraficheRow In DataProvider.CompanyDataSet.Anagrafiche
                        ' Only the first customer record and the first supplier record linked to
                        ' each anagrafica are checked and changed. Null VAT codes are skipped.
                        Dim customers As companyDataSet.SchedeClientiRow() = row.GetSchedeClientiRowsByFK_Anagrafiche_SchedeClienti
                        If customers.Length > 0 AndAlso customers(0).IsIdCausaleIVANull = False Then
                            If customers(0).IdCausaleIVA = .IvaVecchia.SelectedValue Then customers(0).IdCausaleIVA = .IvaNuova.SelectedValue
                        End If

                        Dim suppliers As companyDataSet.SchedeFornitoriRow() = row.GetSchedeFornitoriRowsByFK_Anagrafiche_SchedeFornitori
                        If suppliers.Length > 0 AndAlso suppliers(0).IsIdCausaleIVANull = False Then
                            If suppliers(0).IdCausaleIVA = .IvaVecchia.SelectedValue Then suppliers(0).IdCausaleIVA = .IvaNuova.SelectedValue
                        End If

                        pbUtility.Value += 1
                        pbUtility.Refresh()
                    Next row

                    ' Both ledger tables are saved after the loop, whether or not any row changed.
                    DataProvider.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.SchedeClienti, False)
                    DataProvider.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.SchedeFornitori, False)
                End If

                If .articoli.Checked = True Then
                    For Each row As companyDataSet.ArticoliRow In DataProvider.CompanyDataSet.Articoli
                        ' The null test runs before the comparison, which keeps the comparison
                        ' from reading a null IdCausaleIVA.
                        If row.IsIdCausaleIVANull = False AndAlso row.IdCausaleIVA = .IvaVecchia.SelectedValue Then row.IdCausaleIVA = .IvaNuova.SelectedValue
                        pbUtility.Value += 1
                        pbUtility.Refresh()
                    Next row

                    DataProvider.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.Articoli, False)
                End If

                If .preferenze.Checked = True Then
                    ' The preference is set to the new code without checking whether it held the
                    ' old one. Preferenze must contain at least one row.
                    DataProvider.CompanyDataSet.Preferenze(0).IdIVADocumenti = .IvaNuova.SelectedValue
                    DataProvider.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.Preferenze, False)
                    pbUtility.Value += 1
                    pbUtility.Refresh()
                End If

                lblUtility.Text = "Aggiornamento delle Causali IVA completato."
                lblUtility.Refresh()
                MessageBox.Show(lblUtility.Text)
            End If

            ' The dialog instance is disposed whether the user confirmed or cancelled.
            CausaliIVA.Dispose()
        End With
    End Sub
#End Region

#Region " TASK "

    ''' <summary>
    ''' Deletes every file in path whose name matches the wildcard searchPattern. Subfolders are not
    ''' searched, because GetFiles uses top-directory-only by default.
    ''' </summary>
    Private Sub DeleteWithWildcards(ByVal path As String, ByVal searchPattern As String)
        Dim filePaths As String() = Directory.GetFiles(path, searchPattern)
        For Each filePath In filePaths
            File.Delete(filePath)
        Next filePath
    End Sub
    ''' <summary>
    ''' Maps a .NET column type, by its full name, to the TurboDB column type. Int16 maps to Bit,
    ''' Decimal maps to Float, and a type not listed returns the enum's default value, since retval
    ''' is never set.
    ''' </summary>
    Private Function GetDBType(ByVal dataType As Type) As TurboDBType
        Dim retval As TurboDBType

        Select Case dataType.FullName
            Case "System.Int32"
                retval = TurboDBType.Integer
            Case "System.Int16" : retval = TurboDBType.Bit
            Case "System.String" : retval = TurboDBType.String
            Case "System.Date" : retval = TurboDBType.Timestamp
            Case "System.DateTime" : retval = TurboDBType.Timestamp
            Case "System.Boolean" : retval = TurboDBType.Boolean
            Case "System.Double" : retval = TurboDBType.Float
            Case "System.Decimal" : retval = TurboDBType.Float
            Case "System.Byte[]" : retval = TurboDBType.FullSequentialArray
        End Select

        Return retval
    End Function
    ''' <summary>
    ''' Copies a file and overwrites the destination. A missing source is skipped silently instead
    ''' of throwing.
    ''' </summary>
    Private Sub SafeCopyFile(ByVal source As String, ByVal dest As String)
        If File.Exists(source) = True Then
            File.Copy(source, dest, True)
        End If
    End Sub

    ''' <summary>
    ''' Archives the company shown in cboAzienda. It first clones the company under the name in
    ''' lblNomeCopia, then removes the ticked record types over one open connection, compacts the
    ''' database, and shows a report with each count.
    ''' </summary>
    Private Sub DoArchivia()
        ' The connection is created outside the Try, so the Finally block can always close it.
        Dim myConnection As TurboDBConnection = GetMyConnection()

        Try
            Cursor.Current = Cursors.WaitCursor
            lblStato.Visible = True
            barProgress.Visible = True
            barProgress.Refresh()

            UpdateStatusLabel("Clonazione dati...")
            Dim msgResult As String = "Rapporto archiviazione." & vbLf

            ' The clone is made before the connection opens and before any Delete routine runs. If
            ' cloning fails, nothing is removed.
            DataProvider.CloneCompany(cboAzienda.SelectedValue, lblNomeCopia.Text)
            msgResult &= vbLf & String.Format("Creato un clone dell'azienda ('{0}').", lblNomeCopia.Text) & vbLf
            UpdateStatusLabel("Apertura connessione...")
            myConnection.Open()

            If chkDocumenti.Checked Then
                ' Each Delete routine returns the number of records it handled, and that number
                ' goes into the report line.
                Dim n As Integer = DeleteDocumenti(myConnection)
                msgResult &= vbLf & String.Format("{0} documenti archiviati.", n)
            End If

            If chkRegistrazioni.Checked Then
                Dim n As Integer = DeleteRegistrazioni(myConnection)
                msgResult &= vbLf & String.Format("{0} registrazioni contabili archiviate.", n)
            End If

            If chkMovimenti.Checked Then
                Dim n As Integer = DeleteMovimenti(myConnection)
                msgResult &= vbLf & String.Format("{0} movimenti merce archiviati.", n)
            End If

            If chkInventari.Checked Then
                Dim n As Integer = DeleteInventari(myConnection)
                msgResult &= vbLf & String.Format("{0} inventari archiviati.", n)
            End If

            If chkScadenze.Checked Then
                Dim n As Integer = DeleteScadenze(myConnection)
                msgResult &= vbLf & String.Format("{0} scadenze archiviate.", n)
            End If

            If chkDistinte.Checked Then
                Dim n As Integer = DeleteDistinte(myConnection)
                msgResult &= vbLf & String.Format("{0} distinte RiBa archiviate.", n)
            End If

            If chkF24.Checked Then
                Dim n As Integer = DeleteF24(myConnection)
                msgResult &= vbLf & String.Format("{0} modelli F24 archiviati.", n)
            End If

            If chkAssegni.Checked Then
                Dim n As Integer = DeleteAssegni(myConnection)
                msgResult &= vbLf & String.Format("{0} assegni archiviati.", n)
            End If

            UpdateStatusLabel("Compattazione archivi...")
            ' Compaction runs after all deletions, so it works on the database without the removed
            ' records.
            myConnection.CompressDatabase()
            UpdateStatusLabel("Archiviazione completata.")
            barProgress.Visible = False
            ' The final status text is added at the end of the report and also used as the message
            ' box title.
            msgResult &= vbLf & vbLf & lblStato.Text
            MessageBox.Show(msgResult, lblStato.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' The warning shows only the exception message and the inner exception's message,
            ' without stack traces.
            Dim msg As String = ex.Message & vbLf

            If ex.InnerException IsNot Nothing Then
                msg &= vbLf & ex.InnerException.Message
            End If

            MessageBox.Show(msg, "Si è verificato un problema", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            Cursor.Current = Cursors.Default
            ' The connection is closed on both success and failure. The cursor is restored first.
            myConnection.Close()
        End Try
    End Sub

#End Region

End Class
