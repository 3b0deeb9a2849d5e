' Dialog that runs bulk operations on the price rows of a listino bound to the grid in
' DataControl.Prezzi. SetMacro prepares it first: it enables the tabs for one mode and fills
' cboAggiungi with the allowed sources. Changing that choice shows the matching filter control and
' rebinds cboTipologia through SetBinding. btnImporta then has SetDataSource build a filtered
' DataView, and DoImport appends rows for articles not yet in the grid's view. The other buttons
' rewrite price, discounts or commissions on every row the grid returns, then close the dialog.
Imports Lanterex.Tools
Imports Lanterex.Forms.Forms
Imports Lanterex.Data
Imports Lanterex.Forms

Public Class MacroListini
    Inherits Forms.GenericForm

    ''' <summary>
    ''' Direction of a price change, compared with cboModificaPrezzi.SelectedValue in
    ''' btnApplica_Click.
    ''' </summary>
    Private Enum Prezzi As Integer
        Aumenta = 1
        Diminuisci = 2
    End Enum

    ''' <summary>
    ''' Stored as the item values of cboAggiungi. SetDataSource switches on the raw integers 1 to 8,
    ''' so renumbering a member means changing its case there as well.
    ''' </summary>
    Public Enum Aggiungi As Integer
        Tutti = 1
        Produttore = 2
        Marca = 3
        Categoria = 4
        Gruppo = 5
        Fornitori = 6
        Clienti = 7
        DataInserimento = 8
    End Enum

    ''' <summary>
    ''' Mode chosen by the caller through SetMacro. It decides which tabs are usable and which
    ''' sources cboAggiungi offers.
    ''' </summary>
    Friend Enum Macro As Integer
        Aggiungi
        Modifica
        Duplica
    End Enum

    ''' <summary>
    ''' Shared, so every instance of the form uses one reference. SetBinding reassigns it for each
    ''' list-backed choice, and it becomes cboTipologia's data source.
    ''' </summary>
    Private Shared Dati As DataView

    ''' <summary>
    ''' Must be assigned before any button is pressed. DoImport and the three edit buttons read
    ''' DataControl.Prezzi.GridEX without checking it.
    ''' </summary>
    Friend Property DataControl As DataControls.ListinoDataControl


    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Preselects the increase direction (1), so btnApplica_Click finds a value to compare even
        ' if the user never touches the combo.
        cboModificaPrezzi.SelectedValue = 1

    End Sub

    ''' <summary>
    ''' List-backed choices show the label and cboTipologia. DataInserimento shows the date picker
    ''' instead. Tutti and any unknown value hide everything. The label text tells the user which
    ''' list is being filtered.
    ''' </summary>
    Private Sub cboAggiungi_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAggiungi.SelectedValueChanged

        ' SelectedValue is an Object, so it is converted to Integer first and then to the enum.
        Select Case CType(CType(cboAggiungi.SelectedValue, Integer), Aggiungi)
            Case Aggiungi.Tutti
                lblTipo.Visible = False
                cboTipologia.Visible = False
                cboDataInserimento.Visible = False
            Case Aggiungi.Produttore
                lblTipo.Visible = True
                cboTipologia.Visible = True
                lblTipo.Text = "Produttori"
                cboDataInserimento.Visible = False
            Case Aggiungi.Marca
                lblTipo.Visible = True
                cboTipologia.Visible = True
                lblTipo.Text = "Marca"
                cboDataInserimento.Visible = False
            Case Aggiungi.Gruppo
                lblTipo.Visible = True
                cboTipologia.Visible = True
                lblTipo.Text = "Gruppi merceologici"
                cboDataInserimento.Visible = False
            Case Aggiungi.Categoria
                lblTipo.Visible = True
                cboTipologia.Visible = True
                lblTipo.Text = "Categorie merceologiche"
                cboDataInserimento.Visible = False
            Case Aggiungi.Fornitori
                lblTipo.Visible = True
                cboTipologia.Visible = True
                lblTipo.Text = "Listino fornitori"
                cboDataInserimento.Visible = False
            Case Aggiungi.Clienti
                lblTipo.Visible = True
                cboTipologia.Visible = True
                lblTipo.Text = "Listino clienti"
                cboDataInserimento.Visible = False
            Case Aggiungi.DataInserimento
                lblTipo.Visible = True
                cboTipologia.Visible = False
                lblTipo.Text = "Data inserimento maggiore o uguale a: "
                cboDataInserimento.Visible = True
            Case Else
                lblTipo.Visible = False
                cboTipologia.Visible = False
                cboDataInserimento.Visible = False
        End Select
        ' Rebinding runs after the visibility switch, so cboTipologia's source always matches the
        ' choice now shown.
        SetBinding(CType(cboAggiungi.SelectedValue, Aggiungi))

    End Sub

    ''' <summary>
    ''' Every list-backed case loads a DataView from the provider, sorts it by Nome for display and
    ''' binds Id as the value. SetDataSource can then insert SelectedValue directly into a filter
    ''' expression. Tutti binds nothing: cboTipologia keeps its earlier source but stays hidden.
    ''' </summary>
    Private Sub SetBinding(ByVal tipo As Aggiungi)

        Select Case tipo
            Case Aggiungi.Categoria
                Dati = GenericTools.DataProvider.GetData(DataProvider.DataKeys.CategorieMerceologiche)
                Dati.Sort = "Nome"
                cboTipologia.DataSource = Dati
                cboTipologia.ValueMember = "Id"
                cboTipologia.DisplayMember = "Nome"
            Case Aggiungi.Gruppo
                Dati = GenericTools.DataProvider.GetData(DataProvider.DataKeys.GruppiMerceologici)
                Dati.Sort = "Nome"
                cboTipologia.DataSource = Dati
                cboTipologia.ValueMember = "Id"
                cboTipologia.DisplayMember = "Nome"
            Case Aggiungi.Marca
                Dati = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Marche)
                Dati.Sort = "Nome"
                cboTipologia.DataSource = Dati
                cboTipologia.ValueMember = "Id"
                cboTipologia.DisplayMember = "Nome"
            Case Aggiungi.Produttore
                Dati = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Produttori)
                Dati.Sort = "Nome"
                Dati.Sort = "Nome"
                cboTipologia.DataSource = Dati
                cboTipologia.ValueMember = "Id"
                cboTipologia.DisplayMember = "Nome"
            Case Aggiungi.Fornitori
                Dati = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Listini)
                ' Supplier copies may only come from purchase listini, so the Listini view is
                ' narrowed to that type before binding.
                Dati.RowFilter = "TipoListino = " & Enums.Listini.Tipo.Acquisti
                Dati.Sort = "Nome"
                cboTipologia.DataSource = Dati
                cboTipologia.ValueMember = "Id"
                cboTipologia.DisplayMember = "Nome"
            Case Aggiungi.Clienti
                Dati = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Listini)
                ' Same as the supplier case, but only sales listini are offered.
                Dati.RowFilter = "TipoListino = " & Enums.Listini.Tipo.Vendite
                Dati.Sort = "Nome"
                cboTipologia.DataSource = Dati
                cboTipologia.ValueMember = "Id"
                cboTipologia.DisplayMember = "Nome"
            Case Aggiungi.DataInserimento
                ' Starts the date filter from the current moment. Articles inserted earlier are
                ' excluded unless the user moves the date back.
                cboDataInserimento.Value = Now
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Validates the selection before importing. Tutti imports everything and closes the dialog.
    ''' The other choices need either a selected cboTipologia value or a date; either one is enough
    ''' to pass. They leave the dialog open, so several selections can be imported in turn.
    ''' </summary>
    Private Sub btnImporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImporta.Click

        If cboAggiungi.SelectedValue IsNot DBNull.Value AndAlso cboAggiungi.SelectedValue IsNot Nothing Then
            ' Late-bound comparison of the Object SelectedValue with the integer value of Tutti.
            If cboAggiungi.SelectedValue = CInt(Aggiungi.Tutti) Then
                Cursor.Current = Cursors.WaitCursor
                SetDataSource()
                Cursor.Current = Cursors.Default
                Close()
            ElseIf (cboTipologia.SelectedValue IsNot DBNull.Value AndAlso cboTipologia.SelectedValue IsNot Nothing) Or cboDataInserimento.BindableValue IsNot Nothing Then
                SetDataSource()
            Else
                ' Reached when a filtered choice has neither a list value nor a date.
                GenericTools.ShowMessage("Inserire tutti i dati richiesti", GenericTools.MessageType.WarningMessage, True)
            End If
        Else
            GenericTools.ShowMessage("Inserire tutti i dati richiesti", GenericTools.MessageType.WarningMessage, True)
        End If

    End Sub

    ''' <summary>
    ''' Always starts from active articles and appends one AND clause for the chosen criterion. For
    ''' example, Marca with Id 12 gives "IsAttivo = True AND IdMarca = 12". The two listino cases
    ''' drop the article view and import that listino's own rows instead.
    ''' </summary>
    Private Sub SetDataSource()

        Dim articoli As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Articoli)
        articoli.RowFilter = "IsAttivo = True"
        Dim idx As Integer = CInt(cboAggiungi.SelectedValue)
        Select Case idx
            Case 1
                DoImport(articoli)
            Case 8
                ' DataView expressions expect date literals between # in month-first order.
                ' Formatting with MM/dd/yyyy keeps the filter independent of the user's regional
                ' settings.
                articoli.RowFilter &= " AND DataInserimento >= #" & Format(cboDataInserimento.BindableValue, "MM/dd/yyyy") & "#"
                DoImport(articoli)
            Case 2
                articoli.RowFilter &= " AND IdProduttore = " & cboTipologia.SelectedValue
                DoImport(articoli)
            Case 3
                articoli.RowFilter &= " AND IdMarca = " & cboTipologia.SelectedValue
                DoImport(articoli)
            Case 5
                articoli.RowFilter &= " AND IdGruppo = " & cboTipologia.SelectedValue
                DoImport(articoli)
            Case 4
                articoli.RowFilter &= " AND IdCategoria = " & cboTipologia.SelectedValue
                DoImport(articoli)
            Case 6
                ' The Listini view is narrowed to the selected Id. Its first row then yields the
                ' price lines through the fk_listini_listiniarticoli relation. These lines are
                ' passed with FromListino set to True, so their prices and discounts are copied
                ' too.
                Dim dati2 As DataView = CType(GenericTools.DataProvider.GetData(DataProvider.DataKeys.Listini), DataView)
                dati2.RowFilter = "Id = " & cboTipologia.SelectedValue
                articoli = dati2(0).CreateChildView("fk_listini_listiniarticoli")
                DoImport(articoli, True)
            Case 7
                Dim dati2 As DataView = CType(GenericTools.DataProvider.GetData(DataProvider.DataKeys.Listini), DataView)
                dati2.RowFilter = "Id = " & cboTipologia.SelectedValue
                articoli = dati2(0).CreateChildView("fk_listini_listiniarticoli")
                DoImport(articoli, True)
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' The grid's DataView is sorted by IdArticolo because DataView.Find searches on the sort key.
    ''' Find returns -1 when the article is absent, so articles already in the listino are skipped
    ''' rather than duplicated. The sort also reorders the view the grid is bound to.
    ''' </summary>
    Private Sub DoImport(ByVal sorgente As DataView, Optional ByVal FromListino As Boolean = False)
        Dim listino As DataView
        listino = DataControl.Prezzi.GridEX.DataSource
        listino.Sort = "IdArticolo"

        Try
            If Not FromListino Then
                ' Source rows are articles, so the article key is their "id" column, and only the
                ' link to the article is written.
                For Each articolo As DataRowView In sorgente
                    If listino.Find(articolo("id")) = -1 Then 'articolo non esistente; aggiungo
                        ' AddNew returns a new DataRowView. EndEdit commits it into the view, so a
                        ' later repeat of the same article in the source is found by Find and
                        ' skipped.
                        With listino.AddNew
                            .BeginEdit()
                            .Item("idarticolo") = articolo("id")
                            .EndEdit()
                        End With
                    End If
                Next
            Else
                ' Source rows are another listino's lines: the key is "idarticolo", and price,
                ' discounts, markup and commissions are copied one to one.
                For Each voce As DataRowView In sorgente
                    If listino.Find(voce("idarticolo")) = -1 Then 'articolo non esistente; aggiungo
                        With listino.AddNew
                            .BeginEdit()
                            .Item("idarticolo") = voce("idarticolo")
                            .Item("prezzo") = voce("prezzo")
                            .Item("sconto1") = voce("sconto1")
                            .Item("sconto2") = voce("sconto2")
                            .Item("sconto3") = voce("sconto3")
                            .Item("sconto4") = voce("sconto4")
                            .Item("ricarico") = voce("ricarico")
                            .Item("provvigione") = voce("provvigione")
                            .Item("provvigionecapo") = voce("provvigionecapo")
                            .EndEdit()
                        End With
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any exception ends the loop. Rows added before the failure stay in the listino.
            GenericTools.ShowMessage("Errore durante l'importazione dei dati: " & ex.Message, GenericTools.MessageType.ErrorMessage, True)
        End Try

    End Sub

    ''' <summary>
    ''' The two radio buttons are kept exclusive by hand. "Di" edits a fixed amount and locks the
    ''' percentage. The early exit makes the handler do nothing when it fires because the other
    ''' button cleared it.
    ''' </summary>
    Private Sub rbDi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDi.CheckedChanged
        If Not rbDi.Checked Then Exit Sub
        rbDel.Checked = False
        editImporto.ReadOnly = False
        editPercent.ReadOnly = True
    End Sub

    ''' <summary>
    ''' "Del" edits a percentage and locks the fixed amount.
    ''' </summary>
    Private Sub rbDel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDel.CheckedChanged
        If Not rbDel.Checked Then Exit Sub
        rbDi.Checked = False
        editImporto.ReadOnly = True
        editPercent.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Applies the change to every row the grid returns. With rbDel, editPercent.Value is
    ''' multiplied as-is: price 100 with value 0.1 becomes 110 on increase and 90 on decrease. With
    ''' rbDi, editImporto.Value is added or subtracted: 100 with 5 becomes 105 or 95. If neither
    ''' button is checked, no row changes but the dialog still closes.
    ''' </summary>
    Private Sub btnApplica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplica.Click

        Dim righe() As Janus.Windows.GridEX.GridEXRow = DataControl.Prezzi.GridEX.GetRows()

        Cursor.Current = Cursors.WaitCursor

        If rbDel.Checked Then
            If cboModificaPrezzi.SelectedValue = Prezzi.Aumenta Then
                For Each r As Janus.Windows.GridEX.GridEXRow In righe
                    With CType(r.DataRow, DataRowView)
                        .BeginEdit()
                        ' DataRowView column lookup ignores case here, so "Prezzo" and "prezzo"
                        ' address the same column.
                        .Item("Prezzo") = .Item("prezzo") + (.Item("prezzo") * editPercent.Value)
                        .EndEdit()
                    End With
                Next
            ElseIf cboModificaPrezzi.SelectedValue = Prezzi.Diminuisci Then
                For Each r As Janus.Windows.GridEX.GridEXRow In righe
                    With CType(r.DataRow, DataRowView)
                        .BeginEdit()
                        .Item("Prezzo") = .Item("prezzo") - (.Item("prezzo") * editPercent.Value)
                        .EndEdit()
                    End With
                Next
            End If
        ElseIf rbDi.Checked Then
            If cboModificaPrezzi.SelectedValue = Prezzi.Aumenta Then
                For Each r As Janus.Windows.GridEX.GridEXRow In righe
                    With CType(r.DataRow, DataRowView)
                        .BeginEdit()
                        .Item("Prezzo") = .Item("prezzo") + editImporto.Value
                        .EndEdit()
                    End With
                Next
            ElseIf cboModificaPrezzi.SelectedValue = Prezzi.Diminuisci Then
                For Each r As Janus.Windows.GridEX.GridEXRow In righe
                    With CType(r.DataRow, DataRowView)
                        .BeginEdit()
                        .Item("Prezzo") = .Item("prezzo") - editImporto.Value
                        .EndEdit()
                    End With
                Next
            End If
        End If

        Cursor.Current = Cursors.Default

        Close()

    End Sub

    ''' <summary>
    ''' Overwrites all four discounts on every grid row with the same values, whatever the rows held
    ''' before.
    ''' </summary>
    Private Sub btnSconti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSconti.Click

        Dim righe() As Janus.Windows.GridEX.GridEXRow = DataControl.Prezzi.GridEX.GetRows()

        Cursor.Current = Cursors.WaitCursor

        For Each r As Janus.Windows.GridEX.GridEXRow In righe
            With CType(r.DataRow, DataRowView)
                .BeginEdit()
                .Item("sconto1") = editSconto1.Value
                .Item("sconto2") = editSconto2.Value
                .Item("sconto3") = editSconto3.Value
                .Item("sconto4") = editSconto4.Value
                .EndEdit()
            End With
        Next

        Cursor.Current = Cursors.Default

        Close()

    End Sub

    ''' <summary>
    ''' Sets the agent commission and the area manager commission on every grid row to the two
    ''' entered values.
    ''' </summary>
    Private Sub btnProvvigioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProvvigioni.Click

        Dim righe() As Janus.Windows.GridEX.GridEXRow = DataControl.Prezzi.GridEX.GetRows()

        Cursor.Current = Cursors.WaitCursor

        For Each r As Janus.Windows.GridEX.GridEXRow In righe
            With CType(r.DataRow, DataRowView)
                .BeginEdit()
                .Item("provvigione") = editAgente.Value
                .Item("provvigionecapo") = editCapoArea.Value
                .EndEdit()
            End With
        Next

        Cursor.Current = Cursors.Default

        Close()

    End Sub

    ''' <summary>
    ''' Aggiungi offers filters over the article catalogue. Duplica offers only the supplier and
    ''' customer listini as sources. Modifica enables the edit tabs and leaves cboAggiungi
    ''' untouched. The add modes end by selecting a default, so btnImporta_Click finds a value.
    ''' </summary>
    Friend Sub SetMacro(ByVal tipo As Macro)

        Select Case tipo
            Case Macro.Aggiungi
                tabAggiungi.Enabled = True
                tabModifica.Enabled = False
                tabProvvigioni.Enabled = False
                tabSconti.Enabled = False
                tabMacro.SelectedTab = tabAggiungi
                ' Cleared before refilling, so calling SetMacro again does not duplicate the
                ' entries.
                cboAggiungi.Items.Clear()
                cboAggiungi.Items.Add("Tutti gli articoli", CInt(Aggiungi.Tutti))
                cboAggiungi.Items.Add("Produttore", CInt(Aggiungi.Produttore))
                cboAggiungi.Items.Add("Marca", CInt(Aggiungi.Marca))
                cboAggiungi.Items.Add("Categoria", CInt(Aggiungi.Categoria))
                cboAggiungi.Items.Add("Gruppo", CInt(Aggiungi.Gruppo))
                cboAggiungi.Items.Add("Data inserimento", CInt(Aggiungi.DataInserimento))
                cboAggiungi.SelectedValue = CInt(Aggiungi.Tutti)
            Case Macro.Duplica
                tabAggiungi.Enabled = True
                tabModifica.Enabled = False
                tabProvvigioni.Enabled = False
                tabSconti.Enabled = False
                tabMacro.SelectedTab = tabAggiungi
                cboAggiungi.Items.Clear()
                cboAggiungi.Items.Add("Listino fornitori", CInt(Aggiungi.Fornitori))
                cboAggiungi.Items.Add("Listino clienti", CInt(Aggiungi.Clienti))
                cboAggiungi.SelectedValue = CInt(Aggiungi.Fornitori)
            Case Macro.Modifica
                tabAggiungi.Enabled = False
                tabModifica.Enabled = True
                tabProvvigioni.Enabled = True
                tabSconti.Enabled = True
                tabMacro.SelectedTab = tabModifica
            Case Else

        End Select

    End Sub

End Class
