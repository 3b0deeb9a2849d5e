' Edits one accounting entry model: bound header fields for the model plus a grid of detail lines
' that are the child rows of the current model. OnDataSourceChanged binds the header controls and
' prepares the causale and account combos, which the grid then borrows as in-cell editors through
' its InitCustomEdit and EndCustomEdit events. BindRelations rebinds the grid to the current
' model's child view. OnUpdatingRecord marks incomplete detail rows with a RowError, ValidateData
' refuses to continue while the table has errors, and UndoChanges rejects the pending changes and
' clears those marks.
Imports System.ComponentModel
Imports Lanterex.Data
Imports Lanterex.Features
Imports Lanterex.Forms
Imports Lanterex.Tools
Imports Janus.Windows.GridEX

Namespace Forms.DataControls

  Public Class ModelloContabileDataControl

    ''' <summary>
    ''' Handlers are attached once, here. AddingRecord and UpdatingRecord share one handler, so new
    ''' and edited lines get the same checks. CellUpdate commits each cell as it is left, and
    ''' AutoEdit with no click delay lets typing start an edit at once, with the new-row line kept
    ''' at the bottom.
    ''' </summary>
    Public Sub New()
      MyBase.New()
      InitializeComponent()

      Dettagli.panelGrid.Text = "Dettagli modello"
      Dettagli.panelViews.Text = "Viste su dettagli"
      AddHandler tabModelliContabili.SelectedTabChanged, AddressOf OnSelectedTabChanged

      AddHandler Dettagli.GridEX.InitCustomEdit, AddressOf OnInitCustomEdit
      AddHandler Dettagli.GridEX.EndCustomEdit, AddressOf OnEndCustomEdit
      AddHandler Dettagli.GridEX.AddingRecord, AddressOf OnUpdatingRecord
      AddHandler Dettagli.GridEX.UpdatingRecord, AddressOf OnUpdatingRecord
      With Dettagli.GridEX
        .AutomaticSort = False
        .AllowInsert = True
        .UpdateMode = UpdateMode.CellUpdate
        .CellToolTip = CellToolTip.ShowAlways
        .GroupByBoxVisible = False
        .NewRowPosition = NewRowPosition.BottomRow
        .DelayEditionOnClick = False
        .AutoEdit = True
        .EnterKeyBehavior = EnterKeyBehavior.ColumnOrRowEdit
      End With

    End Sub

#Region " Binding "

    ''' <summary>
    ''' Called for each bound model row. The child view built from the relation holds only that
    ''' row's detail lines, so the grid never shows lines of another model.
    ''' </summary>
    Protected Overrides Sub BindRelations(ByVal row As System.Data.DataRowView)

      Dim vociRelation As String
      Dim dettagliRelation As String = "FK_ModelliContabili_ModelliContabiliDettagli"
      vociRelation = "FK_ModelliContabili_ModelliDettagli"

      Dim dettagliView As DataView = row.CreateChildView(dettagliRelation)
      ' The selection handler is detached while the grid is rebound and reattached at the end.
      ' This keeps rebinding from raising it, and removing it first means repeated binds never
      ' leave it attached twice.
      RemoveHandler Dettagli.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
      Dettagli.SetDataBinding(dettagliView, vociRelation)
      ' These edit types need the columns that SetDataBinding has just produced, so they must
      ' follow it.
      Dettagli.GridEX.RootTable.Columns("IdCausaleContabile").EditType = Janus.Windows.GridEX.EditType.MultiColumnCombo
      Dettagli.GridEX.RootTable.Columns("Conto").EditType = Janus.Windows.GridEX.EditType.MultiColumnCombo

      ' With Decimali = 2 the amount column gets format "n2" and mask "Number2". Without
      ' preferences the column keeps its default format.
      If Lanterex.Tools.GenericTools.Preferenze() IsNot Nothing Then
        Dettagli.GridEX.RootTable.Columns("Importo").FormatString = String.Format("n{0}", Lanterex.Tools.GenericTools.Preferenze().Decimali)
        Dettagli.GridEX.RootTable.Columns("Importo").InputMask = String.Format("Number{0}", Lanterex.Tools.GenericTools.Preferenze().Decimali)
      End If

      GridSelectionChanged(Nothing)
      AddHandler Dettagli.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged

    End Sub

#End Region

    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)

      ' A save writes the company's entry models and their lines. The base update runs
      ' only when deleting.
      If Not deleting Then
        ' aggiorna i modelli contabili nella collezione di AziendaCorrente
        Lanterex.Tools.GenericTools.UpdateCompany(DataProvider.DataKeys.ModelliContabili, DataProvider.DataKeys.ModelliContabiliDettagli)
      Else
        MyBase.UpdateChanges(deleting)
      End If

    End Sub

#Region " Opzioni "

    Protected Overrides Sub OnDataSourceChanged()

      ' comboregistro
      With cboRegistroIva
        ' The stored IdRegistroIVA is matched against the Id of the IVA register list, and the
        ' register's Nome is shown.
        AddBinding(cboRegistroIva, "SelectedValue", "IdRegistroIVA")
        .DisplayMember = "Nome"
        .ValueMember = "Id"
        .Feature = Feature.Features(ExtendedList.RegistriIVA)
      End With

      AddBinding(editNome, "Text", "Nome")
      AddBinding(editCodice, "Text", "Codice")
      AddBinding(cboOperazione, "SelectedValue", "TipoOperazione")
      AddBinding(cboRegistrazione, "SelectedValue", "TipoRegistrazione")
      AddBinding(cboPartita, "SelectedValue", "AzionePartita")
      AddBinding(cboSegnoIVA, "SelectedValue", "SegnoIva")
      AddBinding(chkAttivo, "BindableValue", "IsAttivo")

      ' cboCausaleContabile gets no AddBinding. It serves only as the cell editor of the
      ' IdCausaleContabile grid column.
      With cboCausaleContabile
        .DisplayMember = "Codice"
        .Feature = Feature.Features(ExtendedList.CausaliContabili)
        .ValueMember = "Id"
        With .DropDownList
          ' The structure is read and then cleared, so the dropdown shows only Codice and Nome,
          ' whatever fields the list has.
          .RetrieveStructure()
          .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
          .Columns.Clear()
          Dim col As GridEXColumn
          col = New GridEXColumn
          With col
            .Key = "Codice"
            .Caption = "Codice"
            .DataMember = "Codice"
          End With
          .Columns.Add(col)
          col = New GridEXColumn
          With col
            .Key = "Nome"
            .Caption = "Nome"
            .DataMember = "Nome"
          End With
          .Columns.Add(col)
          .AutoSizeColumns()
        End With
      End With

      cboConto.Feature = Feature.Features(ExtendedList.Conti)

      MyBase.OnDataSourceChanged()

    End Sub

#End Region

#Region " Gestione grid "

    ''' <summary>
    ''' Only the causale and account columns use these combos. Every other column keeps the grid's
    ''' own editor.
    ''' </summary>
    Private Sub OnInitCustomEdit(ByVal sender As Object, ByVal e As InitCustomEditEventArgs)

      If e.Column.Key = "IdCausaleContabile" Then
        InitCustomComboEdit(cboCausaleContabile, Dettagli.GridEX, e, Nothing)
      ElseIf e.Column.Key = "Conto" Then
        InitCustomComboEdit(cboConto, Dettagli.GridEX, e, Nothing)
      End If

    End Sub

    ''' <summary>
    ''' Mirrors OnInitCustomEdit, so each combo that opened an edit is the one that closes it.
    ''' </summary>
    Private Sub OnEndCustomEdit(ByVal sender As Object, ByVal e As EndCustomEditEventArgs)

      If e.Column.Key = "IdCausaleContabile" Then
        EndCustomComboEdit(cboCausaleContabile, e, Nothing)
      ElseIf e.Column.Key = "Conto" Then
        EndCustomComboEdit(cboConto, e, Nothing)
      End If

    End Sub

#End Region

#Region " aspetto "


    ''' <summary>
    ''' The checkbox is locked through AutoCheck rather than ReadOnly, so a click no longer toggles
    ''' it.
    ''' </summary>
    Protected Overrides Sub OnAllowEditChanged()

      editCodice.ReadOnly = Not AllowEdit
      editNome.ReadOnly = Not AllowEdit
      cboRegistroIva.ReadOnly = Not AllowEdit
      cboOperazione.ReadOnly = Not AllowEdit
      cboRegistrazione.ReadOnly = Not AllowEdit
      cboSegnoIVA.ReadOnly = Not AllowEdit
      cboPartita.ReadOnly = Not AllowEdit
      chkAttivo.AutoCheck = AllowEdit
      Dettagli.GridEX.ReadOnly = Not AllowEdit

    End Sub


    'set dell'aspetto della mastertable
    Protected Overrides Sub OnUseTabBackgroundChanged()

      ' Office2007 is used when the tab background is wanted; otherwise the group box gets the
      ' plain Panel style.
      If UseTabBackground Then
        gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Office2007
      Else
        gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
      End If

    End Sub

#End Region

#Region " Eventi "

    Private Sub OnSelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs)
    End Sub

#End Region

#Region " Valiazione "

    ''' <summary>
    ''' Checks run in order and stop at the first failure. Each failure shows a warning, moves to
    ''' the first tab where needed and focuses the field at fault. Empty text fails name and code;
    ''' DBNull fails the two combos.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean

      If editNome.Text = "" Then
        MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", _
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        tabModelliContabili.SelectedIndex = 0
        editNome.Focus()
        Return False
      End If

      If editCodice.Text = "" Then
        MessageBox.Show("E' necessario indicare un codice per questo elemento.", "Impossibile continuare", _
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        tabModelliContabili.SelectedIndex = 0
        editCodice.Focus()
        Return False
      End If

      If cboOperazione.SelectedValue Is DBNull.Value Then
        MessageBox.Show("E' necessario indicare un tipo di operazione.", "Impossibile continuare", _
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        tabModelliContabili.SelectedIndex = 0
        cboOperazione.Focus()
        Return False
      End If

      If cboRegistrazione.SelectedValue Is DBNull.Value Then
        MessageBox.Show("E' necessario indicare un tipo di registrazione.", "Impossibile continuare", _
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        tabModelliContabili.SelectedIndex = 0
        cboRegistrazione.Focus()
        Return False
      End If

      ' Detail lines are not checked again here. HasErrors reports any RowError in the whole
      ' details table, including errors that OnUpdatingRecord left, not only the rows in this
      ' model's view.
      With CType(Dettagli.GridEX.DataSource, DataView)
        If .Table.HasErrors Then
          MessageBox.Show("Ci sono errori non risolti nella tabella. Risolverli prima di continuare.", "Impossibile continuare", _
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
          Dettagli.GridEX.Focus()
          Return False
        End If
      End With

      Return True

    End Function

    ''' <summary>
    ''' The event is never cancelled, so the record is still accepted. The row is only marked, which
    ''' makes ValidateData refuse to save. The error is cleared first, so a corrected row loses its
    ''' old mark.
    ''' </summary>
    Friend Sub OnUpdatingRecord(ByVal sender As Object, ByVal e As CancelEventArgs)

      With Dettagli.GridEX
        If Not .GetRow() Is Nothing Then
          Dim row As DataRow = CType(.GetRow().DataRow, DataRowView).Row
          row.RowError = ""
          If .GetValue("IdCausaleContabile") Is DBNull.Value Then
            row.RowError = "è necessario indicare una causale."
            Beep()
          End If
          ' When both values are missing, this message replaces the causale one, so only the
          ' account error is shown.
          If .GetValue("Conto") Is DBNull.Value Then
            row.RowError = "è necessario indicare il conto."
            Beep()
          End If
        End If
      End With

    End Sub

#End Region

    ''' <summary>
    ''' RejectChanges works on the whole details table. The loop then clears RowError on the rows
    ''' still in the view, so a later ValidateData no longer fails on errors from the edits just
    ''' undone.
    ''' </summary>
    Friend Overrides Sub UndoChanges()

      With CType(Dettagli.GridEX.DataSource, DataView)
        .Table.RejectChanges()
        Dim rv As DataRowView
        For Each rv In CType(Dettagli.GridEX.DataSource, DataView)
          rv.Row.RowError = String.Empty
        Next
      End With
      MyBase.UndoChanges()

    End Sub

  End Class

End Namespace
