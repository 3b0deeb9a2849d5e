' Edits one price list and its price rows. OnDataSourceChanged binds the header controls to the
' current list row, and BindRelations shows that row's child rows through the
' FK_Listini_ListiniArticoli relation in the Prezzi grid. Each price row refers to an article or
' to a service, picked through cboArt1 or cboPrestazione, which are hosted as custom editors in
' the grid. OnUpdatingRecord flags rows that have no id or a repeated id through RowError, and
' ValidateData then refuses to continue while the price table has errors. The price calculation
' mode chosen in cboPrezzo decides which grid columns are shown and editable, and whether
' editRicarico can be changed.
Imports Lanterex.Data
Imports Lanterex.Enums
Imports Lanterex.Features
Imports Lanterex.Forms
Imports Janus.Windows.GridEX.EditControls

Namespace Forms.DataControls
  Public Class ListinoDataControl

    Public Sub New()
      MyBase.New()

      'Chiamata richiesta da Progettazione Windows Form.
      InitializeComponent()

      'Aggiunge le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent()
      Me.Prezzi.panelGrid.Text = "Prezzi"
      Me.Prezzi.panelViews.Text = "Viste su Prezzi"
      ' Handlers are attached once here. BindRelations only swaps the grid's data, so these stay
      ' valid across every list that is shown.
      AddHandler Me.tabListini.SelectedTabChanged, AddressOf Me.OnSelectedTabChanged
      AddHandler Me.Prezzi.GridEX.CellUpdated, AddressOf Me.OnCellUpdated
      AddHandler Me.Prezzi.GridEX.InitCustomEdit, AddressOf Me.OnInitCustomEdit
      AddHandler Me.Prezzi.GridEX.EndCustomEdit, AddressOf Me.OnEndCustomEdit
      AddHandler Me.Prezzi.GridEX.UpdatingRecord, AddressOf Me.OnUpdatingRecord
      ' The same handler serves both events, so new rows and edited price rows get the same
      ' article/service and duplicate checks.
      AddHandler Me.Prezzi.GridEX.AddingRecord, AddressOf Me.OnUpdatingRecord
      With Me.Prezzi.GridEX
        .AutomaticSort = True
        .AllowInsert = True
        .UpdateMode = CType(1, Janus.Windows.GridEX.UpdateMode)
        .CellToolTip = CType(3, Janus.Windows.GridEX.CellToolTip)
        .GroupByBoxVisible = True
        .NewRowPosition = CType(2, Janus.Windows.GridEX.NewRowPosition)
        .DelayEditionOnClick = False
        .AutoEdit = True
        .EnterKeyBehavior = CType(1, Janus.Windows.GridEX.EnterKeyBehavior)
      End With
      ' The edit button on the article combo appears only when at least one of these four licensed
      ' modules is active.
      If Licensing.License.Modules(Licensing.ApplicationModulesList.Ipertese).Active _
        Or Licensing.License.Modules(Licensing.ApplicationModulesList.Francigena).Active _
        Or Licensing.License.Modules(Licensing.ApplicationModulesList.Feudo).Active _
        Or Licensing.License.Modules(Licensing.ApplicationModulesList.Merceria).Active _
        Then
        Me.cboArt1.ShowEditButton = True
      Else
        Me.cboArt1.ShowEditButton = False
      End If

    End Sub

    ''' <summary>
    ''' Called with the current list row. Its child prices become a DataView through the relation
    ''' and are bound to the grid. dataMember picks the grid layout according to whether the feature
    ''' is the customer or the supplier price list.
    ''' </summary>
    Protected Overrides Sub BindRelations(ByVal row As System.Data.DataRowView)
      Dim dataMember As String
      Dim relationName As String
      relationName = "FK_Listini_ListiniArticoli"
      If Feature.Tag = ExtendedList.FeatureListini Then
        dataMember = "Listini_Clienti"
      ElseIf Feature.Tag = ExtendedList.FeatureListiniFornitori Then
        dataMember = "Listini_Fornitori"
      End If
      Dim PrezziView As DataView = row.CreateChildView(relationName)
      ' The SelectionChanged handler is removed while the grid is rebound, then added back after
      ' one explicit GridSelectionChanged call. Rebinding therefore does not fire it repeatedly.
      ' The remove/add pairing also keeps exactly one subscription across repeated calls.
      RemoveHandler Me.Prezzi.GridEX.SelectionChanged, AddressOf Me.OnGridSelectionChanged
      Me.Prezzi.SetDataBinding(PrezziView, dataMember)

      ' Custom edit type makes the grid raise InitCustomEdit and EndCustomEdit for these two
      ' columns, which is how the article and service combos get hosted.
      Me.Prezzi.GridEX.RootTable.Columns("IdArticolo").EditType = Janus.Windows.GridEX.EditType.Custom
      Me.Prezzi.GridEX.RootTable.Columns("IdPrestazione").EditType = Janus.Windows.GridEX.EditType.Custom
      ' Number formats follow the preference for decimals. For example, Decimali = 3 gives "n3",
      ' so 1234.5 displays as 1,234.500 (separators depend on culture). Only Prezzo also gets the
      ' input mask "Number3". Without preferences, the grid keeps its own formats.
      If Tools.GenericTools.Preferenze IsNot Nothing Then
        Me.Prezzi.GridEX.RootTable.Columns("Prezzo").FormatString = String.Format("n{0}", Tools.GenericTools.Preferenze.Decimali)
        Me.Prezzi.GridEX.RootTable.Columns("CostoUltimo").FormatString = String.Format("n{0}", Tools.GenericTools.Preferenze.Decimali)
        Me.Prezzi.GridEX.RootTable.Columns("CostoMedio").FormatString = String.Format("n{0}", Tools.GenericTools.Preferenze.Decimali)
        Me.Prezzi.GridEX.RootTable.Columns("PrezzoNetto").FormatString = String.Format("n{0}", Tools.GenericTools.Preferenze.Decimali)
        Me.Prezzi.GridEX.RootTable.Columns("Prezzo").InputMask = String.Format("Number{0}", Tools.GenericTools.Preferenze.Decimali)
      End If

      GridSelectionChanged(Nothing)
      AddHandler Me.Prezzi.GridEX.SelectionChanged, AddressOf Me.OnGridSelectionChanged
    End Sub

    ''' <summary>
    ''' Binds the header controls to columns of the current list and configures the lookup combos.
    ''' The base call comes last, after every binding and lookup set up here exists.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()
      With Me.cboValuta
        Me.AddBinding(Me.cboValuta, "SelectedValue", "IdValuta")
        .DisplayMember = "Nome"
        .ValueMember = "Id"
        .Feature = Feature.Features(ExtendedList.FeatureMonete)
      End With
      Me.AddBinding(Me.editNome, "Text", "Nome")
      Me.AddBinding(Me.editNote, "Text", "Note")
      Me.AddBinding(Me.editRicarico, "Value", "Ricarico")
      Me.AddBinding(Me.cboDataInserimento, "BindableValue", "DataCreazione")
      Me.AddBinding(Me.cboValidoDal, "BindableValue", "ValidoDal")
      Me.AddBinding(Me.cboValidoAl, "BindableValue", "ValidoAl")
      Me.AddBinding(Me.cboTipoListino, "SelectedValue", "TipoListino")
      Me.AddBinding(Me.cboPrezzo, "SelectedValue", "CalcoloPrezzo")
      Me.AddBinding(Me.cboIVA, "SelectedValue", "IsIVAInclusa")
      ' The supplier combo is shown and bound to IdFornitore only for the supplier price list
      ' feature. For any other feature it stays hidden and unbound.
      If Feature.Tag = ExtendedList.FeatureListiniFornitori Then
        Me.cboFornitore.Visible = True
        Me.lblFornitore.Visible = True
        Me.AddBinding(Me.cboFornitore.cboAnagrafica, "Value", "IdFornitore")
        Me.cboFornitore.Feature = Feature.Features(ExtendedList.FeatureAnagraficheFornitori)
      Else
        Me.lblFornitore.Visible = False
        Me.cboFornitore.Visible = False
      End If
      ' The article dropdown has its structure retrieved, its columns cleared, and exactly three
      ' columns added: Codice, Barcode and Nome. Because DisplayMember is Codice, the combo shows
      ' the article code.
      With Me.cboArt1
        .DisplayMember = "Codice"
        .Feature = Feature.Features(ExtendedList.FeatureArticoli)
        With .DropDownList
          .RetrieveStructure()
          .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
          .Columns.Clear()
          Dim col As Janus.Windows.GridEX.GridEXColumn
          col = New Janus.Windows.GridEX.GridEXColumn
          With col
            .Key = "Codice"
            .Caption = "Codice"
            .DataMember = "Codice"
          End With
          .Columns.Add(col)
          col = New Janus.Windows.GridEX.GridEXColumn
          With col
            .Key = "Barcode"
            .Caption = "Barcode"
            .DataMember = "Barcode"
          End With
          .Columns.Add(col)
          col = New Janus.Windows.GridEX.GridEXColumn
          With col
            .Key = "Nome"
            .Caption = "Nome"
            .DataMember = "Nome"
          End With
          .Columns.Add(col)
          .AutoSizeColumns()
        End With
      End With
      ' The service combo uses the same three-column dropdown layout as the article combo, over
      ' the service feature.
      With Me.cboPrestazione
        .DisplayMember = "Codice"
        .Feature = Feature.Features(ExtendedList.FeaturePrestazioni)
        With .DropDownList
          .RetrieveStructure()
          .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
          .Columns.Clear()
          Dim col As Janus.Windows.GridEX.GridEXColumn
          col = New Janus.Windows.GridEX.GridEXColumn
          With col
            .Key = "Codice"
            .Caption = "Codice"
            .DataMember = "Codice"
          End With
          .Columns.Add(col)
          col = New Janus.Windows.GridEX.GridEXColumn
          With col
            .Key = "Barcode"
            .Caption = "Barcode"
            .DataMember = "Barcode"
          End With
          .Columns.Add(col)
          col = New Janus.Windows.GridEX.GridEXColumn
          With col
            .Key = "Nome"
            .Caption = "Nome"
            .DataMember = "Nome"
          End With
          .Columns.Add(col)
          .AutoSizeColumns()
        End With
      End With
      MyBase.OnDataSourceChanged()
    End Sub

    ''' <summary>
    ''' editRicarico is read-only when editing is off, or when the mode is Manuale,
    ''' CostoUltimoArticolo or CostoMedioArticolo. For example, with AllowEdit True, mode
    ''' CostoMedioListino leaves it editable and Manuale locks it. A null or DBNull mode also leaves
    ''' it editable. These rules match those set in cboPrezzo_SelectedValueChanged.
    ''' </summary>
    Protected Overrides Sub OnAllowEditChanged()
      Dim calcolo As Object = cboPrezzo.SelectedValue
      editRicarico.ReadOnly = Not AllowEdit OrElse (calcolo IsNot Nothing AndAlso calcolo IsNot DBNull.Value AndAlso _
        (CType(calcolo, Listini.CalcoloPrezzi) = Listini.CalcoloPrezzi.Manuale _
        OrElse CType(calcolo, Listini.CalcoloPrezzi) = Listini.CalcoloPrezzi.CostoUltimoArticolo _
        OrElse CType(calcolo, Listini.CalcoloPrezzi) = Listini.CalcoloPrezzi.CostoMedioArticolo))
      editNote.ReadOnly = Not AllowEdit
      editNome.ReadOnly = Not AllowEdit
      cboValuta.ReadOnly = Not AllowEdit
      cboValidoDal.ReadOnly = Not AllowEdit
      cboValidoAl.ReadOnly = Not AllowEdit
      cboPrezzo.ReadOnly = Not AllowEdit
      cboIVA.ReadOnly = Not AllowEdit
      cboDataInserimento.ReadOnly = Not AllowEdit
      cboFornitore.AllowEdit = AllowEdit
      Prezzi.GridEX.ReadOnly = Not AllowEdit
    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()
      If UseTabBackground Then
        gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelGradient
      Else
        gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
      End If
    End Sub

    ''' <summary>
    ''' Applies the calculation mode to the form and grid. Article-cost modes show an editable
    ''' per-row Ricarico and hide Prezzo. List-cost modes hide both columns and unlock the
    ''' list-level Ricarico. Manuale shows an editable Prezzo and hides Ricarico. editRicarico
    ''' changes only while AllowEdit is on, so a locked form stays locked.
    ''' </summary>
    Private Sub cboPrezzo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrezzo.SelectedValueChanged
      If Me.cboPrezzo.SelectedValue IsNot DBNull.Value Then
        Select Case CType(Me.cboPrezzo.SelectedValue, Listini.CalcoloPrezzi)
          Case Listini.CalcoloPrezzi.CostoUltimoArticolo, Listini.CalcoloPrezzi.CostoMedioArticolo
            If AllowEdit Then Me.editRicarico.ReadOnly = True
            ' Before the grid is bound, RootTable is Nothing. The column changes are then skipped,
            ' but the jump to OnExit still writes the value.
            If Prezzi.GridEX.RootTable Is Nothing Then GoTo OnExit
            With Prezzi.GridEX.RootTable
              .Columns("Ricarico").EditType = Janus.Windows.GridEX.EditType.TextBox
              .Columns("Ricarico").Visible = True
              .Columns("Prezzo").EditType = Janus.Windows.GridEX.EditType.NoEdit
              .Columns("Prezzo").Visible = False
            End With
          Case Listini.CalcoloPrezzi.CostoMedioListino, Listini.CalcoloPrezzi.CostoUltimoListino
            If AllowEdit Then Me.editRicarico.ReadOnly = False
            If Prezzi.GridEX.RootTable Is Nothing Then GoTo OnExit
            With Prezzi.GridEX.RootTable
              .Columns("Ricarico").EditType = Janus.Windows.GridEX.EditType.NoEdit
              .Columns("Ricarico").Visible = False
              .Columns("Prezzo").EditType = Janus.Windows.GridEX.EditType.NoEdit
              .Columns("Prezzo").Visible = False
            End With
          Case Listini.CalcoloPrezzi.Manuale
            If AllowEdit Then Me.editRicarico.ReadOnly = True
            If Prezzi.GridEX.RootTable Is Nothing Then GoTo OnExit
            With Prezzi.GridEX.RootTable
              .Columns("Ricarico").EditType = Janus.Windows.GridEX.EditType.NoEdit
              .Columns("Ricarico").Visible = False
              .Columns("Prezzo").EditType = Janus.Windows.GridEX.EditType.TextBox
              .Columns("Prezzo").Visible = True
            End With
          Case Else

        End Select
      End If
' When the current list row is in edit, the selected mode is pushed into the data source at once
' rather than waiting for the combo to lose focus.
OnExit:
      If Me.Feature.CurrentRow IsNot Nothing Then
        If Me.Feature.CurrentRow.IsEdit Then
          If Me.cboPrezzo.DataBindings.Count > 0 Then
            Me.cboPrezzo.DataBindings(0).WriteValue()
          End If
        End If
      End If
    End Sub

    ''' <summary>
    ''' The supplier controls are visible only for the Fornitore list type. A DBNull value leaves
    ''' their visibility unchanged.
    ''' </summary>
    Private Sub cboTipoListino_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoListino.SelectedValueChanged
      If Me.cboTipoListino.SelectedValue IsNot DBNull.Value Then
        If Me.cboTipoListino.SelectedValue = Listini.Tipo.Fornitore Then
          Me.cboFornitore.Visible = True
          Me.lblFornitore.Visible = True
        Else
          Me.cboFornitore.Visible = False
          Me.lblFornitore.Visible = False
        End If
      End If
    End Sub

#Region " Methods "

    ''' <summary>
    ''' Two checks, run in order. An empty name switches to the first tab and focuses the name box.
    ''' Otherwise, any price row whose RowError was set by OnUpdatingRecord makes Table.HasErrors
    ''' true and blocks the save. True is returned only when both checks pass.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
      If editNome.Text = "" Then
        MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        tabListini.SelectedIndex = 0
        editNome.Focus()
        Return False
      End If
      If CType(Prezzi.GridEX.DataSource, DataView).Table.HasErrors Then
        MessageBox.Show("Ci sono errori non risolti nella tabella. Risolverli prima di continuare.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Prezzi.GridEX.Focus()
        Return False
      Else
        Return True
      End If
    End Function

    ''' <summary>
    ''' When not deleting, UpdateData first commits any pending grid edit into the bound rows.
    ''' UpdateCompany is then called with both the Listini and ListiniArticoli keys. Deletion goes
    ''' to the base implementation.
    ''' </summary>
    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
      ' The list is saved with its prices (the rows of the Prezzi grid), the list first.
      If Not deleting Then
        Prezzi.GridEX.UpdateData()
        Tools.GenericTools.UpdateCompany(DataProvider.DataKeys.Listini, DataProvider.DataKeys.ListiniArticoli)
      Else
        MyBase.UpdateChanges(deleting)
      End If
    End Sub

    ''' <summary>
    ''' RejectChanges works on the whole child table behind the grid, not just the rows in the view.
    ''' The loop then clears RowError on every row still in the view, so those rows stop counting
    ''' toward HasErrors in ValidateData.
    ''' </summary>
    Friend Overrides Sub UndoChanges()
      With CType(Prezzi.GridEX.DataSource, DataView)
        .Table.RejectChanges()
        For Each row As DataRowView In CType(Prezzi.GridEX.DataSource, DataView)
          row.Row.RowError = String.Empty
        Next
      End With
      MyBase.UndoChanges()
    End Sub

#End Region

#Region " Controls' Events "

    Private Sub OnSelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs)

    End Sub

    ''' <summary>
    ''' Keeps article and service mutually exclusive on a price row. For example, a row with
    ''' IdArticolo set that gets a service picked has IdArticolo reset to DBNull. After each cell
    ''' change, UpdateData commits the row to the data source.
    ''' </summary>
    Private Sub OnCellUpdated(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs)
      Dim grid As Janus.Windows.GridEX.GridEX = CType(e.Column.GridEX, Janus.Windows.GridEX.GridEX)
      grid.GetRow()
      Select Case e.Column.Key
        Case "IdArticolo"
          grid.SetValue("IdPrestazione", DBNull.Value)
        Case "IdPrestazione"
          grid.SetValue("IdArticolo", DBNull.Value)
        Case "Prezzo", "Sconto1", "Sconto2", "Sconto3", "Sconto4", "Ricarico"
      End Select
      grid.UpdateData()
      If e.Column.Key = "IdArticolo" Then
      ElseIf e.Column.Key = "IdPrestazione" Then
      End If
    End Sub

    ''' <summary>
    ''' Only the two id columns are routed to a hosted combo: cboArt1 for articles and
    ''' cboPrestazione for services.
    ''' </summary>
    Private Sub OnInitCustomEdit(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.InitCustomEditEventArgs)
      If e.Column.Key = "IdArticolo" Then
        InitCustomComboEdit(Me.cboArt1, Me.Prezzi.GridEX, e, Nothing)
      ElseIf e.Column.Key = "IdPrestazione" Then
        InitCustomComboEdit(Me.cboPrestazione, Me.Prezzi.GridEX, e, Nothing)
      End If

    End Sub

    ''' <summary>
    ''' Must pair each column with the same combo as OnInitCustomEdit, so the value picked in the
    ''' combo returns to the right cell.
    ''' </summary>
    Private Sub OnEndCustomEdit(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.EndCustomEditEventArgs)
      If e.Column.Key = "IdArticolo" Then
        EndCustomComboEdit(Me.cboArt1, e, Nothing)
      ElseIf e.Column.Key = "IdPrestazione" Then
        EndCustomComboEdit(Me.cboPrestazione, e, Nothing)
      End If
    End Sub

    ''' <summary>
    ''' Validates the grid's current row by setting RowError rather than cancelling. The row is kept
    ''' but marked, and ValidateData refuses to continue until the error is cleared.
    ''' </summary>
    Friend Sub OnUpdatingRecord(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
      Dim grid As Janus.Windows.GridEX.GridEX = Me.Prezzi.GridEX
      If grid.GetRow IsNot Nothing AndAlso grid.GetRow.DataRow IsNot Nothing Then
        Dim row As DataRow = CType(grid.GetRow.DataRow, DataRowView).Row
        ' A row with neither an article nor a service is flagged.
        If grid.GetValue("IdArticolo") Is DBNull.Value And grid.GetValue("IdPrestazione") Is DBNull.Value Then
          row.RowError = "è necessario indicare un articolo/prestazione."
          Beep()
        Else
          ' ToTable copies the rows into a new table, so sorting and searching here leave the
          ' grid's own view untouched. The article id is checked before the service id;
          ' OnCellUpdated keeps at most one of them set.
          Dim view As DataView = CType(grid.DataSource, DataView).ToTable.DefaultView
          Dim columnName As String = String.Empty
          If grid.GetValue("idarticolo") IsNot DBNull.Value Then
            columnName = "idarticolo"
          ElseIf grid.GetValue("idprestazione") IsNot DBNull.Value Then
            columnName = "idprestazione"
          End If
          view.Sort = columnName
          ' More than one match is required because the row's own value, when present in the copy,
          ' accounts for one match. For example, two rows with article 5 give FindRows a length of
          ' 2 and flag the row.
          If view.FindRows(grid.GetValue(columnName)).Length > 1 Then
            row.RowError = "elemento già inserito in precedenza nel listino."
            Beep()
          Else
            ' A row that passes has its error cleared, so a corrected row no longer blocks
            ' ValidateData.
            row.RowError = ""
          End If
        End If
      End If
    End Sub

    ''' <summary>
    ''' On leaving the markup box, its value is written to the current list row and that row's edit
    ''' is ended, committing the value.
    ''' </summary>
    Private Sub editRicarico_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRicarico.Leave
      If Me.Feature.CurrentRow IsNot Nothing Then
        If Me.Feature.CurrentRow.IsEdit Then
          Me.editRicarico.DataBindings(0).WriteValue()
          Me.Feature.CurrentRow.EndEdit()
        End If
      End If
    End Sub

    ''' <summary>
    ''' Resizes the selected page's group box to fill the page below its top edge, less 1 pixel. For
    ''' example, a 600x400 page with gbListino.Top = 30 gives 599x369. Moving from either of these
    ''' pages to any other page brings tabListini to the front instead.
    ''' </summary>
    Private Sub tablistini_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabListini.SelectedTabChanged
      Select Case e.Page.Key
        Case Me.tabListino.Key
          Me.SuspendLayout()
          Me.gbListino.Size = New Size(Me.tabListino.Width - 1, Me.tabListino.Height - Me.gbListino.Top - 1)
          Me.gbListino.BringToFront()
          Me.ResumeLayout()
        Case Me.tabPrezzi.Key
          Me.SuspendLayout()
          Me.gbGridEX.Size = New Size(Me.tabPrezzi.Width - 1, Me.tabPrezzi.Height - Me.gbGridEX.Top - 1)
          Me.gbGridEX.BringToFront()
          Me.ResumeLayout()
        Case Else
          If e.PreviousPage IsNot Nothing Then
            If e.PreviousPage.Key = Me.tabListino.Key OrElse e.PreviousPage.Key = Me.tabPrezzi.Key Then
              Me.SuspendLayout()
              Me.tabListini.BringToFront()
              Me.ResumeLayout()
            End If
          End If
      End Select
    End Sub

    ''' <summary>
    ''' Same sizing on resize, but with an 8-pixel width margin. For example, a 600-wide page gives
    ''' a 592-wide group box.
    ''' </summary>
    Private Sub tabListini_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabListini.SizeChanged
      If tabListini.SelectedTab IsNot Nothing Then
        Select Case Me.tabListini.SelectedTab.Key
          Case tabListino.Key
            Me.gbListino.Size = New Size(Me.tabListino.Width - 8, Me.tabListino.Height - Me.gbListino.Top - 1)
          Case tabPrezzi.Key
            Me.gbGridEX.Size = New Size(Me.tabPrezzi.Width - 8, Me.tabPrezzi.Height - Me.gbGridEX.Top - 1)
        End Select
      End If
    End Sub

    ''' <summary>
    ''' Only when editing is allowed, opens the MacroListini dialog modally in Aggiungi mode with
    ''' this control as its DataControl. The wait cursor is reset after the dialog closes and is
    ''' disposed.
    ''' </summary>
    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
      If Me.AllowEdit() Then
        Cursor.Current = Cursors.WaitCursor
        Using dlg As New MacroListini
          With dlg
            .DataControl = Me
            .SetMacro(Lanterex.MacroListini.Macro.Aggiungi)
            .ShowDialog()
          End With
        End Using
        Cursor.Current = Cursors.Default
      End If
    End Sub

    ''' <summary>
    ''' Same flow as btnAggiungi_Click, in Modifica mode.
    ''' </summary>
    Private Sub btnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifica.Click
      If Me.AllowEdit() Then
        Cursor.Current = Cursors.WaitCursor
        Using dlg As New MacroListini
          With dlg
            .DataControl = Me
            .SetMacro(Lanterex.MacroListini.Macro.Modifica)
            .ShowDialog()
          End With
        End Using
        Cursor.Current = Cursors.Default
      End If
    End Sub

    ''' <summary>
    ''' Same flow as btnAggiungi_Click, in Duplica mode.
    ''' </summary>
    Private Sub btnDuplica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuplica.Click
      If Me.AllowEdit() Then
        Cursor.Current = Cursors.WaitCursor
        Using dlg As New MacroListini
          With dlg
            .DataControl = Me
            .SetMacro(Lanterex.MacroListini.Macro.Duplica)
            .ShowDialog()
          End With
        End Using
        Cursor.Current = Cursors.Default
      End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles the two hosted combos. The Up and Down arrows move the grid's
    ''' current row, so the user can walk the price rows while a combo has focus.
    ''' </summary>
    Private Sub GridEx_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboPrestazione.KeyDown, cboArt1.KeyDown
      If e.KeyCode = Keys.Down Then
        Prezzi.GridEX.MoveNext()
      ElseIf e.KeyCode = Keys.Up Then
        Prezzi.GridEX.MovePrevious()
      End If
    End Sub

#End Region

  End Class
End Namespace
