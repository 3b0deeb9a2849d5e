Imports Janus.Windows.GridEX

''' <summary>
''' Column layout helpers for GridEX grids. Each one sets text near and header far, then adds either
''' a fixed value list or a drop-down bound to master data.
''' </summary>
Friend Module GridEXLayouts

#Region " Inventario "
    ''' <summary>
    ''' Shared set-up for master tables that expose Id and Nome columns. The cell stores Id and the
    ''' drop-down shows Nome. The caller sets the caption first, because this method never touches
    ''' it.
    ''' </summary>
    Private Sub colGenerica(ByVal col As GridEXColumn, ByVal Key As Lanterex.Data.DataProvider.DataKeys, ByVal grid As GridEX)
        ' Alignment is applied to col, while every drop-down setting below lands on
        ' grid.RootTable.Columns(col.Key). When col comes from the root table those are the same
        ' column. A col from a child table would get only the alignment, and the root column
        ' sharing its key would get the drop-down.
        With col
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far

            ' Each call adds a new drop-down to grid.DropDowns. Calling it again on the same grid
            ' adds another and re-points the column to it.
            Dim ddnCategoria As GridEXDropDown = grid.DropDowns.Add
            With ddnCategoria
                ' Key picks which master table GetData returns, and the empty data member makes
                ' that returned source itself the bound list. The source must carry Id and Nome
                ' columns, because ValueMember, DisplayMember and the Id removal below all look
                ' them up by name.
                .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Key), "")
                ' With ValueMember Id and DisplayMember Nome, a cell holding Id 7 shows the Nome
                ' of the master row whose Id is 7. Picking another row in the list writes that
                ' row's Id back into the cell.
                .ValueMember = "Id"
                .DisplayMember = "Nome"
                ' Horizontal lines and visible headers only change how the opened list looks. They
                ' play no part in which value is stored or shown in the cell.
                .GridLines = GridLines.Horizontal
                .ColumnHeaders = InheritableBoolean.True
                ' RetrieveStructure builds the drop-down columns from the bound data, so it must
                ' follow SetDataBinding. Before that call there is no "Id" column to remove.
                .RetrieveStructure()
                ' Id is removed only from the drop-down's visible columns. It is still the
                ' ValueMember, so the cell keeps storing the Id.
                .Columns.Remove(.Columns("Id"))
            End With

            ' The drop-down goes on the root-table column whose key equals col.Key, so col must
            ' belong to grid's root table. Alignment, by contrast, is set on col itself.
            With grid.RootTable.Columns(col.Key)
                ' A DBNull default means a freshly added row has no master record chosen, so the
                ' cell stays blank until the user picks one.
                .DefaultValue = DBNull.Value
                ' Assigning ddnCategoria ties the column to the drop-down just created. A
                ' drop-down attached by an earlier call is replaced on the column but stays in
                ' grid.DropDowns.
                .DropDown = ddnCategoria
                ' Combo editing goes through the attached drop-down, so the choices offered are
                ' the master rows bound above.
                .EditType = EditType.Combo
                ' Compare target and group interval take the same values used by nearly all the
                ' other helpers here, so columns set up by different helpers sort and group alike.
                .CompareTarget = ColumnCompareTarget.Ordinal
                .DefaultGroupInterval = GroupInterval.Text
            End With
        End With
    End Sub

    ''' <summary>
    ''' The caption and alignment go on col, but the drop-down is always attached to the root-table
    ''' column "IdCausaleMagazzino". Callers are expected to pass that column.
    ''' </summary>
    Public Sub colCausaleMagazzino(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim col1 As GridEXColumn

        ' Caption and alignment go on col. Nothing else in this method touches col, so all lookup
        ' behaviour lives on the root-table column set further down.
        With col
            .Caption = "Causale magazzino"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
        End With

        ' Each call registers one more drop-down in Grid.DropDowns. Calling this method twice on
        ' one grid leaves two drop-downs there, and only the second is attached to the column.
        Dim ddnCausale As GridEXDropDown = Grid.DropDowns.Add
        With ddnCausale
            ' GetData with the CausaliMagazzino key must return rows with Id and Codice columns.
            ' Id is what gets stored, and Codice is both the cell text and the only list column
            ' kept.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.CausaliMagazzino), "")
            .ValueMember = "Id"
            ' With Codice as DisplayMember, the cell shows the causale code rather than a
            ' description, while the Id stays the stored value.
            .DisplayMember = "Codice"
            .GridLines = GridLines.Horizontal
            ' Headers are on, so the single Codice column in the opened list shows a header above
            ' the codes.
            .ColumnHeaders = InheritableBoolean.True
        End With

        With ddnCausale
            ' The column structure can only be read once the data is bound, which is why this
            ' block follows the binding block.
            .RetrieveStructure()
            ' The Codice column is taken before Clear and added back afterwards. This leaves a
            ' single visible column while keeping the settings RetrieveStructure gave it. Looking
            ' it up after Clear would find nothing.
            col1 = .Columns("Codice")
            .Columns.Clear()
            .Columns.Add(col1)

        End With

        ' The key IdCausaleMagazzino has to exist in the grid's root table. The default,
        ' drop-down, edit type and sort settings are applied only to that column.
        With Grid.RootTable.Columns("IdCausaleMagazzino")
            ' New rows start with a database null, so no causale is chosen until the user picks
            ' one.
            .DefaultValue = DBNull.Value
            .DropDown = ddnCausale
            ' Combo editing goes through ddnCausale. A chosen causale stores its Id in
            ' IdCausaleMagazzino while the cell shows its Codice.
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With

    End Sub

#End Region

#Region " ContoPiano "

    ''' <summary>
    ''' A fixed value list. Each item's Text is what the user sees and its Value is the enum member
    ''' stored in the cell. Items appear in the order they are added.
    ''' </summary>
    Public Sub colTipoConto(ByVal col As GridEXColumn)
        ' Everything, the list included, is set on col alone. No grid or master data is involved,
        ' so the choices are fixed at the four items added below.
        With col
            .Caption = "Tipo conto"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            ' With HasValueList on, the column maps each stored TipoConto value to the Text of the
            ' matching item. For example, a cell holding TipoConto.Bancario shows Bancario.
            .HasValueList = True
            With .ValueList
                ' Clearing first means a repeat call rebuilds the list instead of appending
                ' duplicate items.
                .Clear()
                ' A single variable is reused, but each New creates a separate item. Re-pointing
                ' item after an Add therefore leaves the item already added unchanged.
                Dim item As GridEXValueListItem

                item = New GridEXValueListItem
                With item
                    .Text = "Cliente"
                    .Value = Enums.PianoDeiConti.TipoConto.Cliente
                End With
                ' Add appends, so after this line the list holds one item. After the fourth Add it
                ' holds Cliente, Fornitore, Contabile and Bancario.
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Fornitore"
                    .Value = Enums.PianoDeiConti.TipoConto.Fornitore
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Contabile"
                    .Value = Enums.PianoDeiConti.TipoConto.Contabile
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Bancario"
                    .Value = Enums.PianoDeiConti.TipoConto.Bancario
                End With
                .Add(item)

            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            ' Grouping on this column uses the displayed text.
            .DefaultGroupInterval = GroupInterval.Text
            ' DropDownList limits the cell to the items listed above.
            .EditType = EditType.DropDownList
        End With

    End Sub

    ''' <summary>
    ''' Fixed three-item list for the registration type: Acquisto, Vendita and Contabile, each
    ''' storing the TipoRegistrazione member of the same name. Like the other value-list helpers, it
    ''' needs only the column and not the grid.
    ''' </summary>
    Public Sub colTipoRegistrazione(ByVal col As GridEXColumn)
        With col
            .Caption = "Tipo reg."
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Clearing first keeps the count at three even when the method runs again on a
                ' column that already has this list.
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Acquisto"
                    ' The Value is the enum member itself. Cells must hold TipoRegistrazione
                    ' values for the text to show.
                    .Value = Data.TipoRegistrazione.Acquisto
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Vendita"
                    .Value = Data.TipoRegistrazione.Vendita
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Contabile"
                    .Value = Data.TipoRegistrazione.Contabile
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            ' In DropDownList mode the user picks one of the three members above and cannot type a
            ' different value.
            .EditType = EditType.DropDownList
        End With

    End Sub

    ''' <summary>
    ''' Two choices only, Costo medio and Costo ultimo, stored as TipoInventario members. The
    ''' caption Tipo is also used by several other helpers here, so two such columns in one grid
    ''' would carry the same header.
    ''' </summary>
    Public Sub colTipoInventario(ByVal col As GridEXColumn)
        With col
            .Caption = "Tipo"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Clear followed by two Adds means a repeat call rebuilds the same two items
                ' instead of growing the list to four.
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Costo medio"
                    .Value = Data.TipoInventario.CostoMedio
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Costo ultimo"
                    .Value = Data.TipoInventario.CostoUltimo
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With

    End Sub

    ''' <summary>
    ''' Two-item list for the accounting model type. Bilancio stores Bilancio, and the text Conto
    ''' economico stores Conto_economico, so the shown text uses a space where the member has an
    ''' underscore.
    ''' </summary>
    Public Sub colTipoModelloContabile(ByVal col As GridEXColumn)
        With col
            .Caption = "Tipo"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Bilancio"
                    .Value = Data.TipoModelloContabile.Bilancio
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Conto economico"
                    .Value = Data.TipoModelloContabile.Conto_economico
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With

    End Sub

    ''' <summary>
    ''' Five VAT register types in this order: Acquisti, Acquisti sospensione, Corrispettivo,
    ''' Vendite, Vendite sospensione. The two suspension items show shortened text, while their
    ''' members are AcquistiInSospensione and VenditeInSospensione.
    ''' </summary>
    Public Sub colTipoRegistroIVA(ByVal col As GridEXColumn)
        With col
            .Caption = "Tipo"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Acquisti"
                    .Value = Data.TipoRegistroIVA.Acquisti
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Acquisti sospensione"
                    ' The member name is longer than the shown text. Search by
                    ' AcquistiInSospensione when tracing where this value is written.
                    .Value = Data.TipoRegistroIVA.AcquistiInSospensione
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Corrispettivo"
                    .Value = Data.TipoRegistroIVA.Corrispettivo
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Vendite"
                    .Value = Data.TipoRegistroIVA.Vendite
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Vendite sospensione"
                    .Value = Data.TipoRegistroIVA.VenditeInSospensione
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            ' After this, only the five TipoRegistroIVA members listed can be picked in the cell.
            .EditType = EditType.DropDownList
        End With

    End Sub

    ''' <summary>
    ''' Three operation types, Apertura, Chiusura and Normale, in that order, each storing the
    ''' TipoOperazione member of the same name.
    ''' </summary>
    Public Sub colTipoOperazione(ByVal col As GridEXColumn)
        With col
            .Caption = "Tipo operaz."
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Clearing means a repeat call on the same column still yields exactly three
                ' items.
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Apertura"
                    .Value = Data.TipoOperazione.Apertura
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Chiusura"
                    .Value = Data.TipoOperazione.Chiusura
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Normale"
                    .Value = Data.TipoOperazione.Normale
                End With
                .Add(item)

            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With

    End Sub

#End Region

#Region " Documento "

    ''' <summary>
    ''' Document states. Only values in this list get a text, so a new StatoDocumento member needs
    ''' an item here too.
    ''' </summary>
    Public Sub colStato(ByVal col As GridEXColumn)
        ' Ten states are added below, from Bozza to Non fatturare. The user sees them in the order
        ' of the Adds.
        With col
            .Caption = "Stato"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Clearing first keeps the list at ten items on repeat calls. Without it, each
                ' call would add another ten.
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Bozza"
                    .Value = Data.StatoDocumento.Bozza
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Emesso"
                    .Value = Data.StatoDocumento.Emesso
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Acconto scontato"
                    ' Acconto scontato is shown for the member Acconto_Scontato, and the
                    ' underscore becomes a space in the text.
                    .Value = Data.StatoDocumento.Acconto_Scontato
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Fatturato"
                    ' The text Fatturato stores StatoDocumento.Fatturata. When tracing a stored
                    ' value, search for the member name rather than the caption text.
                    .Value = Data.StatoDocumento.Fatturata
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Ordine annullato"
                    .Value = Data.StatoDocumento.Ordine_Annullato
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Ordine evaso"
                    .Value = Data.StatoDocumento.Ordine_Evaso
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Ordine evaso in parte"
                    ' The text says in parte while the member is Ordine_Evaso_parzialmente, so
                    ' text and member name do not match word for word.
                    .Value = Data.StatoDocumento.Ordine_Evaso_parzialmente
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Preventivo chiuso"
                    .Value = Data.StatoDocumento.Preventivo_Chiuso
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Reso accreditato"
                    .Value = Data.StatoDocumento.Reso_Accreditato
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Non fatturare"
                    .Value = Data.StatoDocumento.Non_Fatturare
                End With
                .Add(item)

            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            ' DropDownList lets the user pick only among these ten states.
            .EditType = EditType.DropDownList
        End With

    End Sub
    ''' <summary>
    ''' The e-invoice state list is built with object initializers. The result matches the
    ''' With-block lists: Text is shown and the StatoSdi value is stored.
    ''' </summary>
    Public Sub colStatoSdi(ByVal col As GridEXColumn)
        ' Eleven e-invoice states, from Preso in carico to Decorrenza termini, each storing the
        ' StatoSdi member whose name matches the shown text without spaces.
        With col
            .Caption = "Stato Sdi"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                .Clear()

                ' The initializer fills Text and Value in one statement. Each later reassignment
                ' also uses New, so the eleven added items remain distinct objects.
                Dim item As New GridEXValueListItem With {
                    .Text = "Preso in carico",
                    .Value = FatturaElettronica.StatoSdi.PresoInCarico
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Inviato",
                    .Value = FatturaElettronica.StatoSdi.Inviato
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Servizio non disponibile",
                    .Value = FatturaElettronica.StatoSdi.ServizioNonDisponibile
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Utente non abilitato",
                    .Value = FatturaElettronica.StatoSdi.UtenteNonAbilitato
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Consegnato",
                    .Value = FatturaElettronica.StatoSdi.Consegnato
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Non consegnato",
                    .Value = FatturaElettronica.StatoSdi.NonConsegnato
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Scartato",
                    .Value = FatturaElettronica.StatoSdi.Scartato
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Accettato dal destinatario",
                    .Value = FatturaElettronica.StatoSdi.AccettatoDalDestinatario
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Rifiutato dal destinatario",
                    .Value = FatturaElettronica.StatoSdi.RifiutatoDalDestinatario
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Impossibilita' di recapito",
                    .Value = FatturaElettronica.StatoSdi.ImpossibilitaDiRecapito
                }
                .Add(item)

                item = New GridEXValueListItem With {
                    .Text = "Decorrenza termini",
                    .Value = FatturaElettronica.StatoSdi.DecorrenzaTermini
                }
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            ' The cell accepts only the eleven StatoSdi values listed above.
            .EditType = EditType.DropDownList
        End With

    End Sub

#End Region

#Region " PrimaNota "

    ''' <summary>
    ''' Three actions for an open item: Apre, Chiude and a third item storing AzionePartita.Ignora.
    ''' The list lives on col, so no grid is needed.
    ''' </summary>
    Public Sub colAzionePartita(ByVal col As GridEXColumn)
        With col
            .Caption = "Partita"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Clearing first keeps the list at three items when the method is called again.
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Apre"
                    .Value = Data.AzionePartita.Apre
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Chiude"
                    .Value = Data.AzionePartita.Chiude
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Ignore"
                    .Value = Data.AzionePartita.Ignora
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            ' In DropDownList mode the cell can only take one of the three AzionePartita values
            ' added above.
            .EditType = EditType.DropDownList
        End With

    End Sub

    ''' <summary>
    ''' Two-item sign list, Negativo and Positivo, storing SegnoIva members. The caption shown for
    ''' the column is IVA.
    ''' </summary>
    Public Sub colSegnoIVA(ByVal col As GridEXColumn)
        With col
            .Caption = "IVA"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Clear followed by two Adds keeps the list at exactly two items on every call.
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Negativo"
                    .Value = Data.SegnoIva.Negativo
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Positivo"
                    .Value = Data.SegnoIva.Positivo
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With

    End Sub

#End Region

#Region " Distinta Effetti "

    ''' <summary>
    ''' Two cheque kinds, Circolare and Conto corrente. The second stores
    ''' TipoAssegno.Conto_Corrente, whose underscore becomes a space in the text.
    ''' </summary>
    Public Sub colTipoAssegno(ByVal col As GridEXColumn)
        With col
            .Caption = "Tipo"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Circolare"
                    .Value = Data.TipoAssegno.Circolare
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Conto corrente"
                    .Value = Data.TipoAssegno.Conto_Corrente
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With

    End Sub

    ''' <summary>
    ''' Two states for an effects batch, Bozza and Presentata. This Bozza stores
    ''' StatoDistintaEffetti.Bozza, a different enum from the Bozza in colStato, so the two lists
    ''' are not interchangeable on one column.
    ''' </summary>
    Public Sub colStatoDistinta(ByVal col As GridEXColumn)
        With col
            .Caption = "Stato"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Bozza"
                    .Value = Data.StatoDistintaEffetti.Bozza
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Presentata"
                    .Value = Data.StatoDistintaEffetti.Presentata
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With

    End Sub

#End Region

#Region " Scadenze "

    ''' <summary>
    ''' Four due-date types pairing Incasso or Pagamento with Cliente or Fornitore, added in the
    ''' order incasso cliente, incasso fornitore, pagamento cliente, pagamento fornitore.
    ''' </summary>
    Public Sub colTipoScadenze(ByVal col As GridEXColumn)
        With col
            .Caption = "Tipo"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Incasso cliente"
                    .Value = Data.TipoScadenza.Incasso_Cliente
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Incasso fornitore"
                    .Value = Data.TipoScadenza.Incasso_Fornitore
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Pagamento cliente"
                    .Value = Data.TipoScadenza.Pagamento_Cliente
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Pagamento fornitore"
                    .Value = Data.TipoScadenza.Pagamento_Fornitore
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            ' The cell accepts only the four TipoScadenza members listed.
            .EditType = EditType.DropDownList
        End With

    End Sub

#End Region

#Region " Causali magazzino "

    ''' <summary>
    ''' Four warehouse causale types, Acquisto, Movimento, Produzione and Vendita, stored as
    ''' TipoCausaleMagazzino members. This is a fixed list on the column, unlike
    ''' colCausaleMagazzino, which binds a drop-down to master data.
    ''' </summary>
    Public Sub colTipoCausaliMagazzino(ByVal col As GridEXColumn)
        With col
            .Caption = "Tipo causale"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Clearing keeps repeat calls from doubling the four items.
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Acquisto"
                    .Value = Data.TipoCausaleMagazzino.Acquisto
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Movimento"
                    .Value = Data.TipoCausaleMagazzino.Movimento
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Produzione"
                    .Value = Data.TipoCausaleMagazzino.Produzione
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Vendita"
                    .Value = Data.TipoCausaleMagazzino.Vendita
                End With
                .Add(item)

            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With

    End Sub

#End Region

#Region " Prima nota "

    ''' <summary>
    ''' Same layout as colCausaleMagazzino, but bound to the accounting causali and attached to
    ''' "IdCausaleContabile".
    ''' </summary>
    Public Sub colCausaleContabile(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim col1 As GridEXColumn

        With col
            .Caption = "Causale contabile"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
        End With

        Dim ddnCausale As GridEXDropDown = Grid.DropDowns.Add
        With ddnCausale
            ' The rows come from the CausaliContabili data. They must include Id and Codice for
            ' the member settings and for the Codice lookup below.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.CausaliContabili), "")
            .ValueMember = "Id"
            .DisplayMember = "Codice"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
        End With

        With ddnCausale
            .RetrieveStructure()
            ' Codice is captured before Clear, since afterwards the drop-down has no columns left
            ' to look up.
            col1 = .Columns("Codice")
            .Columns.Clear()
            .Columns.Add(col1)

        End With

        ' No DefaultValue is assigned here, unlike the warehouse causale, so new rows keep
        ' whatever default IdCausaleContabile already has.
        With Grid.RootTable.Columns("IdCausaleContabile")
            .DropDown = ddnCausale
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With


    End Sub

    ''' <summary>
    ''' Unlike the other lookups, this one stores the account code: ValueMember is "Conto", not
    ''' "Id". The grid column keyed "Conto" must hold values of that same kind.
    ''' </summary>
    Public Sub colConto(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim col1 As GridEXColumn

        With col
            .Caption = "Conto"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
        End With

        Dim ddnConto As GridEXDropDown = Grid.DropDowns.Add
        With ddnConto
            ' GetData with the Conti key must supply both Conto and ContoEsteso columns. Conto
            ' feeds ValueMember and ContoEsteso is what the user reads.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Conti), "")
            .ValueMember = "Conto"
            .DisplayMember = "ContoEsteso"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
        End With

        With ddnConto
            .RetrieveStructure()
            ' Only ContoEsteso stays visible. It is also the DisplayMember, so the list and the
            ' cell show the same text.
            col1 = .Columns("ContoEsteso")
            .Columns.Clear()
            .Columns.Add(col1)

        End With

        ' The root-table key is Conto, the same name as the stored field, so the grid's Conto
        ' column receives the account code of the chosen row.
        With Grid.RootTable.Columns("Conto")
            .DefaultValue = DBNull.Value
            .DropDown = ddnConto
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With

    End Sub

    ''' <summary>
    ''' Six entry types, in this order: Entrata, Uscita, the two Giroconto directions and the two
    ''' Saldo iniziale signs. Each stores the TipoPrimaNota member with the matching name.
    ''' </summary>
    Public Sub colTipoPrimaNota(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        With col
            .Caption = "Tipo"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Clearing first keeps the count at six items on repeat calls.
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Entrata"
                    .Value = Data.TipoPrimaNota.Entrata
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Uscita"
                    .Value = Data.TipoPrimaNota.Uscita
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Giroconto in entrata"
                    .Value = Data.TipoPrimaNota.Giroconto_in_Entrata
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Giroconto in uscita"
                    .Value = Data.TipoPrimaNota.Giroconto_in_Uscita
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Saldo iniziale positivo"
                    ' Saldo iniziale positivo stores SaldoIniziale_Positivo. The text spells out
                    ' the words that the member joins with an underscore.
                    .Value = Data.TipoPrimaNota.SaldoIniziale_Positivo
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Saldo iniziale negativo"
                    .Value = Data.TipoPrimaNota.SaldoIniziale_Negativo
                End With
                .Add(item)

            End With

            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With

    End Sub

    Public Sub colTipoImporto(ByVal col As GridEXColumn)
        ' The guard returns early once Abbuono is in the list. Abbuono is the last item added
        ' below, so its presence means a complete list was built by an earlier call. A second call
        ' then changes nothing, including the caption and alignment.
        If col.HasValueList AndAlso col.ValueList.Contains(Data.TipoImporto.Abbuono) Then
            'il filtro è già applicato
            Return
        End If
        ' Caption and alignment are set only past the guard, so a column that already holds the
        ' full list keeps whatever caption it has.
        col.Caption = "Tipo Importo"
        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far
        col.HasValueList = True
        With col
            ' Clearing matters when the column has a list without Abbuono. Such a list passes the
            ' guard and is replaced here, so either way the result is the same ten items.
            .ValueList.Clear()
            Dim item As GridEXValueListItem
            item = New GridEXValueListItem
            With item
                .Text = "Totale"
                .Value = Data.TipoImporto.Totale
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Imponibile"
                .Value = Data.TipoImporto.Imponibile
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Imposta"
                .Value = Data.TipoImporto.Imposta
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Ignora"
                ' Ignora is a real choice stored in the cell, not an empty value. It sits fourth
                ' in the list.
                .Value = Data.TipoImporto.Ignora
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Spese"
                .Value = Data.TipoImporto.Spese
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Imposta detraibile"
                .Value = Data.TipoImporto.ImpostaDetraibile
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Imposta indetraibile"
                .Value = Data.TipoImporto.ImpostaIndetraibile
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Enasarco"
                .Value = Data.TipoImporto.Enasarco
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Ritenuta di acconto"
                .Value = Data.TipoImporto.RitenutaAcconto
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Abbuono"
                .Value = Data.TipoImporto.Abbuono
            End With
            ' The guard at the top tests for this value. Removing this item would make every call
            ' rebuild the list, and moving it earlier would change which partial lists the guard
            ' lets through.
            .ValueList.Add(item)

            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With

    End Sub

    Public Sub colSegno(ByVal col As GridEXColumn)
        ' Any existing value list stops this method, not only one it built itself. A column that
        ' already has some other list keeps it and gets no Dare/Avere items or caption.
        If col.HasValueList Then
            'Il filtro è già applicato
            Return
        End If

        ' Past the guard the column had no list, so caption, alignment and both items are applied
        ' fresh.
        col.Caption = "Dare/Avere"
        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far
        col.HasValueList = True
        With col
            ' Clear removes anything left in ValueList while HasValueList was off, so the result
            ' is exactly Dare followed by Avere.
            .ValueList.Clear()
            Dim item As GridEXValueListItem
            item = New GridEXValueListItem
            With item
                .Text = "Dare"
                .Value = Data.SegnoPrimaNota.Dare
            End With
            .ValueList.Add(item)

            item = New GridEXValueListItem
            With item
                .Text = "Avere"
                .Value = Data.SegnoPrimaNota.Avere
            End With
            .ValueList.Add(item)


            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            ' In DropDownList mode the cell can only be Dare or Avere.
            .EditType = EditType.DropDownList
        End With

    End Sub

#End Region

#Region " Dati anagrafici e loro collegamenti "

    ''' <summary>
    ''' Stores the VAT causale Id in "IdCausaleIVA" and shows its Codice. New rows start with a
    ''' database null.
    ''' </summary>
    Public Sub colCausaleIVA(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim col1 As GridEXColumn

        With col
            .Caption = "Causale IVA"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
        End With

        Dim ddnCausale As GridEXDropDown = Grid.DropDowns.Add
        With ddnCausale
            ' The CausaliIva rows must have Id and Codice columns, for the member settings and for
            ' the single visible column kept below.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.CausaliIva), "")
            .ValueMember = "Id"
            .DisplayMember = "Codice"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
        End With

        With ddnCausale
            .RetrieveStructure()
            col1 = .Columns("Codice")
            .Columns.Clear()
            .Columns.Add(col1)
            ' Widths are recomputed after the column set is cut down to Codice, so they fit the
            ' one remaining column.
            .AutoSizeColumns()

        End With

        With Grid.RootTable.Columns("IdCausaleIVA")
            .DefaultValue = DBNull.Value
            .DropDown = ddnCausale
            ' Combo editing stores the chosen causale's Id and shows its Codice in the cell.
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With


    End Sub

    Public Sub colGiacenza(ByVal col As GridEXColumn, ByVal Grid As GridEX)
    End Sub

    ''' <summary>
    ''' The item drop-down shows Codice then Nome and stores the item Id in "IdArticolo". The bound
    ''' data must contain Id, Codice and Nome.
    ''' </summary>
    Public Sub colArticolo(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim col1, col2 As GridEXColumn

        With col
            .Caption = "Articolo"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
        End With

        ' Unlike most lookups here, this drop-down gets no grid-line or header settings, so it
        ' keeps the drop-down's own defaults for those.
        Dim ddnArticolo As GridEXDropDown = Grid.DropDowns.Add
        With ddnArticolo
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Articoli), "")
            .ValueMember = "Id"
            ' With Codice as DisplayMember, the closed cell shows the item code, while the opened
            ' list shows Codice and Nome side by side.
            .DisplayMember = "Codice"
        End With

        With ddnArticolo
            .RetrieveStructure()
            ' Both columns are captured before Clear, because afterwards there is nothing left to
            ' look up. Every other item column is dropped from the list.
            col1 = .Columns("Nome")
            col2 = .Columns("Codice")
            .Columns.Clear()
            ' Codice is added before Nome. The Position assignment below keeps it first even if
            ' the collection reorders the columns.
            .Columns.Add(col2)
            .Columns.Add(col1)
            .Columns("Codice").Position = 0
        End With

        ' No DefaultValue is set, so new rows keep the existing default of IdArticolo.
        With Grid.RootTable.Columns("IdArticolo")
            .DropDown = ddnArticolo
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With


    End Sub

    ''' <summary>
    ''' Bound to the document data. It stores the document Id in "IdEmissione" and shows
    ''' NumeroRegistrazione.
    ''' </summary>
    Public Sub colEmissione(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim col1 As GridEXColumn

        With col
            .Caption = "Rif. Emissione"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
        End With

        Dim ddnEmissione As GridEXDropDown = Grid.DropDowns.Add
        With ddnEmissione
            ' The Documenti data must provide Id and NumeroRegistrazione. Id goes into the cell,
            ' and the registration number is both the shown text and the only list column.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Documenti), "")
            .ValueMember = "Id"
            .DisplayMember = "NumeroRegistrazione"
        End With

        With ddnEmissione
            .RetrieveStructure()
            ' The column is captured before Clear and added back, so the list ends with one
            ' visible column.
            col1 = .Columns("NumeroRegistrazione")
            .Columns.Clear()
            .Columns.Add(col1)

        End With

        ' IdEmissione must exist in the root table. It gets the drop-down but no DefaultValue.
        With Grid.RootTable.Columns("IdEmissione")
            .DropDown = ddnEmissione
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With


    End Sub

    ''' <summary>
    ''' The drop-down goes on col itself rather than on a fixed root-table key. Every retrieved
    ''' column stays visible, with Codice moved to the front.
    ''' </summary>
    Public Sub colAnagrafica(ByVal col As GridEXColumn, ByVal Grid As GridEX)

        With col
            .Caption = "Soggetto"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
        End With

        Dim ddnAnagrafica As GridEXDropDown = Grid.DropDowns.Add

        With ddnAnagrafica
            ' The Anagrafiche rows must include Id, RagioneSociale1 and Codice. Codice is looked
            ' up by name when it is moved to the front.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Anagrafiche), "")
            .ValueMember = "Id"
            ' The cell shows RagioneSociale1 for the stored Id. The list, by contrast, keeps every
            ' registry column, with Codice first.
            .DisplayMember = "RagioneSociale1"
        End With

        With ddnAnagrafica
            .RetrieveStructure()
            ' Position 0 puts Codice first among all the columns RetrieveStructure created.
            .Columns("Codice").Position = 0
        End With

        With col
            ' Attaching to col rather than to a fixed key lets this helper serve any column that
            ' holds a registry Id, whatever its key.
            .DropDown = ddnAnagrafica
            ' NoEdit makes the column show the looked-up name without letting the user change the
            ' stored Id here.
            .EditType = EditType.NoEdit
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With


    End Sub

    ''' <summary>
    ''' Same layout as colArticolo and bound to the same item data, but attached to "IdComponente".
    ''' </summary>
    Public Sub colComponente(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim col1, col2 As GridEXColumn

        With col
            .Caption = "Componente"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
        End With

        ' This reads the same item data as colArticolo through a second drop-down. A grid with
        ' both columns therefore holds two separate drop-downs over the Articoli data.
        Dim ddnComponente As GridEXDropDown = Grid.DropDowns.Add
        With ddnComponente
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Articoli), "")
            .ValueMember = "Id"
            .DisplayMember = "Codice"
        End With

        With ddnComponente
            .RetrieveStructure()
            ' As in colArticolo, Nome and Codice are captured before Clear and re-added with
            ' Codice first.
            col1 = .Columns("Nome")
            col2 = .Columns("Codice")
            .Columns.Clear()
            .Columns.Add(col2)
            .Columns.Add(col1)
            .Columns("Codice").Position = 0
        End With

        ' IdComponente receives the chosen item's Id. No DefaultValue is set, so new rows keep the
        ' column's existing default.
        With Grid.RootTable.Columns("IdComponente")
            .DropDown = ddnComponente
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With


    End Sub

    ''' <summary>
    ''' Bound to the TipoPrestazione data, storing Id in "IdPrestazione" and showing Codice in the
    ''' cell.
    ''' </summary>
    Public Sub colPrestazione(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim col1, col2 As GridEXColumn

        With col
            .Caption = "Prestazione"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
        End With

        Dim ddnPrestazione As GridEXDropDown = Grid.DropDowns.Add
        With ddnPrestazione
            ' The Prestazioni rows must include Id, Codice and Nome. Only Codice and Nome stay
            ' visible after the rebuild below.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Prestazioni), "")
            .ValueMember = "Id"
            .DisplayMember = "Codice"
        End With

        With ddnPrestazione
            .RetrieveStructure()
            ' Both columns are captured first, then re-added after Clear with Codice ahead, and
            ' Position 0 keeps it there.
            col1 = .Columns("Nome")
            col2 = .Columns("Codice")
            .Columns.Clear()
            .Columns.Add(col2)
            .Columns.Add(col1)
            .Columns("Codice").Position = 0

        End With

        ' IdPrestazione receives the chosen Id. Unlike the other lookups, no grid lines or headers
        ' were set on this drop-down.
        With Grid.RootTable.Columns("IdPrestazione")
            .DropDown = ddnPrestazione
            ' MultiColumnDropDown shows both kept columns, Codice and Nome, when the list opens.
            .EditType = EditType.MultiColumnDropDown
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With


    End Sub


#Region "capoArea"
    ''' <summary>
    ''' The drop-down is attached to the root-table column "IdCapoArea", whatever column col is.
    ''' </summary>
    Public Sub colCapoArea(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Capo Area"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnAnagrafica As GridEXDropDown = Grid.DropDowns.Add

        With ddnAnagrafica
            ' The result of GetData is held as a DataView so that a RowFilter can be set on it
            ' before binding.
            Dim DvAnagCapoArea As DataView = Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Anagrafiche)
            ' Only registry rows with IsCapoArea set are offered. The filter is applied to the
            ' view before it is bound.
            DvAnagCapoArea.RowFilter = "IsCapoArea = 'True'"
            ' Binding the filtered view means the list offers only capo-area rows. Id is stored
            ' and RagioneSociale1 is shown.
            .SetDataBinding(DvAnagCapoArea, "")
            .ValueMember = "Id"
            .DisplayMember = "RagioneSociale1"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            ' RetrieveStructure runs after SetDataBinding in the same block, so it reads the
            ' columns of the filtered view before the list is cut to RagioneSociale1.
            .RetrieveStructure()
            Col1 = .Columns("RagioneSociale1")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With
        ' IdCapoArea must be in the root table. It gets a DBNull default and Combo editing through
        ' the filtered drop-down.
        With Grid.RootTable.Columns("IdCapoArea")
            .DefaultValue = DBNull.Value
            .DropDown = ddnAnagrafica
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With

    End Sub
#End Region

#Region "Vettore"
    ''' <summary>
    ''' Stores the registry Id in "IdVettore" and shows RagioneSociale1.
    ''' </summary>
    Public Sub colVettore(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Vettore"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnAnagrafica As GridEXDropDown = Grid.DropDowns.Add

        With ddnAnagrafica
            ' The registry view is fetched again here and filtered to carriers before binding, as
            ' colCapoArea does for capo-area rows.
            Dim DvAnagVettore As DataView = Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Anagrafiche)
            ' Only registry rows with IsVettore set are offered as carriers.
            DvAnagVettore.RowFilter = "IsVettore = 'True'"
            .SetDataBinding(DvAnagVettore, "")
            .ValueMember = "Id"
            .DisplayMember = "RagioneSociale1"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            ' The structure is read after binding, then cut down to the single RagioneSociale1
            ' column.
            .RetrieveStructure()
            Col1 = .Columns("RagioneSociale1")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With
        ' IdVettore receives the chosen carrier's Id, and new rows start with DBNull.
        With Grid.RootTable.Columns("IdVettore")
            .DefaultValue = DBNull.Value
            .DropDown = ddnAnagrafica
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With
    End Sub
#End Region

#Region "Agente"
    ''' <summary>
    ''' Stores the registry Id in "IdAgente" and shows RagioneSociale1. New rows start with a
    ''' database null.
    ''' </summary>
    Public Sub colAgente(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Agente"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnAnagrafica As GridEXDropDown = Grid.DropDowns.Add

        With ddnAnagrafica
            ' The same registry data is fetched again, this time filtered on IsAgente before it is
            ' bound.
            Dim DvAnagAgente As DataView = Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Anagrafiche)
            ' Only registry rows with IsAgente set are offered as agents.
            DvAnagAgente.RowFilter = "IsAgente = 'True'"
            .SetDataBinding(DvAnagAgente, "")
            .ValueMember = "Id"
            .DisplayMember = "RagioneSociale1"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            Col1 = .Columns("RagioneSociale1")
            .Columns.Clear()
            ' After this Add the list has a single visible column, the agent's RagioneSociale1.
            .Columns.Add(Col1)
        End With
        With Grid.RootTable.Columns("IdAgente")
            .DefaultValue = DBNull.Value
            .DropDown = ddnAnagrafica
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With
    End Sub
#End Region

#Region "Pagamenti"
    ''' <summary>
    ''' Payment terms lookup: Id stored in "IdPagamento", Nome shown, new rows start with a database
    ''' null.
    ''' </summary>
    Public Sub colPagamento(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Pagamento"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnPagamenti As GridEXDropDown = Grid.DropDowns.Add

        With ddnPagamenti
            ' The Pagamenti rows must hold Id and Nome. Nome is the cell text and the only visible
            ' list column.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Pagamenti), "")
            .ValueMember = "Id"
            .DisplayMember = "Nome"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            Col1 = .Columns("Nome")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With

        ' IdPagamento must exist in the root table, and new rows there start with DBNull.
        With Grid.RootTable.Columns("IdPagamento")
            .DefaultValue = DBNull.Value
            .DropDown = ddnPagamenti
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With
    End Sub
#End Region

#Region "Listini"
    ''' <summary>
    ''' Price list lookup: Id stored in "IdListino", Nome shown.
    ''' </summary>
    Public Sub colListino(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Listino"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnListino As GridEXDropDown = Grid.DropDowns.Add

        With ddnListino
            ' The Listini rows must hold Id and Nome. The structure is read right after binding,
            ' in the same block.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Listini), "")
            .ValueMember = "Id"
            .DisplayMember = "Nome"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            Col1 = .Columns("Nome")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With

        ' No DefaultValue here, unlike colPagamento and colValuta, so IdListino keeps its existing
        ' default for new rows.
        With Grid.RootTable.Columns("IdListino")
            .DropDown = ddnListino
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With
    End Sub
#End Region

#Region "Valute"
    ''' <summary>
    ''' Currency lookup: Id stored in "IdValuta", Nome shown, new rows start with a database null.
    ''' </summary>
    Public Sub colValuta(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Valuta"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnValuta As GridEXDropDown = Grid.DropDowns.Add

        With ddnValuta
            ' The Valute rows must hold Id and Nome. Nome is shown and is the only visible list
            ' column.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Valute), "")
            .ValueMember = "Id"
            .DisplayMember = "Nome"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            Col1 = .Columns("Nome")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With

        With Grid.RootTable.Columns("IdValuta")
            .DefaultValue = DBNull.Value
            .DropDown = ddnValuta
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With
    End Sub
#End Region

#End Region

#Region " Articoli e loro collegamenti "

#Region "Magazzino"
    ''' <summary>
    ''' Warehouse lookup: Id stored in "IdMagazzino", Nome shown, new rows start with a database
    ''' null.
    ''' </summary>
    Public Sub colMagazzino(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Magazzino"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnMagazzino As GridEXDropDown = Grid.DropDowns.Add

        With ddnMagazzino
            ' The Magazzini rows must hold Id and Nome. Picking a warehouse stores its Id in
            ' IdMagazzino.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Magazzini), "")
            .ValueMember = "Id"
            .DisplayMember = "Nome"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            Col1 = .Columns("Nome")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With

        With Grid.RootTable.Columns("IdMagazzino")
            .DefaultValue = DBNull.Value
            .DropDown = ddnMagazzino
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With
    End Sub
#End Region

#Region "Taglie"
    ''' <summary>
    ''' Size lookup: Id stored in "IdTaglia", Nome shown, new rows start with a database null.
    ''' </summary>
    Public Sub colTaglia(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Taglia"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnTaglia As GridEXDropDown = Grid.DropDowns.Add

        With ddnTaglia
            ' The Taglie rows must hold Id and Nome. The cell shows the size's Nome while IdTaglia
            ' keeps the Id.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Taglie), "")
            .ValueMember = "Id"
            .DisplayMember = "Nome"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            Col1 = .Columns("Nome")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With

        With Grid.RootTable.Columns("IdTaglia")
            .DefaultValue = DBNull.Value
            .DropDown = ddnTaglia
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With
    End Sub
#End Region

    ''' <summary>
    ''' The caption is set here because colGenerica leaves it alone. Everything else comes from the
    ''' Categoria data.
    ''' </summary>
    Public Sub colCategorieArticoli(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        col.Caption = "Categoria"

        ' colGenerica binds the CategorieMerceologiche data and attaches the drop-down to the
        ' root-table column whose key equals col.Key. That column then stores the category Id and
        ' shows its Nome.
        colGenerica(col, Lanterex.Data.DataProvider.DataKeys.CategorieMerceologiche, Grid)

    End Sub

    ''' <summary>
    ''' Departments are shown by Numero, not by a name. The Id goes into "IdReparto".
    ''' </summary>
    Public Sub colReparto(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Reparto"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far


        Dim ddnReparti As GridEXDropDown = Grid.DropDowns.Add
        With ddnReparti
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Reparti), "")
            .ValueMember = "Id"
            ' Numero is both the cell text and the only visible list column, so users pick
            ' departments by number.
            .DisplayMember = "Numero"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            Col1 = .Columns("Numero")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With

        ' IdReparto gets the drop-down but no DefaultValue, so new rows keep the column's existing
        ' default.
        With Grid.RootTable.Columns("IdReparto")
            .DropDown = ddnReparti
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With
    End Sub

    ''' <summary>
    ''' Bound to the payment-due data. It stores the Id in "IdScadenza" and shows the Collegamento
    ''' text.
    ''' </summary>
    Public Sub colScadenza(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim col1 As GridEXColumn

        col.Caption = "Scadenza"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnScadenza As GridEXDropDown = Grid.DropDowns.Add
        With ddnScadenza
            ' The Scadenze rows must include Id and Collegamento. Only Collegamento stays visible
            ' in the list.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Scadenze), "")
            .ValueMember = "Id"
            .DisplayMember = "Collegamento"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            col1 = .Columns("Collegamento")
            .Columns.Clear()
            .Columns.Add(col1)
        End With

        ' IdScadenza must be in the root table. No DefaultValue is set there.
        With Grid.RootTable.Columns("IdScadenza")
            .DropDown = ddnScadenza
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With

    End Sub


    ''' <summary>
    ''' Expense lookup: Id stored in "IdSpesa", Nome shown.
    ''' </summary>
    Public Sub colSpesa(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Spesa"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far


        Dim ddnSpesa As GridEXDropDown = Grid.DropDowns.Add
        With ddnSpesa
            ' The Spese rows must hold Id and Nome. Picking an expense writes its Id into IdSpesa.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Spese), "")
            .ValueMember = "Id"
            .DisplayMember = "Nome"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            Col1 = .Columns("Nome")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With

        With Grid.RootTable.Columns("IdSpesa")
            .DropDown = ddnSpesa
            .EditType = EditType.Combo
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
        End With

    End Sub

#Region "Risorsa"
    ''' <summary>
    ''' The drop-down goes on col itself, not on a fixed root-table key. AutoCompleteCombo lets the
    ''' user type part of a name to find the matching resource.
    ''' </summary>
    Public Sub colRisorsa(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        Dim Col1 As GridEXColumn

        col.Caption = "Risorsa"

        col.TextAlignment = TextAlignment.Near
        col.HeaderAlignment = TextAlignment.Far

        Dim ddnRisorsa As GridEXDropDown = Grid.DropDowns.Add

        With ddnRisorsa
            ' The rows come from GetData with the Banche key and must hold Id and Nome.
            .SetDataBinding(Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Banche), "")
            .ValueMember = "Id"
            .DisplayMember = "Nome"
            .GridLines = GridLines.Horizontal
            .ColumnHeaders = InheritableBoolean.True
            .RetrieveStructure()
            Col1 = .Columns("Nome")
            .Columns.Clear()
            .Columns.Add(Col1)
        End With

        ' Because the drop-down is set on col itself, col's key can be anything. No root-table
        ' lookup is made in this method.
        col.DropDown = ddnRisorsa
        col.EditType = EditType.AutoCompleteCombo
        col.CompareTarget = ColumnCompareTarget.Ordinal
        col.DefaultGroupInterval = GroupInterval.Text
    End Sub
#End Region

    ''' <summary>
    ''' Uses the shared Id/Nome lookup over the article group data.
    ''' </summary>
    Public Sub colGruppoArticoli(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        col.Caption = "Gruppo"

        ' colGenerica binds the GruppiMerceologici data, keeps Nome visible and stores Id in the
        ' root-table column keyed like col.
        colGenerica(col, Lanterex.Data.DataProvider.DataKeys.GruppiMerceologici, Grid)

    End Sub

#End Region

#Region " Anagrafica "

    ''' <summary>
    ''' Uses the shared Id/Nome lookup over the area data.
    ''' </summary>
    Public Sub colAreaGeografica(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        col.Caption = "Area"

        ' The area data goes through colGenerica, so col's key must also name a root-table column.
        colGenerica(col, Lanterex.Data.DataProvider.DataKeys.AreeGeografiche, Grid)

    End Sub

    ''' <summary>
    ''' Uses the shared Id/Nome lookup over the registry category data.
    ''' </summary>
    Public Sub colCategoriaAnagrafiche(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        col.Caption = "Categoria"

        ' The caption Categoria matches the one colCategorieArticoli sets, but the data key here
        ' is CategorieAnagrafiche.
        colGenerica(col, Lanterex.Data.DataProvider.DataKeys.CategorieAnagrafiche, Grid)

    End Sub


    ''' <summary>
    ''' Uses the shared Id/Nome lookup over the country data.
    ''' </summary>
    Public Sub colNazione(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        col.Caption = "Paese"

        ' The caption is Paese, and the rows come from the Nazioni data through the shared Id/Nome
        ' set-up.
        colGenerica(col, Lanterex.Data.DataProvider.DataKeys.Nazioni, Grid)
    End Sub

    ''' <summary>
    ''' Uses the shared Id/Nome lookup over the producer data.
    ''' </summary>
    Public Sub colProduttore(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        col.Caption = "Produttore"

        ' colGenerica is called after the caption is set, so the caption survives.
        colGenerica(col, Lanterex.Data.DataProvider.DataKeys.Produttori, Grid)


    End Sub
#End Region

#Region " Pagamenti "
    ''' <summary>
    ''' Uses the shared Id/Nome lookup over the payment method data.
    ''' </summary>
    Public Sub colModalitàPagamento(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        col.Caption = "Modalità Pagamento"

        ' The key is ModalitàPagamento, a different table from the Pagamenti data used by
        ' colPagamento.
        colGenerica(col, Lanterex.Data.DataProvider.DataKeys.ModalitàPagamento, Grid)


    End Sub

#End Region

#Region " Causali documento "


    ''' <summary>
    ''' Uses the shared Id/Nome lookup over the document causali data.
    ''' </summary>
    Public Sub colCausaleDocumento(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        col.Caption = "Causale"
        ' The document causali go through the shared helper, so the cell stores Id and shows Nome,
        ' unlike the other causale lookups that show Codice.
        colGenerica(col, Lanterex.Data.DataProvider.DataKeys.CausaliDocumenti, Grid)
    End Sub

#End Region

#Region " Marche "
    ''' <summary>
    ''' Uses the shared Id/Nome lookup over the brand data.
    ''' </summary>
    Public Sub colMarca(ByVal col As GridEXColumn, ByVal Grid As GridEX)
        col.Caption = "Marca"
        ' The Marche data must expose Id and Nome for colGenerica's bindings and Id removal.
        colGenerica(col, Lanterex.Data.DataProvider.DataKeys.Marche, Grid)


    End Sub
#End Region

#Region " Documento di trasporto "

    ''' <summary>
    ''' Three transport options, Mittente, Destinatario and Vettore, each storing the MezzoTrasporto
    ''' member of the same name. This fixed list is separate from colVettore, which stores a
    ''' registry Id.
    ''' </summary>
    Public Sub colMezzoTrasporto(ByVal col As GridEXColumn)
        With col
            .Caption = "Mezzo di trasporto"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                .Clear()

                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Mittente"
                    .Value = Data.MezzoTrasporto.Mittente
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Destinatario"
                    .Value = Data.MezzoTrasporto.Destinatario
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Vettore"
                    .Value = Data.MezzoTrasporto.Vettore
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With
    End Sub

    ''' <summary>
    ''' The shown texts differ from the stored member names: Franco stores TipoPorto.Arrivo,
    ''' Assegnato stores Partenza, and Franco con addebito stores Arrivo_con_Addebito. Trace stored
    ''' values by member, not by caption.
    ''' </summary>
    Public Sub colPorto(ByVal col As GridEXColumn)
        With col
            .Caption = "Porto"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                .Clear()
                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Franco"
                    .Value = Data.TipoPorto.Arrivo
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Assegnato"
                    .Value = Data.TipoPorto.Partenza
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Franco con addebito"
                    .Value = Data.TipoPorto.Arrivo_con_Addebito
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With
    End Sub

#End Region

    ''' <summary>
    ''' Items appear in the list in the order they are added here, not in enum order.
    ''' </summary>
    Public Sub colTipoPrimaRata(ByVal col As GridEXColumn)
        With col
            .Caption = "Prima Rata"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Six items follow, and the text condenses some member names. For example, con
                ' spese+IVA stores ConSpesePIVA and solo spese+IVA stores SoloSpesePIVA.
                .Clear()

                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Normale"
                    .Value = Data.TipoPrimaRata.Normale
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "con IVA"
                    .Value = Data.TipoPrimaRata.ConIVA
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "solo IVA"
                    .Value = Data.TipoPrimaRata.SoloIVA
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "con spese"
                    .Value = Data.TipoPrimaRata.ConSpese
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "con spese+IVA"
                    .Value = Data.TipoPrimaRata.ConSpesePIVA
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "solo spese+IVA"
                    .Value = Data.TipoPrimaRata.SoloSpesePIVA
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With
    End Sub

    ''' <summary>
    ''' Three PeriodoPrimaRata choices: Data documento, Fine mese and Data indicata, each storing
    ''' the member whose name matches its text.
    ''' </summary>
    Public Sub colPeriodoPrimaRata(ByVal col As GridEXColumn)
        With col
            .Caption = "Periodo Prima Rata"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With .ValueList
                ' Clearing first keeps repeat calls at three items.
                .Clear()

                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Data documento"
                    .Value = Data.PeriodoPrimaRata.DataDocumento
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Fine mese"
                    .Value = Data.PeriodoPrimaRata.FineMese
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Data indicata"
                    .Value = Data.PeriodoPrimaRata.DataIndicata
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With
    End Sub

    Public Sub colContesto(ByVal col As GridEXColumn)
        With col
            .Caption = "Contesto"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            ' col.ValueList and the enclosing With's .ValueList name the same list. Here col is
            ' simply written out.
            With col.ValueList
                .Clear()

                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Sempre"
                    .Value = Data.ContestoDefaultListino.Sempre
                End With
                ' Four contexts follow in the order Sempre, Vendite, Acquisti, Mai, and each
                ' stores the ContestoDefaultListino member of the same name.
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Vendite"
                    .Value = Data.ContestoDefaultListino.Vendite
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Acquisti"
                    .Value = Data.ContestoDefaultListino.Acquisti
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Mai"
                    .Value = Data.ContestoDefaultListino.Mai
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With
    End Sub

    ''' <summary>
    ''' Four GestioneVarianti choices: Normale, Taglie e colori, Numeri di serie and Lotti. Taglie e
    ''' colori stores Taglie_Colori.
    ''' </summary>
    Public Sub colGestione(ByVal col As GridEXColumn)
        With col
            .Caption = "Gestione"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With col.ValueList
                ' Clearing means a repeat call rebuilds the four items instead of appending
                ' duplicates.
                .Clear()

                Dim item As GridEXValueListItem
                item = New GridEXValueListItem
                With item
                    .Text = "Normale"
                    .Value = Data.GestioneVarianti.Normale
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Taglie e colori"
                    .Value = Data.GestioneVarianti.Taglie_Colori
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Numeri di serie"
                    .Value = Data.GestioneVarianti.NumeriDiSerie
                End With
                .Add(item)

                item = New GridEXValueListItem
                With item
                    .Text = "Lotti"
                    .Value = Data.GestioneVarianti.Lotti
                End With
                .Add(item)
            End With
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With
    End Sub

    ''' <summary>
    ''' Unlike the other value lists, the items come from a FeaturesCollection at run time, so their
    ''' count depends on that collection and not on code in this method.
    ''' </summary>
    Public Sub colFeatureNome(ByVal col As GridEXColumn)
        With col
            .Caption = "Relativa a"
            .TextAlignment = TextAlignment.Near
            .HeaderAlignment = TextAlignment.Far
            .HasValueList = True
            With col.ValueList
                .Clear()

                Dim item As GridEXValueListItem
                ' A new FeaturesCollection is built on every call. The drop-down order follows its
                ' Values enumeration.
                For Each f As Features.Feature In New Features.FeaturesCollection().Values
                    item = New GridEXValueListItem
                    ' Text and Value are both the feature's Name, so the cell stores and shows the
                    ' same string.
                    item.Text = f.Name
                    ' The cell stores the feature name itself, not a code. Values saved under a
                    ' name that later changes will no longer match any item.
                    item.Value = f.Name
                    .Add(item)
                Next
            End With

            ' The DropDownList mode below limits the cell to the feature names collected in this
            ' call.
            .CompareTarget = ColumnCompareTarget.Ordinal
            .DefaultGroupInterval = GroupInterval.Text
            .EditType = EditType.DropDownList
        End With
    End Sub


End Module
