' Ties every field of the document editing control to a column of Feature.DataSource, mostly
' through AddBinding. Each lookup combo gets its list from Feature.Features and a hand-built Janus
' drop-down grid. Shared state decides several choices: the feature's Tag picks the document type
' list, ApplicationFolder picks both the Anagrafica list and the article key fields read from the
' active company into mKeyFields, and the parent form's type decides whether VAT rates are bound.
' SetupEditControls runs first. CurrentRowChanged and BuildGridRighe run last, and only when the
' currency manager holds a current row.
#Region " Imports "


Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Exceptions
Imports Lanterex.Features
Imports Lanterex.Tools

Imports Janus.Windows.UI.StatusBar
Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX

#End Region

Namespace Forms.DataControls

    Partial Public Class DocumentoDataControl
        Inherits DataControl

        ''' <summary>
        ''' Takes no arguments and reads everything from Feature: DataSource for the bindings, Tag
        ''' and ApplicationFolder for choosing lists, Features for lookup sources and
        ''' CurrencyManager for the final row handoff. Most controls are set up in one
        ''' self-contained block, so the steps for a single control can usually be moved together.
        ''' </summary>
        Protected Overrides Sub OnDataSourceChanged()
            ' SetupEditControls is called before any list or binding is set, so its work on the
            ' edit controls comes ahead of everything else in this method.
            Me.SetupEditControls()
            ' The PDF viewer takes the Pdf column of the same data source that all the other
            ' bindings in this method use.
            Me.PdfBrowser.SetDataBinding(Feature.DataSource, "Pdf")


            With Me.cboTipo
                .DisplayMember = "Nome"
                .ValueMember = "Id"
                Dim data As System.Data.DataView
                ' Tag is cast to ExtendedList. Only FattureDifferiteClienti swaps in the document
                ' types from Tools.Documenti; every other value falls back to the generic
                ' TipiDocumento data. A Tag that cannot be converted makes CType throw before any
                ' list is set.
                If (CType(Me.Feature.Tag, Features.ExtendedList) = Features.ExtendedList.FattureDifferiteClienti) Then
                    data = Tools.Documenti.GetFattureDifferiteClientiTipoDocumento()
                Else
                    data = GenericTools.DataProvider.GetData(DataProvider.DataKeys.TipiDocumento)
                End If
                ' DisplayMember, ValueMember and the list source are all set before the binding
                ' below, so SelectedValue is matched against the Id column of rows already loaded.
                Me.cboTipo.DataSource = data
                Me.AddBinding(Me.cboTipo, "SelectedValue", "IdTipoDocumento")
            End With

            ' binding della Stato
            Me.AddBinding(Me.cboStato, "SelectedValue", "Stato")

            ' binding del Contatto
            Me.AddBinding(Me.cboContatto, "SelectedValue", "Contatto")

            ' Num. Documento - binding della parte numerica e testuale
            Me.AddBinding(Me.editNumDoc_Numero, "Value", "NumeroParteNumerica")
            ' The document number is split into two columns: a numeric part edited through Value
            ' and a text part edited through Text, each with its own editor.
            Me.AddBinding(Me.editNumDoc_Testo, "Text", "NumeroParteTesto")

            ' binding delle Date
            Me.AddBinding(Me.cboData, "BindableValue", "Data")
            ' Date pickers are bound through BindableValue rather than Value, the same property
            ' the check boxes use.
            Me.AddBinding(Me.cboDataOrdinePA, "BindableValue", "DataOrdinePA")
            Me.AddBinding(Me.cboInizioScadenze, "BindableValue", "DataInizioScadenze")
            ' Index 0 refers to the binding just added only if this control had no earlier
            ' binding. With OnPropertyChanged, each change of BindableValue is written to the data
            ' source at once rather than when the control is validated.
            Me.cboInizioScadenze.DataBindings(0).DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            Me.AddBinding(Me.cboValidità, "BindableValue", "DataValidità")

            With Me.cboCausale
                ' Feature.Features supplies the lookup list. DisplayMember picks the column whose
                ' text shows in the closed box, while the Value bound below holds
                ' IdCausaleDocumento.
                .Feature = Feature.Features(Features.ExtendedList.CausaliDocumento)
                .DisplayMember = "Nome"
                With .DropDownList
                    ' RetrieveStructure builds the drop-down layout from the list, and the columns
                    ' are then cleared, so only the columns added after this point are shown. The
                    ' same three steps open every drop-down configured in this method.
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn
                    column = New GridEXColumn()
                    column.Key = "Nome"
                    column.Caption = "Nome"
                    column.DataMember = "Nome"
                    .Columns.Add(column)
                End With
            End With
            Me.AddBinding(Me.cboCausale, "Value", "IdCausaleDocumento")

            With Me.cboCausaleMagazzino
                ' The closed box shows only Codice, while the open drop-down shows both Codice and
                ' Nome for each entry.
                .Feature = Feature.Features(Features.ExtendedList.CausaliMagazzino)
                .DisplayMember = "Codice"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn
                    column = New GridEXColumn()
                    column.Key = "Codice"
                    column.Caption = "Codice"
                    column.DataMember = "Codice"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Nome"
                    column.Caption = "Nome"
                    column.DataMember = "Nome"
                    .Columns.Add(column)
                End With
            End With
            Me.AddBinding(Me.cboCausaleMagazzino, "Value", "IdCausaleMagazzino")

            ' binding della AnagraficaRiferimento 
            Me.AddBinding(Me.cboAnagrafica.cboAnagrafica, "Value", "IdAnagrafica")
            ' selezione della lista di riferimento da usare per la cboAnagrafica
            If (Feature.ApplicationFolder = ApplicationFolders.Acquisti) Then
                ' Acquisti lists ClientiFornitori and Vendite lists Clienti. In any other folder
                ' cboAnagrafica.Feature is left as it was, although its IdAnagrafica binding above
                ' is added in every case.
                Me.cboAnagrafica.Feature = Feature.Features(ExtendedList.ClientiFornitori)
            ElseIf (Feature.ApplicationFolder = ApplicationFolders.Vendite) Then
                Me.cboAnagrafica.Feature = Feature.Features(ExtendedList.Clienti)
            End If

            ' binding dell'IdDestinazione
            Me.AddBinding(Me.cboIndirizzi, "Value", "IdDestinazione")
            With Me.cboIndirizzi
                .Feature = Feature.Features(Features.ExtendedList.Indirizzi)
                .DisplayMember = "RagioneSociale1"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn
                    column = New GridEXColumn()
                    column.Key = "RagioneSociale1"
                    column.Caption = "Ragione Sociale"
                    column.DataMember = "RagioneSociale1"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Indirizzo"
                    column.Caption = "Indirizzo"
                    column.DataMember = "Indirizzo"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Località"
                    column.Caption = "Località"
                    column.DataMember = "Località"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Cap"
                    column.Caption = "Cap"
                    column.DataMember = "Cap"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Provincia"
                    column.Caption = "Provincia"
                    column.DataMember = "Provincia"
                    .Columns.Add(column)
                    ' AutoSizeColumns runs after the last Add, so every column added above is
                    ' measured.
                    .AutoSizeColumns()
                End With
            End With

            ' binding dell'IsDestinazioneDiversa
            Me.AddBinding(Me.chkDestinazione, "BindableValue", "IsDestinazioneDiversa")

            ' binding dell'IdPagamento
            With Me.cboPagamento
                .Feature = Feature.Features(ExtendedList.CondizioniPagamento)
                .DisplayMember = "Nome"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn
                    column = New GridEXColumn()
                    column.Key = "Nome"
                    column.Caption = "Nome"
                    column.DataMember = "Nome"
                    .Columns.Add(column)
                    ' An ascending sort key on the Nome column object just added keeps the entries
                    ' in alphabetical order in the drop-down.
                    .SortKeys.Add(New GridEXSortKey(column, SortOrder.Ascending))
                End With
            End With
            Me.AddBinding(Me.cboPagamento, "Value", "IdPagamento")

            ' binding dell'IdAgente
            With Me.cboAgente
                .Feature = Feature.Features(ExtendedList.Agenti)
                .DisplayMember = "RagioneSociale1"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()

                    Dim column As GridEXColumn

                    column = New GridEXColumn()
                    column.Key = "RagioneSociale1"
                    column.Caption = "Ragione Sociale"
                    column.DataMember = "RagioneSociale1"
                    .Columns.Add(column)
                    ' The sort key is added right after the first column, on RagioneSociale1, so
                    ' entries are ordered by that column whatever columns follow.
                    .SortKeys.Add(New GridEXSortKey(column, SortOrder.Ascending))

                    column = New GridEXColumn()
                    column.Key = "Indirizzo"
                    column.Caption = "Indirizzo"
                    column.DataMember = "Indirizzo"
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Località"
                    column.Caption = "Località"
                    column.DataMember = "Località"
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Cap"
                    column.Caption = "Cap"
                    column.DataMember = "Cap"
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Provincia"
                    column.Caption = "Provincia"
                    column.DataMember = "Provincia"
                    .Columns.Add(column)

                    .AutoSizeColumns()
                End With
            End With
            Me.AddBinding(Me.cboAgente, "Value", "IdAgente")


            ' binding dell'IsIvaEsclusa
            Me.AddBinding(Me.cboIva, "SelectedValue", "IsIvaEsclusa")

            ' binding dell'IdValuta
            Me.AddBinding(Me.cboValuta, "Value", "IdValuta")
            With Me.cboValuta
                .Feature = Feature.Features(ExtendedList.Valute)
                .DisplayMember = "Nome"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn
                    column = New GridEXColumn()
                    column.Key = "Nome"
                    column.Caption = "Nome"
                    column.DataMember = "Nome"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Cambio"
                    column.Caption = "Cambio"
                    column.DataMember = "Cambio"
                    ' Format n shows the value with group separators and the culture's default
                    ' decimals; for example, 1234.5 appears as 1,234.50 in an en-US culture. Far
                    ' alignment right-aligns it.
                    column.FormatString = "n"
                    column.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    .Columns.Add(column)

                    .AutoSizeColumns()
                End With
            End With

            ' binding del Cambio
            Me.AddBinding(Me.editCambio, "Value", "Cambio")

            ' binding di Banca, ABI, CAB, CC, CIN, CIN-EUR, CIN-Paese, IBAN, BIC
            Me.AddBinding(Me.editBanca, "Text", "BancaNome")
            ' Each bank field is bound through Text; none of them goes through a lookup list.
            Me.AddBinding(Me.editABI, "Text", "BancaABI")
            Me.AddBinding(Me.editCAB, "Text", "BancaCAB")
            Me.AddBinding(Me.editCC, "Text", "BancaCC")
            Me.AddBinding(Me.editCIN, "Text", "BancaCIN")
            Me.AddBinding(Me.editCIN_EUR, "Text", "BancaCINEUR")
            Me.AddBinding(Me.editCIN_Paese, "Text", "BancaCINPaese")
            Me.AddBinding(Me.editIBAN, "Text", "BancaIBAN")
            Me.AddBinding(Me.editBIC, "Text", "BancaBIC")

            ' label
            Me.grdRighe.panelGrid.Text = "Righe del documento"
            ' Only the captions of the two grid controls are set here, each with a grid panel and
            ' a views panel; their data is not touched.
            Me.grdRighe.panelViews.Text = "Viste su Righe"
            Me.grdSpese.panelGrid.Text = "Spese"
            Me.grdSpese.panelViews.Text = "Viste su Spese"

            ' binding dei valori percentuali per gli sconti 
            Me.AddBinding(Me.editSconto, "Value", "Sconto")
            Me.AddBinding(Me.editScontoPagamento, "Value", "ScontoPagamento")
            Me.AddBinding(Me.editScontoIncondizionato, "Value", "ScontoIncondizionato")
            'Abbuono
            Me.AddBinding(Me.editAbbuono, "Value", "Abbuono")


            ' binding dei valori percentuali per le ritenute 
            Me.AddBinding(Me.editRitenuta, "Value", "RitenutaAcconto")
            ' RitenutaAcconto and RitenutaAccontoSuImponibile are edited side by side. The
            ' resulting RitenutaAccontoImporto is bound further down to a separate read-out.
            Me.AddBinding(Me.editRitenutaSuImponibile, "Value", "RitenutaAccontoSuImponibile")

            'Bonus Fiscale
            Me.AddBinding(Me.editBonusFiscalePercentuale, "Value", "BonusFiscalePercentuale")
            ' BonusFiscalePercentuale goes through Value and BonusFiscaleCausale through Text. The
            ' amount BonusFiscaleImporto is bound among the totals below.
            Me.AddBinding(Me.editBonusFiscaleCausale, "Text", "BonusFiscaleCausale")


            ' binding della cassa e del relativo valore IVA
            Me.editCassaNome.DataSource = GenericTools.CassePrevidenziali
            Me.editCassaNome.DisplayMember = "Nome"
            Me.editCassaNome.ValueMember = "Nome"
            ' Choices come from GenericTools.CassePrevidenziali, with both DisplayMember and
            ' ValueMember set to Nome. Because the binding goes through Text, the document stores
            ' the name string itself in CassaPrevidenzialeNome, not an id.
            Me.AddBinding(Me.editCassaNome, "Text", "CassaPrevidenzialeNome")
            Me.AddBinding(Me.editCassa, "Value", "CassaPrevidenziale")
            Me.AddBinding(Me.chkRitenuta, "BindableValue", "IsRitenutaIncludeCassaPrevidenziale")
            Me.AddBinding(Me.editEnasarco, "Value", "EnasarcoPercentuale")
            ' EnasarcoImporto is bound here and again to editTotaleEnasarco among the totals, so
            ' both controls show the same column.
            Me.AddBinding(Me.editEnasarcoImporto, "Value", "EnasarcoImporto")
            With Me.cboIVACassa
                ' The TipiIVA list is shown with Codice, Nome and Aliquota. The chosen entry is
                ' bound to IdIVACassaPrevidenziale once the drop-down is built.
                .Feature = Feature.Features(ExtendedList.TipiIVA)
                .DisplayMember = "Nome"
                .Value = "Id"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn
                    column = New GridEXColumn()
                    column.Key = "Codice"
                    column.Caption = "Codice"
                    column.DataMember = "Codice"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Nome"
                    column.Caption = "Nome"
                    column.DataMember = "Nome"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Aliquota"
                    column.Caption = "Aliquota"
                    column.DataMember = "Aliquota"
                    .Columns.Add(column)
                    .AutoSizeColumns()
                End With
            End With
            Me.AddBinding(Me.cboIVACassa, "Value", "IdIVACassaPrevidenziale")

            ' binding di Note, Colli, Peso, Aspetto beni
            Me.AddBinding(Me.editNote, "Text", "Note")
            Me.AddBinding(Me.editColli, "Value", "Colli")
            Me.AddBinding(Me.editPeso, "Value", "Peso")
            Me.AddBinding(Me.editUM, "Text", "PesoUM")
            Me.AddBinding(Me.editAspetto, "Text", "AspettoBeni")

            ' binding di Autista, targa, patente
            Me.AddBinding(Me.editAutista, "Text", "AutistaNome")
            Me.AddBinding(Me.editTarga, "Text", "AutistaTarga")
            Me.AddBinding(Me.editPatente, "Text", "AutistaPatente")
            ' ora e inizio del Trasporto
            Dim binding As New Binding("Value", Feature.DataSource, "OraTrasporto")
            AddHandler binding.Format, New System.Windows.Forms.ConvertEventHandler(AddressOf OraTrasporto_Format)
            AddHandler binding.Parse, New System.Windows.Forms.ConvertEventHandler(AddressOf OraTrasporto_Parse)
            Me.editOra.DataBindings.Add(binding)
            ' data trasporto
            Me.AddBinding(Me.cboInizioTrasporto, "BindableValue", "DataTrasporto")

            ' binding del Porto (scelto tra valori predefiniti)
            Me.AddBinding(Me.cboPorto, "SelectedValue", "Porto")
            ' binding del Mezzo di trasporto (scelto tra valori predefiniti)
            Me.AddBinding(Me.cboMezzo, "SelectedValue", "MezzoTrasporto")
            With Me.cboVettore
                .Feature = Feature.Features(ExtendedList.Vettori)
                .DisplayMember = "RagioneSociale1"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn
                    column = New GridEXColumn()
                    ' This column's Key is RagioneSociale while its DataMember is RagioneSociale1.
                    ' The Key only names the column inside the grid, the DataMember picks the data
                    ' shown, and the combo's DisplayMember still uses RagioneSociale1.
                    column.Key = "RagioneSociale"
                    column.Caption = "Vettore"
                    column.DataMember = "RagioneSociale1"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Indirizzo"
                    column.Caption = "Indirizzo"
                    column.DataMember = "Indirizzo"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Località"
                    column.Caption = "Località"
                    column.DataMember = "Località"
                    .Columns.Add(column)
                    column = New GridEXColumn()
                    column.Key = "Provincia"
                    column.Caption = "Prov."
                    column.DataMember = "Provincia"
                    .Columns.Add(column)
                    .AutoSizeColumns()
                End With
            End With

            ' binding dell'IdVettore
            Me.AddBinding(Me.cboVettore, "Value", "IdVettore")

            ' binding dell'IdArticolo
            With Me.cboArticolo
                If Feature.ApplicationFolder = ApplicationFolders.Vendite Then
                    ' The four mKeyFields come from the active company's settings for the current
                    ' folder: VenditeCampo1 to 4 for Vendite, AcquistiCampo1 to 4 for Acquisti. In
                    ' any other folder the array keeps whatever it held before. A DBNull setting
                    ' makes the CType to String throw.
                    mKeyFields(0) = CType(GenericTools.ActiveCompany.Item("VenditeCampo1"), String)
                    mKeyFields(1) = CType(GenericTools.ActiveCompany.Item("VenditeCampo2"), String)
                    mKeyFields(2) = CType(GenericTools.ActiveCompany.Item("VenditeCampo3"), String)
                    mKeyFields(3) = CType(GenericTools.ActiveCompany.Item("VenditeCampo4"), String)
                ElseIf Feature.ApplicationFolder = ApplicationFolders.Acquisti Then
                    mKeyFields(0) = CType(GenericTools.ActiveCompany.Item("AcquistiCampo1"), String)
                    mKeyFields(1) = CType(GenericTools.ActiveCompany.Item("AcquistiCampo2"), String)
                    mKeyFields(2) = CType(GenericTools.ActiveCompany.Item("AcquistiCampo3"), String)
                    mKeyFields(3) = CType(GenericTools.ActiveCompany.Item("AcquistiCampo4"), String)
                End If
                ' Only mKeyFields(0) is read in this method. It sets the display column, the first
                ' drop-down column and the sort order, so if it holds Barcode, the closed combo
                ' shows the barcode.
                .DisplayMember = mKeyFields(0)
                .Feature = Feature.Features(Features.ExtendedList.Articoli)
                .ValueMember = "Id"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn

                    column = New GridEXColumn()
                    column.Key = mKeyFields(0)
                    column.Caption = mKeyFields(0)
                    column.DataMember = mKeyFields(0)
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Nome"
                    column.Caption = "Nome"
                    column.DataMember = "Nome"
                    .Columns.Add(column)

                    ' Each code column is added only when it is not already the first column, so
                    ' no key is added twice. For example, with mKeyFields(0) = Barcode the order
                    ' becomes Barcode, Nome, Codice, CodiceProduttore, CodiceFornitore, then the
                    ' four stock columns.
                    If (mKeyFields(0) <> "Codice") Then
                        column = New GridEXColumn()
                        column.Key = "Codice"
                        column.Caption = "Codice"
                        column.DataMember = "Codice"
                        .Columns.Add(column)
                    End If

                    If (mKeyFields(0) <> "Barcode") Then
                        column = New GridEXColumn()
                        column.Key = "Barcode"
                        column.Caption = "Barcode"
                        column.DataMember = "Barcode"
                        .Columns.Add(column)
                    End If

                    If (mKeyFields(0) <> "CodiceProduttore") Then
                        column = New GridEXColumn()
                        column.Key = "CodiceProduttore"
                        column.Caption = "CodiceProduttore"
                        column.DataMember = "CodiceProduttore"
                        .Columns.Add(column)
                    End If

                    If (mKeyFields(0) <> "CodiceFornitore") Then
                        column = New GridEXColumn()
                        column.Key = "CodiceFornitore"
                        column.Caption = "CodiceFornitore"
                        column.DataMember = "CodiceFornitore"
                        .Columns.Add(column)
                    End If

                    ' Giacenza, Disponibili, Impegnati and Ordinati are added whatever the key
                    ' field, each right-aligned with Far.
                    column = New GridEXColumn()
                    column.Key = "Giacenza"
                    column.Caption = "Giacenza"
                    column.DataMember = "Giacenza"
                    column.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Disponibili"
                    column.Caption = "Disponibili"
                    column.DataMember = "Disponibili"
                    column.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Impegnati"
                    column.Caption = "Impegnati"
                    column.DataMember = "Impegnati"
                    column.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Ordinati"
                    column.Caption = "Ordinati"
                    column.DataMember = "Ordinati"
                    column.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    .Columns.Add(column)

                    ' The sort key looks the column up by mKeyFields(0), which is the Key given to
                    ' the first column, so the lookup finds that column whatever field was
                    ' configured.
                    Dim sortKey As New GridEXSortKey(.Columns(mKeyFields(0)), SortOrder.Ascending)
                    .SortKeys.Add(sortKey)

                    .AutoSizeColumns()
                End With
            End With

            ' binding del cboPrestazione
            With Me.cboPrestazione
                ' cboPrestazione shows Codice in the closed box and lists Codice, Barcode and
                ' Nome. Like cboArticolo and cboNomeArticolo, it gets its list and columns here
                ' but no binding to a document column in this method.
                .DisplayMember = "Codice"
                .Feature = Feature.Features(Features.ExtendedList.Prestazioni)
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn

                    column = New GridEXColumn()
                    column.Key = "Codice"
                    column.Caption = "Codice"
                    column.DataMember = "Codice"
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Barcode"
                    column.Caption = "Barcode"
                    column.DataMember = "Barcode"
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Nome"
                    column.Caption = "Nome"
                    column.DataMember = "Nome"
                    .Columns.Add(column)

                    .AutoSizeColumns()
                End With
            End With

            ' binding dell'IdNomeArticolo
            With Me.cboNomeArticolo
                ' Reads the same Articoli list as cboArticolo but displays and sorts by Nome, with
                ' Id as the value, so the two combos offer the same entries looked up by different
                ' columns.
                .DisplayMember = "Nome"
                .Feature = Feature.Features(Features.ExtendedList.Articoli)
                .ValueMember = "Id"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim column As GridEXColumn

                    column = New GridEXColumn()
                    column.Key = "Nome"
                    column.Caption = "Nome"
                    column.DataMember = "Nome"
                    .Columns.Add(column)

                    ' Nome is this list's own column, so every code column is listed.
                    column = New GridEXColumn()
                    column.Key = "Codice"
                    column.Caption = "Codice"
                    column.DataMember = "Codice"
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Barcode"
                    column.Caption = "Barcode"
                    column.DataMember = "Barcode"
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "CodiceProduttore"
                    column.Caption = "CodiceProduttore"
                    column.DataMember = "CodiceProduttore"
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "CodiceFornitore"
                    column.Caption = "CodiceFornitore"
                    column.DataMember = "CodiceFornitore"
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Giacenza"
                    column.Caption = "Giacenza"
                    column.DataMember = "Giacenza"
                    column.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Disponibili"
                    column.Caption = "Disponibili"
                    column.DataMember = "Disponibili"
                    column.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Impegnati"
                    column.Caption = "Impegnati"
                    column.DataMember = "Impegnati"
                    column.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    .Columns.Add(column)

                    column = New GridEXColumn()
                    column.Key = "Ordinati"
                    column.Caption = "Ordinati"
                    column.DataMember = "Ordinati"
                    column.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    .Columns.Add(column)

                    ' Sorting by Nome, always the first column here, keeps this list alphabetical
                    ' regardless of the company's key field settings.
                    Dim sortKey As New GridEXSortKey(.Columns("Nome"), SortOrder.Ascending)
                    .SortKeys.Add(sortKey)

                    .AutoSizeColumns()
                End With
            End With


            'binding delle percentuali e degli oggetti IVA
            Me.AddBinding(Me.editIVA1, "Value", "IdIVA1")
            Me.AddBinding(Me.editIVA2, "Value", "IdIVA2")
            Me.AddBinding(Me.editIVA3, "Value", "IdIVA3")
            Me.AddBinding(Me.editIVA4, "Value", "IdIVA4")

            ' binding degli ImponibiliLordi
            Me.AddBinding(Me.editIVA1ImponibileLordo, "Value", "IVA1ImponibileLordo")
            Me.AddBinding(Me.editIVA2ImponibileLordo, "Value", "IVA2ImponibileLordo")
            Me.AddBinding(Me.editIVA3ImponibileLordo, "Value", "IVA3ImponibileLordo")
            Me.AddBinding(Me.editIVA4ImponibileLordo, "Value", "IVA4ImponibileLordo")

            ' binding delle Imponibili
            Me.AddBinding(Me.editIVA1Imponibile, "Value", "IVA1Imponibile")
            Me.AddBinding(Me.editIVA2Imponibile, "Value", "IVA2Imponibile")
            Me.AddBinding(Me.editIVA3Imponibile, "Value", "IVA3Imponibile")
            Me.AddBinding(Me.editIVA4Imponibile, "Value", "IVA4Imponibile")

            ' binding della imposta IVA (imponibile * aliquota)  
            Me.AddBinding(Me.editIVA1Imposta, "Value", "IVA1Imposta")
            Me.AddBinding(Me.editIVA2Imposta, "Value", "IVA2Imposta")
            Me.AddBinding(Me.editIVA3Imposta, "Value", "IVA3Imposta")
            Me.AddBinding(Me.editIVA4Imposta, "Value", "IVA4Imposta")

            ' binding della aliquota da applicare all'IVA
            If Not TypeOf Me.ParentForm Is Lanterex.Forms.DataForms.DocumentoDataForm Then
                ' The rate editors are bound only when the parent form is not a DocumentoDataForm.
                ' When ParentForm is Nothing, the TypeOf test is False, so the rates are bound in
                ' that case too.
                Me.AddBinding(Me.editIVA1Aliquota, "Value", "IVA1Aliquota")
                Me.AddBinding(Me.editIVA2Aliquota, "Value", "IVA2Aliquota")
                Me.AddBinding(Me.editIVA3Aliquota, "Value", "IVA3Aliquota")
                Me.AddBinding(Me.editIVA4Aliquota, "Value", "IVA4Aliquota")
            End If

            Me.AddBinding(Me.editMerce, "Value", "TotaleMerce")
            Me.AddBinding(Me.editMerceScontata, "Value", "TotaleMerceScontata")
            Me.AddBinding(Me.editImponibile, "Value", "TotaleImponibile")
            Me.AddBinding(Me.editEsenteIVA, "Value", "TotaleEsente")
            Me.AddBinding(Me.editTotaleIVA, "Value", "TotaleImposta")
            Me.AddBinding(Me.editSpeseEsenti, "Value", "TotaleSpeseEsenti")
            Me.AddBinding(Me.editSpeseNonEsenti, "Value", "TotaleSpeseNonEsenti")
            Me.AddBinding(Me.editTotaleSpese, "Value", "TotaleSpese")
            ' editAbbuoni repeats the Abbuono column already bound to editAbbuono above, so the
            ' editor and this read-out show one value.
            Me.AddBinding(Me.editAbbuoni, "Value", "Abbuono")
            Me.AddBinding(Me.editTotaleFattura, "Value", "TotaleFattura")
            Me.AddBinding(Me.editTotaleRitenuta, "Value", "RitenutaAccontoImporto")
            Me.AddBinding(Me.editTotaleEnasarco, "Value", "EnasarcoImporto")
            Me.AddBinding(Me.editTotaleCassaPrevidenziale, "Value", "CassaPrevidenzialeImporto")
            Me.AddBinding(Me.editTotaleSplitPayment, "Value", "TotaleSplitPayment")
            Me.AddBinding(Me.editNettoPagare, "Value", "NettoAPagare")
            Me.AddBinding(Me.editBonusFiscaleImporto, "Value", "BonusFiscaleImporto")

            ' The PA and Sdi fields use the same AddBinding with Me left implicit. cboStatoSdi
            ' binds through SelectedValue, cboDataConsegnaSdi through BindableValue, and the rest
            ' through Text or Value.
            AddBinding(Me.editCodiceCIG, "Text", "CodiceCIG")
            AddBinding(Me.editCodiceCUP, "Text", "CodiceCUP")
            AddBinding(Me.editCodiceCommessaConvenzionePA, "Text", "CodiceCommessaConvenzionePA")
            AddBinding(Me.editNumeroDocumentoPA, "Text", "NumeroOrdinePA")
            AddBinding(Me.editRiferimentoAmministrazione, "Text", "RiferimentoAmministrazione")
            AddBinding(Me.editIdentificativoSdi, "Text", "IdentificativoSdi")
            AddBinding(Me.cboStatoSdi, "SelectedValue", "StatoSdi")
            AddBinding(Me.cboDataConsegnaSdi, "BindableValue", "DataConsegnaSdi")
            Me.AddBinding(Me.editDescrizioneStatoSdi, "Text", "DescrizioneStatoSdi")
            Me.AddBinding(Me.editBollo, "Value", "Bollo")
            Me.AddBinding(Me.editXmlFileName, "Text", "XmlFileName")


            Dim row As DataRowView
            ' The current row is handed on only when the currency manager has at least one item
            ' and Current is set. With an empty data source, neither CurrentRowChanged nor
            ' BuildGridRighe runs and the controls keep just their bindings. Current must be a
            ' DataRowView or the CType throws.
            If (Feature.CurrencyManager.Count > 0) AndAlso (Not Feature.CurrencyManager.Current Is Nothing) Then
                row = CType(Feature.CurrencyManager.Current, DataRowView)
                ' CurrentRowChanged receives the row before BuildGridRighe receives the same row,
                ' so its work is done by the time BuildGridRighe is called.
                Me.CurrentRowChanged(row)
                Me.BuildGridRighe(row)
            End If
        End Sub

    End Class

End Namespace
