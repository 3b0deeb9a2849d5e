' Removes every record dated before January 1 of the year picked in cboAnni from the open
' company's database, one area at a time (documents, accounting entries, stock movements,
' inventories, due dates, RiBa batches, F24 forms, cheques). Each Delete function takes the open
' connection, reads the ids of the old master rows, deletes or unlinks the dependent rows for each
' id, then deletes the master rows with one statement that uses the same date test. Each returns
' the Delete count for its master table, moves the progress bar through 0, 50, 80 and 100, and
' wraps any error in an ApplicationException that names the area. Changing company reloads the
' year list and the labels. The archive button asks for two confirmations before DoArchivia runs.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Text
Imports System.Windows.Forms
Imports Lanterex.Data
Imports FenviRia.TurboDB
Imports Janus.Windows.GridEX

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

#Region "Delete"
    ''' <summary>
    ''' Detaches or removes everything that points at old documents, then deletes the documents
    ''' themselves; the child tables must be handled first so no row is left pointing at a missing
    ''' document.
    ''' </summary>
    Private Function DeleteDocumenti(ByRef cn As TurboDBConnection) As Integer
        Try
            UpdateStatusLabel("Archiviazione Documenti...")
            lblStato.Refresh()
            UpdateProgressBar(0)
            'leggo gli id dei documenti da cancellare
            Dim dt As New companyDataSet.DocumentiDataTable
            ' The cutoff is the integer year stored as the combo value; the filter Data <
            ' '01/01/Y' keeps year Y and every later year. The final DELETE repeats the same
            ' condition, so it hits the same set as the ids read here, as long as nobody writes in
            ' between, which is what the exclusive-access prompt in btnArchivia_Click asks for.
            Dim da As New TurboDBDataAdapter(String.Format("SELECT Id FROM Documenti WHERE Data < '01/01/{0}'", cboAnni.SelectedValue.ToString), cn)
            da.Fill(dt)
            ' One command object serves every statement in the method; only CommandText changes
            ' between executions.
            Dim cmd As New TurboDBCommand(cn)
            UpdateProgressBar(50)
            ' With no old documents the loop is skipped and the final DELETE reports zero rows.
            For Each drDoc As companyDataSet.DocumentiRow In dt.Rows
                'prima le FattureElettroniche 
                cmd.CommandText = "DELETE FROM FattureElettroniche WHERE IdDocumento = " & drDoc.Id.ToString()
                cmd.ExecuteNonQuery()
                'prima le SpeseDocumenti 
                cmd.CommandText = "DELETE FROM SpeseDocumenti WHERE IdDocumento = " & drDoc.Id.ToString()
                cmd.ExecuteNonQuery()
                'poi le righe del documento
                cmd.CommandText = "DELETE FROM Righe WHERE IdDocumento = " & drDoc.Id.ToString()
                cmd.ExecuteNonQuery()
                'togliamo i riferimenti alle righe degli ordini cancellati
                cmd.CommandText = "UPDATE Righe SET IdOrdine = NULL, IdRigaOrdine = NULL WHERE IdOrdine = " & drDoc.Id.ToString()
                cmd.ExecuteNonQuery()
                'togliamo i riferimenti alle registrazioni contabili associate a questo documento
                cmd.CommandText = "UPDATE RegistrazioniContabili SET IdDocumento = NULL WHERE IdDocumento = " & drDoc.Id.ToString()
                ' Accounting entries, due dates and stock movements are unlinked rather than
                ' deleted here, because they are archived by their own functions under their own
                ' date columns.
                cmd.ExecuteNonQuery()
                'togliamo i riferimenti dalle scadenze associate a questo documento
                cmd.CommandText = "UPDATE Scadenze SET IdDocumento = NULL WHERE IdDocumento = " & drDoc.Id.ToString()
                cmd.ExecuteNonQuery()
                'togliamo i riferimenti dai movimenti associati
                cmd.CommandText = "UPDATE Movimenti SET IdDocumento = NULL WHERE IdDocumento = " & drDoc.Id.ToString()
                cmd.ExecuteNonQuery()
            Next
            UpdateProgressBar(80)

            'cancello i documenti
            cmd.CommandText = String.Format("DELETE FROM Documenti WHERE Data < '01/01/{0}'", cboAnni.SelectedValue.ToString)
            UpdateProgressBar(100)
            ' The result counts only Documenti rows, not the child rows removed in the loop.
            Return cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' Statements that already ran stay applied, because no transaction is opened in this
            ' method.
            Throw New ApplicationException("Errore durante l'archiviazione dei Documenti", ex)
        End Try
    End Function

    ''' <summary>
    ''' Deletes old accounting entries with their VAT summary rows and detail rows, after a check
    ''' that can stop the whole step.
    ''' </summary>
    Private Function DeleteRegistrazioni(ByRef cn As TurboDBConnection) As Integer
        Try
            lblStato.Text = "Registrazioni contabili..."
            UpdateProgressBar(0)
            'controllo eventuali registrazioni di apertura successive a quelle da
            'cancellare
            Dim cmd As New TurboDBCommand(cn)
            ' Counts entries of operation type 1 dated on or after the cutoff, which the comment
            ' above calls opening entries for the period that is kept.
            cmd.CommandText = String.Format("SELECT COUNT(*) FROM RegistrazioniContabili WHERE DATA >= '01/01/{0}' AND TipoOperazione = {1}", _
                                            cboAnni.SelectedValue.ToString, 1)
            Dim conteggio As Integer = CType(cmd.ExecuteScalar, Integer)

            ' With none found the user is warned; the second button (No) is the default, and
            ' answering No returns 0 without deleting anything.
            If conteggio = 0 Then
                'se non sono presenti si dà un messaggio all'utente nella forma
                ' "le registrazioni di apertura non possono essere archiviate prima
                'del <data>. Eliminare comunque tutte le registrazioni (anche quelle 
                Dim msg As String = "RIMOZIONE SCRITTURE CONTABILI" & vbLf & vbLf & _
                                    String.Format("Non ci sono scritture di apertura contabile nel periodo che si desidera mantenere ({0}). ", cboAnni.Text) & _
                                    "Per evitare possibili problemi alla contabilità si consiglia di non rimuovere le registrazioni contabili precedenti."
                Dim ris As DialogResult = MessageBox.Show(msg & vbLf & vbLf & "Rimuovere comunque le scritture contabili precedenti (sconsigliato)?", _
                                                          "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If ris = Windows.Forms.DialogResult.No Then Return 0
            End If
            'leggo gli id delle registrazioni da cancellare
            Dim dt As New companyDataSet.RegistrazioniContabiliDataTable
            Dim da As New TurboDBDataAdapter(String.Format("SELECT Id FROM RegistrazioniContabili WHERE Data < '01/01/{0}'", _
                                                           cboAnni.SelectedValue.ToString), cn)
            da.Fill(dt)
            UpdateProgressBar(50)
            'cancello prima il CastellettoIVA poi RegistrazioniContabiliDettagli poi RegistrazioniContabili
            For Each drReg As companyDataSet.RegistrazioniContabiliRow In dt.Rows
                'prima il castelletto IVA
                cmd.CommandText = "DELETE FROM CastellettoIVA WHERE IdRegistrazioneContabile = " & drReg.Id.ToString()
                cmd.ExecuteNonQuery()
                'prima i collegamenti ai dettagli di registrazione
                cmd.CommandText = "DELETE FROM RegistrazioniContabiliDettagli WHERE IdRegistrazione = " & drReg.Id.ToString()
                cmd.ExecuteNonQuery()

                'togliamo i riferimenti alle registrazioni contabili associate a questo documento
                cmd.CommandText = "UPDATE Scadenze SET IdRegistrazioneContabile = NULL WHERE IdRegistrazioneContabile = " & drReg.Id.ToString()
                cmd.ExecuteNonQuery()
            Next
            UpdateProgressBar(80)

            ' Runs only after the loop has emptied every child table for these ids.
            cmd.CommandText = String.Format("DELETE FROM RegistrazioniContabili WHERE Data < '01/01/{0}'", cboAnni.SelectedValue.ToString)
            UpdateProgressBar(100)
            Return cmd.ExecuteNonQuery()

        Catch ex As Exception
            Throw New ApplicationException("Errore durante l'archiviazione delle Registrazioni Contabili", ex)
        End Try
    End Function

    ''' <summary>
    ''' Deletes old stock movements and their warehouse journal lines, after a check on fiscal
    ''' inventories.
    ''' </summary>
    Private Function DeleteMovimenti(ByRef cn As TurboDBConnection) As Integer
        Try
            UpdateStatusLabel("Movimenti merci...")
            UpdateProgressBar(0)

            Dim cmd As New TurboDBCommand(cn)
            ' Counts fiscal inventories dated on or after the cutoff; with none, stock levels
            ' after archiving would have no fiscal starting point, so the user must confirm
            ' (default No, which returns 0).
            cmd.CommandText = String.Format("SELECT COUNT(*) FROM Inventari WHERE DATA >= '01/01/{0}' AND IsFiscale = True", cboAnni.SelectedValue.ToString)
            Dim conteggio As Integer = CType(cmd.ExecuteScalar, Integer)

            If conteggio = 0 Then
                'se non sono presenti si dà un messaggio all'utente
                Dim msg As String = "RIMOZIONE MOVIMENTI" & vbLf & vbLf & _
                                    String.Format("Non sono stati elaborati inventari fiscali successivi ai movimenti di merce che si desidera archiviare. ", cboAnni.Text) & _
                                    "E' consigliabile elaborare un inventario fiscale in data successiva ai movimenti da archiviare al fine di evitare problemi nell'elaborazione delle giacenze e degli inventari."
                Dim ris As DialogResult = MessageBox.Show(msg & vbLf & vbLf & "Rimuovere comunque i movimenti merce non contabilizzati con un inventario fiscale (sconsigliato)?", _
                                                          "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If ris = Windows.Forms.DialogResult.No Then Return 0
            End If
            'leggo gli id dei Movimenti da cancellare
            Dim dt As New companyDataSet.MovimentiDataTable
            Dim da As New TurboDBDataAdapter(String.Format("SELECT Id FROM Movimenti WHERE Data < '01/01/{0}'", cboAnni.SelectedValue.ToString), cn)
            da.Fill(dt)
            UpdateProgressBar(50)
            'cancello prima le voci del Giornale di Magazzino associate al Movimento
            For Each drMovimento As companyDataSet.MovimentiRow In dt.Rows
                cmd.CommandText = "DELETE FROM GiornaleMagazzino WHERE IdMovimento = " & drMovimento.Id.ToString()
                cmd.ExecuteNonQuery()
            Next
            UpdateProgressBar(80)

            cmd.CommandText = String.Format("DELETE FROM Movimenti WHERE Data < '01/01/{0}'", cboAnni.SelectedValue.ToString)
            UpdateProgressBar(100)
            Return cmd.ExecuteNonQuery()

        Catch ex As Exception
            Throw New ApplicationException("Errore durante l'archiviazione dei Movimenti merci", ex)
        End Try
    End Function

    ''' <summary>
    ''' Deletes old inventories with their detail lines, guarded by the same fiscal-inventory count
    ''' as DeleteMovimenti.
    ''' </summary>
    Private Function DeleteInventari(ByRef cn As TurboDBConnection) As Integer
        Try
            UpdateStatusLabel("Archiviazione Inventari...")
            UpdateProgressBar(0)
            Dim cmd As New TurboDBCommand(cn)
            cmd.CommandText = String.Format("SELECT COUNT(*) FROM Inventari WHERE DATA >= '01/01/{0}' AND IsFiscale = True", cboAnni.SelectedValue.ToString)
            Dim conteggio As Integer = CType(cmd.ExecuteScalar, Integer)

            ' Answering No returns 0 and leaves inventories untouched.
            If conteggio = 0 Then
                'se non sono presenti si dà un messaggio all'utente
                Dim msg As String = "RIMOZIONE INVENTARI" & vbLf & vbLf & _
                                    String.Format("Non sono stati elaborati inventari fiscali successivi a quelli da archiviare. ", cboAnni.Text) & _
                                    "E' consigliabile elaborare un inventario fiscale in data successiva agli inventari da archiviare al fine di evitare problemi nell'elaborazione delle giacenze e degli inventari."
                Dim ris As DialogResult = MessageBox.Show(msg & vbLf & vbLf & "Rimuovere comunque gli inventari, anche in assenza di inventari fiscali successivi (sconsigliato)?", _
                                                          "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If ris = Windows.Forms.DialogResult.No Then Return 0
            End If
            'leggo gli id degli Inventari da cancellare
            Dim dt As New companyDataSet.InventariDataTable
            Dim da As New TurboDBDataAdapter(String.Format("SELECT Id FROM Inventari WHERE Data < '01/01/{0}'", cboAnni.SelectedValue.ToString), cn)
            da.Fill(dt)
            UpdateProgressBar(50)
            'cancello prima i dettagli associati all'Inventario
            For Each drInventario As companyDataSet.InventariRow In dt.Rows
                ' Detail lines go first so none is left pointing at a deleted inventory.
                cmd.CommandText = "DELETE FROM DettagliInventario WHERE IdInventario = " & drInventario.Id.ToString()
                cmd.ExecuteNonQuery()
            Next
            UpdateProgressBar(80)

            cmd.CommandText = String.Format("DELETE FROM Inventari WHERE Data < '01/01/{0}'", cboAnni.SelectedValue.ToString)
            UpdateProgressBar(100)
            Return cmd.ExecuteNonQuery()

        Catch ex As Exception
            Throw New ApplicationException("Errore durante l'archiviazione degli Inventari", ex)
        End Try
    End Function

    ''' <summary>
    ''' Deletes due dates by their due date (DataScadenza), not by any creation date.
    ''' </summary>
    Private Function DeleteScadenze(ByRef cn As TurboDBConnection) As Integer
        Try
            Dim cmd As New TurboDBCommand(cn)
            UpdateStatusLabel("Archiviazione Scadenze...")
            UpdateProgressBar(0)
            'leggo gli id delle scadenze da cancellare
            Dim dt As New companyDataSet.ScadenzeDataTable
            Dim da As New TurboDBDataAdapter(String.Format("SELECT Id FROM Scadenze WHERE DataScadenza < '01/01/{0}'", cboAnni.SelectedValue.ToString), cn)
            da.Fill(dt)
            UpdateProgressBar(50)

            'tolgo prima i riferimenti dalle registrazioni contabili dettagli, quindi cancello le scadenze
            For Each drScadenza As companyDataSet.ScadenzeRow In dt.Rows
                'togliamo i riferimenti alle registrazioni contabili associate a questo documento
                cmd.CommandText = "UPDATE RegistrazioniContabiliDettagli SET IdScadenza = NULL WHERE IdScadenza = " & drScadenza.Id.ToString()
                cmd.ExecuteNonQuery()
            Next
            UpdateProgressBar(80)

            cmd.CommandText = String.Format("DELETE FROM Scadenze WHERE DataScadenza < '01/01/{0}'", cboAnni.SelectedValue.ToString)
            UpdateProgressBar(100)
            Return cmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw New ApplicationException("Errore durante l'archiviazione delle Scadenze", ex)
        End Try
    End Function

    ''' <summary>
    ''' Deletes old RiBa batches except those still holding a due date that falls in the period
    ''' being kept.
    ''' </summary>
    Private Function DeleteDistinte(ByRef cn As TurboDBConnection) As Integer
        Try
            Dim cmd As New TurboDBCommand(cn)
            UpdateStatusLabel("Archiviazione Distinte...")
            UpdateProgressBar(0)
            'leggo gli id delle distinte da archiviare
            Dim dt As New companyDataSet.DistinteRiBaDataTable
            Dim da As New TurboDBDataAdapter(String.Format("SELECT Id FROM DistinteRiba WHERE DataPresentazione < '01/01/{0}'", cboAnni.SelectedValue.ToString), cn)
            da.Fill(dt)
            UpdateProgressBar(50)

            'identifichiamo le distinte associate a eventuali scadenze da non archiviare
            Dim distinteDaArchiviare As New Collection

            'verifichiamo ogni distinta da archiviare
            For Each drDistinta As companyDataSet.DistinteRiBaRow In dt.Rows
                'se la distinta e' associata a qualche scadenza ancora attiva
                cmd.CommandText = "SELECT COUNT(*) FROM Scadenze WHERE IdDistinta = " & drDistinta.Id.ToString() & " AND DataScadenza >='01/01/" & cboAnni.SelectedValue.ToString() & "'"
                Dim conteggio As Integer = CInt(cmd.ExecuteScalar)
                If conteggio = 0 Then
                    'la distinta è da eliminare
                    cmd.CommandText = "UPDATE Scadenze SET IdDistinta = NULL WHERE IdDistinta = " & drDistinta.Id.ToString()
                    cmd.ExecuteNonQuery()
                Else
                    distinteDaArchiviare.Add(drDistinta.Id)
                End If
            Next
            UpdateProgressBar(80)

            'costruisco la seconda parte della stringa sql per cancellare le distinte eliminabili
            Dim sb As New System.Text.StringBuilder
            ' Each kept id adds an exclusion; for the example the statement ends in "... AND
            ' Id<>7", so only batch 9 is deleted. With no kept ids the suffix is empty and every
            ' batch before the cutoff is deleted.
            For Each distintaDaArchiviare As Integer In distinteDaArchiviare
                sb.Append(" AND Id<>" & distintaDaArchiviare.ToString())
            Next
            'costruisco la stringa sql per cancellare le distinte eliminabili
            Dim sql As String = String.Format("DELETE FROM DistinteRiBa WHERE DataPresentazione < '01/01/{0}'", cboAnni.SelectedValue.ToString)
            'eventualmente aggiungo la variante
            sql = sql & sb.ToString
            cmd.CommandText = sql
            UpdateProgressBar(100)
            Return cmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw New ApplicationException("Errore durante l'archiviazione delle Distinte RiBa", ex)
        End Try
    End Function

    ''' <summary>
    ''' Deletes old F24 forms by payment date, removing each form's Tributi rows before the forms.
    ''' </summary>
    Private Function DeleteF24(ByRef cn As TurboDBConnection) As Integer
        Try
            Dim cmd As New TurboDBCommand(cn)
            UpdateStatusLabel("Archiviazione F24...")
            UpdateProgressBar(0)
            'leggo gli id dei modelli F24 da cancellare
            Dim dt As New companyDataSet.ModelliF24DataTable
            Dim da As New TurboDBDataAdapter(String.Format("SELECT Id FROM ModelliF24 WHERE DataVersamento < '01/01/{0}'", cboAnni.SelectedValue.ToString), cn)
            da.Fill(dt)
            UpdateProgressBar(50)

            'cancello prima i tributi, quindi i modelli F24
            For Each drf24 As companyDataSet.ModelliF24Row In dt.Rows
                'prima i tributi 
                cmd.CommandText = "DELETE FROM Tributi WHERE IdModello = " & drf24.Id.ToString()
                cmd.ExecuteNonQuery()
            Next
            UpdateProgressBar(80)

            cmd.CommandText = String.Format("DELETE FROM ModelliF24 WHERE DataVersamento < '01/01/{0}'", cboAnni.SelectedValue.ToString)
            UpdateProgressBar(100)
            Return cmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw New ApplicationException("Errore durante l'archiviazione degli F24", ex)
        End Try
    End Function

    ''' <summary>
    ''' Cheques have no dependent rows here, so one DELETE by cheque date is enough and the bar
    ''' jumps straight from 0 to 100.
    ''' </summary>
    Private Function DeleteAssegni(ByRef cn As TurboDBConnection) As Integer
        Try
            Dim cmd As New TurboDBCommand(cn)
            UpdateStatusLabel("Archiviazione Assegni...")
            UpdateProgressBar(0)
            cmd.CommandText = String.Format("DELETE FROM Assegni WHERE DataAssegno < '01/01/{0}'", cboAnni.SelectedValue.ToString)
            UpdateProgressBar(100)
            Return cmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw New ApplicationException("Errore durante l'archiviazione degli Assegni", ex)
        End Try
    End Function


#End Region

    ''' <summary>
    ''' Refresh repaints at once, so each step shows while the synchronous database calls that
    ''' follow keep the thread busy.
    ''' </summary>
    Private Sub UpdateProgressBar(ByVal value As Integer)
        barProgress.Value = value
        barProgress.Refresh()
    End Sub

    Private Sub cboAzienda_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboAzienda.SelectedIndexChanged
        ' The year list is reloaded for the new company first, so the labels (and the name of the
        ' copy made before archiving) use its selected year.
        LoadComboAnni()
        ' Reads the year just selected by LoadComboAnni, so it must run after it.
        SetArchiviaLabelsText()
    End Sub

    ''' <summary>
    ''' Builds the copy name shown to the user and quoted in the archive confirmation, and the
    ''' caption that states the cutoff year.
    ''' </summary>
    Private Sub SetArchiviaLabelsText()
        ' With no year in the list (every document falls in one year), there is no year to show.
        If cboAnni.SelectedValue Is Nothing Then
            lblNomeCopia.Text = String.Empty
            lblArchiviaDati.Text = String.Empty
            Return
        End If
        ' Gives "<company> - Copia pre <year>", the year being the first one kept.
        lblNomeCopia.Text = cboAzienda.Text & " - Copia pre " & cboAnni.SelectedValue.ToString()
        ' The first four characters of an item text such as "<year> e successivi" are the year
        ' digits.
        lblArchiviaDati.Text = "Dati da archiviare per gli anni precedenti al " & cboAnni.Text.Substring(0, 4)
    End Sub

    Private Sub UpdateStatusLabel(ByVal text As String)
        lblStato.Text = text
        lblStato.Refresh()
    End Sub

    ''' <summary>
    ''' Fills cboAnni with the years that can be chosen as the first year to keep, newest first,
    ''' from the dates of the oldest and newest documents.
    ''' </summary>
    Private Sub LoadComboAnni()
        Dim cn As TurboDBConnection = GetMyConnection()
        cn.Open()
        Dim cmd As New TurboDBCommand(cn) With {.CommandText = "SELECT TOP 1 Data FROM Documenti ORDER BY Data DESC"}
        'anno dell'ultimo documento
        Dim risultato As Object = cmd.ExecuteScalar()
        Dim annoMax As Integer
        If IsDate(risultato) Then
            ' One is subtracted so the newest year that can be offered is the one before the
            ' newest document; choosing it keeps that year and the newest one.
            annoMax = CDate(risultato).Year - 1
        End If
        'anno del primo documento
        cmd.CommandText = "SELECT TOP 1 Data FROM Documenti ORDER BY Data ASC"
        risultato = cmd.ExecuteScalar()
        Dim annoMin As Integer
        If IsDate(risultato) Then
            annoMin = CDate(risultato).Year
        End If
        ' Cleared first so a change of company replaces the list instead of extending it.
        cboAnni.Items.Clear()
        ' Example: oldest document in year N, newest in N+3, gives items N+2, N+1 and N. If all
        ' documents fall in year N, the start (N-1) is below the end (N) and nothing is added.
        For anno As Integer = annoMax To annoMin Step -1
            cboAnni.Items.Add(anno.ToString() & " e successivi", anno)
        Next
        If cboAnni.Items.Count > 0 Then
            ' The newest offered year becomes the default, which archives the most data.
            cboAnni.SelectedIndex = 0
        End If
        cn.Close()
    End Sub

    ''' <summary>
    ''' Needs two positive answers, Yes to the data-loss warning and then OK to the exclusive-access
    ''' notice, before DoArchivia runs; either refusal shows the same cancellation message.
    ''' </summary>
    Private Sub btnArchivia_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnArchivia.Click
        ' The copy name comes from lblNomeCopia, so it reflects whatever SetArchiviaLabelsText
        ' last wrote.
        Dim msg As String = String.Format("Questa operazione eliminerà definitavemente i dati selezionati dall'azienda '{0}'." & vbLf, cboAzienda.Text) & _
                            vbLf & "I DATI SARANNO IRRECUPERABILI" & vbLf & vbLf & _
                            String.Format("Per consentire comunque la consultazione dei dati cancellati e per maggior sicurezza, prima di procedere verrà creata una copia dell'intera azienda. Al duplicato verrà dato nome '{0}'.", lblNomeCopia.Text) & _
                            vbLf & vbLf & "Vuoi procedere con l'archiviazione dei dati? "
        If MessageBox.Show(msg, "Conferma archiviazione", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            If MessageBox.Show("Prima di avviare l'archiviazione è importante assicurarsi che nessuno stia accedendo agli archivi e che il gestionale Lanterex non sia in esecuzione su nessuno dei computer della rete." & vbLf & _
                               vbLf & "Premere OK per avviare l'archiviazione dei dati, oppure Annulla.", _
                               "Accesso esclusivo", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK Then
                DoArchivia()
            Else
                MessageBox.Show("Archiviazione annullata dall'utente.", "Archiviazione annullata", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show("Archiviazione annullata dall'utente.", "Archiviazione annullata", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer-created components are disposed only on an explicit Dispose call, not from the
        ' finaliser path, before the base form releases its own resources.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
