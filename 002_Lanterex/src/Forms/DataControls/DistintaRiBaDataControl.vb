#Region " Option "

Option Strict On
Option Explicit On

#End Region

#Region " Imports "

Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Data.DataProvider.DataKeys
Imports Lanterex.Tools
Imports Lanterex.Tools.Contabilità
Imports Janus.Windows.GridEX
Imports System.Windows.Forms

#End Region

Namespace Forms.DataControls
Public Class DistintaRiBaDataControl
    Inherits DataControl

#Region " Constructors "

    Public Sub New()
        MyBase.New()

        ' La chiamata è richiesta da Progettazione Windows Form
        InitializeComponent()

        ' imposto le etichette dei campi
        Distinta.panelGrid.Text = "Distinte"
        Distinta.panelViews.Text = "Viste su distinte"

        ' inerisco una procedura quando si elimina
        AddHandler Distinta.GridEX.DeletingRecords, AddressOf Me.OnGridRecordsDeleting

        ' collego la griglia alla sorgente dati
        Distinta.SetDataBinding(Lanterex.Tools.Contabilità.DistinteRiBa.Distinte, "RiBa")

        ' imposto le proprietà della griglia
        With Distinta.GridEX
            ' inibisco l'ordinamento simultaneo di tutte le colonne
            .AutomaticSort = False

            ' nascondo il groupbox dei raggruppamenti
            .GroupByBoxVisible = False

            ' consento modifica e aggiunta, non l'eliminazione diretta
            .AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
            .AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
            .AllowDelete = Janus.Windows.GridEX.InheritableBoolean.False

            ' imposto l'aspetto dei gruppi
            .GroupRowVisualStyle = GroupRowVisualStyle.UseControlStyle
            .ExpandableGroups = InheritableBoolean.True

            ' questo fa si che le modifiche vengano aggiornate via via
            ' e permette anche l'aggiunta di nuovi record senza
            ' bisogno di confermare
            .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate

            ' visualizzo i suggerimenti
            .CellToolTip = Janus.Windows.GridEX.CellToolTip.CellToolTip

            ' imposto la posizione della riga nuova
            .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow

            ' quando l'utente fa click dentro una cella di un record
            ' mentre è selezionato un'altro elemento in griglia
            ' allora la cella sarà editabile soltanto al secondo click
            .DelayEditionOnClick = False

            ' consento di editare direttamente senza premere F2
            ' se il dataview accetta modifiche
            .AutoEdit = True

            ' tasto enter
            .EnterKeyBehavior = EnterKeyBehavior.NextCell
        End With
    End Sub

#End Region

    ''' <summary>
    ''' Rebuilds the bank drop-down with exactly four columns: the retrieved structure is cleared
    ''' and the columns are added by hand. Bindings are added before the base call.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()
        With cboBanca
            ' assegno la feature
            .Feature = Feature.Features(Lanterex.Features.ExtendedList.Banche)

            ' imposto le proprietà
            .DisplayMember = "Nome"

            ' imposto le proprietà della griglia
            With .DropDownList
                ' ricostruisco la struttura
                .RetrieveStructure()

                ' centro le intestazioni delle colonne
                .HeaderFormatStyle.TextAlignment = TextAlignment.Center

                ' cancello le colonne
                .Columns.Clear()

                ' aggiungo le colonne manualmente
                Dim col As GridEXColumn

                ' nome
                col = New GridEXColumn
                col.Key = "Nome"
                col.Caption = "Nome"
                col.DataMember = "Nome"
                .Columns.Add(col)

                ' auto size
                .AutoSizeColumns()

                ' ABI
                col = New GridEXColumn
                col.Key = "ABI"
                col.Caption = "ABI"
                col.DataMember = "ABI"
                .Columns.Add(col)

                ' auto size
                .AutoSizeColumns()

                ' CAB
                col = New GridEXColumn
                col.Key = "CAB"
                col.Caption = "CAB"
                col.DataMember = "CAB"
                .Columns.Add(col)

                ' auto size
                .AutoSizeColumns()

                ' conto corrente
                col = New GridEXColumn
                col.Key = "CC"
                col.Caption = "CC"
                col.DataMember = "CC"
                .Columns.Add(col)

                ' auto size
                .AutoSizeColumns()
            End With
        End With

        AddBinding(cboBanca, "Value", "IdBanca")
        AddBinding(cboDataPresentazione, "BindableValue", "DataPresentazione")
        AddBinding(cboStatoDistinta, "SelectedValue", "StatoDistinta")
        AddBinding(chkAccorpa, "BindableValue", "IsAccorpata")
        AddBinding(chkContabilità, "BindableValue", "IsContabilità")
        AddBinding(editNumero, "Value", "NumeroDisposizioni")
        AddBinding(editTotale, "Value", "TotaleDistinta")

        MyBase.OnDataSourceChanged()
    End Sub

    ''' <summary>
    ''' Rebuilds the in-memory batch from the child instalments of the newly current row.
    ''' </summary>
    Protected Overrides Sub CurrentRowChanged(ByVal row As System.Data.DataRowView)
        MyBase.CurrentRowChanged(row)

        'memorizzo nella variabile interna la distinta
        Dim view As DataView = row.CreateChildView("FK_DistinteRiBa_Scadenze")

        'ricostruisco l'array con gli elementi della distinta
        Contabilità.DistinteRiBa.NumeroDisposizioni = 0
        Contabilità.DistinteRiBa.TotaleDistinta = 0D

        Contabilità.DistinteRiBa.ClearRiBa()
        ' IdRiBa is set before the fill loop.
        Contabilità.DistinteRiBa.IdRiBa = CInt(row.Item("Id"))

        For Each ScadenzaRow As DataRowView In view
            Contabilità.DistinteRiBa.FillRiBa(ScadenzaRow)
        Next

        SetRiBa()

        ' Runs after SetRiBa, so the state recorded here already includes any merging; UndoChanges
        ' goes back through Reject.
        Contabilità.DistinteRiBa.Accept()
    End Sub

    Private Sub OnGridRecordsDeleting(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

        ' Deleting is refused while instalments are merged, and the grid's delete is cancelled in
        ' that case too.
        If chkAccorpa.CheckState <> Windows.Forms.CheckState.Checked Then

            'inizializzo un array con gli elementi da eliminare
            Dim deletedScadenze As New ArrayList

            ' The Ids are gathered first, so the deletions below run over a fixed list rather than
            ' over the grid's selection.
            For Each gridRow As Janus.Windows.GridEX.GridEXSelectedItem In Distinta.GridEX.SelectedItems
                deletedScadenze.Add(DirectCast(gridRow.GetRow.DataRow, DataRowView)("Id"))
            Next

            'ordino il data view in modo crescente
            DirectCast(Distinta.GridEX.DataSource, DataView).Sort = "Id ASC"

            For Each id As Integer In deletedScadenze
                'elimino ogni elemento scelto
                Contabilità.DistinteRiBa.Delete(id)
            Next


            ' The grid's own delete is cancelled because the rows are removed through
            ' DistinteRiBa.Delete; SetRiBa then rebuilds the grid, count and total from
            ' DistinteRiBa.
            e.Cancel = True

            SetRiBa()
        Else
            GenericTools.ShowMessage("Per eliminare una scadeza, occorre non accorpare la distinta ri.ba.", Lanterex.Tools.GenericTools.MessageType.WarningMessage, True)
            e.Cancel = True
        End If

    End Sub

    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
        If Not deleting Then
            ' Instalments are linked to the current batch Id, then the batch and its due dates are
            ' saved (the batch first, as their parent); deletion goes to the base class instead.
            Contabilità.DistinteRiBa.SaveScadenze(CInt(Feature.CurrentRow("Id")))

            GenericTools.UpdateCompany(DataKeys.DistinteRiBa, DataKeys.Scadenze)
        Else
            MyBase.UpdateChanges(deleting)
        End If
    End Sub

    ''' <summary>
    ''' Imposta quale distinta valorizzare
    ''' </summary>
    ''' <param name="rows"></param>
    ''' <remarks></remarks>
    Friend Sub AddDistinta(ByVal rows() As GridEXRow)

        'imposto l'ID della riba
        Contabilità.DistinteRiBa.IdRiBa = CInt(Feature.CurrentRow("Id"))

        For Each row As GridEXRow In rows
            'aggiungo una scadenza
            Contabilità.DistinteRiBa.FillRiBa(DirectCast(row.DataRow, DataRowView))
        Next

        'consento di cliccare sulla checkbox
        chkAccorpa.AutoCheck = True

        ' imposto rie.ba., totale ecc.
        SetRiBa()
    End Sub

    Friend Overrides Sub UndoChanges()
        Contabilità.DistinteRiBa.Reject()

        SetRiBa()

        MyBase.UndoChanges()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        cboStatoDistinta.ReadOnly = Not AllowEdit
        cboDataPresentazione.ReadOnly = Not AllowEdit
        cboBanca.ReadOnly = Not AllowEdit

        ' consento il click sulla checkbox
        chkAccorpa.AutoCheck = AllowEdit

        ' non consento di modificare
        cboBanca.ReadOnly = Not AllowEdit
    End Sub

    Friend Overrides Function ValidateData() As Boolean

        ' valido il nome
        If Me.cboBanca.Value Is DBNull.Value Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.cboBanca.Focus()
            Return False
        End If

        ' accetto tutto
        Return True

    End Function

    Public Overrides ReadOnly Property DisplayField() As String
        Get
            ' The number of instalments is the field used to display a batch.
            Return "NumeroDisposizioni"
        End Get
    End Property

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If Me.UseTabBackground Then
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Button
        Else
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click

        ' Adding is refused while merged, because the exclusion filter is built from the grid's
        ' Ids.
        If chkAccorpa.CheckState <> Windows.Forms.CheckState.Checked Then
            Cursor.Current = Cursors.WaitCursor

            Dim f As New ScadenzeInDistinta
            With f

                'imposto il data control
                .DataControl = Me

                'inizializzo una variabile che servirà per visualizzare le scadenze
                Dim qf As String = ""

                'scorro le righe della griglia(visualizzata) e aggiungo al filtro
                'le variabili per visualizzare gli altri elementi
                For Each Riga As Janus.Windows.GridEX.GridEXRow In Distinta.GridEX.GetRows
                    ' The filter hides instalments already in the batch: Ids 5 and 9 give "Id <> 5
                    ' and Id <> 9" once the trailing " and " (5 characters) is cut. An empty grid
                    ' leaves the filter empty.
                    qf &= "Id <> " & Riga.Cells("Id").Text & " and "
                Next

                'rimuovo l'ultimo " and "
                If qf <> "" Then qf = qf.Remove(qf.Length - 5, 5)

                'imposto il filtro
                .SetBinding(qf)

                ' The cursor is reset before the modal dialog opens.
                Cursor.Current = Cursors.Default
                'visualizzo gli elementi della RiBa
                .ShowDialog()
            End With
            f.Dispose()

        Else
            GenericTools.ShowMessage("Per aggiungere una scadenza, occorre non accorpare la distinta ri.ba.", Lanterex.Tools.GenericTools.MessageType.WarningMessage, True)
        End If
    End Sub

    Private Sub chkAccorpa_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAccorpa.CheckStateChanged

        If AllowEdit Then
            ' With no source or no rows the user cannot toggle merging.
            If Me.Distinta.GridEX.DataSource Is Nothing OrElse CType(Me.Distinta.GridEX.DataSource, System.Data.DataView).Count = 0 Then
                'visto che non avevo caricato una distinta
                'non consento di accorpare/separare le scandeze
                chkAccorpa.AutoCheck = False
            Else
                'consento il click sulla checkbox
                chkAccorpa.AutoCheck = True

                SetRiBa()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the merge setting to DistinteRiBa and shows it in the grid. Count and total are
    ''' always refreshed afterwards.
    ''' </summary>
    Private Sub SetRiBa()
        'imposto la distinta in base allo stato della checkbox
        'che mi dice se accorpare o meno le scadenze della distinta
        If chkAccorpa.CheckState = Windows.Forms.CheckState.Checked Then

            'accorpo gli elementi della distinta
            Contabilità.DistinteRiBa.IsAccorpamento = True
            ' The merge runs before the grid is rebound, so the grid shows the merged rows.
            Contabilità.DistinteRiBa.AccorpaRiBa()
            Distinta.GridEX.DataSource = Contabilità.DistinteRiBa.Distinte

        Else

            'separo gli elementi della distinta
            Contabilità.DistinteRiBa.IsAccorpamento = False
            Distinta.GridEX.DataSource = Contabilità.DistinteRiBa.Distinte

            'ricarico la sorgente
            'in questo modo evito che se é stata caricata una scadenza
            'con due righe e che ora viene accorpata in una sola riga
            'che questa sia ancora visibile
            Distinta.GridEX.Refetch()

        End If
        ' These values come from DistinteRiBa, not from the bound columns.
        editTotale.Value = Contabilità.DistinteRiBa.TotaleDistinta
        editNumero.Value = Contabilità.DistinteRiBa.NumeroDisposizioni

    End Sub


#Region " Distinta su file "
    Private Sub btnEsporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsporta.Click
        ' Export needs at least one row and a presentation date; otherwise the panel only beeps.
        If Me.Distinta.GridEX.DataSource IsNot Nothing AndAlso CType(Me.Distinta.GridEX.DataSource, DataView).Count > 0 _
            AndAlso Me.cboDataPresentazione.BindableValue IsNot DBNull.Value Then

            ' The default name joins day, month and year with no separators or padding.
            SalvaFile.FileName = "Distinta" & Now.Day & Now.Month & Now.Year
            SalvaFile.ShowDialog()
        Else
            Beep()
        End If
    End Sub
    Private Sub SalvaFile_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SalvaFile.FileOk
        ' CBool of a CheckState is False only for Unchecked, so Indeterminate is exported as
        ' merged. The first row of the creditor institution data is used, so that data must hold
        ' at least one row.
        Dim obj As New ExportRiBa(CType(Me.Distinta.GridEX.DataSource, DataView), _
                                  Me.SalvaFile.FileName, _
                                  CBool(Me.chkAccorpa.CheckState), _
                                  Me.cboBanca.CurrentRow, _
                                  (CType(GenericTools.DataProvider.GetData(DataKeys.Preferenze), System.Data.DataView))(0), _
                                  CDate(Me.cboDataPresentazione.BindableValue), _
                                  CShort(Me.editNumero.Value), _
                                  chkCR.Checked)

        If obj.Export() Then
            MessageBox.Show("Distinta esportata correttamente nel file " & SalvaFile.FileName, "Esportazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Errore di esportazione", "Esportazione", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
#End Region
End Class
End Namespace
