' Maintenance routines on the main form that work on one company's archive. The stock reset
' deletes warehouse tables directly through a TurboDB connection. The invoiced-totals rebuild and
' the rounding pass edit tables served by DataProvider and save them back through UpdateCompany.
' LoadAzienda sets DataProvider's active company and, in constraint-repair mode, fixes orphaned
' child rows when loading fails. Every routine reports progress through the shared pbUtility bar
' and lblUtility label, repainting with Me.Refresh because the work runs on the UI thread.
Imports Lanterex.Data
Imports FenviRia

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Fields "

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Empties five warehouse tables in a fixed order, one DELETE per table on a single connection,
    ''' advancing the progress bar one step per table.
    ''' </summary>
    Private Sub DeleteGiacenze()

        Dim myConnection As New TurboDB.TurboDBConnection
        ' The database path is DatabasePath\<id of the first checked company>\Company.tdbd.
        ' CheckedItems(0) throws if no company is checked, and Find gives the row index into
        ' mAziende. Exclusive=False opens the file in shared mode.
        myConnection.ConnectionString = "Datasource=" & IO.Path.Combine(IO.Path.Combine(DataProvider.DatabasePath, mAziende(mAziende.Find(clAziendeUtility.CheckedItems(0)))("id")), "Company.tdbd") & ";Exclusive=False"
        ' Opening the connection raises PasswordNeeded, and the form's handler answers it, so the
        ' handler must be attached before Open.
        AddHandler myConnection.PasswordNeeded, AddressOf PasswordNeeded
        myConnection.Open()

        ' Five steps, one for each DELETE below, so Value reaches Maximum exactly on the last
        ' table.
        pbUtility.Minimum = 0
        pbUtility.Maximum = 5
        pbUtility.Visible = True
        pbUtility.Value = 1
        lblUtility.Text = "Azzeramento giornale di magazzino..."
        lblUtility.Visible = True
        ' Forces the label and bar to repaint before the blocking DELETE runs.
        Me.Refresh()

        Dim sql As String = String.Empty

        sql = "DELETE FROM [GiornaleMagazzino]"
        Dim myCommand As New TurboDB.TurboDBCommand(sql, myConnection)
        ' Allows up to 600 seconds, because a full-table delete on a large archive can exceed the
        ' default timeout.
        myCommand.CommandTimeout = 600
        myCommand.ExecuteNonQuery()

        pbUtility.Value = 2
        lblUtility.Text = "Azzeramento movimenti..."
        Me.Refresh()

        sql = "DELETE FROM [Movimenti]"
        myCommand = New TurboDB.TurboDBCommand(sql, myConnection)
        myCommand.CommandTimeout = 600
        myCommand.ExecuteNonQuery()

        pbUtility.Value = 3
        lblUtility.Text = "Azzeramento dettagli inventario..."
        Me.Refresh()

        sql = "DELETE FROM [DettagliInventario]"
        myCommand = New TurboDB.TurboDBCommand(sql, myConnection)
        myCommand.CommandTimeout = 600
        myCommand.ExecuteNonQuery()

        pbUtility.Value = 4
        lblUtility.Text = "Azzeramento inventari..."
        Me.Refresh()

        sql = "DELETE FROM [Inventari]"
        myCommand = New TurboDB.TurboDBCommand(sql, myConnection)
        myCommand.CommandTimeout = 600
        myCommand.ExecuteNonQuery()

        pbUtility.Value = 5
        lblUtility.Text = "Azzeramento giacenze..."
        Me.Refresh()

        sql = "DELETE FROM [Giacenze]"
        myCommand = New TurboDB.TurboDBCommand(sql, myConnection)
        myCommand.CommandTimeout = 600
        myCommand.ExecuteNonQuery()

        lblUtility.Text = "Azzeramento completato"

        ' The connection is closed only after all five deletes have run.
        myConnection.Close()

    End Sub

    ''' <summary>
    ''' Rebuilds the current-year and previous-year invoiced totals on customer and supplier cards.
    ''' For each registry entry, it zeroes the four counters on its first customer card and first
    ''' supplier card. It then replays the entry's documents through AggiornaFatturati and finally
    ''' saves the registry data. Any exception is shown to the user and nothing is saved.
    ''' </summary>
    Private Function DoFatturati() As Boolean
        Try
            Dim anagrafiche As DataView = DataProvider.GetData(DataProvider.DataKeys.anagrafiche)
            pbUtility.Minimum = 0
            pbUtility.Value = 0
            ' One progress tick per registry entry, added after all of that entry's documents are
            ' processed.
            pbUtility.Maximum = anagrafiche.Count
            pbUtility.Visible = True

            lblUtility.Text = "Aggiornamento anagrafiche"
            lblUtility.Visible = True
            Me.Refresh()

            For Each anagrafica As DataRowView In anagrafiche

                ' Only row 0 of each child view is read or updated, so a registry entry with
                ' several cards updates just the first one.
                Dim schedeclienti As DataView = anagrafica.CreateChildView("fk_anagrafiche_schedeclienti")
                Dim schedefornitori As DataView = anagrafica.CreateChildView("fk_anagrafiche_schedefornitori")
                If schedeclienti.Count > 0 Then
                    schedeclienti(0).BeginEdit()
                    schedeclienti(0)("fatturatoannocorrente") = 0
                    schedeclienti(0)("FattureAnnoCorrente") = 0
                    schedeclienti(0)("fatturatoannoprecedente") = 0
                    schedeclienti(0)("FattureAnnoprecedente") = 0
                    schedeclienti(0).EndEdit()
                End If
                If schedefornitori.Count > 0 Then
                    schedefornitori(0).BeginEdit()
                    schedefornitori(0)("fatturatoannocorrente") = 0
                    schedefornitori(0)("FattureAnnoCorrente") = 0
                    schedefornitori(0)("fatturatoannoprecedente") = 0
                    schedefornitori(0)("FattureAnnoprecedente") = 0
                    schedefornitori(0).EndEdit()
                End If

                Dim documenti As DataView = anagrafica.CreateChildView("fk_anagrafiche_documenti")
                ' Date order matters because AggiornaFatturati overwrites UltimaFattura on every
                ' current-year document, so the last one processed, the latest, is what remains.
                documenti.Sort = "Data ASC"
                Dim tipo_documento As Enums.Documenti.Tipo
                For Each doc As DataRowView In documenti
                    ' Documents without a type are skipped entirely.
                    If Not (doc("idtipodocumento") Is DBNull.Value) Then
                        tipo_documento = doc("idtipodocumento")
                        ' The enum ranges are compared by their numeric values. The customer
                        ' branch updates the customer card and skips the supplier call. The
                        ' supplier branch has an empty body, so control falls out of the Select to
                        ' the supplier update below. Any other type is printed and skipped.
                        Select Case tipo_documento
                            Case Enums.Documenti.Tipo.IntegrazioneFatturaReverseChargeInterno To Enums.Documenti.Tipo.FatturaAutoconsumoOCessioniGratuite, _
                             Enums.Documenti.Tipo.ricevutafiscale, Enums.Documenti.Tipo.fatturaaccompagnatoria, _
                             Enums.Documenti.Tipo.notacredito, Enums.Documenti.Tipo.FatturaAccompagnatoria To Enums.Documenti.Tipo.NotaDebito
                                'Fatture clienti
                                AggiornaFatturati(schedeclienti, tipo_documento, doc)
                                Continue For
                            Case Enums.Documenti.Tipo.FatturaAccompagnatoriaFornitore To Enums.Documenti.Tipo.NotaDebitoFornitore, _
                             Enums.Documenti.Tipo.OrdineCliente, Enums.Documenti.Tipo.OrdineFornitore, _
                             Enums.Documenti.Tipo.FatturaAccontoFornitore, _
                             Enums.Documenti.Tipo.IntegrazioneFatturaReverseChargeInternoFornitore To Enums.Documenti.Tipo.AcquistoDaSanMarinoConIva
                                    'DDT, Ordini, DoveSiamo
                            Case Else
                                Debug.Print(tipo_documento.ToString)
                                Continue For
                        End Select

                        'Fatture/ordini fornitori
                        AggiornaFatturati(schedefornitori, tipo_documento, doc)
                    End If
                Next
                ' The tick comes after the inner loop so the bar counts registry entries, not
                ' documents.
                pbUtility.Value += 1
                Me.Refresh()
            Next

            ' Lets pending UI messages run before the possibly long save.
            Application.DoEvents()

            DataProvider.UpdateCompany(DataProvider.DataKeys.anagrafiche, True)

            MessageBox.Show("Aggiornamento archivi concluso con successo", "Aggiornamento dati", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            Beep()
            MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Adds one document to a customer or supplier card (sc row 0) if the card exists. Documents
    ''' from years older than last year, or with no date, change nothing.
    ''' </summary>
    Private Sub AggiornaFatturati(ByVal sc As DataView, ByVal td As Enums.Documenti.Tipo, ByVal doc As DataRowView)
        If sc.Count > 0 Then
            Dim sign As Short
            ' Credit notes subtract their amount but still count as an invoice. A credit note of
            ' 100 dated this year lowers fatturatoannocorrente by 100 and raises
            ' FattureAnnoCorrente by 1.
            If td = Enums.Documenti.Tipo.notacredito OrElse td = Enums.Documenti.Tipo.NotaCreditoFornitore Then
                sign = -1 'Storno merce dal fatturato
            Else
                sign = 1  'Aggiunta merce a fatturato
            End If
            ' Years are compared against the clock at call time, so "current" and "previous" move
            ' with the date the utility is run.
            Dim annocorrente As Integer = Now.Year
            If Not (doc("data") Is DBNull.Value) Then
                If CDate(doc("data")).Year = annocorrente Then
                    sc(0).BeginEdit()
                    sc(0)("fatturatoannocorrente") += (doc("TotaleMerceScontata") * sign)
                    sc(0)("FattureAnnoCorrente") += 1
                    ' Only current-year documents set UltimaFattura. Previous-year documents leave
                    ' it untouched.
                    sc(0)("UltimaFattura") = doc("data")
                    sc(0).EndEdit()
                ElseIf CDate(doc("data")).Year = (annocorrente - 1) Then
                    sc(0).BeginEdit()
                    sc(0)("fatturatoannoprecedente") += (doc("TotaleMerceScontata") * sign)
                    sc(0)("FattureAnnoprecedente") += 1
                    sc(0).EndEdit()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rounds VAT-summary amounts and ledger-detail debit and credit amounts to two decimals. Each
    ''' value is formatted with "#.#0" and the resulting string is assigned back to the column,
    ''' which converts it into the column type. Both tables are saved only after every row of both
    ''' has been processed.
    ''' </summary>
    Private Function DoConversion() As Boolean
        Try

            Dim CA As DataView = DataProvider.GetData(DataProvider.DataKeys.CastellettoIVA)
            pbUtility.Minimum = 0
            pbUtility.Value = 0
            pbUtility.Maximum = CA.Count
            pbUtility.Visible = True

            lblUtility.Text = "Aggiornamento castelletto iva"
            lblUtility.Visible = True
            Me.Refresh()

            For Each R As DataRowView In CA
                ' The implicit Decimal conversion throws on DBNull, which ends in the Catch with
                ' nothing saved.
                Dim Imponibile As Decimal = R("imponibile")
                Dim Imposta As Decimal = R("imposta")
                Dim Detraibile As Decimal = R("detraibile")
                Dim NonDetraibile As Decimal = R("nondetraibile")

                ' "#.#0" rounds to two places with an optional integer digit: 12.3456 becomes
                ' "12.35", 0.5 becomes ".50" and 0 becomes ".00".
                R("imponibile") = Format(Imponibile, "#.#0")
                R("imposta") = Format(Imposta, "#.#0")
                R("detraibile") = Format(Detraibile, "#.#0")
                R("nondetraibile") = Format(NonDetraibile, "#.#0")
                pbUtility.Value += 1
            Next

            Dim registrazioni As DataView = DataProvider.GetData(DataProvider.DataKeys.RegistrazioniContabiliDettagli)

            ' The same bar is reused for the second table, so it is reset and resized to the row
            ' count of the ledger details.
            pbUtility.Value = 0
            pbUtility.Maximum = registrazioni.Count
            lblUtility.Text = "Aggiornamento dettagli registrazioni contabili"
            Me.Refresh()

            For Each R As DataRowView In registrazioni
                Dim dare As Decimal = R("dare")
                Dim avere As Decimal = R("avere")

                R("dare") = Format(dare, "#.#0")
                R("avere") = Format(avere, "#.#0")

                pbUtility.Value += 1

            Next

            lblUtility.Text = "Salvataggio in corso..."
            ' The save has no per-row progress, so the bar is hidden and only the label shows.
            pbUtility.Visible = False
            Me.Refresh()

            Application.DoEvents()

            DataProvider.UpdateCompany(DataProvider.DataKeys.CastellettoIVA, False)
            DataProvider.UpdateCompany(DataProvider.DataKeys.RegistrazioniContabiliDettagli, False)

            MessageBox.Show("Aggiornamento archivi concluso con successo", "Aggiornamento dati", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            Beep()
            MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Makes the first checked company active in DataProvider and loads its data, returning True on
    ''' success. With vincoli set, the loading dialog is suppressed, and a ConstraintException
    ''' triggers a repair pass instead of an error message. Every path other than success returns
    ''' False, including after a repair, so the caller must load again to get a usable company.
    ''' </summary>
    Private Function LoadAzienda(Optional ByVal vincoli As Boolean = False, Optional ByVal verbose As Boolean = True) As Boolean
        Try
            Dim r As Integer = mAziende.Find(clAziendeUtility.CheckedItems(0))
            If verbose Then
                lblUtility.Text = "Apertura azienda in corso..."
            End If
            If vincoli Then
                DataProvider.ShouldShowLoadingDialog = False
            End If
            DataProvider.ActiveCompanyId = mAziende(r)("Id")
            DataProvider.LoadCompanyData()
            Return True
        Catch ex As Exception
            If Not vincoli Then
                Beep()
                MessageBox.Show(ex.ToString, "Impossibile caricare l'azienda selezionata", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                If TypeOf ex Is ConstraintException Then
                    ' Repair actions are appended to Utility.log in the application folder.
                    Dim writer As New IO.StreamWriter(IO.Path.Combine(My.Application.Info.DirectoryPath, "Utility.log"), True)
                    Dim modifiedTables As New ArrayList
                    For Each tb As DataTable In DataProvider.CompanyDataSet.Tables
                        For Each rel As DataRelation In tb.ParentRelations
                            For Each row As DataRow In tb.Rows
                                ' Only the first child column of each relation is checked, so a
                                ' multi-column key is judged by its first column alone.
                                Dim column As DataColumn = rel.ChildColumns(0)
                                ' A row is treated as orphaned when it is not deleted, has a
                                ' non-null key, that column is not a computed one, and it has no
                                ' parent row through this relation.
                                If Not row.RowState = DataRowState.Deleted AndAlso _
                                   Not row(column.ColumnName) Is DBNull.Value AndAlso _
                                   String.IsNullOrEmpty(column.Expression) AndAlso _
                                   row.GetParentRow(rel.RelationName) Is Nothing Then
                                    ' The fix follows the relation's delete rule. SetNull clears
                                    ' the key, Cascade and None delete the row, and SetDefault
                                    ' changes nothing and only beeps.
                                    If rel.ChildKeyConstraint.DeleteRule = Rule.SetNull Then
                                        row.BeginEdit()
                                        row(column.ColumnName) = DBNull.Value
                                        row.EndEdit()
                                        ' Table names are collected once each so only touched
                                        ' tables are saved below.
                                        If Not modifiedTables.Contains(tb.TableName) Then
                                            modifiedTables.Add(tb.TableName)
                                        End If
                                        writer.WriteLine(Now & " - Tabella: " & tb.TableName & " - Colonna: " & column.ColumnName & " - IdRiga:" & row.Item("id") & " - Vincolo: NULL")
                                    ElseIf rel.ChildKeyConstraint.DeleteRule = Rule.Cascade OrElse rel.ChildKeyConstraint.DeleteRule = Rule.None Then
                                        writer.WriteLine(Now & " - Tabella: " & tb.TableName & " - Colonna: " & column.ColumnName & " - IdRiga:" & row.Item("id") & " - Vincolo: ELIMINA")
                                        row.Delete()
                                        If Not modifiedTables.Contains(tb.TableName) Then
                                            modifiedTables.Add(tb.TableName)
                                        End If
                                    ElseIf rel.ChildKeyConstraint.DeleteRule = Rule.SetDefault Then
                                        Beep()
                                    End If
                                End If
                            Next
                        Next
                    Next
                    writer.Close()
                    ' A table is saved only if its name equals the name of a DataKeys member,
                    ' because the enum value is what UpdateCompany takes.
                    For Each i As Integer In [Enum].GetValues(GetType(DataProvider.DataKeys))
                        If modifiedTables.Contains([Enum].GetName(GetType(DataProvider.DataKeys), i)) Then
                            DataProvider.UpdateCompany(i, False)
                        End If
                    Next
                    ' Releases the loaded data after saving, since the load itself failed and must
                    ' be repeated.
                    DataProvider.Dispose()
                    If verbose Then
                        MessageBox.Show("Errore sui vincoli risolto.", "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    Return False
                Else
                    Beep()
                    MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End Try
    End Function

    ''' <summary>
    ''' Shows the description of the maintenance operation chosen in the combo box.
    ''' </summary>
    Private Sub cboOperazione_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOperazione.SelectedValueChanged
        Select Case cboOperazione.SelectedValue
            Case Operazioni.decimali
                lblDettaglio.Text = "I dati di contabilità (iva e libro giornale) verranno arrotondati a 2 demicali. Questo può risolvere delle incongruenze tra i saldi dei mastrini e i registri iva, oppure risolvere arrotondamenti sbagliati nei bilanci."
            Case Operazioni.vincoli
                lblDettaglio.Text = "Se l'azienda presenta un errore durante l'apertura (vincoli), l'utility è in grado di sistemare il problema, intervenendo direttamente sull'archivio."
            Case Operazioni.fatturati
                lblDettaglio.Text = "I dati di fatturato anno corrente/precendente dei clienti/fornitori verranno azzerati e ricalcolati."
            Case Operazioni.compatta
                lblDettaglio.Text = "Riparazione danni, soluzione di errore sui vincoli, compressione e ottimizzazione. Inoltre verranno rieseguiti tutti gli aggiornamenti delle precedenti versioni."
            Case Operazioni.giacenze
                lblDettaglio.Text = "Le giacenze dell'azienda saranno cancellate (azzerate). Questo comporta la cancellazione di tutti i movimenti di magazzino (movimenti e giornale di magazzino), eventuali inventari salvati e le giacenze degli articoli (giacenza, quantità impeganta, quantità ordinata, ecc)."
            Case Operazioni.costomedio
                lblDettaglio.Text = "Il costo medio di ogni articolo verrà ricalcolato in base a tutti i movimenti di magazzino."
            Case Operazioni.causaliiva
                lblDettaglio.Text = "Sostituisci una causale IVA nelle Anagrafiche, Articoli e Preferenze."
        End Select
    End Sub

    ''' <summary>
    ''' Builds an unopened connection for the company selected in cboAzienda, with the same path
    ''' layout and password handler as DeleteGiacenze. The caller must open and close it.
    ''' </summary>
    Private Function GetMyConnection() As TurboDB.TurboDBConnection
        Dim myConnection As New TurboDB.TurboDBConnection
        myConnection.ConnectionString = "Datasource=" & IO.Path.Combine(IO.Path.Combine(DataProvider.DatabasePath, cboAzienda.SelectedValue.ToString), "Company.tdbd") & ";Exclusive=False"
        AddHandler myConnection.PasswordNeeded, AddressOf PasswordNeeded
        Return myConnection
    End Function

#End Region

End Class
