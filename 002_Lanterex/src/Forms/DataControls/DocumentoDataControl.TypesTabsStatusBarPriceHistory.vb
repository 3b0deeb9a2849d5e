' Handles parts of the document editing control: switching tabs by bringing the matching group box
' to the front and focusing a control, picking a bank through the ABI/CAB dialog, copying number,
' date and net total into the status bar, and filling two price-help lists for the current detail
' row. GetPrezziDaListino fills _PrezziDaListino, which SetListinoMultiColumnCombo binds to
' cboPrezziDaListino. Each drop-down of cboStoricoPrezzi runs GetUltimiPrezzi to refill
' _StoricoPrezzi and sets a Tag flag, so that cboStoricoPrezzi_ValueChanged copies the chosen
' discounts into the row once. Both lists are keyed on whether the current grid row holds
' IdArticolo or IdPrestazione.
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.Tab
Imports BrameVan.AbiControl.AbiInfo
Imports System.ComponentModel
Imports Lanterex.Enums
Imports Lanterex.Data.companyDataSet
Imports Lanterex.Data
Imports Lanterex.Tools
Imports Lanterex.Forms
Imports Spesometro
Imports FatturaElettronica.Elements
Imports Lanterex.Tools.InputDialog

Namespace Forms.DataControls
    Partial Public Class DocumentoDataControl
        Inherits DataControl

#Region "Tipi"

        ''' <summary>
        ''' Members carry explicit values 0 to 3, so a stored number maps straight to a member and
        ''' the order must not change.
        ''' </summary>
        Friend Enum ImportSinteticoDDT
            Disattivato = 0
            SoloTotali = 1
            AccorpaArticoli = 2
            DettaglioCompleto = 3
        End Enum

        Public Enum TipoPrezzoListino
            Articolo
            Prestazione
        End Enum

        Private Enum PrezziListino
            IVAEsclusa
            IVAInclusa
            Sconosciuto
        End Enum

        ''' <summary>
        ''' Holds one row's tax, unit prices with and without VAT, net price and net and
        ''' VAT-inclusive amounts, kept together as Decimal values.
        ''' </summary>
        Private Structure TotaliRiga
            Public Imposta As Decimal
            Public PrezzoIvaEsclusa As Decimal
            Public PrezzoIvato As Decimal
            Public PrezzoNetto As Decimal
            Public ImportoNetto As Decimal
            Public ImportoIvato As Decimal
        End Structure

        ''' <summary>
        ''' Holds one VAT rate's totals; the rate is a Single while the amounts are Decimal, and the
        ''' flags mark withholding and split-payment rates.
        ''' </summary>
        Public Structure ivaRighe
            Public Id As Integer
            Public Aliquota As Single
            Public Nome As String
            Public Codice As String
            Public ImponibileLordo As Decimal
            Public Imponibile As Decimal
            Public Imposta As Decimal
            Public Indeducibile As Decimal
            Public IsRitenuta As Boolean
            Public ImportoIvato As Decimal
            Public IsSplitPayment As Boolean
        End Structure

#End Region

#Region "Variabili locali"

#End Region

#Region "Controlli"

#End Region

#Region "Tabs"

        ''' <summary>
        ''' Each tab key brings its own group box in front of tabDocumento and focuses its first
        ''' input; the Dettagli and Note tabs instead bring tabDocumento itself forward.
        ''' SuspendLayout and ResumeLayout wrap each case so the z-order change and focus are laid
        ''' out once.
        ''' </summary>
        Private Sub tabDocumento_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabDocumento.SelectedTabChanged
            Select Case e.Page.Key
                Case tabFE.Key
                    SuspendLayout()
                    gbFatturaElettronica.BringToFront()
                    ResumeLayout()

                Case tabTotali.Key
                    SuspendLayout()
                    gbTotali.BringToFront()
                    ResumeLayout()

                Case tabDettagli.Key
                    SuspendLayout()
                    tabDocumento.BringToFront()
                    grdRighe.GridEX.Select()
                    ResumeLayout()

                Case tabGenerale.Key
                    SuspendLayout()
                    gbGenerale.BringToFront()
                    cboAnagrafica.Focus()
                    ResumeLayout()

                Case tabSpese.Key
                    SuspendLayout()
                    gbSpese.BringToFront()
                    grdSpese.GridEX.Select()
                    grdSpese.GridEX.Focus()
                    ResumeLayout()

                Case tabRitenuta.Key
                    SuspendLayout()
                    gbRitenute.BringToFront()
                    editRitenuta.Focus()
                    ResumeLayout()

                Case tabSpedizione.Key
                    SuspendLayout()
                    gbSpedizione.BringToFront()
                    editColli.Focus()
                    ResumeLayout()

                Case tabNote.Key
                    SuspendLayout()
                    tabDocumento.BringToFront()
                    editNote.Focus()
                    ResumeLayout()

                ' A tab not listed above has no group box of its own, so when the previous tab was
                ' one that raised a group box, tabDocumento is raised again; without this the old
                ' group box would stay on top and hide the new page.
                Case Else
                    If e.PreviousPage IsNot Nothing AndAlso _
                        (e.PreviousPage.Key = tabTotali.Key _
                        OrElse e.PreviousPage.Key = tabGenerale.Key _
                        OrElse e.PreviousPage.Key = tabSpese.Key _
                        OrElse e.PreviousPage.Key = tabRitenuta.Key _
                        OrElse e.PreviousPage.Key = tabSpedizione.Key _
                        OrElse e.PreviousPage.Key = tabFE.Key) Then
                        SuspendLayout()
                        tabDocumento.BringToFront()
                        ResumeLayout()
                    End If
            End Select

        End Sub

#End Region

        Private Sub tabDocumento_SizeChanged(sender As Object, e As EventArgs) Handles tabDocumento.SizeChanged

        End Sub

#Region "Banca"

        ''' <summary>
        ''' Refused with a beep when the control is read-only. The ABI dialog opens with the current
        ''' ABI and CAB; an empty ABI in the result leaves every field unchanged.
        ''' </summary>
        Private Sub editBanca_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles editBanca.ButtonClick
            If Not Me.AllowEdit Then
                Beep()
                Exit Sub
            End If
            Dim frm As New AbiForm
            Dim info As BrameVan.AbiControl.AbiInfo
            info = New BrameVan.AbiControl.AbiInfo
            info = frm.ShowDialog(Me, editABI.Text, editCAB.Text)
            frm.Dispose()
            If Not String.IsNullOrEmpty(info.Abi) Then
                editABI.Text = info.Abi
                editCAB.Text = info.Cab
                ' The bank text joins name and branch with a space, and the country is fixed to IT
                ' once a bank is picked from the ABI list.
                editBanca.Text = info.Nome & " " & info.Filiale
                editCIN_Paese.Text = "IT"
            End If
        End Sub

#End Region

#Region "Aggiorna Barra di Stato"

        ''' <summary>
        ''' The status bar handlers do nothing while the bar has no panels and look panels up by
        ''' key, so the keys NettoPagare, Numero and Data must exist once panels are added.
        ''' </summary>
        Private Sub editNettoPagare_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editNettoPagare.ValueChanged
            If Me.statusBar.Panels.Count > 0 Then
                Me.statusBar.Panels("NettoPagare").Text = editNettoPagare.Text
                Me.statusBar.Refresh()
            End If
        End Sub

        Private Sub editNumDoc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editNumDoc_Numero.TextChanged, editNumDoc_Testo.TextChanged
            If Me.statusBar.Panels.Count > 0 Then
                Dim str As String = editNumDoc_Numero.Text
                ' The suffix is appended only when present: number 12 with text A shows 12/A, with
                ' empty text just 12.
                If Not String.IsNullOrEmpty(editNumDoc_Testo.Text) Then str &= "/" & editNumDoc_Testo.Text
                Me.statusBar.Panels("Numero").Text = str
            End If
        End Sub

        Private Sub cboData_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboData.ValueChanged
            If Me.statusBar.Panels.Count > 0 Then Me.statusBar.Panels("Data").Text = cboData.Value.ToShortDateString
        End Sub

        ''' <summary>
        ''' Delegates to ImportDocument with type Proforma and state Emesso.
        ''' </summary>
        Private Sub btnProForma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnProForma.Click
            Me.ImportDocument(Enums.Documenti.Tipo.Proforma, Enums.Documenti.Stato.Emesso)
        End Sub

#End Region

#Region "Problema della Datasource ComboBox per il faltimento della DataMember"

        ''' <summary>
        ''' The history is rebuilt on every drop-down, and the Tag flag set afterwards lets the next
        ''' value change copy discounts into the row.
        ''' </summary>
        Private Sub cboStoricoPrezzi_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStoricoPrezzi.DropDown
            GetUltimiPrezzi()
            cboStoricoPrezzi.Tag = True
        End Sub

        ''' <summary>
        ''' Fills _PrezziDaListino with the price lists that price the current row's article or
        ''' service for the current application folder, then adds the row's own price list if it is
        ''' missing.
        ''' </summary>
        Private Sub GetPrezziDaListino()
            ' Keep their values between calls, so the list is rebuilt only when the id of the
            ' current row or its kind (article or service) changes; -1 forces the first build.
            Static ultimaIdGrigliato As Integer = -1
            Static ultimoFiltroGrigliato As String = Nothing
            Dim idGrigliato As Integer
            Dim tipoGrigliato As Integer

            'Se non c'è riga interessata non faccio nulla
            If grdRighe.GridEX.GetRow Is Nothing Then Exit Sub

            'Preparo il filtro che determina il tipo di datasource da generare
            Dim filter As String = String.Empty
            ' An article id wins over a service id; with neither, the filter stays empty and the
            ' id stays 0, so the list is only cleared.
            If grdRighe.GridEX.GetValue("IdArticolo") IsNot DBNull.Value Then
                idGrigliato = grdRighe.GridEX.GetValue("IdArticolo")
                filter = "IdArticolo = " & idGrigliato
            ElseIf grdRighe.GridEX.GetValue("IdPrestazione") IsNot DBNull.Value Then
                idGrigliato = grdRighe.GridEX.GetValue("IdPrestazione")
                filter = "IdPrestazione = " & idGrigliato
            End If

            ' Both id and filter must match: moving from article 7 to another row with article 7
            ' keeps the list, while moving to service 7 changes the filter and rebuilds it.
            If idGrigliato = ultimaIdGrigliato AndAlso filter = ultimoFiltroGrigliato Then Exit Sub 'Non ho cambiato riga
            ultimoFiltroGrigliato = filter

            ' Cleared before the empty-filter test, so a row without article or service shows an
            ' empty list.
            _PrezziDaListino.Rows.Clear()

            'Se il filtro non è valorizzato significa che non c'è articolo inserito che duole modificare...
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            If Not String.IsNullOrEmpty(filter) Then
                ' Sales use list type 1 and purchases type 2; any other folder leaves the type at
                ' 0 in the filter.
                If Feature.ApplicationFolder = ApplicationFolders.Vendite Then
                    tipoGrigliato = 1
                ElseIf Feature.ApplicationFolder = ApplicationFolders.Acquisti Then
                    tipoGrigliato = 2
                End If

                filter &= " AND TipoListino = " & tipoGrigliato
                ' Rows come back ordered by IdListino; the combo sorts them by name afterwards.
                For Each article As companyDataSet.ListiniArticoliRow In Tools.GenericTools.DataProvider.CompanyDataSet.ListiniArticoli.Select(filter, "IdListino")
                    Dim row As System.Data.DataRow = _PrezziDaListino.NewRow
                    row("IdListino") = article.IdListino
                    row("Nome") = article.NomeListino
                    row("Prezzo") = article.Prezzo
                    ' A null net price is shown as 0 so the column never holds null for list rows.
                    If Not article.IsPrezzoNettoNull Then
                        row("PrezzoNetto") = article.PrezzoNetto
                    Else
                        row("PrezzoNetto") = 0
                    End If

                    ' Builds one text from up to four discounts, each a fraction shown times 100
                    ' with a percent sign; zero or null discounts are left out.
                    Dim s As String = ""
                    If Not article.IsSconto1Null Then
                        If article.Sconto1 <> 0 Then
                            s = String.Format("{0}%+", article.Sconto1 * 100)
                        End If
                    End If
                    If Not article.IsSconto2Null Then
                        If article.Sconto2 <> 0 Then
                            s &= String.Format("{0}%+", article.Sconto2 * 100)
                        End If
                    End If
                    If Not article.IsSconto3Null Then
                        If article.Sconto3 <> 0 Then
                            s &= String.Format("{0}%+", article.Sconto3 * 100)
                        End If
                    End If
                    If Not article.IsSconto4Null Then
                        If article.Sconto4 <> 0 Then
                            s &= String.Format("{0}%+", article.Sconto4 * 100)
                        End If
                    End If
                    ' Every term ends with a plus, so the trailing one is trimmed; with no
                    ' discounts the text is empty.
                    row("Sconto") = s.TrimEnd("+"c)
                    _PrezziDaListino.Rows.Add(row)
                Next
                'aggiungo l'eventuale listino già impostato in modo tale che sia visibile
                If grdRighe.GridEX.GetRow.DataRow("IdListino") IsNot DBNull.Value Then
                    ' The row's current price list is added with only id and name when it has no
                    ' price for this item, so the combo can still show the selected value.
                    Dim idListino As Integer = grdRighe.GridEX.GetRow.DataRow("IdListino")
                    If _PrezziDaListino.Select("IdListino =" & idListino).Length = 0 Then
                        Dim listini() As companyDataSet.ListiniRow = Tools.GenericTools.DataProvider.CompanyDataSet.Listini.Select("Id = " & idListino)
                        If listini.Length > 0 Then
                            Dim row As DataRow = _PrezziDaListino.NewRow
                            row("IdListino") = idListino
                            row("Nome") = listini(0)("Nome")
                            _PrezziDaListino.Rows.Add(row)
                        End If
                    End If
                End If
            End If
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

            ' Stored last, after the list is built, so the next call can compare against it.
            ultimaIdGrigliato = idGrigliato
        End Sub

        ''' <summary>
        ''' Binds cboPrezziDaListino to _PrezziDaListino with name shown and IdListino as value.
        ''' RetrieveStructure builds the columns from the table, so the columns named below must
        ''' exist in it.
        ''' </summary>
        Private Sub SetListinoMultiColumnCombo()

            With cboPrezziDaListino
                .DisplayMember = "Nome"
                .DataSource = _PrezziDaListino
                .ValueMember = "IdListino"

                With .DropDownList
                    .RetrieveStructure()
                    .Columns("IdListino").Visible = False

                    With .Columns("Prezzo")
                        .TextAlignment = TextAlignment.Far
                        .AutoSizeMode = ColumnAutoSizeMode.DisplayedCellsAndHeader
                        ' The format follows the decimals preference: with 2 decimals it becomes
                        ' n2.
                        .FormatString = "n" & Lanterex.Tools.GenericTools.Preferenze.Decimali
                        .InputMask = "Number"
                    End With

                    With .Columns("PrezzoNetto")
                        .Caption = "Netto"
                        .TextAlignment = TextAlignment.Far
                        .AutoSizeMode = ColumnAutoSizeMode.DisplayedCellsAndHeader
                        .FormatString = "n" & Lanterex.Tools.GenericTools.Preferenze.Decimali
                        .InputMask = "Number"
                    End With

                    With .Columns("Sconto")
                        .TextAlignment = TextAlignment.Near
                        .AutoSizeMode = ColumnAutoSizeMode.DisplayedCellsAndHeader
                    End With

                    .Columns("Nome").AutoSizeMode = ColumnAutoSizeMode.DisplayedCellsAndHeader
                    .HeaderFormatStyle.TextAlignment = TextAlignment.Near

                    ' Sorting by name overrides the IdListino order in which rows were added.
                    .SortKeys.Add(New GridEXSortKey(.Columns("Nome"), Janus.Windows.GridEX.SortOrder.Ascending))

                End With
            End With

        End Sub

        ''' <summary>
        ''' Fills _StoricoPrezzi with at most five recent prices the same party was charged for the
        ''' current row's article or service, taken from other documents.
        ''' </summary>
        Private Sub GetUltimiPrezzi()

            Dim GetPrice As String

            ' The price column shown follows cboIva: Prezzo when it is True, PrezzoIvato
            ' otherwise. That column is shown and the other one hidden.
            If cboIva.SelectedValue = True Then
                ' Prezzo
                GetPrice = "Prezzo"
                cboStoricoPrezzi.DropDownList.Columns("Prezzo").Visible = True
                ' nascondo la colonna
                cboStoricoPrezzi.DropDownList.Columns("PrezzoIvato").Visible = False
            Else
                ' PrezzoIvato
                GetPrice = ("PrezzoIvato")
                cboStoricoPrezzi.DropDownList.Columns("PrezzoIvato").Visible = True
                ' nascondo la colonna
                cboStoricoPrezzi.DropDownList.Columns("Prezzo").Visible = False
            End If


            'Il filtro: anagrafica & (fatturata o emessa o pro-forma)
            If cboAnagrafica.CurrentRow Is Nothing OrElse cboTipo.SelectedValue Is Nothing Then Exit Sub

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' The current grid row must hold an article or service id, otherwise the method
            ' returns before the history is cleared.
            Dim anagraficaId As Integer = cboAnagrafica.CurrentRow("Id")
            Dim campoFiltroGrigliato As String = [String].Empty
            If grdRighe.GridEX.GetValue("IdArticolo") IsNot DBNull.Value Then
                campoFiltroGrigliato = "IdArticolo"
            ElseIf grdRighe.GridEX.GetValue("IdPrestazione") IsNot DBNull.Value Then
                campoFiltroGrigliato = "IdPrestazione"
            Else
                Return
            End If
            Dim idGrigliato As Integer = grdRighe.GridEX.GetValue(campoFiltroGrigliato)
            'popolamento dello storico dei prezzi
            _StoricoPrezzi.Rows.Clear()

            ' Matches documents of the same party, excludes the document being edited, and accepts
            ' either the deferred-invoice filter or document types 2, 5 and 6; the numbers fill
            ' the format slots in order, with the current Id in slot 5.
            Dim whereFilter As String = Lanterex.Features.FattDifClienti.GetFatturaDifferitaFilter(True).ToString
            Dim _filter As String = String.Format("IdAnagrafica = {0} AND Id <> {5} AND ({1} OR IdTipoDocumento = {2} OR IdTipoDocumento = {3} OR IdTipoDocumento = {4}) ", anagraficaId, whereFilter, 2, 5, 6, Feature.CurrentRow("Id"))

            ' Documents come newest first, so the first five matching rows are the most recent
            ' prices.
            For Each dr As companyDataSet.DocumentiRow In Tools.GenericTools.DataProvider.CompanyDataSet.Documenti.Select(_filter, "Data DESC")
                For Each riga As Lanterex.Data.companyDataSet.RigheRow In dr.GetRigheRowsByFK_Documenti_Righe
                    ' Rows without the chosen id field are skipped before comparing, because null
                    ' cannot be compared with the id.
                    If riga(campoFiltroGrigliato) IsNot DBNull.Value Then
                        If riga(campoFiltroGrigliato) = idGrigliato Then
                            Dim _newPrices As DataRow = _StoricoPrezzi.NewRow
                            _newPrices.Item("Num") = dr.Numero

                            _newPrices.Item("Sconto") = riga.Sconti


                            _newPrices.Item("Sconto1") = riga.Sconto1
                            ' aggiunti possibili sconti
                            _newPrices.Item("Sconto2") = riga.Sconto2
                            _newPrices.Item("Sconto3") = riga.Sconto3
                            _newPrices.Item("Sconto4") = riga.Sconto4
                            ' aggiunto Prezzo Netto
                            _newPrices.Item("PrezzoNetto") = riga.PrezzoNetto
                            _newPrices.Item("Data") = dr.Data

                            Dim _Prezzi As Decimal
                            ' Only the column named by GetPrice is set, so the hidden price column
                            ' stays empty in each history row.
                            If cboIva.SelectedValue = True Then
                                ' Prezzo
                                _Prezzi = riga.Prezzo
                            Else
                                ' PrezzoIvato
                                _Prezzi = riga.PrezzoIvato
                            End If
                            _newPrices.Item(GetPrice) = _Prezzi
                            _StoricoPrezzi.Rows.Add(_newPrices)
                            'Solo 5 risultati
                            If _StoricoPrezzi.Rows.Count = 5 Then Exit For
                        End If
                    End If
                Next
                If _StoricoPrezzi.Rows.Count = 5 Then Exit For
            Next


            ' Columns are resized only when there is something to show.
            If _StoricoPrezzi.Rows.Count > 0 Then
                cboStoricoPrezzi.DropDownList.AutoSizeColumns()
            End If

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        End Sub

#End Region

#Region "Gestione tastiera dati in input"

        ''' <summary>
        ''' Up and Down in the row editor combos move the current row of grdRighe, so arrow keys
        ''' keep walking rows while a combo has focus.
        ''' </summary>
        Private Sub GridEx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboArticolo.KeyDown, cboNomeArticolo.KeyDown, cboPrestazione.KeyDown, cboStoricoPrezzi.KeyDown, cboPrezziDaListino.KeyDown
            If e.KeyCode = Keys.Down Then
                grdRighe.GridEX.MoveNext()
            ElseIf e.KeyCode = Keys.Up Then
                grdRighe.GridEX.MovePrevious()
            End If
        End Sub

        ''' <summary>
        ''' Acts only after a drop-down set Tag to True, and resets it at once, so value changes
        ''' from refilling or binding do not overwrite the row. Only the four discounts are copied,
        ''' not the price.
        ''' </summary>
        Private Sub cboStoricoPrezzi_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStoricoPrezzi.ValueChanged
            If cboStoricoPrezzi.DropDownList.SelectedItems.Count > 0 AndAlso cboStoricoPrezzi.Tag = True Then
                Dim drv As DataRowView = cboStoricoPrezzi.DropDownList.SelectedItems(0).GetRow.DataRow
                Dim row As DataRow = drv.Row
                cboStoricoPrezzi.Tag = False
                With grdRighe.GridEX
                    .SetValue("Sconto1", row("Sconto1"))
                    ' aggiunti possibili sconti
                    .SetValue("Sconto2", row("Sconto2"))
                    .SetValue("Sconto3", row("Sconto3"))
                    .SetValue("Sconto4", row("Sconto4"))
                End With
            End If
        End Sub

#End Region

#Region "Torna Emesso"

        ''' <summary>
        ''' The default button is No, so pressing Enter leaves the state unchanged.
        ''' </summary>
        Private Sub btnAnnullaFatturato_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnnullaFatturato.Click
            If MessageBox.Show("Vuoi annullare lo stato 'fatturato' e ripristinare lo stato 'emesso' per questo DDT?" _
                               , "Ripristina lo stato 'Emesso'" _
                               , MessageBoxButtons.YesNo _
                               , MessageBoxIcon.Information _
                               , MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Only the status combo is changed; the confirmation text presents value 3 as the
                ' return to the emesso state.
                cboStato.SelectedValue = 3
            End If
        End Sub

#End Region

#Region "Controllo toolbars"

        ''' <summary>
        ''' Runs only when the grid has a root table. With the SituazioneMagazzino feature licensed,
        ''' code and description become read-only; without it they are typed as free text.
        ''' </summary>
        Private Sub OnRigheViewLoaded(ByVal viewname As String)
            If Me.grdRighe.GridEX.RootTable IsNot Nothing Then
                With Me.grdRighe.GridEX.RootTable
                    If Not Lanterex.Licensing.License.Supports(Lanterex.Features.ExtendedList.SituazioneMagazzino) Then
                        .Columns("CodiceArticolo").EditType = EditType.TextBox
                        .Columns("Descrizione").EditType = EditType.TextBox
                    Else
                        .Columns("CodiceArticolo").EditType = EditType.NoEdit
                        .Columns("Descrizione").EditType = EditType.NoEdit
                    End If
                    If Not Lanterex.Licensing.License.Supports(Lanterex.Features.ExtendedList.Servizi) Then
                        .Columns("IdPrestazione").EditType = EditType.NoEdit
                    Else
                        .Columns("IdPrestazione").EditType = EditType.NoEdit
                    End If
                End With
            End If
        End Sub

#End Region

#Region "Controllo toolbutton visualizzazione fattura elettronica XML"
        Private Sub editXmlFileName_ButtonClick(ByVal sender As Object,
                                          ByVal e As System.EventArgs) _
                                          Handles editXmlFileName.ButtonClick

            ' The XML view opens only when a file name is shown and takes the current document
            ' row, not the file name text.
            If Not String.IsNullOrEmpty(editXmlFileName.Text) Then
                Tools.FatturaElettronica.FatturaElettronica.ShowAsXml(Feature.CurrentRow.Row, Me)
            End If
        End Sub
#End Region

        ''' <summary>
        ''' The selected document type is cast to Documenti.Tipo and passed to CollegaFatture.
        ''' </summary>
        Private Sub btnCollegaFatture_Click(sender As Object, e As EventArgs) Handles btnCollegaFatture.Click
            CollegaFatture(CType(cboTipo.SelectedValue, Enums.Documenti.Tipo))
        End Sub

    End Class

End Namespace
