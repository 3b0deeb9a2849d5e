' Reads a balance type, a detail level, a selection and a cut-off date from combo boxes and stores
' them as a single row in the table behind Feature.DataSource. It passes that row to
' Bilanci.Elabora and shows two of the resulting Bilanci tables side by side in GridEX1 and
' GridEX2. The command bar drives each run: the Bilancio command recomputes at once, while
' Chiusura first opens the annual closing dialog and recomputes only if it returns OK. The grid
' layout is rebuilt after each run from whichever table pair was chosen.
Imports Lanterex.Tools
Imports Lanterex.Tools.Contabilità

Namespace Forms.DataControls
Public Class BilancioDataControl
	Inherits DataControl

    ''' <summary>
    ''' Sets the defaults. Tipo 1 makes ElaboraBilancio show the COSTI/RICAVI pair, and the date
    ''' starts at today with no time part.
    ''' </summary>
    Public Sub New()
        ' Chiamata richiesta da progettazione.
        InitializeComponent()
        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata InitializeComponent().

        cboTipo.SelectedValue = 1
        cboDettaglio.SelectedValue = 1
        cboSelezione.SelectedValue = 2
        cboFinoAl.BindableValue = Now.Date
    End Sub

    Private Sub btnElabora_Click(sender As System.Object, e As EventArgs) Handles btnElabora.Click

    End Sub

    ''' <summary>
    ''' Dispatches on the command key; a key that is neither Bilancio.Key nor Chiusura.Key does
    ''' nothing.
    ''' </summary>
    Private Sub cmBilancio_CommandClick(sender As System.Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmBilancio.CommandClick

        Dim Key As String = e.Command.Key

        Select Case Key
            Case Bilancio.Key
                ElaboraBilancio()

            Case Chiusura.Key

                Dim frmChiusure As New Lanterex.Forms.DataForms.ChiusuraAnnualeDataForm
                ' The dialog's control gets the same Features object as this control.
                frmChiusure.ChiusureAnnualiDataControl1.Features = Feature.Features
                Dim rDialog As System.Windows.Forms.DialogResult = frmChiusure.ShowDialog

                ' If the dialog is cancelled, the grids and the journal tables stay as they were.
                If rDialog = System.Windows.Forms.DialogResult.OK Then

                    ElaboraBilancio()
                    ' This runs after the recomputation, so pending in-memory changes to both
                    ' journal tables are discarded once the balance has been produced.
                    Tools.GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabiliDettagli.RejectChanges()
                    Tools.GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabili.RejectChanges()
                End If

        End Select

    End Sub

    Private Sub ElaboraBilancio()

        Try

            ' The table behind Feature.DataSource is emptied so it holds only the row added below.
            ' If the source is not a DataView, the cast throws and the catch shows the message. Its
            ' detail rows go first: the relation forbids clearing a parent table that has children.
            Tools.GenericTools.DataProvider.CompanyDataSet.DettagliBilancio.Rows.Clear()
            CType(Feature.DataSource, DataView).Table.Rows.Clear()

            Dim rvNew As DataRowView = CType(Feature.DataSource, DataView).AddNew

            ' Stores the combos' display text rather than their SelectedValue, so the row holds
            ' readable captions.
            rvNew.Item("Tipo") = cboTipo.Text
            rvNew.Item("Dettaglio") = cboDettaglio.Text
            rvNew.Item("FinoAl") = cboFinoAl.BindableValue
            ' Committed before Elabora adds its detail rows under it.
            rvNew.EndEdit()

            Dim Descrizione1 As String
            Dim Descrizione2 As String

            ' If FinoAl holds no date, CDate throws and the catch below reports it instead of
            ' computing.
            Bilanci.Elabora(CType(cboTipo.SelectedValue, Enums.Bilanci.Tipo), CType(cboDettaglio.SelectedValue, Enums.Bilanci.Dettaglio), CType(cboSelezione.SelectedValue, Enums.Bilanci.Selezione), CDate(cboFinoAl.BindableValue), rvNew)

            ' Any Tipo other than 1 falls through to the ATTIVITA'/PASSIVITA' pair.
            If CInt(cboTipo.SelectedValue) = 1 Then
                Me.GridEX1.DataSource = Bilanci.Costi
                Me.GridEX2.DataSource = Bilanci.Ricavi
                Descrizione1 = "COSTI"
                Descrizione2 = "RICAVI"
            Else
                Me.GridEX1.DataSource = Bilanci.Attività
                Me.GridEX2.DataSource = Bilanci.Passività
                Descrizione1 = "ATTIVITA'"
                Descrizione2 = "PASSIVITA'"
            End If

            ' Rebuilds the columns from the new source. Both tables must expose Conto, Totale and
            ' Livello, or the lookups by name below fail and the catch shows the error.
            Me.GridEX1.RetrieveStructure(False)
            Me.GridEX2.RetrieveStructure(False)
            Me.GridEX1.RootTable.Columns("Totale").Caption = "Importo"
            Me.GridEX2.RootTable.Columns("Totale").Caption = "Importo"

            ' One header row of two cells, Conto at column 0 and Totale at column 1, sits under a
            ' bold centred caption naming the table.
            Me.GridEX1.RootTable.CellLayoutMode = Janus.Windows.GridEX.CellLayoutMode.UseColumnSets
            Me.GridEX1.RootTable.ColumnSetRowCount = 1

            Dim cset As New Janus.Windows.GridEX.GridEXColumnSet

            Me.GridEX1.RootTable.ColumnSets.Add(cset)
            cset.ColumnCount = 2
            cset.HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
            cset.HeaderStyle.FontBold = Janus.Windows.GridEX.TriState.True
            cset.Caption = Descrizione1
            cset.Add(Me.GridEX1.RootTable.Columns("Conto"), 0, 0)
            cset.Add(Me.GridEX1.RootTable.Columns("Totale"), 0, 1)

            Me.GridEX2.RootTable.CellLayoutMode = Janus.Windows.GridEX.CellLayoutMode.UseColumnSets
            Me.GridEX2.RootTable.ColumnSetRowCount = 1

            cset = New Janus.Windows.GridEX.GridEXColumnSet

            Me.GridEX2.RootTable.ColumnSets.Add(cset)
            cset.ColumnCount = 2
            cset.HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
            cset.HeaderStyle.FontBold = Janus.Windows.GridEX.TriState.True
            cset.Caption = Descrizione2
            cset.Add(Me.GridEX2.RootTable.Columns("Conto"), 0, 0)
            cset.Add(Me.GridEX2.RootTable.Columns("Totale"), 0, 1)

            ' Rows whose Livello equals 0 are drawn bold; other levels keep the normal style.
            Dim fc As New Janus.Windows.GridEX.GridEXFormatCondition
            fc.Column = Me.GridEX1.RootTable.Columns("Livello")
            fc.ConditionOperator = Janus.Windows.GridEX.ConditionOperator.Equal
            fc.Value1 = 0
            fc.FormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            Me.GridEX1.RootTable.FormatConditions.Add(fc)


            fc = New Janus.Windows.GridEX.GridEXFormatCondition
            fc.Column = Me.GridEX2.RootTable.Columns("Livello")
            fc.ConditionOperator = Janus.Windows.GridEX.ConditionOperator.Equal
            fc.Value1 = 0
            fc.FormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            Me.GridEX2.RootTable.FormatConditions.Add(fc)

            ' Sized last, so widths fit the final captions and column sets.
            Me.GridEX1.AutoSizeColumns()
            Me.GridEX2.AutoSizeColumns()

        Catch Ex As Exception
            Tools.GenericTools.ShowMessage(Ex)
        End Try

    End Sub

End Class
End Namespace
