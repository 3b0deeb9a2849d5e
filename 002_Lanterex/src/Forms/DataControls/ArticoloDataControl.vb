' Edits an article record: it binds the detail fields, lookup combos, image and PDF to the
' feature's data source, and shows the stock and component child rows in two grids. The
' constructor wires the components grid's editing events and sets up both grids.
' OnDataSourceChanged builds every binding, fills mKeyFields from the active company and builds
' the cboArticolo dropdown, then replays the current row. BindRelations rebinds the grids through
' the row's relations each time. OnUpdatingRecord marks component rows with a bad quantity through
' RowError, ValidateData refuses to save while the table has errors, UpdateChanges commits both
' grids and saves three data keys, and UndoChanges rejects those table changes.
Imports Janus.Data
Imports Janus.Windows.CalendarCombo
Imports Janus.Windows.GridEX
Imports Lanterex.Data.DataProvider

Namespace Forms.DataControls
    Public Class ArticoloDataControl
        Inherits Forms.DataControls.DataControl

#Region "Fields"

        ''' <summary>
        ''' Four key field names (indices 0 to 3) read from the active company in
        ''' OnDataSourceChanged. Index 0 drives the display member, first column and sort of the
        ''' cboArticolo dropdown, and indices 1 to 3 are the fallback filters in OnArticoloUpdated.
        ''' </summary>
        Private mKeyFields(3) As String

#End Region

#Region "ctors"

        Public Sub New()
            MyBase.new()

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            CType(Me.grdGiacenze.panelGrid, Control).Text = "Giacenze"
            CType(Me.grdGiacenze.panelViews, Control).Text = "Viste su Giacenze"
            CType(Me.grdComponenti.panelGrid, Control).Text = "Componenti"
            CType(Me.grdComponenti.panelViews, Control).Text = "Viste su Componenti"

            ' The IdComponente cell is edited through cboArticolo, so the custom edit handlers are
            ' wired here once for the lifetime of the control.
            AddHandler Me.grdComponenti.GridEX.InitCustomEdit, AddressOf OnInitCustomEdit
            AddHandler Me.grdComponenti.GridEX.EndCustomEdit, AddressOf OnEndCustomEdit
            AddHandler Me.grdComponenti.GridEX.CellUpdated, AddressOf OnCellUpdated
            AddHandler Me.grdComponenti.GridEX.UpdatingRecord, AddressOf OnUpdatingRecord
            ' AddingRecord goes to the same handler as UpdatingRecord, so new component rows get
            ' the same quantity check as edited ones.
            AddHandler Me.grdComponenti.GridEX.AddingRecord, AddressOf OnUpdatingRecord
            ' Starts hidden. chkComposto_CheckedChanged_1 shows the tab only while the article is
            ' marked as composed.
            Me.tabComponenti.TabVisible = False
            With Me.grdComponenti.GridEX
                ' RowUpdate commits edits a whole row at a time, which is when UpdatingRecord and
                ' AddingRecord raise the quantity check.
                .UpdateMode = Janus.Windows.GridEX.UpdateMode.RowUpdate
                .CellToolTip = Janus.Windows.GridEX.CellToolTip.None
                .GroupByBoxVisible = False
                .NewRowPosition = NewRowPosition.BottomRow
                .DelayEditionOnClick = False
                .AutoEdit = True
                .EnterKeyBehavior = EnterKeyBehavior.None
            End With

            ' Setup Giacenze grid
            With grdGiacenze.GridEX
                .NewRowPosition = NewRowPosition.BottomRow
                .UpdateMode = Janus.Windows.GridEX.UpdateMode.RowUpdate
                .CellToolTip = Janus.Windows.GridEX.CellToolTip.None
                .GroupByBoxVisible = False
                .DelayEditionOnClick = False
                .AutoEdit = True
                ' Stock rows can't be added or deleted here, only edited. BindRelations further
                ' narrows which of their columns can be edited.
                .AllowDelete = InheritableBoolean.False
                .AllowAddNew = InheritableBoolean.False
                .EnterKeyBehavior = EnterKeyBehavior.None
            End With
        End Sub
#End Region

        ''' <summary>
        ''' The SelectionChanged handler is detached at the start and reattached at the end, so the
        ''' rebinding and the direct GridSelectionChanged call don't also raise
        ''' OnGridSelectionChanged.
        ''' </summary>
        Protected Overrides Sub BindRelations(ByVal row As DataRowView)
            RemoveHandler Me.grdComponenti.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged

            ' The child view through FK_Articoli_Giacenze limits the grid to the stock rows of
            ' this article only.
            Me.grdGiacenze.SetDataBinding(row.CreateChildView("FK_Articoli_Giacenze"), "Articoli_Giacenze")

            ' Imposto a ReadOnly tutte le colonne di Giacenza tranne quelle puramente informative
            If Not (Me.grdGiacenze.GridEX.RootTable Is Nothing) Then
                ' Every column except the four listed becomes NoEdit, so only sub-stock
                ' management, minimum stock, committed and ordered quantities stay editable.
                ' OnAllowEditChanged can still make the whole grid read-only.
                For Each column As GridEXColumn In Me.grdGiacenze.GridEX.RootTable.Columns
                    If column.Key <> "IsGestioneSottoscorta" AndAlso _
                       column.Key <> "ScortaMinima" AndAlso _
                       column.Key <> "QuantitàImpegnata" AndAlso _
                       column.Key <> "QuantitàOrdinata" Then
                        column.EditType = EditType.NoEdit
                    End If
                Next
            End If

            Me.grdComponenti.SetDataBinding(row.CreateChildView("FK_Articoli_Componenti"), "Articoli_Componenti")
            Me.GridSelectionChanged(Nothing)

            ' Imposto il pie di pagina per la griglia dei componenti
            With Me.grdComponenti.GridEX.Tables(0)
                ' The footer row sums the two cost value columns with two decimals. Each column is
                ' configured only if the bound table has it, so an absent column is skipped rather
                ' than looked up.
                .TotalRow = InheritableBoolean.True
                .TotalRowFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
                If .Columns.Contains("ValoreCostoMedio") Then
                    .Columns("ValoreCostoMedio").AggregateFunction = AggregateFunction.Sum
                    .Columns("ValoreCostoMedio").TotalFormatString = "n2"
                End If
                If .Columns.Contains("ValoreCostoUltimo") Then
                    .Columns("ValoreCostoUltimo").AggregateFunction = AggregateFunction.Sum
                    .Columns("ValoreCostoUltimo").TotalFormatString = "n2"
                End If
                If .Columns.Contains("QuantitàNecessaria") Then
                    ' New component rows start with a quantity of 1, which passes the
                    ' greater-than-zero check in OnUpdatingRecord unless the user changes it.
                    .Columns("QuantitàNecessaria").DefaultValue = 1
                    .Columns("QuantitàNecessaria").FormatString = "n3"
                    .Columns("QuantitàNecessaria").InputMask = "Number3"
                End If
            End With

            AddHandler Me.grdComponenti.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        End Sub

        Protected Overrides Sub OnDataSourceChanged()
            ' DataBoundImage
            Me.DataBoundImage.SetDataBinding(MyBase.Feature.DataSource, "Immagine")
            Me.PdfBrowser.SetDataBinding(MyBase.Feature.DataSource, "Pdf")

            ' The lookup combos are bound and given their list feature only when a data provider
            ' exists. Without one, these combos are left unbound.
            If Not (Lanterex.Tools.GenericTools.DataProvider Is Nothing) Then
                ' Combo di collegamento
                With Me.cboCategoria
                    ' Each combo stores the Id of the chosen lookup row into the matching foreign
                    ' key column and shows its Nome. Reparto shows Numero instead.
                    Me.AddBinding(Me.cboCategoria, "SelectedValue", "IdCategoria")
                    .DisplayMember = "Nome"
                    .ValueMember = "Id"
                    .Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.Categorie)
                End With
                With Me.cboCausaleIVA
                    Me.AddBinding(Me.cboCausaleIVA, "SelectedValue", "IdCausaleIVA")
                    .DisplayMember = "Nome"
                    .ValueMember = "Id"
                    .Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.CausaliIVA)
                End With
                With Me.cboGruppo
                    Me.AddBinding(Me.cboGruppo, "SelectedValue", "IdGruppo")
                    .DisplayMember = "Nome"
                    .ValueMember = "Id"
                    .Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.Gruppi)
                End With
                With Me.cboMarca
                    Me.AddBinding(Me.cboMarca, "SelectedValue", "IdMarca")
                    .DisplayMember = "Nome"
                    .ValueMember = "Id"
                    .Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.Marche)
                End With
                With Me.cboProduttore
                    Me.AddBinding(Me.cboProduttore, "SelectedValue", "IdProduttore")
                    .DisplayMember = "Nome"
                    .ValueMember = "Id"
                    .Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.Produttori)
                End With
                With Me.cboReparto
                    Me.AddBinding(Me.cboReparto, "SelectedValue", "IdReparto")
                    .DisplayMember = "Numero"
                    .ValueMember = "Id"
                    .Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.Reparti)
                End With
                With Me.cboTaglia
                    Me.AddBinding(Me.cboTaglia, "SelectedValue", "IdTaglia")
                    .DisplayMember = "Nome"
                    .ValueMember = "Id"
                    .Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.Taglie)
                End With
            End If

            ' Campi
            Me.AddBinding(Me.editBarcode, "Text", "Barcode")
            Me.AddBinding(Me.editCodice, "Text", "Codice")
            Me.AddBinding(Me.editCodiceFornitore, "Text", "CodiceFornitore")
            Me.AddBinding(Me.editCodiceProduttore, "Text", "CodiceProduttore")
            Me.AddBinding(Me.editCostoMedio, "Text", "CostoMedio")
            Me.AddBinding(Me.editCostoUltimo, "Text", "CostoUltimo")
            Me.AddBinding(Me.editDisponibili, "Text", "Disponibili")
            Me.AddBinding(Me.editGiacenza, "Text", "Giacenza")
            Me.AddBinding(Me.editNome, "Text", "Nome")
            Me.AddBinding(Me.editNomeBreve, "Text", "NomeBreve")
            Me.AddBinding(Me.editNote, "Text", "Note")
            ' The conversion factor is bound through Value, unlike the other edit boxes, which
            ' bind Text.
            Me.AddBinding(Me.editUMFattore, "Value", "UMFattoreConversione")
            Me.AddBinding(Me.editUMInventario, "Text", "UMInventario")
            Me.AddBinding(Me.editUMMovimenti, "Text", "UMMovimenti")
            ' The check boxes and the date combo bind through BindableValue rather than Checked or
            ' Value.
            Me.AddBinding(Me.chkComposto, "BindableValue", "IsComposto")
            Me.AddBinding(Me.chkAttivo, "BindableValue", "IsAttivo")
            Me.AddBinding(Me.chkInternet, "BindableValue", "IsInternet")
            Me.AddBinding(Me.cboDataInserimento, "BindableValue", "DataInserimento")
            Me.AddBinding(Me.cboGestione, "SelectedValue", "Gestione")
            Me.AddBinding(Me.cboContesto, "SelectedValue", "Contesto")

            With Me.cboArticolo
                ' Refilled on every data source change, so a change to the company's sales key
                ' settings takes effect the next time the data source is set.
                mKeyFields(0) = Lanterex.Tools.GenericTools.ActiveCompany("VenditeCampo1")
                mKeyFields(1) = Lanterex.Tools.GenericTools.ActiveCompany("VenditeCampo2")
                mKeyFields(2) = Lanterex.Tools.GenericTools.ActiveCompany("VenditeCampo3")
                mKeyFields(3) = Lanterex.Tools.GenericTools.ActiveCompany("VenditeCampo4")

                ' The first key field is what the combo shows once a value is chosen, while Id is
                ' what it stores into IdComponente.
                .DisplayMember = mKeyFields(0)
                .Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.Articoli)
                .ValueMember = "Id"

                ' Affino le colonne da mostrare della dropdown in base alla chiave selezionata.
                With .DropDownList
                    Dim column As GridEXColumn = Nothing

                    ' The structure is retrieved and then all columns are cleared, so the dropdown
                    ' is rebuilt only from the columns added below.
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center

                    .Columns.Clear()

                    ' The key field always comes first, then Nome. Each of the four code columns
                    ' after that is skipped when it is already the key field, so no column key is
                    ' added twice. For example, with Barcode as the key field, the order is
                    ' Barcode, Nome, Codice, CodiceProduttore, CodiceFornitore.
                    column = New GridEXColumn
                    column.Key = mKeyFields(0)
                    column.Caption = mKeyFields(0)
                    column.DataMember = mKeyFields(0)
                    .Columns.Add(column)

                    column = New GridEXColumn
                    column.Key = "Nome"
                    column.Caption = "Nome"
                    column.DataMember = "Nome"
                    .Columns.Add(column)

                    If mKeyFields(0) <> "Codice" Then
                        column = New GridEXColumn
                        column.Key = "Codice"
                        column.Caption = "Codice"
                        column.DataMember = "Codice"
                        .Columns.Add(column)
                    End If

                    If mKeyFields(0) <> "Barcode" Then
                        column = New GridEXColumn
                        column.Key = "Barcode"
                        column.Caption = "Barcode"
                        column.DataMember = "Barcode"
                        .Columns.Add(column)
                    End If

                    If mKeyFields(0) <> "CodiceProduttore" Then
                        column = New GridEXColumn
                        column.Key = "CodiceProduttore"
                        column.Caption = "CodiceProduttore"
                        column.DataMember = "CodiceProduttore"
                        .Columns.Add(column)
                    End If

                    If mKeyFields(0) <> "CodiceFornitore" Then
                        column = New GridEXColumn
                        column.Key = "CodiceFornitore"
                        column.Caption = "CodiceFornitore"
                        column.DataMember = "CodiceFornitore"
                        .Columns.Add(column)
                    End If

                    ' Eseguo l'ordinamento in cascata
                    Dim sortKey As New GridEXSortKey(.Columns(mKeyFields(0)), Janus.Windows.GridEX.SortOrder.Ascending)
                    ' A single ascending sort on the key field column, the same one shown first.
                    .SortKeys.Add(sortKey)
                    .AutoSizeColumns()
                End With
            End With

            ' cboContiPredefiniti 
            Me.cboContoVendita.Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.PianoDeiConti)
            ' Both account combos draw from the same chart of accounts feature and bind their
            ' Value to the separate purchase and sales account columns.
            Me.cboContoAcquisto.Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.PianoDeiConti)
            Me.AddBinding(Me.cboContoAcquisto, "Value", "IdContoAcquisto")
            Me.AddBinding(Me.cboContoVendita, "Value", "IdContoVendita")

            ' Only with a current row are the row-level setup and the base data source handling
            ' run. With an empty source, neither CurrentRowChanged nor the base method is called
            ' from here.
            If Me.Feature.CurrencyManager.Count > 0 AndAlso Me.Feature.CurrencyManager.Current IsNot Nothing Then
                Dim row As DataRowView = CType(Me.Feature.CurrencyManager.Current, DataRowView)
                CurrentRowChanged(row)
                MyBase.OnDataSourceChanged()
            End If
        End Sub

        ''' <summary>
        ''' Applies the preferred number of decimals to the two cost fields on every row change,
        ''' before the base handling, so the values are shown with that precision. With no
        ''' preferences loaded, the digits stay as they were.
        ''' </summary>
        Protected Overrides Sub CurrentRowChanged(ByVal row As DataRowView)
            If Not (Lanterex.Tools.GenericTools.Preferenze Is Nothing) Then
                Me.editCostoMedio.DecimalDigits = Lanterex.Tools.GenericTools.Preferenze.Decimali
                Me.editCostoUltimo.DecimalDigits = Lanterex.Tools.GenericTools.Preferenze.Decimali
            End If

            MyBase.CurrentRowChanged(row)
        End Sub

        Protected Overrides Sub OnAllowEditChanged()
            ' Every input is locked or unlocked from AllowEdit. editGiacenza, editDisponibili and
            ' cboArticolo are not in this list, so this method leaves them as they are.
            Me.editCostoMedio.ReadOnly = Not MyBase.AllowEdit
            Me.editCostoUltimo.ReadOnly = Not MyBase.AllowEdit
            Me.PdfBrowser.ReadOnly = Not MyBase.AllowEdit
            Me.editUMMovimenti.ReadOnly = Not MyBase.AllowEdit
            Me.editUMInventario.ReadOnly = Not MyBase.AllowEdit
            Me.editUMFattore.ReadOnly = Not MyBase.AllowEdit
            Me.editNote.ReadOnly = Not MyBase.AllowEdit
            Me.editNomeBreve.ReadOnly = Not MyBase.AllowEdit
            Me.editNome.ReadOnly = Not MyBase.AllowEdit
            Me.editCodiceProduttore.ReadOnly = Not MyBase.AllowEdit
            Me.editCodiceFornitore.ReadOnly = Not MyBase.AllowEdit
            Me.editCodice.ReadOnly = Not MyBase.AllowEdit
            Me.editBarcode.ReadOnly = Not MyBase.AllowEdit
            ' Check boxes are locked by turning off AutoCheck, so clicks no longer toggle them,
            ' since they are handled here without a ReadOnly setting.
            Me.chkAttivo.AutoCheck = MyBase.AllowEdit
            Me.chkComposto.AutoCheck = MyBase.AllowEdit
            Me.chkInternet.AutoCheck = MyBase.AllowEdit
            Me.cboCategoria.ReadOnly = Not MyBase.AllowEdit
            Me.cboCausaleIVA.ReadOnly = Not MyBase.AllowEdit
            Me.cboContesto.ReadOnly = Not MyBase.AllowEdit
            Me.cboDataInserimento.ReadOnly = Not MyBase.AllowEdit
            Me.cboGestione.ReadOnly = Not MyBase.AllowEdit
            Me.cboGruppo.ReadOnly = Not MyBase.AllowEdit
            Me.cboMarca.ReadOnly = Not MyBase.AllowEdit
            Me.cboProduttore.ReadOnly = Not MyBase.AllowEdit
            Me.cboReparto.ReadOnly = Not MyBase.AllowEdit
            Me.cboTaglia.ReadOnly = Not MyBase.AllowEdit
            Me.DataBoundImage.ReadOnly = Not MyBase.AllowEdit
            Me.grdGiacenze.GridEX.ReadOnly = Not MyBase.AllowEdit
            Me.grdComponenti.GridEX.ReadOnly = Not MyBase.AllowEdit
            Me.cboContoVendita.ReadOnly = Not MyBase.AllowEdit
            Me.cboContoAcquisto.ReadOnly = Not MyBase.AllowEdit
        End Sub

        Protected Overrides Sub OnUseTabBackgroundChanged()
            ' Lets the group box take on the tab background or draw none, following the base
            ' setting.
            If MyBase.UseTabBackground Then
                Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
            Else
                Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.None
            End If
        End Sub

        ''' <summary>
        ''' Valida i dati dell'elemento attivo
        ''' </summary>
        ''' <returns>True, se i dati sono corretti</returns>
        Friend Overrides Function ValidateData() As Boolean
            ' The checks run in order and stop at the first failure, which switches to the first
            ' tab and focuses the field at fault. An empty name, an empty code or a duplicate code
            ' always blocks the save. Duplicate barcode, supplier code or producer code only block
            ' it if the user answers No, and AndAlso means the question is asked only when a
            ' duplicate is found.
            If Me.editNome.Text = "" Then
                MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.tabArticoli.SelectedIndex = 0
                Me.editNome.Focus()
                Return False
            ElseIf Me.editCodice.Text = "" Then
                MessageBox.Show("E' necessario indicare un codice per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.tabArticoli.SelectedIndex = 0
                Me.editCodice.Focus()
                Return False
            ElseIf Not Lanterex.Tools.GenericTools.ValidateDuplicati(Me, Me.editCodice) Then
                MessageBox.Show("Codice non univoco. E' già presente un articolo con questo codice.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.tabArticoli.SelectedIndex = 0
                Me.editCodice.Focus()
                Return False
            ElseIf Not Lanterex.Tools.GenericTools.ValidateDuplicati(Me, Me.editBarcode) AndAlso MessageBox.Show("Barcode non univoco. E' già presente un articolo con questo barcode. Si vuole continuare comunque?", "Barcode duplicato", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                Me.tabArticoli.SelectedIndex = 0
                Me.editBarcode.Focus()
                Return False
            ElseIf Not Lanterex.Tools.GenericTools.ValidateDuplicati(Me, Me.editCodiceFornitore) AndAlso MessageBox.Show("Codice fornitore non univoco. Continuare comunque?", "Codice non uivoco", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                Me.tabArticoli.SelectedIndex = 0
                Me.editCodiceFornitore.Focus()
                Return False
            ElseIf Not Lanterex.Tools.GenericTools.ValidateDuplicati(Me, Me.editCodiceProduttore) AndAlso MessageBox.Show("Codice produttore non univoco. Continuare comunque?", "Codice non uivoco", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                Me.tabArticoli.SelectedIndex = 0
                Me.editCodiceProduttore.Focus()
                Return False
            ElseIf Not (Me.grdComponenti.GridEX.DataSource Is Nothing) AndAlso CType(Me.grdComponenti.GridEX.DataSource, DataView).Table.HasErrors Then
                MessageBox.Show("Ci sono errori non risolti nella tabella. Risolverli prima di continuare.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Saves the article with the rows its grids edit: the components and the stock rows (minimum stock).
        ''' </summary>
        Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
            ' On save, UpdateData first pushes any row still being edited in either grid into its
            ' table, and only then are articles, components and stock saved together. The base
            ' method is not called on this branch. On delete, only the base method runs.
            If Not deleting Then
                Me.grdComponenti.GridEX.UpdateData()
                Me.grdGiacenze.GridEX.UpdateData()
                Lanterex.Tools.GenericTools.UpdateCompany(DataKeys.Articoli, DataKeys.Componenti, DataKeys.Giacenze)
            Else
                MyBase.UpdateChanges(deleting)
            End If
        End Sub

        ''' <summary>
        ''' Annulla le modifiche apportate alla riga attiva
        ''' </summary>
        Friend Overrides Sub UndoChanges()
            Dim dv As DataView

            ' Giacenze
            dv = CType(Me.grdGiacenze.GridEX.DataSource, DataView)
            ' RejectChanges undoes pending changes on the whole stock table, not only this
            ' article's rows. RejectChanges does not clear RowError, so the errors on the visible
            ' rows are cleared by hand.
            dv.Table.RejectChanges()
            For Each drv As DataRowView In dv
                drv.Row.RowError = String.Empty
            Next

            ' Componenti
            If Not Me.grdComponenti.GridEX.DataSource Is Nothing Then
                dv = CType(Me.grdComponenti.GridEX.DataSource, DataView)
                dv.Table.RejectChanges()
                For Each drv As DataRowView In dv
                    drv.Row.RowError = String.Empty
                Next
            End If

            MyBase.UndoChanges()
        End Sub

        Private Sub chkComposto_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkComposto.CheckedChanged
            ' Keeps the components tab visible exactly while the article is marked as composed,
            ' both on user clicks and on rebinding.
            If Me.chkComposto.Checked Then
                Me.tabComponenti.TabVisible = True
            Else
                Me.tabComponenti.TabVisible = False
            End If
        End Sub

        Private Sub OnInitCustomEdit(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.InitCustomEditEventArgs)
            ' Only the IdComponente column uses cboArticolo as its in-cell editor. Every other
            ' column keeps the grid's own editor.
            If e.Column.Key = "IdComponente" Then
                InitCustomComboEdit(Me.cboArticolo, Me.grdComponenti.GridEX, e, Nothing)
            End If
        End Sub

        Private Sub OnEndCustomEdit(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.EndCustomEditEventArgs)
            If e.Column.Key = "IdComponente" Then
                EndCustomComboEdit(Me.cboArticolo, e, Nothing)
            End If
        End Sub

        ''' <summary>
        ''' Reads the component value just entered and, when it is neither Nothing nor DBNull, looks
        ''' for the matching article. The combo's selected row is used first. If there is none, it
        ''' searches the full article list instead.
        ''' </summary>
        Private Sub OnArticoloUpdated()
            Dim idArticolo As Object = Me.grdComponenti.GridEX.GetValue("IdComponente")
            If Not idArticolo Is Nothing AndAlso idArticolo IsNot System.DBNull.Value Then
                Dim row As DataRowView = Me.cboArticolo.CurrentRow
                If Not row Is Nothing Then
                    Me.ShowArticle(row)
                Else
                    Dim dv As ADataView = Lanterex.Tools.GenericTools.DataProvider.GetData(DataKeys.Articoli)
                    ' Filters are tried on key fields 1, 2 and 3 in turn, each one replacing the
                    ' last, stopping as soon as exactly one article remains. For example, with
                    ' value ABC, if the field 1 filter leaves 0 or 2 rows, field 2 is tried next.
                    ' The first pass checks the unfiltered list, and key field 0 is never used
                    ' here.
                    For keyIndex As Short = 1 To 3
                        If dv.Count = 1 Then Exit For
                        ' Single quotes are doubled so the value stays a valid string literal in
                        ' the filter expression, for example O'Neil becomes 'O''Neil'.
                        dv.RowFilter = String.Format("{0} = '{1}'", Me.mKeyFields(keyIndex), idArticolo.ToString().Replace("'", "''"))
                    Next
                    If dv.Count = 1 Then
                        ShowArticle(dv(0))
                    End If
                End If
            End If
        End Sub

        Private Sub OnCellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs)
            ' Only an edited IdComponente cell starts the article lookup. Updates to other cells
            ' are ignored.
            Select Case e.Column.Key
                Case "IdComponente" : OnArticoloUpdated()
            End Select
        End Sub

        Private Sub ShowArticle(ByVal articolo As DataRowView)
            Me.grdComponenti.GridEX.GetRow()
        End Sub

        ''' <summary>
        ''' Handles both UpdatingRecord and AddingRecord. It never cancels the event. A bad quantity
        ''' is instead recorded as a RowError with a beep, and ValidateData then blocks the save
        ''' through HasErrors. A later valid update clears the error.
        ''' </summary>
        Friend Sub OnUpdatingRecord(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
            Dim grid As GridEX = Me.grdComponenti.GridEX

            If grid.GetRow IsNot Nothing AndAlso grid.GetRow.DataRow IsNot Nothing Then
                Dim row As DataRow = CType(grid.GetRow.DataRow, DataRowView).Row
                ' OrElse stops at DBNull, so an empty quantity never reaches the numeric
                ' comparison. For example, 0, -1 or an empty cell set the error, while 0.5 clears
                ' it.
                If IsDBNull(grid.GetValue("QuantitàNecessaria")) OrElse grid.GetValue("QuantitàNecessaria") <= 0 Then
                    row.RowError = "è necessario indicare una quantità maggiore di 0."
                    Beep()
                Else
                    row.RowError = ""
                End If
            End If
        End Sub

        ''' <summary>
        ''' Handles KeyDown on cboArticolo, so Down and Up move the current row of the components
        ''' grid while the combo has focus.
        ''' </summary>
        Private Sub GridEx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboArticolo.KeyDown
            If e.KeyCode = Keys.Down Then
                grdComponenti.GridEX.MoveNext()
            ElseIf e.KeyCode = Keys.Up Then
                grdComponenti.GridEX.MovePrevious()
            End If
        End Sub

    End Class
End Namespace
