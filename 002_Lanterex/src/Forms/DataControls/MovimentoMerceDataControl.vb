Imports System.ComponentModel
Imports Lanterex.Data
Imports Lanterex.Data.companyDataSet
Imports Lanterex.Data.DataProvider
Imports Lanterex.Enums
Imports Lanterex.Enums.CausaliMagazzino
Imports Lanterex.Features
Imports Lanterex.Forms.DataForms
Imports Lanterex.Licensing
Imports Lanterex.Print.ECR
Imports Lanterex.Tools
Imports Lanterex.Tools.Merci
Imports Janus.Windows.GridEX

Namespace Forms.DataControls
''' <summary>
''' Header fields are bound by name to the header table, and the line grid's columns are addressed
''' by key throughout, so renaming a column in the data set breaks both the bindings and these
''' lookups.
''' </summary>
Public Class MovimentoMerceDataControl


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Grid handlers are attached once here and never removed; UpdatingRecord and AddingRecord
    ''' share OnUpdatingRecord, so edited lines and new lines pass the same checks.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        grdRighe.panelGrid.Text = "Movimenti"
        grdRighe.panelViews.Text = "Viste su Movimenti"
        AddHandler grdRighe.GridEX.InitCustomEdit, AddressOf OnInitCustomEdit
        AddHandler grdRighe.GridEX.EndCustomEdit, AddressOf OnEndCustomEdit
        AddHandler grdRighe.GridEX.CellUpdated, AddressOf OnCellUpdated
        AddHandler grdRighe.GridEX.UpdatingRecord, AddressOf OnUpdatingRecord
        AddHandler grdRighe.GridEX.AddingRecord, AddressOf OnUpdatingRecord
        With grdRighe.GridEX
            ' Cell-level update mode makes CellUpdated fire after each cell rather than once per
            ' row, which is what lets OnCellUpdated recompute prices while the user is still on
            ' the line.
            .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
            .CellToolTip = Janus.Windows.GridEX.CellToolTip.CellHeaderDataTooltip
            .GroupByBoxVisible = False
            ' The new-record row sits at the bottom of the grid; ValidateData counts grid rows
            ' with that in place.
            .NewRowPosition = NewRowPosition.BottomRow
            .DelayEditionOnClick = False
            .AutoEdit = True
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        End With

        ' The article combo gets its edit button when any one of the four modules is licensed;
        ' plain Or evaluates all four lookups.
        If Licensing.License.Modules(ApplicationModulesList.CapoConto).Active Or _
            Licensing.License.Modules(ApplicationModulesList.Commercio).Active Or _
            Licensing.License.Modules(ApplicationModulesList.Produzione).Active Or _
            Licensing.License.Modules(ApplicationModulesList.CRM).Active Then
            cboArticolo.ShowEditButton = True
        Else
            cboArticolo.ShowEditButton = False
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Four entries, indexes 0 to 3: the company's configured article key fields. Index 0 is what
    ''' cboArticolo shows and sorts by; indexes 1 to 3 are the fallback keys OnArticoloUpdated
    ''' searches when typed text matches no article.
    ''' </summary>
    Private mKeyFields(3) As String

#Region " Linking "

    ''' <summary>
    ''' Binds the header controls and builds the drop-downs every time the data source changes; the
    ''' base handler and the line grid's column setup run only when there is a current header row.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()
        AddBinding(editNumero, "Text", "NumeroDoc")
        AddBinding(editNome, "Text", "Nome")
        AddBinding(cboData, "BindableValue", "Data")
        AddBinding(cboDataDocumento, "BindableValue", "DataDocumento")
        ' cboIva carries IsIvaEsclusa; its SelectedValueChanged handler and CurrentRowChanged both
        ' use it to choose which of the two price columns the user types into.
        AddBinding(cboIva, "SelectedValue", "IsIvaEsclusa")
        cboAnagrafica.Feature = Feature.Features(ExtendedList.Anagrafiche)
        AddBinding(cboAnagrafica.cboAnagrafica, "Value", "IdAnagrafica")
        AddBinding(editNote, "Text", "Note")
        AddBinding(cboTipoCausale, "SelectedValue", "TipoCausale")
        AddBinding(cboCarico, "SelectedValue", "IsCarico")
        With cboCausale
            .Feature = Feature.Features(ExtendedList.CausaliMagazzino)
            .DisplayMember = "Codice"
            With .DropDownList
                ' RetrieveStructure takes the columns from the data, and Clear then drops them, so
                ' only the columns added by hand below appear in the list.
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = TextAlignment.Center
                .Columns.Clear()
                Dim column As GridEXColumn
                ' Codice.
                column = New GridEXColumn
                column.Key = "Codice"
                column.Caption = "Codice"
                column.DataMember = "Codice"
                .Columns.Add(column)
                ' Nome.
                column = New GridEXColumn
                column.Key = "Nome"
                column.Caption = "Nome"
                column.DataMember = "Nome"
                .Columns.Add(column)
                .AutoSizeColumns()
            End With
        End With
        AddBinding(cboCausale, "Value", "IdCausaleMagazzino")
        With cboArticolo
            ' The four key fields come from company settings and may name any article column, so
            ' the column keys below are not fixed.
            mKeyFields(0) = GenericTools.ActiveCompany("VenditeCampo1")
            mKeyFields(1) = GenericTools.ActiveCompany("VenditeCampo2")
            mKeyFields(2) = GenericTools.ActiveCompany("VenditeCampo3")
            mKeyFields(3) = GenericTools.ActiveCompany("VenditeCampo4")
            ' The combo shows the first key field, so what the user types in the IdArticolo cell
            ' is matched against that field.
            .DisplayMember = mKeyFields(0)
            .Feature = Feature.Features(ExtendedList.Articoli)
            .ValueMember = "Id"
            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = TextAlignment.Center
                .Columns.Clear()
                Dim column As GridEXColumn
                ' Chiave 0.
                column = New GridEXColumn
                column.Key = mKeyFields(0)
                column.Caption = mKeyFields(0)
                column.DataMember = mKeyFields(0)
                .Columns.Add(column)
                ' Nome.
                column = New GridEXColumn
                column.Key = "Nome"
                column.Caption = "Nome"
                column.DataMember = "Nome"
                .Columns.Add(column)

                ' Codice.
                If mKeyFields(0) <> "Codice" Then
                    column = New GridEXColumn
                    column.Key = "Codice"
                    column.Caption = "Codice"
                    column.DataMember = "Codice"
                    .Columns.Add(column)
                End If
                ' Barcode.
                If mKeyFields(0) <> "Barcode" Then
                    column = New GridEXColumn
                    column.Key = "Barcode"
                    column.Caption = "Barcode"
                    column.DataMember = "Barcode"
                    .Columns.Add(column)
                End If
                ' CodiceProduttore.
                If mKeyFields(0) <> "CodiceProduttore" Then
                    column = New GridEXColumn
                    column.Key = "CodiceProduttore"
                    column.Caption = "CodiceProduttore"
                    column.DataMember = "CodiceProduttore"
                    .Columns.Add(column)
                End If
                ' CodiceFornitore.
                If mKeyFields(0) <> "CodiceFornitore" Then
                    column = New GridEXColumn
                    column.Key = "CodiceFornitore"
                    column.Caption = "CodiceFornitore"
                    column.DataMember = "CodiceFornitore"
                    .Columns.Add(column)
                End If
                ' Giacenza.
                column = New GridEXColumn
                column.Key = "Giacenza"
                column.Caption = "Giacenza"
                column.DataMember = "Giacenza"
                column.TextAlignment = TextAlignment.Far
                .Columns.Add(column)
                ' Disponibili.
                column = New GridEXColumn
                column.Key = "Disponibili"
                column.Caption = "Disponibili"
                column.DataMember = "Disponibili"
                column.TextAlignment = TextAlignment.Far
                .Columns.Add(column)
                ' Impegnati.
                column = New GridEXColumn
                column.Key = "Impegnati"
                column.Caption = "Impegnati"
                column.DataMember = "Impegnati"
                column.TextAlignment = TextAlignment.Far
                .Columns.Add(column)
                ' Ordinati.
                column = New GridEXColumn
                column.Key = "Ordinati"
                column.Caption = "Ordinati"
                column.DataMember = "Ordinati"
                column.TextAlignment = TextAlignment.Far
                .Columns.Add(column)
                ' The sort key looks the column up by the first key field; that column was added
                ' above, so the lookup finds it whatever the setting is.
                Dim sortKey As GridEXSortKey = New GridEXSortKey(.Columns(mKeyFields(0)), Janus.Windows.GridEX.SortOrder.Ascending)
                .SortKeys.Add(sortKey)
                .AutoSizeColumns()
            End With
        End With
        AddBinding(chkScontrino, "BindableValue", "Scontrino")
        AddBinding(editVersato, "Value", "ImportoVersato")
        AddBinding(editSconto, "Value", "Sconto")
        With cboPagamento
            .Feature = Feature.Features(ExtendedList.TipoPagamenti)
            .DisplayMember = "Nome"
            .ValueMember = "Id"
        End With
        AddBinding(cboPagamento, "SelectedValue", "IdModalitaPagamento")
        AddBinding(editTotaleMerce, "Value", "TotaleMerceIvato")
        AddBinding(editTotaleScontrino, "Value", "TotaleNettoIvato")
        AddBinding(editResto, "Value", "Resto")
        ' The totals are expressions of the row (lines, discount, amount paid): .NET shows them again at each change of the
        ' row, Mono's CurrencyManager only while it edits the row, so under Mono they are read again at each change.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then AddHandler Feature.CurrencyManager.ListChanged, AddressOf Totali_ListChanged

        ' Same article list as cboArticolo, but shown and sorted by Nome, and with every key
        ' column listed unconditionally since none of them is the display field here.
        With cboNomeArticolo
            .DisplayMember = "Nome"
            .Feature = Feature.Features(ExtendedList.Articoli)
            .ValueMember = "Id"
            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = TextAlignment.Center
                .Columns.Clear()
                Dim column As GridEXColumn
                ' Nome.
                column = New GridEXColumn
                column.Key = "Nome"
                column.Caption = "Nome"
                column.DataMember = "Nome"
                .Columns.Add(column)

                ' Codice.
                column = New GridEXColumn
                column.Key = "Codice"
                column.Caption = "Codice"
                column.DataMember = "Codice"
                .Columns.Add(column)
                ' Barcode.
                column = New GridEXColumn
                column.Key = "Barcode"
                column.Caption = "Barcode"
                column.DataMember = "Barcode"
                .Columns.Add(column)
                ' CodiceProduttore.
                column = New GridEXColumn
                column.Key = "CodiceProduttore"
                column.Caption = "CodiceProduttore"
                column.DataMember = "CodiceProduttore"
                .Columns.Add(column)
                ' CodiceFornitore.
                column = New GridEXColumn
                column.Key = "CodiceFornitore"
                column.Caption = "CodiceFornitore"
                column.DataMember = "CodiceFornitore"
                .Columns.Add(column)
                ' Giacenza.
                column = New GridEXColumn
                column.Key = "Giacenza"
                column.Caption = "Giacenza"
                column.DataMember = "Giacenza"
                column.TextAlignment = TextAlignment.Far
                .Columns.Add(column)
                ' Disponibili.
                column = New GridEXColumn
                column.Key = "Disponibili"
                column.Caption = "Disponibili"
                column.DataMember = "Disponibili"
                column.TextAlignment = TextAlignment.Far
                .Columns.Add(column)
                ' Impegnati.
                column = New GridEXColumn
                column.Key = "Impegnati"
                column.Caption = "Impegnati"
                column.DataMember = "Impegnati"
                column.TextAlignment = TextAlignment.Far
                .Columns.Add(column)
                ' Ordinati.
                column = New GridEXColumn
                column.Key = "Ordinati"
                column.Caption = "Ordinati"
                column.DataMember = "Ordinati"
                column.TextAlignment = TextAlignment.Far
                .Columns.Add(column)
                Dim sortKey As GridEXSortKey = New GridEXSortKey(.Columns("Nome"), Janus.Windows.GridEX.SortOrder.Ascending)
                .SortKeys.Add(sortKey)
                .AutoSizeColumns()
            End With
        End With

        ' With no current header row the base handler is skipped and the line grid's column
        ' settings below are not applied.
        If Feature.CurrencyManager.Count > 0 AndAlso Feature.CurrencyManager.Current IsNot Nothing Then
            Dim dvGiornale As DataRowView = Feature.CurrencyManager.Current

            MyBase.OnDataSourceChanged()

            With grdRighe.GridEX.RootTable
                ' Both article columns are AutoComplete so typed text is offered as a search;
                ' OnInitCustomEdit then swaps in cboArticolo or cboNomeArticolo as the editor.
                .Columns("IdArticolo").EditType = EditType.AutoComplete
                With .Columns("NomeArticolo")
                    .EditType = EditType.AutoComplete
                    .Caption = "Descrizione"
                    .HeaderToolTip = "nome articolo"
                    .WordWrap = True
                    ' Word wrap with up to 30 lines lets long descriptions grow the row height
                    ' instead of being cut.
                    .MaxLines = 30
                End With
            End With
        End If

    End Sub

    ''' <summary>
    ''' Locks or unlocks every header editor and the line grid together with AllowEdit; PrintEcr
    ''' also refuses to run while AllowEdit is off.
    ''' </summary>
    Protected Overrides Sub OnAllowEditChanged()
        editNumero.ReadOnly = Not AllowEdit
        editNome.ReadOnly = Not AllowEdit
        editNote.ReadOnly = Not AllowEdit
        cboIva.ReadOnly = Not AllowEdit
        cboData.ReadOnly = Not AllowEdit
        cboDataDocumento.ReadOnly = Not AllowEdit
        cboAnagrafica.ReadOnly = Not AllowEdit
        cboCausale.ReadOnly = Not AllowEdit
        grdRighe.GridEX.ReadOnly = Not AllowEdit
        editSconto.ReadOnly = Not AllowEdit
        editVersato.ReadOnly = Not AllowEdit
        ' The check box has no read-only switch, so it is frozen by disabling AutoCheck, which
        ' stops clicks from toggling it.
        chkScontrino.AutoCheck = AllowEdit
        cboPagamento.ReadOnly = Not AllowEdit
    End Sub


    ''' <summary>
    ''' Matches the group box background to the tab page when the host asks for the tab background,
    ''' otherwise to the panel.
    ''' </summary>
    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Names Data as the header column this control reports as its display field.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayField() As String
        Get
            Return "Data"
        End Get
    End Property

#Region " Undo/Redo "

    ''' <summary>
    ''' Undoes line edits before the header: RejectChanges runs on the whole line table, not just
    ''' the rows in the view, and then the row errors left by OnUpdatingRecord are cleared so no
    ''' stale error marks stay on screen.
    ''' </summary>
    Friend Overrides Sub UndoChanges()
        Dim dvRighe As DataView = grdRighe.GridEX.DataSource
        dvRighe.Table.RejectChanges()
        For Each dvRiga As DataRowView In dvRighe
            dvRiga.Row.RowError = String.Empty
        Next
        MyBase.UndoChanges()
    End Sub

#End Region

#Region " Collegamenti "

    ''' <summary>
    ''' Rebinds the line grid to the new header row. SelectionChanged is detached during the
    ''' rebinding so the handler does not run against a grid whose columns and defaults are not set
    ''' yet, and is attached again at the end.
    ''' </summary>
    Protected Overrides Sub BindRelations(ByVal row As DataRowView)
        RemoveHandler grdRighe.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        ' The child view holds only the lines of this header; the second argument names the grid
        ' layout used for them.
        grdRighe.SetDataBinding(row.CreateChildView("FK_Movimenti_GiornaleMagazzino"), "Movimenti_GiornaleMagazzino")
        ' Without a saved view the grid takes its columns from the data, so the price-list drop-down that
        ' BindListini fills comes from GridEXLayouts.
        If grdRighe.GridEX.RootTable.Columns("IdListino").DropDown Is Nothing Then GridEXLayouts.colListino(grdRighe.GridEX.RootTable.Columns("IdListino"), grdRighe.GridEX)

        ' New lines default to the preferred warehouse and price list. Prices are formatted and
        ' masked with the preferred number of decimals, for example Decimali = 3 gives format "n3"
        ' and mask "Number3".
        If Not GenericTools.Preferenze Is Nothing Then
            grdRighe.GridEX.RootTable.Columns("IdMagazzino").DefaultValue = GenericTools.Preferenze("IdMagazzinoMerci")
            grdRighe.GridEX.RootTable.Columns("IdListino").DefaultValue = GenericTools.Preferenze("IdListinoMerci")
            grdRighe.GridEX.RootTable.Columns("Prezzo").FormatString = String.Format("n{0}", GenericTools.Preferenze.Decimali)
            grdRighe.GridEX.RootTable.Columns("PrezzoIvato").FormatString = String.Format("n{0}", GenericTools.Preferenze.Decimali)
            grdRighe.GridEX.RootTable.Columns("Prezzo").InputMask = String.Format("Number{0}", GenericTools.Preferenze.Decimali)
            grdRighe.GridEX.RootTable.Columns("PrezzoIvato").InputMask = String.Format("Number{0}", GenericTools.Preferenze.Decimali)

        End If

        ' Forzo l'aggiornamento riespondendo all'evento.
        GridSelectionChanged(Nothing)
        ' Attached only after the manual refresh above, so that refresh runs exactly once per
        ' rebinding.
        AddHandler grdRighe.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged

    End Sub

#End Region

#Region " Gestione Griglia "

    ''' <summary>
    ''' Each of the four columns is edited through its own external combo; the same pairs are closed
    ''' in OnEndCustomEdit, so a column added here must be added there too.
    ''' </summary>
    Private Sub OnInitCustomEdit(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.InitCustomEditEventArgs)
        If e.Column.Key = "IdArticolo" Then
            InitCustomComboEdit(cboArticolo, grdRighe.GridEX, e, Nothing)
        ElseIf e.Column.Key = "NomeArticolo" Then
            InitCustomComboEdit(cboNomeArticolo, grdRighe.GridEX, e, Nothing)
        ElseIf e.Column.Key = "Colore" Then
            InitCustomComboEdit(cboColore, grdRighe.GridEX, e, Nothing)
        ElseIf e.Column.Key = "Tag" Then
            InitCustomComboEdit(cboLotto, grdRighe.GridEX, e, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Hands the value chosen in the matching combo back to the cell; columns not listed keep the
    ''' grid's own editor.
    ''' </summary>
    Private Sub OnEndCustomEdit(ByVal sender As Object, ByVal e As EndCustomEditEventArgs)
        If e.Column.Key = "IdArticolo" Then
            EndCustomComboEdit(cboArticolo, e, Nothing)
        ElseIf e.Column.Key = "NomeArticolo" Then
            EndCustomComboEdit(cboNomeArticolo, e, Nothing)
        ElseIf e.Column.Key = "Colore" Then
            EndCustomComboEdit(cboColore, e, Nothing)
        ElseIf e.Column.Key = "Tag" Then
            EndCustomComboEdit(cboLotto, e, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Routes a changed cell by its column key. Article, description, department, price list and
    ''' lot have their own handlers; every other column falls through to the price block, which
    ''' keeps Prezzo and PrezzoIvato in step using the line's VAT rate.
    ''' </summary>
    Private Sub OnCellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs)
        ' The row taken is the grid's current row, which is the line whose cell was just updated.
        Dim row As Janus.Windows.GridEX.GridEXRow = e.Column.GridEX.GetRow
        Dim grid As GridEX = row.GridEX
        Select Case e.Column.Key

            Case "IdReparto"
                OnRepartoUpdated()

            Case "IdArticolo"
                OnArticoloUpdated()

            Case "NomeArticolo"
                OnDescrizioneUpdated()

            Case "IdListino"
                OnListinoUpdated()

            Case "Tag"
                ' Only lot or serial articles put Tag in AutoComplete (see GridSelectionChanged).
                ' The chosen lot row supplies TagExtra and TagData; with no lot row selected both
                ' are cleared. Apparel sizes use a drop-down list and skip this step.
                If row.Cells("Tag").Column.EditType = EditType.AutoComplete Then
                    With cboLotto
                        If Not .CurrentRow Is Nothing Then
                            grdRighe.GridEX.SetValue("TagExtra", .CurrentRow("TagExtra"))
                            grdRighe.GridEX.SetValue("TagData", .CurrentRow("TagData"))
                        Else
                            grdRighe.GridEX.SetValue("TagExtra", System.DBNull.Value)
                            grdRighe.GridEX.SetValue("TagData", System.DBNull.Value)
                        End If
                    End With
                End If

            Case Else
                ' Ogniqualvolta viene aggiornato uno dei campi legati al calcolo dei costi
                ' rieseguo anche il calcolo.
                With grid
                    ' The rate is a fraction, as PrezzoIvato multiplies by it directly. A null VAT
                    ' code, or one equal to Nothing (0 for a number), gives a rate of 0, so both
                    ' prices become equal.
                    Dim aliquota As Single
                    If (Not .GetValue("IdCausaleIVA") Is DBNull.Value AndAlso Not .GetValue("IdCausaleIVA") = Nothing) Then
                        aliquota = CSng(GetIva(.GetValue("IdCausaleIVA"))("Aliquota"))
                    Else
                        aliquota = 0
                    End If
                    ' Gross price typed: net is derived. Example: PrezzoIvato 122 with rate 0.22
                    ' gives 12200 / (100 + 22) = 100.
                    If e.Column.Key = "PrezzoIvato" Then
                        .SetValue("Prezzo", PrezzoScorporato(.GetValue("PrezzoIvato"), aliquota))
                    ElseIf e.Column.Key = "Prezzo" Then
                        .SetValue("PrezzoIvato", PrezzoIvato(.GetValue("Prezzo"), aliquota))
                    ElseIf e.Column.Key = "IdCausaleIVA" Then
                        ' DOC 639.
                        If e.Column.Table.Columns("Prezzo").EditType = EditType.NoEdit Then
                            ' È bloccato il campo Prezzo, quindi modifico Prezzo a partire da PrezzoIvato perché
                            ' i due campi sono tra loro alternativi.
                            .SetValue("Prezzo", PrezzoScorporato(.GetValue("PrezzoIvato"), aliquota))
                        Else
                            ' È bloccato il campo PrezzoIvato, quindi modifico PrezzoIvato a partire da Prezzo perché
                            ' i due campi sono tra loro alternativi.
                            .SetValue("PrezzoIvato", PrezzoIvato(.GetValue("Prezzo"), aliquota))
                        End If
                    End If
                End With
        End Select

        ' Necessario per aggiornare immediatamente l'editor in modalità Cell.
        grid.UpdateData()
    End Sub

    ''' <summary>
    ''' Applies the article picked by name. Unlike OnArticoloUpdated there is no search on other
    ''' keys: if the combo has no current row, the line is left as it was.
    ''' </summary>
    Private Sub OnDescrizioneUpdated()
        With grdRighe.GridEX
            Dim id As Object = .GetValue("NomeArticolo")
            If Not id Is Nothing AndAlso Not id Is DBNull.Value Then
                Dim articolo As DataRowView = cboNomeArticolo.CurrentRow
                If Not articolo Is Nothing Then
                    ShowArticle(articolo)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Takes VAT out of a gross price: the fractional rate is turned into a percentage, so 0.22
    ''' becomes 22 and the price is divided by 1.22. Because the rate is Single, the division is
    ''' carried out in Single and then converted back to Decimal.
    ''' </summary>
    Private Function PrezzoScorporato(ByVal prezzoConIva As Decimal, ByVal aliquota As Single) As Decimal
        Return CType((prezzoConIva * 100) / (100 + (aliquota * 100)), Decimal)
    End Function

    ''' <summary>
    ''' Adds VAT to a net price as prezzo × (1 + rate), in Decimal. Example: 50 with rate 0.1 gives
    ''' 55.
    ''' </summary>
    Private Function PrezzoIvato(ByVal prezzo As Decimal, ByVal aliquota As Single) As Decimal
        Dim importoIva As Decimal = prezzo * CDec(aliquota)
        Return prezzo + importoIva
    End Function

    ''' <summary>
    ''' Applies discounts one after another, each on the already reduced amount. Example: 100 with
    ''' 0.1 then 0.05 gives 90, then 85.5. With no discounts the amount comes back unchanged.
    ''' </summary>
    Private Function ImportoScontato(ByVal importo As Decimal, ByVal ParamArray sconti As Decimal()) As Decimal
        For Each sconto As Decimal In sconti
            importo -= importo * sconto
        Next
        Return importo
    End Function

    ''' <summary>
    ''' Returns the article that is the parent of the current line through
    ''' FK_Articoli_GiornaleMagazzino, or Nothing when there is no current row or data row.
    ''' GetParentRow also gives Nothing when the line has no matching article.
    ''' </summary>
    Private Function GetArticle() As DataRow
        ' Prelevo l'articolo padre della riga.
        If Not grdRighe.GridEX.GetRow Is Nothing Then
            Dim dvMovimento As DataRowView = grdRighe.GridEX.GetRow.DataRow
            If Not dvMovimento Is Nothing Then
                Return dvMovimento.Row.GetParentRow("FK_Articoli_GiornaleMagazzino")
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Looks up one VAT code row by id. The id is pasted into the filter expression as is, so it
    ''' must be numeric. The row is returned only when exactly one matches; otherwise Nothing, which
    ''' callers index without a check.
    ''' </summary>
    Private Function GetIva(ByVal id As Object) As DataRowView
        If id IsNot Nothing Then
            Dim dvCodiciIva As ADataView = GenericTools.DataProvider.GetData(DataKeys.CausaliIVA)
            dvCodiciIva.RowFilter = "Id = " & id.ToString
            If dvCodiciIva.Count = 1 Then
                Return dvCodiciIva(0)
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Resolves the IdArticolo cell. If the combo matched the text on the first key, that article
    ''' is used. Otherwise the text is tried against mKeyFields(1), then (2), then (3), stopping at
    ''' the first filter that leaves exactly one article. Example: a typed code unknown as first key
    ''' but unique as second key stops the loop after one pass. No match after the third key clears
    ''' the cell.
    ''' </summary>
    Private Sub OnArticoloUpdated()
        With grdRighe.GridEX
            Dim id As Object = .GetValue("IdArticolo")
            If Not id Is Nothing AndAlso Not id Is DBNull.Value Then
                Dim articolo As DataRowView = cboArticolo.CurrentRow
                If Not articolo Is Nothing Then
                    ShowArticle(articolo)
                Else
                    ' Cerco nella tabella degli articoli se esiste già un articolo con una delle altre chiavi.
                    Dim dvArticoli As ADataView = GenericTools.DataProvider.GetData(DataKeys.Articoli)
                    Dim i As Short = 1
                    While Not dvArticoli.Count = 1 And i <= 3
                        ' Quotes are doubled so typed text containing an apostrophe stays one
                        ' string literal in the filter: O'Neil becomes 'O''Neil'.
                        dvArticoli.RowFilter = String.Format("{0} = '{1}'", mKeyFields(i), id.ToString().Replace("'", "''"))
                        i += 1
                    End While
                    If dvArticoli.Count = 1 Then
                        ShowArticle(dvArticoli(0))
                    Else
                        ' Clearing the cell leaves the line without an article, which
                        ' OnUpdatingRecord then flags as an error.
                        .SetValue("IdArticolo", System.DBNull.Value)
                    End If
                End If
            Else
                ' An empty cell is normalised to DBNull so later tests only need to check for
                ' DBNull.
                .SetValue("IdArticolo", System.DBNull.Value)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Copies the defaults of the chosen department into the line: its VAT code, then its price
    ''' with the matching gross price, then its discount applied to that price.
    ''' </summary>
    Private Sub OnRepartoUpdated()
        With grdRighe.GridEX
            Dim Id As Object = .GetValue("IdReparto")
            If Not Id Is Nothing AndAlso Id IsNot DBNull.Value AndAlso Not .GetRow Is Nothing Then
                Dim reparto As DataRow = CType(.GetRow.DataRow, DataRowView).Row.GetParentRow("FK_Reparti_GiornaleMagazzino")
                If Not reparto Is Nothing Then
                    Dim idIva As Integer

                    idIva = CInt(reparto("IdCausaleIVA"))
                    .SetValue("IdCausaleIVA", idIva)

                    Dim newPrezzo As Double = CDbl(reparto("Prezzo"))
                    ' Nothing for a Double is 0, so a department with price 0 leaves the line's
                    ' current price alone.
                    If newPrezzo <> Nothing Then
                        .SetValue("Prezzo", newPrezzo)
                        .SetValue("PrezzoIvato", PrezzoIvato(newPrezzo, CType(GetIva(idIva)("Aliquota"), Single)))
                    End If

                    Dim newSconto As Object = reparto("Sconto")
                    ' A nonzero department discount is a fraction taken off the current net price.
                    ' Example: Prezzo 20 with Sconto 0.1 gives 18, which is then rounded through
                    ' the currency format before both prices are written.
                    If newSconto <> 0 Then
                        ' Calcolo il prezzo scontato e l'importo per il calcolo della quantità.
                        newPrezzo = .GetValue("Prezzo")
                        newPrezzo -= (newPrezzo * newSconto)
                        ' Format gives a string, and assigning it back to the Double rounds the
                        ' value to what that format prints.
                        newPrezzo = Format(newPrezzo, GenericTools.EuroFormato)
                        .SetValue("Prezzo", newPrezzo)
                        .SetValue("PrezzoIvato", PrezzoIvato(newPrezzo, CType(GetIva(idIva)("Aliquota"), Single)))
                    End If
                    ' Pushes the written values to the data source at once so the editor in cell
                    ' mode shows them.
                    .UpdateData()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills a line from an article. It first works out the price list and VAT code from the
    ''' counterpart's customer or supplier card, and the warehouse when only one exists, then writes
    ''' the article id, reconfigures the dependent editors, fills the remaining fields and finally
    ''' recomputes prices through OnListinoUpdated.
    ''' </summary>
    Private Sub ShowArticle(ByVal articolo As DataRowView)
        With grdRighe.GridEX
            Dim row As GridEXRow = .GetRow
            Dim idArticolo As Object = DBNull.Value
            Dim idCausaleIva As Object = DBNull.Value
            Dim idListino As Object = DBNull.Value
            Dim idMagazzino As Object = DBNull.Value
            Dim idReparto As Object = DBNull.Value
            idArticolo = articolo("Id")
            Dim gestione As Integer = articolo("Gestione")
            idReparto = articolo("IdReparto")

            ' An article is now set, so the price list becomes selectable; GridSelectionChanged
            ' sets the same state again.
            .RootTable.Columns("IdListino").EditType = EditType.Combo
            Dim dvMagazzino As ADataView = Feature.Features(ExtendedList.Magazzini).DataSource
            ' A warehouse is proposed only when the warehouse list holds exactly one entry;
            ' otherwise it stays DBNull.
            If dvMagazzino.Count = 1 Then
                idMagazzino = dvMagazzino(0)("Id")
            End If
            dvMagazzino = Nothing

            ' Card data is read only when both a counterpart and a causale are selected; otherwise
            ' the price list stays DBNull and the VAT code comes from the article below.
            If cboAnagrafica.CurrentRow IsNot Nothing AndAlso cboCausale.CurrentRow IsNot Nothing Then
                ' When the causale is not a load, the counterpart's customer price list and the
                ' VAT code of its first customer card are used; on a load, the supplier price list
                ' and first supplier card.
                If cboCausale.CurrentRow("Iscarico") = False Then
                    ' Leggo l'idListino del cliente selezionato.
                    idListino = cboAnagrafica.CurrentRow("IdListinoCliente")
                    ' Se possibile leggo anche l'idCausaleIva del cliente selezionato.
                    Dim schedaCliente = CType(cboAnagrafica.CurrentRow.Row, AnagraficheRow).GetSchedeClientiRowsByFK_Anagrafiche_SchedeClienti
                    If schedaCliente.Length > 0 AndAlso Not schedaCliente(0).IsIdCausaleIVANull Then
                        idCausaleIva = schedaCliente(0).IdCausaleIVA
                    End If
                ElseIf cboCausale.CurrentRow("Iscarico") = True Then
                    ' Leggo l'idListino del fornitore selezionato.
                    idListino = cboAnagrafica.CurrentRow("IdListinoFornitore")
                    ' Se possibile leggo anche l'idCausaleIva del fornitore selezionato.
                    Dim schedaFornitore = CType(cboAnagrafica.CurrentRow.Row, AnagraficheRow).GetSchedeFornitoriRowsByFK_Anagrafiche_SchedeFornitori
                    If schedaFornitore.Length > 0 AndAlso Not schedaFornitore(0).IsIdCausaleIVANull Then
                        idCausaleIva = schedaFornitore(0).IdCausaleIVA
                    End If
                End If
            End If
            ' The article id is written first because GridSelectionChanged and OnListinoUpdated
            ' read the line's article.
            .SetValue("IdArticolo", idArticolo)

            ' Passing the article row switches the Tag, Colore, TagExtra and TagData editors to
            ' this article's kind before the dependent values are written; columns that do not
            ' apply are also emptied.
            GridSelectionChanged(articolo.Row)

            ' A warehouse already on the line, whether typed or from the column default, is kept.
            If .GetValue("IdMagazzino") Is System.DBNull.Value Then
                .SetValue("IdMagazzino", idMagazzino)
            End If
            If Not idListino Is System.DBNull.Value Then
                .SetValue("IdListino", idListino)
            End If
            If Not idReparto Is System.DBNull.Value Then
                .SetValue("IdReparto", idReparto)
            End If
            ' Size is copied only for apparel articles; any other kind clears it, and
            ' OnUpdatingRecord uses a non-null size to demand Tag and Colore.
            If gestione = Enums.Articoli.Gestione.Abbigliamento Then
                .SetValue("IdTaglia", articolo("IdTaglia"))
            Else
                .SetValue("IdTaglia", System.DBNull.Value)
            End If
            ' VAT code fallback order: counterpart card, then the article, then the default code
            ' when the VAT code list holds exactly one entry. If none applies, DBNull is written.
            If idCausaleIva Is Nothing OrElse idCausaleIva Is System.DBNull.Value Then
                ' Nessuna scheda trovata (o priva di causale iva)
                ' cerco di caricare l'iva del singolo articolo
                idCausaleIva = articolo("IdCausaleIVA")
                If idCausaleIva Is System.DBNull.Value Then
                    ' Articolo senza iva: metto il default delle opzioni
                    Dim aCausaliIva As ADataView = Feature.Features(ExtendedList.CodiciIva).DataSource
                    If aCausaliIva.Count = 1 Then
                        idCausaleIva = aCausaliIva(0)("Id")
                    End If
                    aCausaliIva = Nothing
                End If
            End If
            ' Written before the price step so OnListinoUpdated computes prices with this rate.
            .SetValue("IdCausaleIVA", idCausaleIva)

            ' Prices are recomputed when the price list cell was changed on this row or a default
            ' price list is configured; otherwise the line keeps the prices it had.
            If row.Cells("IdListino").DataChanged Then
                OnListinoUpdated()
            ElseIf Not row.Cells("IdListino").Column.DefaultValue Is DBNull.Value Then
                OnListinoUpdated()
            End If

            .UpdateData()
        End With
    End Sub

    ''' <summary>
    ''' Sets the line's prices from the price-list entry for this article and price list. An entry
    ''' is used only when exactly one row matches the pair: its id goes to IdListinoArticolo and its
    ''' net price becomes Prezzo, with the VAT taken out first when the entry includes VAT. Example:
    ''' 61 including VAT at 0.22 gives Prezzo 50 and PrezzoIvato 61. Every other case sets both
    ''' prices to 0.
    ''' </summary>
    Private Sub OnListinoUpdated()
        With grdRighe.GridEX
            Dim dvListini As ADataView = GenericTools.DataProvider.GetData(DataKeys.ListiniArticoli)
            'prendo l'id del listino e l'id dell'articolo, vedo se è combinazione univoca e cerco il prezzo.
            Dim idListino As Object = .GetValue("IdListino")
            Dim idArticolo As Object = .GetValue("IdArticolo")
            ' Without a current row nothing is changed.
            If Not .GetRow Is Nothing Then
                If Not idArticolo Is DBNull.Value AndAlso Not idListino Is DBNull.Value AndAlso Not idListino Is Nothing Then
                    ' Both ids are concatenated into the filter, so they must be numeric.
                    dvListini.RowFilter = "IdArticolo = " & idArticolo & " AND IdListino = " & idListino
                Else
                    .SetValue("IdListinoArticolo", System.DBNull.Value)
                    .SetValue("Prezzo", 0)
                    .SetValue("PrezzoIvato", 0)
                End If

                ' The id tests are repeated because when the filter above was not set, the view
                ' may still hold any number of rows.
                If dvListini.Count = 1 AndAlso Not idArticolo Is DBNull.Value AndAlso Not idListino Is DBNull.Value AndAlso Not idListino Is Nothing Then
                    Dim aliquota As Single
                    If (Not .GetValue("IdCausaleIVA") Is DBNull.Value) Then
                        aliquota = CSng(GetIva(.GetValue("IdCausaleIVA"))("Aliquota"))
                    Else
                        aliquota = 0
                    End If
                    Dim prezzo As Decimal = dvListini(0)("PrezzoNetto")
                    If dvListini(0)("IsIVAInclusa") Then
                        prezzo = PrezzoScorporato(prezzo, aliquota)
                    End If
                    .SetValue("IdListinoArticolo", dvListini(0)("Id"))
                    .SetValue("Prezzo", prezzo)
                    .SetValue("PrezzoIvato", PrezzoIvato(prezzo, aliquota))
                Else
                    .SetValue("IdListinoArticolo", System.DBNull.Value)
                    .SetValue("Prezzo", 0)
                    .SetValue("PrezzoIvato", 0)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Configures the line editors for one article's kind. With no argument the current line's
    ''' article is used. The price list column is locked when there is no article and becomes a
    ''' combo when there is one. Apparel uses a size list and a colour combo, lots and serials use a
    ''' lot combo with extra text and date, and normal articles lock and empty all four dependent
    ''' columns.
    ''' </summary>
    Protected Overrides Sub GridSelectionChanged(Optional ByVal articolo As DataRow = Nothing)
        If articolo Is Nothing Then articolo = GetArticle()

        ' With no article, gestione keeps this starting value, so the branch taken then depends on
        ' which Gestione member has that value.
        Dim gestione As Enums.Articoli.Gestione = 1
        If articolo Is Nothing Then
            grdRighe.GridEX.RootTable.Columns("IdListino").EditType = EditType.NoEdit
        Else
            gestione = articolo("Gestione")
            grdRighe.GridEX.RootTable.Columns("IdListino").EditType = EditType.Combo
        End If

        Select Case gestione
            ' Apparel: Tag picks a size from the article's size row, Colore picks from the
            ' article's colours, and the lot fields are locked and emptied.
            Case Enums.Articoli.Gestione.Abbigliamento
                ' Carica l'elenco delle possibili taglie e dei colori legati all'articolo.
                With grdRighe.GridEX.RootTable
                    .Columns("Tag").EditType = EditType.DropDownList
                    .Columns("Colore").EditType = EditType.AutoComplete
                    DisableColumnField(.Columns("TagExtra"))
                    DisableColumnField(.Columns("TagData"))
                End With
                Dim taglia As DataRow = articolo.GetParentRow("FK_Taglie_Articoli")
                With grdRighe.GridEX.RootTable.Columns("Tag")
                    .HasValueList = True
                    ' The list is rebuilt from scratch each time, so sizes from a previously
                    ' selected article do not linger.
                    .ValueList.Clear()
                    If Not taglia Is Nothing Then
                        Dim item As Janus.Windows.GridEX.GridEXValueListItem
                        Dim value As Object
                        ' Up to sixteen size columns are read and null ones skipped. Example: a
                        ' size row with only Taglia1 = S and Taglia2 = M yields a two-item list.
                        For i As Short = 1 To 16
                            item = New Janus.Windows.GridEX.GridEXValueListItem
                            value = taglia("Taglia" & i.ToString)
                            If value IsNot DBNull.Value Then
                                item.Value = value
                                item.Text = value
                                grdRighe.GridEX.RootTable.Columns("Tag").ValueList.Add(item)
                            End If
                        Next i
                    End If
                End With
                ' Il DropDown della colonna "Colore" è collegato alla ChildView creata
                ' a partire dalla relazione con l'articolo.
                With cboColore
                    .DisplayMember = "Colore"
                    .Feature = Feature.Features(ExtendedList.Colori)
                    Dim dvMagartico As ADataView = GenericTools.DataProvider.GetData(DataKeys.Articoli)
                    dvMagartico.Sort = "Id"
                    ' The articles view is sorted by Id so Find can locate this article; its child
                    ' view through FK_Articoli_Colori limits the combo to this article's colours.
                    .DataSource = dvMagartico(dvMagartico.Find(articolo.Item("Id"))).CreateChildView("FK_Articoli_Colori")
                    .ValueMember = "Colore"
                    With .DropDownList
                        .RetrieveStructure()
                        .HeaderFormatStyle.TextAlignment = TextAlignment.Center
                        .Columns.Clear()
                        Dim column As GridEXColumn
                        ' Colore.
                        column = New GridEXColumn
                        column.Key = "Colore"
                        column.Caption = "Colore"
                        column.DataMember = "Colore"
                        .Columns.Add(column)
                        .AutoSizeColumns()
                        .Enabled = True
                    End With
                End With
            ' Lots and serials: Tag is typed with suggestions from this article's stock rows,
            ' TagExtra and TagData become editable, and Colore is locked and emptied.
            Case Enums.Articoli.Gestione.Lotti, Enums.Articoli.Gestione.Seriali
                ' Carica l'elenco dei possibili lotti che sono legati ad una tabella figlia dell'articolo.
                With grdRighe.GridEX.RootTable
                    .Columns("Tag").EditType = EditType.AutoComplete
                    .Columns("TagExtra").EditType = EditType.TextBox
                    .Columns("TagData").EditType = EditType.Calendar
                    DisableColumnField(.Columns("Colore"))
                End With
                With cboLotto
                    .DisplayMember = "Tag"
                    .Feature = Feature.Features(ExtendedList.Giacenze)
                    Dim dvMagartico As ADataView = GenericTools.DataProvider.GetData(DataKeys.Articoli)
                    dvMagartico.Sort = "Id"
                    ' The child view through FK_Articoli_Giacenze limits the lot combo to this
                    ' article's stock rows; OnCellUpdated copies TagExtra and TagData from the row
                    ' picked here.
                    .DataSource = dvMagartico(dvMagartico.Find(articolo.Item("Id"))).CreateChildView("FK_Articoli_Giacenze")
                    .ValueMember = "Tag"
                    With .DropDownList
                        .RetrieveStructure()
                        .HeaderFormatStyle.TextAlignment = TextAlignment.Center
                        .Columns.Clear()
                        Dim column As GridEXColumn
                        ' Lotto/numero.
                        column = New GridEXColumn
                        column.Key = "Tag"
                        column.Caption = "Lotto/num."
                        column.DataMember = "Tag"
                        .Columns.Add(column)
                        ' Data.
                        column = New GridEXColumn
                        column.Key = "TagData"
                        column.Caption = "Data"
                        column.FormatString = "d"
                        column.DataMember = "TagData"
                        .Columns.Add(column)
                        ' Extra.
                        column = New GridEXColumn
                        column.Key = "TagExtra"
                        column.Caption = "Extra"
                        column.DataMember = "TagExtra"
                        .Columns.Add(column)
                        .AutoSizeColumns()
                        .Enabled = True
                    End With
                End With
            ' Normal articles need none of the four dependent fields, so all are locked and any
            ' values left by a previous article are removed.
            Case Enums.Articoli.Gestione.Normale
                ' Blocca la modifica di tutte le colonne dipendenti dall'articolo.
                With grdRighe.GridEX.RootTable
                    DisableColumnField(.Columns("Tag"))
                    DisableColumnField(.Columns("TagExtra"))
                    DisableColumnField(.Columns("TagData"))
                    DisableColumnField(.Columns("Colore"))
                End With
            ' Any other value changes no editor, so the columns keep whatever state the previous
            ' article left.
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Locks a column and empties its value on the current line only; other lines keep their
    ''' values.
    ''' </summary>
    Public Sub DisableColumnField(ByVal column As Janus.Windows.GridEX.GridEXColumn)
        column.EditType = Janus.Windows.GridEX.EditType.NoEdit
        If Not grdRighe.GridEX.GetRow Is Nothing _
            AndAlso Not grdRighe.GridEX.GetValue(column) Is DBNull.Value _
            AndAlso Not grdRighe.GridEX.GetValue(column) Is Nothing Then
            grdRighe.GridEX.SetValue(column, System.DBNull.Value)
        End If
    End Sub

    ''' <summary>
    ''' On moving to another header row, sets which price column is typed in: with VAT excluded the
    ''' user enters Prezzo and PrezzoIvato is derived, otherwise the reverse. Then the price list
    ''' drop-down is rebound for the row's causale type, using Movimento, which shows all price
    ''' lists, when the type is null.
    ''' </summary>
    Protected Overrides Sub CurrentRowChanged(ByVal row As System.Data.DataRowView)
        MyBase.CurrentRowChanged(row)
        If row("IsIvaEsclusa") = True Then

            grdRighe.GridEX.RootTable.Columns("PrezzoIvato").EditType = Janus.Windows.GridEX.EditType.NoEdit
            grdRighe.GridEX.RootTable.Columns("Prezzo").EditType = Janus.Windows.GridEX.EditType.TextBox
        Else
            grdRighe.GridEX.RootTable.Columns("PrezzoIvato").EditType = Janus.Windows.GridEX.EditType.TextBox
            grdRighe.GridEX.RootTable.Columns("Prezzo").EditType = Janus.Windows.GridEX.EditType.NoEdit

        End If
        If Not row("TipoCausale") Is DBNull.Value Then
            ' Non è necessario assegnare la dataView perché il cambio riga non determina
            ' in automatico il cambio del dataSource a meno che non si modifichi il valore
            ' della causale, quindi, senza porsi il problema, viene ricaricata.
            BindListini(row("TipoCausale"))
        Else
            BindListini(Causale.Movimento)
        End If
    End Sub

    ''' <summary>
    ''' Rebinds the IdListino drop-down to the price lists that fit the causale type: sales lists
    ''' for Vendita, purchase lists for Acquisto, all lists otherwise. It relies on BindRelations
    ''' having given the column a drop-down, and returns Nothing when the grid has no root table
    ''' yet.
    ''' </summary>
    Private Function BindListini(ByVal tipoCausale As Causale) As DataView
        If Not grdRighe.GridEX.RootTable Is Nothing Then

            Dim dvListini As ADataView
            If tipoCausale = Causale.Vendita Then
                ' Considero unicamente i listini di vendita.
                dvListini = Feature.Features(ExtendedList.ListiniVendita).DataSource
            ElseIf tipoCausale = Causale.Acquisto Then
                ' Considero unicamente i listini di acquisto.
                dvListini = Feature.Features(ExtendedList.ListiniAcquisto).DataSource
            Else
                ' Caso generale visualizza tutti i listini.
                dvListini = GenericTools.DataProvider.GetData(DataKeys.Listini)
            End If
            CType(grdRighe.GridEX.RootTable.Columns("IdListino").DropDown, GridEX).SetDataBinding(dvListini, "")
            Return dvListini
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Same price-column rule as CurrentRowChanged, applied as soon as the VAT mode is changed; a
    ''' null selection counts as VAT included.
    ''' </summary>
    Private Sub cboIva_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIva.SelectedValueChanged

        If Not grdRighe.GridEX.DataSource Is Nothing Then

            If Not cboIva.SelectedValue Is DBNull.Value AndAlso cboIva.SelectedValue = True Then
                ' esclusa
                grdRighe.GridEX.RootTable.Columns("PrezzoIvato").EditType = Janus.Windows.GridEX.EditType.NoEdit
                grdRighe.GridEX.RootTable.Columns("Prezzo").EditType = Janus.Windows.GridEX.EditType.TextBox

            Else
                ' inclusa
                grdRighe.GridEX.RootTable.Columns("PrezzoIvato").EditType = Janus.Windows.GridEX.EditType.TextBox
                grdRighe.GridEX.RootTable.Columns("Prezzo").EditType = Janus.Windows.GridEX.EditType.NoEdit
            End If

        End If
    End Sub

    ''' <summary>
    ''' Copies the causale's load flag and type into their header combos, then rebinds the price
    ''' lists for the new type. When the change comes from the user on the active DataForm, the
    ''' price list of every line is cleared because it may not belong to the new type; changes made
    ''' while loading leave the lines alone.
    ''' </summary>
    Private Sub cboCausale_ValueChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCausale.ValueChanged
        Dim causaleRow As DataRowView = cboCausale.CurrentRow
        Dim tipoCausale As Causale
        If Not causaleRow Is Nothing Then
            cboCarico.SelectedValue = causaleRow("IsCarico")
            ' Ogni privilegio viene definito per tipoCausale completando poi con le singole impostazioni.
            cboTipoCausale.SelectedValue = causaleRow("Tipo")
            tipoCausale = CType(cboTipoCausale.SelectedValue, Causale)
            BindListini(tipoCausale)
        Else
            BindListini(Causale.Movimento)
            tipoCausale = Causale.Movimento
        End If
        ' Se la causale viene cambiata automaticamente durante il caricamento non resetto
        ' la griglia perdendo i movimenti. Leggo la form padre per capire se è attiva.
        If Not grdRighe.GridEX.RootTable Is Nothing AndAlso _
            Not Me.ParentForm Is Nothing AndAlso TypeOf Me.ParentForm Is DataForm AndAlso Form.ActiveForm Is Me.ParentForm Then
            ' Every grid row is visited, not just the selected ones.
            For Each selectedRow As Janus.Windows.GridEX.GridEXRow In grdRighe.GridEX.GetRows
                Dim dvRiga As DataRowView = CType(selectedRow.DataRow, DataRowView)
                If Not dvRiga("IdListino") Is DBNull.Value Then
                    ' BUG 1138: begin edit.
                    dvRiga.BeginEdit()
                    dvRiga("IdListino") = DBNull.Value
                    dvRiga.EndEdit()
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Checks, in order, that a causale is chosen, that the grid holds more than one row, and that
    ''' no line carries an error. The first failure shows a warning, switches to the relevant tab
    ''' and focuses the field. Line errors are the ones OnUpdatingRecord sets.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
        If cboCausale.SelectedItem Is Nothing Then
            MessageBox.Show("E' necessario indicare la causale.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tabMovimento.SelectedTab = tabGenerale
            cboCausale.Focus()
            Return False
        ElseIf grdRighe.GridEX.RowCount <= 1 Then
            MessageBox.Show("E' necessario indicare almeno un movimento merce.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tabMovimento.SelectedTab = tabDettagli
            grdRighe.GridEX.Focus()
            Return False
        ElseIf CType(grdRighe.GridEX.DataSource, DataView).Table.HasErrors Then
            MessageBox.Show("Ci sono errori non risolti nella tabella. Risolverli prima di continuare.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tabMovimento.SelectedTab = tabDettagli
            grdRighe.GridEX.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Checks, in order, that the movement is marked as a receipt, that its net total is above
    ''' zero, that the amount paid covers it, that the register port is between 1 and 10 and that
    ''' every line has a VAT rate. Example: a total of 18.50 with 20 paid passes the amount check.
    ''' </summary>
    Private Function ValidateScontrino() As Boolean
        If Not chkScontrino.Checked Then
            MessageBox.Show("Non si tratta di uno scontrino.", "Stampa scontrino", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tabMovimento.SelectedTab = tabDettagli
            chkScontrino.Focus()
            Return False
        ElseIf IsDBNull(Feature.CurrentRow("TotaleNettoIvato")) OrElse Feature.CurrentRow("TotaleNettoIvato") <= 0 Then
            MessageBox.Show("Il totale scontrino deve essere superiore a zero.", "Stampa scontrino", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tabMovimento.SelectedTab = tabDettagli
            editVersato.Focus()
            Return False
        ElseIf editVersato.Value < Feature.CurrentRow("TotaleNettoIvato") Then
            MessageBox.Show("L'importo pagato non può essere inferiore al totale scontrino.", "Stampa scontrino", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tabMovimento.SelectedTab = tabDettagli
            editVersato.Focus()
            Return False
        ElseIf GenericTools.Preferenze.PortaECR < 1 OrElse GenericTools.Preferenze.PortaECR > 10 Then
            MessageBox.Show("Non è stata indicata la porta seriale/USB a cui è collegato il Registratore di Cassa. Controllare le Preferenze e riprovare.", "Stampa scontrino", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        Else
            ' DATE 63-516-536: begin.
            Dim dvRighe As DataView = grdRighe.GridEX.DataSource
            ' An empty line view is rejected here, separately from the per-line VAT check.
            If dvRighe.Count > 0 Then
                For Each dvRiga As DataRowView In dvRighe
                    If dvRiga("AliquotaIVA") Is DBNull.Value Then
                        MessageBox.Show("E' necessario che sia indicata la causale IVA per ogni riga dello scontrino.", "Stampa scontrino", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        tabMovimento.SelectedTab = tabDettagli
                        grdRighe.Focus()
                        Return False
                    End If
                Next
            Else
                MessageBox.Show("E' necessario che presente almeno una riga dello scontrino.", "Stampa scontrino", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                tabMovimento.SelectedTab = tabDettagli
                grdRighe.Focus()
                Return False
            End If
            ' DATE 63-516-536: end.


            Return True
        End If
    End Function

    ''' <summary>
    ''' When not deleting, grid edits are committed and lines and header are written first; stock is
    ''' updated only afterwards, since it is recomputed from the database. Failures in the stock
    ''' phase are shown to the user and not rethrown, while a failure in the first write propagates.
    ''' Deleting goes entirely through the base class.
    ''' </summary>
    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
        ' Forza l'aggiornamento dei dati nel datagrid prima di effettuare le modifiche.
        If deleting = False Then
            grdRighe.GridEX.UpdateData()

            ' DOC IN051.
            Try
                ' With this switch off, the written rows keep their change state; they are
                ' accepted explicitly below only after Giacenze.Aggiorna has run, and the Finally
                ' restores the setting even when the write fails.
                GenericTools.DataProvider.AcceptChangesDuringUpdate = False
                GenericTools.UpdateCompany({DataKeys.GiornaleMagazzino, DataKeys.Movimenti})
            Finally
                GenericTools.DataProvider.AcceptChangesDuringUpdate = True
            End Try

            Try
                Dim dvGiornale As DataRowView = Feature.CurrentRow
                ' La routine non è eseguita solo con lo scontrino.
                If Not dvGiornale Is Nothing Then Tools.Merci.Giacenze.Aggiorna(dvGiornale, False, False)
                ' Devo forzare l'accept perché il recupero dei dati su cui basare l'aggiornamento
                ' delle giacenze lo fa leggendo dalla tabella sul db.
                With GenericTools.DataProvider.CompanyDataSet
                    .Movimenti.AcceptChanges()
                    .GiornaleMagazzino.AcceptChanges()
                End With
                ' Necessario l'update della company per ricaricare le giacenze nel motore db e poterle
                ' mostrare nella stessa form di immissione movimenti.
                GenericTools.UpdateCompany({DataKeys.Articoli, DataKeys.Giacenze})
                ' Once stock is reloaded, articles below their minimum stock are reported.
                Tools.Merci.Giacenze.MostraSottoscorta()
            Catch ex As Exception
                GenericTools.ShowMessage(ex)
            End Try
        Else
            MyBase.UpdateChanges(deleting)
        End If

    End Sub

    ''' <summary>
    ''' Validates the current line before it is stored. The first rule that fails sets the row's
    ''' RowError and beeps; the event is never cancelled, so the line is still stored but marked,
    ''' and ValidateData then blocks saving while any mark remains.
    ''' </summary>
    Friend Sub OnUpdatingRecord(ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs)

        With grdRighe.GridEX
            If Not .GetRow Is Nothing AndAlso Not .GetRow.DataRow Is Nothing Then
                Dim riga As DataRow = CType(.GetRow.DataRow, DataRowView).Row
                If .GetValue("IdArticolo") Is DBNull.Value Then
                    riga.RowError = "è necessario indicare un articolo."
                    Beep()
                ElseIf Not TypeOf .GetValue("IdArticolo") Is Integer Then
                    riga.RowError = "è necessario selezionare un articolo esistente oppure inserirlo."
                    Beep()
                ElseIf .GetValue("IdMagazzino") Is DBNull.Value Then
                    riga.RowError = "è necessario indicare il magazzino."
                    Beep()
                ElseIf ((Not .GetValue("IdTaglia") Is DBNull.Value) And (.GetValue("Tag") Is DBNull.Value)) Then
                    riga.RowError = "è necessario indicare una taglia."
                    Beep()
                ElseIf ((Not .GetValue("IdTaglia") Is DBNull.Value) And (.GetValue("Colore") Is DBNull.Value)) Then
                    riga.RowError = "è necessario indicare un colore."
                    Beep()
                ElseIf (.RootTable.Columns("Tag").EditType = Janus.Windows.GridEX.EditType.AutoComplete And _
                        .GetValue("Tag") Is DBNull.Value) Then
                    riga.RowError = "è necessario indicare un lotto/numero di serie."
                    Beep()
                ' Only zero is rejected; negative quantities pass.
                ElseIf .GetValue("Quantità") = 0 Then
                    riga.RowError = "è necessario indicare un giacenza diversa da 0."
                    Beep()
                Else
                    ' A line that passes every rule has any earlier error removed.
                    riga.RowError = ""
                End If
            End If
        End With

    End Sub

#End Region

    Private Sub Sconto_ImportoVersato_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles editSconto.Leave, editVersato.Leave
        ' Richiamo EndEdit perché a volte questo evento è anticipato rispetto alla fine della cella del griglia
        ' con conseguente perdita del risultato del calcolo.
        If Not Feature.CurrentRow Is Nothing Then Feature.CurrentRow.EndEdit()
    End Sub

    ''' <summary>
    ''' Prints the current movement as a fiscal receipt. It refuses when editing is off or
    ''' ValidateScontrino fails, creates the shared ECR manager on first use, refills its ticket
    ''' from the lines, the discount and the payment, then sets the port and prints. It returns True
    ''' once printing has been requested, and False in every other path.
    ''' </summary>
    Friend Function PrintEcr() As Boolean
        ' Prima effettuo la validazione dei campi.
        If Not AllowEdit Then
            Return False
        ElseIf ValidateScontrino() Then
            GenericTools.ShowMessage("Elaborazione scontrino...")
            If GenericTools.ECRManager Is Nothing Then
                GenericTools.ECRManager = New Lanterex.Print.ECR.ECRManager
            End If
            Dim dvMovimento As DataView = grdRighe.GridEX.DataSource
            If Not dvMovimento Is Nothing Then
                Dim ticket As ECRManager.ECRManagerTicket = GenericTools.ECRManager.Ticket
                ' The ticket belongs to the shared manager and is reused between prints, so rows
                ' from the previous receipt are removed first.
                ticket.Rows.Clear()
                For Each dvRigMov As DataRowView In dvMovimento
                    If (String.IsNullOrEmpty(dvRigMov("CodiceArticolo")) AndAlso _
                        String.IsNullOrEmpty(dvRigMov("NomeArticolo"))) Then
                        Dim nomeArticolo As String = dvRigMov("NomeArticolo")
                    End If
                    ' One ticket row per line: article code, gross amount and the VAT rate as a
                    ' percentage, so 0.22 is sent as 22.
                    ticket.Rows.Add(New ECRManager.ECRManagerTicket.TicketRow( _
                         dvRigMov("CodiceArticolo"), dvRigMov("ImportoIvato"), CDbl(dvRigMov("AliquotaIVA")) * 100.0))
                Next
                If editSconto.Value <> 0 Then
                    ' The discount amount is the goods total times the discount fraction, rounded
                    ' through the currency format. Example: 50.00 with 0.1 gives 5.00.
                    Dim importoSconto As Single = Format(Feature.CurrentRow("TotaleMerceIvato") * editSconto.Value, GenericTools.EuroFormato)
                    ticket.Discount = New ECRManager.ECRManagerTicket.TicketDiscount("", importoSconto)
                Else
                    ' With no discount, the amount of the ticket's existing discount is reset to
                    ' zero so a previous receipt's discount is not printed again.
                    ticket.Discount.Amount = 0
                End If
                Dim payment As String
                ' An empty payment choice prints as cash.
                If System.String.IsNullOrEmpty(cboPagamento.Text) Then
                    payment = "Contanti"
                Else
                    payment = cboPagamento.Text
                End If
                ticket.Payment = New ECRManager.ECRManagerTicket.TicketPayment(payment, CSng(editVersato.Value))
                ticket = Nothing

                GenericTools.ShowMessage("Stampa scontrino...")
                GenericTools.ECRManager.CommPort = GenericTools.Preferenze.PortaECR
                GenericTools.ECRManager.PrintTicketFiscal()
                Return True
            Else
                GenericTools.ShowMessage()
            End If

        Else
            Return False
        End If

    End Function

    Private Sub btnScontrino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScontrino.Click
        PrintEcr()
    End Sub

    ''' <summary>
    ''' The check is on the typed character '{', not on a function key.
    ''' </summary>
    Private Sub MovimentoMerceDataControl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' scorciatoia Shift+F12
        If e.KeyChar = "{" Then btnScontrino.PerformClick()
    End Sub

    Private Sub editTotaleScontrino_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTotaleScontrino.ValueChanged

    End Sub

    ''' <summary>
    ''' Attached only under Mono (see OnDataSourceChanged). On each change to a header item, the
    ''' three total fields are read again from their bound columns.
    ''' </summary>
    Private Sub Totali_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
        If e.ListChangedType = ListChangedType.ItemChanged Then
            editTotaleMerce.DataBindings("Value").ReadValue()
            editTotaleScontrino.DataBindings("Value").ReadValue()
            editResto.DataBindings("Value").ReadValue()
        End If
    End Sub

    ''' <summary>
    ''' Up and Down pressed in either article combo move the grid to the next or previous line.
    ''' </summary>
    Private Sub GridEx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboArticolo.KeyDown, cboNomeArticolo.KeyDown
        If e.KeyCode = Keys.Down Then
            Me.grdRighe.GridEX.MoveNext()
        ElseIf e.KeyCode = Keys.Up Then
            Me.grdRighe.GridEX.MovePrevious()
        End If
    End Sub

End Class
End Namespace
