' Walks the user through a multi-page import: what kind of records to import, how existing records
' are matched, the source file and its format options, a preview where source columns are dragged
' onto target fields, then the import itself and a final commit or rollback. Each page is a group
' box brought to the front by a Wizard_ routine, and the WizardStep property dispatches to it.
' Next and Back add +1 or -1 to the step, and a page that does not apply passes itself on in the
' same direction. Saved settings fill the controls in the constructor and are written back just
' before the import. The chosen reader fills m_sourceTable, m_mapping records which source column
' feeds each field, and both go to ImportEngine, whose Progress and Done events drive the last
' page.
#Region "Imports"
Imports System.Text
Imports System.IO
Imports Lanterex.Licensing
#End Region

Partial Class ImportWizard
    Inherits Form

    ''' <summary>
    ''' Set only by the commit and rollback buttons, so that FormClosing skips its "cancel the
    ''' import?" prompt once the outcome is settled.
    ''' </summary>
    Private m_canClose As Boolean = False
    ''' <summary>
    ''' Field list for the current data type. Each entry's SourceColumnIndex is the grid column
    ''' mapped to it, or -1 when unmapped. Preview builds the rows of viewMapping in the same order,
    ''' so index i in one is index i in the other.
    ''' </summary>
    Private m_mapping As MappingSchemaCollection
    ''' <summary>
    ''' Table read from the source file at the Preview step. It is Nothing when reading failed, and
    ''' then only the field list is shown.
    ''' </summary>
    Private m_sourceTable As DataTable
    Private m_step As WizardSteps
    ''' <summary>
    ''' +1 after Next and -1 after Back. Pages that skip themselves reuse it to keep moving the same
    ''' way, and DriverDownload and Preview read it so they act only when moving forward.
    ''' </summary>
    Private m_direction As Int16
    ''' <summary>
    ''' wParam sent with the scroll message by ScrollControl: 0 scrolls the field list one line up,
    ''' 1 one line down.
    ''' </summary>
    Private m_ScrollDirection As Integer
    ''' <summary>
    ''' Index of the field-list row highlighted during a drag, so the highlight is repainted only
    ''' when the pointer reaches a different row.
    ''' </summary>
    Private m_SavedHoverIndex As Integer
    ''' <summary>
    ''' The numeric order is the page order, because WizardMove adds the direction to the value;
    ''' inserting or reordering members changes the path through the wizard. What starts at 1 and
    ''' Back is disabled there, so the step never drops below it.
    ''' </summary>
    Public Enum WizardSteps
        What = 1
        How
        FileFormat
        FileName
        CSVOptions
        ListinoOptions
        DriverDownload
        ExcelOptions
        Preview
        Summary
        Import
        [Done]
    End Enum
    ''' <summary>
    ''' Setting this always runs the matching page routine, even when the value is unchanged, so
    ''' assigning the same step rebuilds that page.
    ''' </summary>
    Private Property WizardStep() As WizardSteps
        Get
            Return m_step
        End Get
        Set(ByVal cValue As WizardSteps)
            ' Stored before dispatch so that a page that skips itself computes the following step
            ' from its own position.
            m_step = cValue
            Select Case m_step
                Case WizardSteps.What
                    Wizard_What()
                Case WizardSteps.How
                    Wizard_How()
                Case WizardSteps.FileFormat
                    Wizard_FileFormat()
                Case WizardSteps.FileName
                    Wizard_FileName()
                Case WizardSteps.CSVOptions
                    Wizard_CSVOptions()
                Case WizardSteps.ListinoOptions
                    Wizard_ListinoOptions()
                Case WizardSteps.DriverDownload
                    Wizard_DriverDownload()
                Case WizardSteps.ExcelOptions
                    Wizard_ExcelOptions()
                Case WizardSteps.Preview
                    Wizard_Preview()
                Case WizardSteps.Summary
                    Wizard_Summary()
                Case WizardSteps.Import
                    Wizard_Import()
                Case WizardSteps.Done
                    Wizard_Done()
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Moves one step in the current direction. A skipped page calls this again from inside the
    ''' setter, so one click can pass several pages. For a customer import from delimited text, Next
    ''' on CSVOptions passes ListinoOptions, DriverDownload and ExcelOptions and stops at Preview.
    ''' </summary>
    Private Sub WizardMove()
        WizardStep = CType(WizardStep + m_direction, WizardSteps)
    End Sub
    ''' <summary>
    ''' Next and Back only set the direction; every page routine reached along the way reads it.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        m_direction = 1
        WizardMove()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        m_direction = -1
        WizardMove()
    End Sub

    ''' <summary>
    ''' First page, the data type. Focus goes to whichever type is already checked from the saved
    ''' settings. Back is disabled because there is no earlier page.
    ''' </summary>
    Private Sub Wizard_What()
        lblTitle.Text = "Cosa si desidera importare?"
        lblSubTitle.Text = "Indicare quale tipo di dati si desidera importare"
        If optClienti.Checked Then
            optClienti.Focus()
        ElseIf optFornitori.Checked Then
            optFornitori.Focus()
        ElseIf optArticoli.Checked Then
            optArticoli.Focus()
        ElseIf optListinoClienti.Checked Then
            optListinoClienti.Focus()
        End If
        btnPrev.Enabled = False
        btnNext.Enabled = True
        btnCancel.Text = "&Annulla"
        btnCancel.Enabled = True
        ' The pages are stacked group boxes, and bringing this one to the front is what makes it
        ' the visible page.
        gbWhat.BringToFront()
        gbWhat.Refresh()
    End Sub

    ''' <summary>
    ''' Second page: add only, update only, or both, with a note on the fields by which existing
    ''' records are matched for the chosen data type.
    ''' </summary>
    Private Sub Wizard_How()
        lblTitle.Text = "Come aggiornare LANTEREX?"
        lblSubTitle.Text = "Scelta del tipo di importazione"
        If optClienti.Checked OrElse optFornitori.Checked Then
            lblIdentityField.Text = "Le anagrafiche vengono identificate e distinte in base a PARTITA IVA, CODICE FISCALE e RAGIONE SOCIALE (in quest'ordine)."
        ElseIf optArticoli.Checked OrElse optListinoClienti.Checked OrElse optListinoFornitori.Checked Then
            lblIdentityField.Text = "Gli articoli vengono identificati e distinti in base al campo CODICE."
        End If

        If optAggiorna.Checked Then
            optAggiorna.Focus()
        ElseIf optAggiungi.Checked Then
            optAggiungi.Focus()
        ElseIf optAggiornaAggiungi.Checked Then
            optAggiornaAggiungi.Focus()
        End If
        btnPrev.Enabled = True
        btnNext.Enabled = True
        btnCancel.Text = "&Annulla"
        btnCancel.Enabled = True
        gbHow.BringToFront()
        gbHow.Refresh()
    End Sub

    Private Sub Wizard_FileFormat()
        lblTitle.Text = "Formato dei dati da importare"
        lblSubTitle.Text = "Indicare il formato del file da importare"
        ' The price-list format is offered only for the two price-list data types. If it is still
        ' checked from an earlier choice, the selection falls back to the older spreadsheet format
        ' so that a hidden option never stays selected.
        If optListinoClienti.Checked OrElse optListinoFornitori.Checked Then
            optMetel.Visible = True
        Else
            If optMetel.Checked Then optXls.Checked = True
            optMetel.Visible = False
        End If
        If optXls.Checked Then
            optXls.Focus()
        ElseIf optXlsx.Checked Then
            optXlsx.Focus()
        ElseIf optCsv.Checked Then
            optCsv.Focus()
        ElseIf optMetel.Checked AndAlso optMetel.Visible Then
            optMetel.Focus()
        End If
        btnPrev.Enabled = True
        btnNext.Enabled = True
        btnCancel.Text = "&Annulla"
        btnCancel.Enabled = True
        gbFileFormat.BringToFront()
        gbFileFormat.Refresh()
    End Sub

    ''' <summary>
    ''' Focus goes to Browse while no file name is shown, otherwise to Next.
    ''' </summary>
    Private Sub Wizard_FileName()
        lblTitle.Text = "Scelta del file da importare"
        lblSubTitle.Text = "Indicare dove si trova il file da importare"
        If String.IsNullOrEmpty(lblFilename.Text) Then
            btnSfoglia.Focus()
        ElseIf btnNext.Enabled Then
            btnNext.Focus()
        End If

        'Abilita il tasto NEXT solo se il file indicato esiste
        btnPrev.Enabled = True
        btnNext.Enabled = File.Exists(editFileName.Text)
        btnCancel.Text = "&Annulla"
        btnCancel.Enabled = True
        gbFileName.BringToFront()
        gbFileName.Refresh()
    End Sub

    ''' <summary>
    ''' Shown only for delimited text. For every other format the page passes itself on in the
    ''' current direction.
    ''' </summary>
    Private Sub Wizard_CSVOptions()
        If optCsv.Checked Then
            lblTitle.Text = "Opzioni del file di testo delimitato"
            lblSubTitle.Text = "Impostare le opzioni per il file da importare"
            btnPrev.Enabled = True
            btnNext.Enabled = True
            btnCancel.Text = "&Annulla"
            btnCancel.Enabled = True
            gbCSVOptions.BringToFront()
            gbCSVOptions.Refresh()
        Else
            WizardMove()
        End If
    End Sub

    ''' <summary>
    ''' Shown only for the two price-list types. The user chooses between creating a new list and
    ''' updating an existing one, and for supplier lists also picks the supplier.
    ''' </summary>
    Private Sub Wizard_ListinoOptions()
        If optListinoClienti.Checked OrElse optListinoFornitori.Checked Then
            lblTitle.Text = "Opzioni di importazione del listino"
            lblSubTitle.Text = "Indicare il listino in cui importare i dati"
            ' Default name for a new list, built from the current date and time. It is set only
            ' when the box is empty, so a name that was edited or restored is kept.
            If String.IsNullOrEmpty(editNuovoListino.Text) Then editNuovoListino.Text = "Listino del " & Now.ToShortDateString & " alle " & Now.ToShortTimeString

            Cursor.Current = Cursors.WaitCursor
            Dim cTipoListino As Integer = 0

            ' 1 selects customer price lists and 2 supplier ones. The value becomes the row filter
            ' of the view, e.g. "TipoListino = 2", sorted by name.
            If optListinoClienti.Checked Then
                cTipoListino = 1
            ElseIf optListinoFornitori.Checked Then
                cTipoListino = 2
            End If

            'Riempie la combo con i soli listini attivi
            cboAggiornaListino.DataSource = New DataView(ImportEngine.DataProvider.CompanyDataSet.Listini, "TipoListino = " & cTipoListino, "Nome", DataViewRowState.CurrentRows)
            ' SelectedValue is therefore the list's Id, which Wizard_Import stores as ListinoId.
            cboAggiornaListino.DisplayMember = "Nome"
            cboAggiornaListino.ValueMember = "Id"
            Cursor.Current = Cursors.Default

            If optListinoFornitori.Checked Then
                'carica lista fornitori
                If cboFornitore.DataSource Is Nothing Then
                    Cursor.Current = Cursors.WaitCursor
                    cboFornitore.DataSource = New DataView(ImportEngine.DataProvider.CompanyDataSet.Anagrafiche, "IsFornitore = True", "RagioneSociale1", DataViewRowState.CurrentRows)
                    cboFornitore.DisplayMember = "RagioneSociale1"
                    cboFornitore.ValueMember = "Id"
                    Cursor.Current = Cursors.Default
                End If
                cboFornitore.Visible = True
                lblFornitore.Visible = True
                ' Provisional only; ValidateListinoOptions below sets the final state of Next from
                ' the actual selections.
                btnNext.Enabled = False
            Else
                cboFornitore.Visible = False
                lblFornitore.Visible = False
                btnNext.Enabled = True
            End If

            If optNuovoListino.Checked Then
                optNuovoListino.Focus()
            ElseIf optAggiornaListino.Checked Then
                optAggiornaListino.Focus()
            End If
            btnPrev.Enabled = True

            'Verifica che la form sia correttamente compilata
            ValidateListinoOptions()

            btnCancel.Text = "&Annulla"
            btnCancel.Enabled = True
            gbListinoOptions.BringToFront()
            gbListinoOptions.Refresh()
        Else
            WizardMove()
        End If
    End Sub

    Private Sub Wizard_DriverDownload()
        ' This step only appears when moving forward. If the provider is already installed, it
        ' behaves like pressing Next. When moving back it is always skipped, so Back from
        ' ExcelOptions lands on ListinoOptions or an earlier page. Only the Excel formats read
        ' through the provider, so delimited text and METEL go on without it.
        If m_direction = 1 Then
            If ImportEngine.IsProviderInstalled OrElse Not (optXls.Checked OrElse optXlsx.Checked) Then
                ' Continues through the Next handler, so the wizard goes on to ExcelOptions
                ' exactly as if the user had pressed Next.
                btnNext_Click(Nothing, Nothing)
            Else
                lblTitle.Text = "Installazione degli Strumenti Accessori"
                lblSubTitle.Text = "La prima volta è necessario installare Strumenti Accessori"
                btnDriverDownload.Focus()
                btnPrev.Enabled = True
                ' Next stays off until the install succeeds. btnDriverDownload_Click then runs
                ' this routine again, and the routine moves on by itself.
                btnNext.Enabled = False
                btnCancel.Text = "&Annulla"
                btnCancel.Enabled = True
                gbDriver.BringToFront()
                gbDriver.Refresh()
            End If
        Else
            WizardMove()
        End If
    End Sub

    ''' <summary>
    ''' Shown only for the two spreadsheet formats, to pick the worksheet and optionally a cell
    ''' range.
    ''' </summary>
    Private Sub Wizard_ExcelOptions()
        If optXls.Checked OrElse optXlsx.Checked Then
            lblTitle.Text = "Opzioni di importazione da Excel"
            lblSubTitle.Text = "Indicare il foglio e l'eventuale area da importare"
            btnPrev.Enabled = True
            btnNext.Enabled = True
            btnCancel.Text = "&Annulla"
            btnCancel.Enabled = True
            gbExcelOptions.BringToFront()
            gbExcelOptions.Refresh()
            cboExcelWorkSheet.Focus()

            ' A Static local keeps its value across visits. The worksheet list is read again only
            ' when the path differs from the last file read successfully.
            Static cLastFileName As String = String.Empty

            If cLastFileName <> editFileName.Text Then
                cLastFileName = editFileName.Text
                Try

                    Dim cReader As New ExcelDataReader
                    cReader.SourceFileName = editFileName.Text
                    cboExcelWorkSheet.Items.Clear()
                    cboExcelWorkSheet.Items.AddRange(cReader.AvailableWorkSheets)
                    If cboExcelWorkSheet.Items.Count > 0 Then
                        ' A worksheet name remembered from the previous import is selected again
                        ' if the new file has it; otherwise the first sheet is chosen.
                        If Not String.IsNullOrEmpty(ImportEngine.Settings.ExcelWorkSheet) Then

                            If cboExcelWorkSheet.Items.Contains(ImportEngine.Settings.ExcelWorkSheet) Then
                                cboExcelWorkSheet.Text = ImportEngine.Settings.ExcelWorkSheet
                            Else
                                cboExcelWorkSheet.SelectedIndex = 0
                            End If
                        Else
                            cboExcelWorkSheet.SelectedIndex = 0
                        End If
                    Else
                        ' An empty sheet list is treated as a read failure, so it ends up in the
                        ' same handler as any other error.
                        Throw New ApplicationException("Impossibile recuperare la lista dei fogli di lavoro disponibili nel file " & editFileName.Text)
                    End If
                Catch ex As Exception
                    ImportEngine.LogException.Log(ex)
                    MessageBox.Show("Si è verificato un problema durante il tentativo di lettura del file " & editFileName.Text & vbCrLf & vbCrLf & ex.Message, "Problema di lettura", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    btnNext.Enabled = False
                    ' Cleared so that the next visit tries to read the file again instead of
                    ' treating it as already loaded.
                    cLastFileName = String.Empty
                End Try
            End If
        Else
            WizardMove()
        End If
    End Sub

    ''' <summary>
    ''' Forward only. It builds a reader for the chosen format, picks the field mapping, reads the
    ''' whole file into m_sourceTable and shows the drag-and-drop mapping page. Moving back passes
    ''' straight through, so Back from Summary returns to the last options page that applies, or to
    ''' FileName.
    ''' </summary>
    Private Sub Wizard_Preview()
        If m_direction = 1 Then
            Dim cReader As DataReader = Nothing

            If optXls.Checked OrElse optXlsx.Checked Then
                cReader = New ExcelDataReader
                ' With whole-sheet import the selection is cleared, so an old range typed earlier
                ' does not restrict the read.
                If optExcelSelection.Checked Then
                    DirectCast(cReader, ExcelDataReader).Selection = editExcelSelection.Text
                Else
                    DirectCast(cReader, ExcelDataReader).Selection = String.Empty
                End If
                DirectCast(cReader, ExcelDataReader).WorkSheet = cboExcelWorkSheet.Text
                ' The spreadsheet reader always keeps the first row; for delimited text the
                ' checkbox decides.
                cReader.SkipFirstRow = False

            ElseIf optCsv.Checked Then
                cReader = New CSVDataReader
                cReader.SkipFirstRow = chkSkipFirstRow.Checked
                DirectCast(cReader, CSVDataReader).Delimiter = cboDelimiter.Text
                ' The number, date and currency settings are passed only while the advanced panel
                ' is open. With the panel closed the reader keeps its own defaults.
                If gbCSVNumeric.Visible Then
                    DirectCast(cReader, CSVDataReader).CurrencyDecimalSymbol = editCurrencyDecimalSymbol.Text
                    DirectCast(cReader, CSVDataReader).CurrencySymbol = cboCurrencySymbol.Text
                    DirectCast(cReader, CSVDataReader).CurrencyThousandSymbol = editCurrencyThousandsSymbol.Text
                    DirectCast(cReader, CSVDataReader).DateTimeFormat = editDateFormat.Text
                    DirectCast(cReader, CSVDataReader).DecimalSymbol = editDecimalSymbol.Text
                    DirectCast(cReader, CSVDataReader).NumberDigits = CStr(editNumberDigits.Value)
                    If Not String.IsNullOrEmpty(cboLeadingZeros.Text) Then
                        ' Only the first choice turns leading zeros on. Any other non-empty text
                        ' turns them off, and an empty box leaves the reader's default.
                        If cboLeadingZeros.Text = "0,1 e/o -0,1" Then
                            DirectCast(cReader, CSVDataReader).NumberLeadingZeros = "True"
                        Else
                            DirectCast(cReader, CSVDataReader).NumberLeadingZeros = "False"
                        End If
                    End If
                    If Not String.IsNullOrEmpty(cboCurrencyPosFormat.Text) Then
                        ' Display text is matched literally, with "$" standing for the symbol and
                        ' "1" for the value. Text that matches no case leaves the reader's default
                        ' unchanged.
                        Select Case cboCurrencyPosFormat.Text
                            Case "$1"
                                DirectCast(cReader, CSVDataReader).CurrencyPosFormat = CSVDataReader.CurrencyPosFormats.CurrencySymbolPrefixWithNoSeparation
                            Case "1$"
                                DirectCast(cReader, CSVDataReader).CurrencyPosFormat = CSVDataReader.CurrencyPosFormats.CurrencySymbolSuffixWithNoSeparation
                            Case "$ 1"
                                DirectCast(cReader, CSVDataReader).CurrencyPosFormat = CSVDataReader.CurrencyPosFormats.CurrencySymbolPrefixWithOneCharacterSeparation
                            Case "1 $"
                                DirectCast(cReader, CSVDataReader).CurrencyPosFormat = CSVDataReader.CurrencyPosFormats.CurrencySymbolSuffixWithOneCharacterSeparation
                        End Select
                    End If
                    If Not String.IsNullOrEmpty(cboCurrencyNegFormat.Text) Then
                        ' The dash in these patterns is an en dash, so text typed with an ordinary
                        ' hyphen matches no case and leaves the default.
                        Select Case cboCurrencyNegFormat.Text
                            Case "($1)"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.ParenthesisSymbolValueParentesis
                            Case "–$1"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.NegativeSymbolValue
                            Case "$–1"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.SymbolNegativeValue
                            Case "$1–"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.SymbolValueNegative
                            Case "(1$)"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.ParenthesisValueSymbolParenthesis
                            Case "–1$"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.NegativeValueSymbol
                            Case "1–$"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.ValueNegativeSymbol
                            Case "1$–"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.ValueSymbolNegative
                            Case "–1 $"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.NegativeValueSpaceSymbol
                            Case "–$ 1"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.NegativeSymbolSpaceValue
                            Case "1 $–"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.ValueSpaceSymbolNegative
                            Case "$ 1–"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.SymbolSpaceValueNegative
                            Case "$ –1"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.SymbolSpaceNegativeValue
                            Case "1– $"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.ValueNegativeSpaceSymbol
                            Case "($ 1)"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.ParenthesisSymbolSpaceValueParenthesis
                            Case "(1 $)"
                                DirectCast(cReader, CSVDataReader).CurrencyNegFormat = CSVDataReader.CurrencyNegFormats.ParenthesisValueSpaceSymbolParenthesis
                        End Select
                    End If
                End If

            ElseIf optMetel.Checked Then
                cReader = New MetelDataReader
            End If

            cReader.SourceFileName = editFileName.Text

            ' On the first preview the saved mapping is loaded into ImportEngine.Mapping, so the
            ' checks below can reuse it.
            If m_mapping Is Nothing Then
                ImportEngine.RetrieveMapping()
            End If
            Dim cMappingSchemas As MappingSchemaCollection = Nothing
            ' A mapping saved by an earlier import is reused only when it is the same schema kind
            ' and came from the same file as the saved settings. Otherwise a fresh schema with
            ' nothing mapped is used, so earlier drags survive only for the same file.
            If optClienti.Checked Or optFornitori.Checked Then
                cMappingSchemas = New AnagraficaMappingSchema
                'controlla se devono essere ricambiate le mappature
                If ImportEngine.Mapping IsNot Nothing AndAlso TypeOf ImportEngine.Mapping Is AnagraficaMappingSchema AndAlso
                    editFileName.Text = ImportEngine.Settings.FileName Then
                    m_mapping = ImportEngine.Mapping
                Else
                    m_mapping = cMappingSchemas
                End If

            ElseIf optArticoli.Checked OrElse optListinoClienti.Checked OrElse optListinoFornitori.Checked Then
                ' Price-list format files have a fixed layout, so a fixed schema is always used
                ' and the mapping page is skipped further down.
                If optMetel.Checked Then
                    cMappingSchemas = New ListinoMetelMappingSchema
                    m_mapping = cMappingSchemas
                Else
                    cMappingSchemas = CType(New ListinoMappingSchema, MappingSchemaCollection)
                    'controlla se devono essere ricambiate le mappature
                    If ImportEngine.Mapping IsNot Nothing AndAlso TypeOf ImportEngine.Mapping Is ListinoMappingSchema AndAlso
                        editFileName.Text = ImportEngine.Settings.FileName Then
                        m_mapping = ImportEngine.Mapping
                    Else
                        m_mapping = cMappingSchemas
                    End If

                    ' Applied after the choice above, so a reused mapping gets the same rule as a
                    ' fresh one.
                    If Not optArticoli.Checked Then
                        '--- Rende Necessario il campo Codice Articolo nel caso di Listini (se deve essere Aggiornato o Inserito un Articolo)
                        m_mapping.Item(7).Necessity = MappingSchemaCollection.MappingSchema.FieldNecessity.Mandatory
                    Else
                        '--- Rende Facoltativo il campo Codice Articolo nel caso di Articoli
                        m_mapping.Item(7).Necessity = MappingSchemaCollection.MappingSchema.FieldNecessity.Optional
                    End If
                End If
            End If
            ' A reused mapping whose entry count differs from the current schema is dropped in
            ' favour of the fresh one. For example, 10 saved entries against 12 now defined means
            ' the fresh schema is used, so old indices never address the wrong field.
            If Not cMappingSchemas Is Nothing Then
                'Ricambia le mappature nel caso lo schema sia cambiato
                If cMappingSchemas.Count <> m_mapping.Count Then
                    m_mapping = cMappingSchemas
                End If
            End If

            Try
                Cursor.Current = Cursors.WaitCursor
                ' Reads the whole file synchronously; the wait cursor stays until the Finally
                ' block.
                m_sourceTable = cReader.Read
            Catch ex As Exception
                ImportEngine.LogException.Log(ex)
                Dim cMessage As New StringBuilder
                Dim cExc As Exception = ex
                ' Collects the message of the exception and of each inner exception, outermost
                ' first and one per line, so the underlying cause is shown too.
                Do
                    cMessage.AppendLine(cExc.Message)
                    cExc = cExc.InnerException
                Loop Until cExc Is Nothing
                ' With no table the field list is still shown, but no column can be dragged. Any
                ' mandatory field then stays unmapped and Next stays disabled.
                m_sourceTable = Nothing
                MessageBox.Show("Si è verificato un problema durante l'accesso in lettura al file di origine " & editFileName.Text & vbCrLf & vbCrLf & cMessage.ToString, "Anteprima fallita", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Finally
                Cursor.Current = Cursors.Default
            End Try

            If Not optMetel.Checked Then
                '--- Possibilità di modificare il mapping solo se non si è in modalità METEL
                lblTitle.Text = "Mappatura dati"
                lblSubTitle.Text = "Trascinare le intestazioni delle colonne del file di origine sui corrispondenti campi Lanterex"
                btnCancel.Text = "&Annulla"
                btnCancel.Enabled = True
                gbPreview.BringToFront()
                gbPreview.Refresh()

                ' Next starts disabled. ValidateMapping at the end of Preview enables it once
                ' every mandatory field is mapped.
                btnNext.Enabled = False
                btnPrev.Enabled = True
                Preview()
            Else
                '--- Salta il Preview del Mapping in caso di modalita METEL
                WizardMove()
            End If
        Else
            WizardMove()
        End If
    End Sub

    ''' <summary>
    ''' Builds a plain-text recap of every choice from the current state of the controls. The
    ''' advanced CSV block appears only while the advanced panel is open, which is also when those
    ''' options reach the reader.
    ''' </summary>
    Private Sub Wizard_Summary()
        lblTitle.Text = "Riepilogo opzioni di importazione"
        lblSubTitle.Text = "Verificare che le impostazioni siano corrette"
        Dim cText As New StringBuilder
        cText.Append("Tipo dati: ")
        If optClienti.Checked Then
            cText.AppendLine("Clienti")
        ElseIf optFornitori.Checked Then
            cText.AppendLine("Fornitori")
        ElseIf optArticoli.Checked Then
            cText.AppendLine("Articoli")
        ElseIf optListinoClienti.Checked Then
            cText.AppendLine("Listino prezzi")
        ElseIf optListinoFornitori.Checked Then
            cText.AppendLine("Listino prezzi fornitori")
        End If
        cText.Append("Operazione: ")
        If optAggiungi.Checked Then
            cText.AppendLine("Solo aggiunta")
        ElseIf optAggiorna.Checked Then
            cText.AppendLine("Solo aggiornamento")
        ElseIf optAggiornaAggiungi.Checked Then
            cText.AppendLine("Aggiunta e aggiornamento")
        End If
        cText.AppendLine("Percorso dati: " & Path.GetDirectoryName(editFileName.Text))
        cText.AppendLine("File da importare: " & Path.GetFileName(editFileName.Text))
        cText.Append("Formato dati: ")
        If optXls.Checked OrElse optXlsx.Checked Then
            cText.AppendLine("Microsoft Excel")
            cText.AppendLine()
            cText.AppendLine("--- Opzioni Excel")
            cText.AppendLine("Foglio da importare: " & cboExcelWorkSheet.Text)
            If optExcelSelection.Checked Then cText.AppendLine("Area del foglio: " & editExcelSelection.Text)
        ElseIf optCsv.Checked Then
            cText.AppendLine("File di testo delimitato")
            cText.AppendLine()
            cText.AppendLine("--- Opzioni CSV")
            cText.AppendLine("Delimitatore campo: " & cboDelimiter.Text)
            cText.Append("Escludi prima riga: ")
            If chkSkipFirstRow.Checked Then cText.AppendLine("Si") Else cText.AppendLine("No")

            '--- Opzioni avanzate
            If gbCSVNumeric.Visible Then
                cText.AppendLine()
                cText.AppendLine("--- Opzioni avanzate CSV")
                cText.AppendLine("Cifre decimali: " & editNumberDigits.Value.ToString)
                cText.AppendLine("Carattere decimale: " & editDecimalSymbol.Text)
                If Len(cboLeadingZeros.Text) > 0 Then
                    cText.AppendLine("Valori prossimi a zero: " & cboLeadingZeros.Text)
                End If
                If Len(editDateFormat.Text) > 0 Then
                    cText.AppendLine("Formato data/ora: " & editDateFormat.Text)
                End If
                If Len(cboCurrencySymbol.Text) > 0 Then
                    cText.AppendLine("Simbolo valuta: " & cboCurrencySymbol.Text)
                End If
                If Len(cboCurrencyPosFormat.Text) > 0 Then
                    cText.AppendLine("Posizione simbolo valuta: " & cboCurrencyPosFormat.Text)
                End If
                cText.AppendLine("Decimali valuta: " & editCurrencyDigits.Value.ToString)
                cText.AppendLine("Carattere decimale valuta: " & editCurrencyDecimalSymbol.Text)
                cText.AppendLine("Carattere migliaia valuta: " & editCurrencyThousandsSymbol.Text)
                If Len(cboCurrencyNegFormat.Text) > 0 Then
                    cText.AppendLine("Formato valuta negativa: " & cboCurrencyNegFormat.Text)
                End If
            End If
        ElseIf optMetel.Checked Then
            cText.AppendLine("Listino standard METEL")
        End If
        editSummary.Text = cText.ToString
        btnPrev.Enabled = True
        btnNext.Enabled = True
        btnCancel.Text = "&Annulla"
        btnCancel.Enabled = True
        gbSummary.BringToFront()
        gbSummary.Refresh()
    End Sub

    ''' <summary>
    ''' Stores the choices as the saved settings, hands the read table and the mapping to
    ''' ImportEngine, then runs the import synchronously on the UI thread. Progress and Done are
    ''' handled only while DoImport runs, and the window's close box is hidden in the meantime.
    ''' </summary>
    Private Sub Wizard_Import()
        lblTitle.Text = "Importazione dati in corso"
        lblSubTitle.Text = "Attendere il completamento dell'operazione..."
        ' Repainted right away, because the UI thread stays busy until the import's progress
        ' events let the form paint.
        Panel1.Refresh()
        editReport.Text = "Importazione in corso..."
        btnPrev.Enabled = False
        btnNext.Enabled = False
        btnCancel.Text = "&Chiudi"
        btnCancel.Enabled = False
        ' The commit/rollback group stays hidden until ImportDone shows it. FormClosing's prompt
        ' depends on whether it is visible.
        gbConferma.Visible = False
        gbImport.BringToFront()
        gbImport.Refresh()

        'Memorizza le impostazioni
        With ImportEngine.Settings
            ' Reset first, so that only a supplier price-list import carries a supplier id.
            .FornitoreId = 0
            If optAggiungi.Checked Then
                .OperationType = ImportEngine.ImportSettings.OperationTypes.Add
            ElseIf optAggiorna.Checked Then
                .OperationType = ImportEngine.ImportSettings.OperationTypes.Update
            ElseIf optAggiornaAggiungi.Checked Then
                .OperationType = ImportEngine.ImportSettings.OperationTypes.Both
            End If
            If optClienti.Checked Then
                .SourceType = ImportEngine.ImportSettings.SourceTypes.Clienti
            ElseIf optFornitori.Checked Then
                .SourceType = ImportEngine.ImportSettings.SourceTypes.Fornitori
            ElseIf optArticoli.Checked Then
                .SourceType = ImportEngine.ImportSettings.SourceTypes.Articoli
            ElseIf optListinoClienti.Checked Then
                .SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoClienti
            ElseIf optListinoFornitori.Checked Then
                .SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoFornitori
                ' The supplier combo was required to have a selection by ValidateListinoOptions
                ' before Next could reach this page.
                .FornitoreId = CInt(cboFornitore.SelectedValue)
            End If
            .FileName = editFileName.Text
            If optXls.Checked Then
                .FileFormat = ImportEngine.ImportSettings.SupportedFileFormats.Excel97
            ElseIf optXlsx.Checked Then
                .FileFormat = ImportEngine.ImportSettings.SupportedFileFormats.Excel2007
            ElseIf optCsv.Checked Then
                .FileFormat = ImportEngine.ImportSettings.SupportedFileFormats.Csv
            ElseIf optMetel.Checked Then
                .FileFormat = ImportEngine.ImportSettings.SupportedFileFormats.Metel
            End If
            ' If neither option is checked, the previously saved selection is kept.
            If optExcelSelection.Checked Then
                '--- Caso in cui va importata una specifica selezione (ad es: A1:B28)
                .ExcelSelection = editExcelSelection.Text
            ElseIf optWorkSheet.Checked Then
                '--- Casi in cui va importato l'intero foglio di lavoro
                .ExcelSelection = String.Empty
            End If
            ' Saved whatever the format, so ExcelOptions can select the same sheet again on a
            ' later import.
            .ExcelWorkSheet = cboExcelWorkSheet.Text

            ' For a new list the id is 0 and the name comes from the text box. For an existing
            ' list, both come from the combo's selected row.
            If optNuovoListino.Checked Then
                .ListinoNuovo = True
                .ListinoId = 0
                .ListinoNome = editNuovoListino.Text
            ElseIf optAggiornaListino.Checked Then
                .ListinoNuovo = False
                .ListinoId = CInt(cboAggiornaListino.SelectedValue)
                .ListinoNome = cboAggiornaListino.Text
            End If

            .CSVDelimiter = cboDelimiter.Text
            .CSVSkipFirstRow = chkSkipFirstRow.Checked
        End With
        ' Written before the import runs, so the choices are kept even if the import fails.
        ImportEngine.SaveSettings()

        ImportEngine.SourceTable = m_sourceTable
        ImportEngine.Mapping = m_mapping

        ' The mapping is saved only for formats the user can map; the price-list format always
        ' uses its fixed schema.
        If ImportEngine.Settings.FileFormat <> ImportEngine.ImportSettings.SupportedFileFormats.Metel Then
            '--- In modalita Metel non far mappare nulla...
            ImportEngine.SaveMapping()
        End If
        ' ImportDone runs inside DoImport, before the handlers are removed below.
        AddHandler ImportEngine.Progress, AddressOf ImportProgress
        AddHandler ImportEngine.Done, AddressOf ImportDone
        Me.ControlBox = False
        ImportEngine.DoImport()
        Me.ControlBox = True
        RemoveHandler ImportEngine.Progress, AddressOf ImportProgress
        RemoveHandler ImportEngine.Done, AddressOf ImportDone
    End Sub

    ''' <summary>
    ''' DoEvents lets the form repaint and handle input while DoImport keeps the UI thread busy.
    ''' </summary>
    Private Sub ImportProgress(ByVal sender As ImportEngine, ByVal e As ImportEngine.ImportProgressEventArgs)
        Me.ProgressBar.Value = e.Progress
        Me.ProgressBar.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Raised by ImportEngine at the end of DoImport. It shows the counts and messages, then
    ''' reveals the commit/rollback group; nothing is stored until the user chooses.
    ''' </summary>
    Private Sub ImportDone(ByVal sender As ImportEngine, ByVal e As ImportEngine.ImportDoneEventArgs)
        lblTitle.Text = "Importazione dati completata"
        lblSubTitle.Text = "Confermare la memorizzazione dei dati"
        Panel1.Refresh()
        Dim cReportText As New StringBuilder

        cReportText.AppendLine("Importazione dati completata.")
        cReportText.AppendLine()
        ' Processed is imported plus skipped: 90 imported and 10 skipped are reported as 100
        ' processed. Imported is then split into added and updated.
        cReportText.AppendLine("Records processati: " + (e.Imported + e.Skipped).ToString)
        cReportText.AppendLine("Records importati: " + e.Imported.ToString + " (" +
                               e.Added.ToString + " aggiunti; " & e.Updated & " aggiornati)")
        cReportText.AppendLine("Records non importati: " + e.Skipped.ToString)

        If Not String.IsNullOrEmpty(e.Message) Then
            cReportText.AppendLine()
            cReportText.AppendLine("Messaggi:")
            cReportText.AppendLine(e.Message)
        End If
        editReport.Text = cReportText.ToString
        editReport.Refresh()
        btnReportExport.Visible = True
        gbConferma.Visible = True
        btnUpdateChanges.Focus()
        gbConferma.Refresh()
    End Sub

    ''' <summary>
    ''' Final page; only Close is available.
    ''' </summary>
    Private Sub Wizard_Done()
        lblTitle.Text = "Importazione dati completata"
        lblSubTitle.Text = "E' ora possibile tornare all'applicazione principale"
        btnPrev.Enabled = False
        btnNext.Enabled = False
        btnCancel.Text = "&Chiudi"
        btnCancel.Enabled = True
        btnCancel.Focus()
        gbDone.BringToFront()
        gbDone.Refresh()
    End Sub

    ''' <summary>
    ''' Rebuilds the mapping page from m_mapping and m_sourceTable. The field list gets one row per
    ''' schema entry, in schema order, with the field name, the mapped source column and the
    ''' necessity; ValidateMapping and the drag handlers rely on that order. When a table was read,
    ''' the grid is bound to it and each mapped column header shows "field (source column)". Always
    ''' returns True.
    ''' </summary>
    Private Function Preview() As Boolean
        viewMapping.AllowDrop = True
        viewMapping.Items.Clear()
        For Each cItem As MappingSchemaCollection.MappingSchema In m_mapping
            Dim cListViewItem As ListViewItem = viewMapping.Items.Add(cItem.Name)
            cListViewItem.SubItems.Add(String.Empty)
            Dim cText As String = String.Empty
            Select Case cItem.Necessity
                Case MappingSchemaCollection.MappingSchema.FieldNecessity.Mandatory
                    cText = "Obbligatorio"
                Case MappingSchemaCollection.MappingSchema.FieldNecessity.Optional
                    cText = "Opzionale"
                Case MappingSchemaCollection.MappingSchema.FieldNecessity.Identity
                    cText = "Opzionale/Identità"
                Case MappingSchemaCollection.MappingSchema.FieldNecessity.MandatoryIdentity
                    cText = "Obbligatorio/Identitità"
            End Select

            cListViewItem.SubItems.Add(cText)
        Next

        If Not m_sourceTable Is Nothing Then
            gridPreview.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            gridPreview.ReadOnly = False
            gridPreview.Columns.Clear()
            ' Not under Mono, whose grid, docked to fill and wider in its columns than its panel,
            ' resizes and repaints itself without end.
            gridPreview.AutoSize = Type.GetType("Mono.Runtime") Is Nothing
            gridPreview.AutoGenerateColumns = True
            BindingSource.DataSource = m_sourceTable
            ' Under Mono the grid makes its columns only when its own DataSource is set, not when
            ' the binding source's list changes, so it is bound again.
            gridPreview.DataSource = Nothing
            gridPreview.DataSource = BindingSource
            '--- Imposta tutte le colonne in sola lettura
            For Each cColumn As DataGridViewColumn In gridPreview.Columns
                If cColumn.Index > 0 Then
                    cColumn.ReadOnly = True
                End If
            Next
            Dim cIndex As Integer = 0
            '--- Nominare le colonne del DataGrid in base al mapping dei campi di Lanterex
            For Each cItem As MappingSchemaCollection.MappingSchema In m_mapping
                ' A saved index past the last grid column, e.g. index 8 in a file with 6 columns,
                ' is not applied. The entry keeps its index, but its row shows no source, so a
                ' mandatory entry still blocks Next.
                If cItem.SourceColumnIndex > gridPreview.Columns.Count - 1 Then
                    'non ha un corrispondente campo (succede nel caso di fogli excel con diversi codici articolo)
                Else
                    If cItem.SourceColumnIndex <> -1 Then
                        Dim cGridColumn As DataGridViewColumn = gridPreview.Columns.Item(cItem.SourceColumnIndex)
                        cGridColumn.HeaderText = cItem.DestinationColumn & " (" & cGridColumn.DataPropertyName & ")"
                        viewMapping.Items.Item(cIndex).SubItems(1).Text = cGridColumn.DataPropertyName
                    End If
                End If
                ' Incremented for every entry, mapped or not, so it always points at the row built
                ' for the same entry.
                cIndex += 1
            Next
        End If
        ValidateMapping()
        Return True
    End Function

    ''' <summary>
    ''' Closing goes through FormClosing, which asks for confirmation only while the commit/rollback
    ''' choice is pending.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub ImportWizard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Applies once the import has run but before commit or rollback. Answering Yes rolls the
        ' changes back; No keeps the form open. Before that stage, and after either button, the
        ' form simply closes.
        If m_canClose = False AndAlso gbConferma.Visible Then
            'Conferma la memorizzazione delle modifiche
            If MessageBox.Show("Annullare l'importazione dei dati?", "Annulla", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                'annulla 
                e.Cancel = True
                Exit Sub
            Else
                ImportEngine.RejectChanges(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The first page is set up only once the form is visible, because its routine moves focus to
    ''' controls.
    ''' </summary>
    Private Sub Wizard_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.BringToFront()
        WizardStep = WizardSteps.What
    End Sub

    Public Sub New()
        MyBase.New()
        'Chiamata richiesta da Progettazione Windows Form
        InitializeComponent()

        ' Settings must be loaded before SettingsSetup copies them into the controls.
        ImportEngine.RetrieveSettings()

        SettingsSetup()

        ' The licence state of the import module decides the footer text and whether the purchase
        ' link is shown.
        If License.Modules(ApplicationModulesList.ImportazioneDati).Active Then
            lblCompany.Text = "© Software Example"
            lblAcquista.Visible = False
        Else
            lblCompany.Text = "VERSIONE DIMOSTRATIVA"
            lblAcquista.Visible = True
        End If

    End Sub

    'Visualizzazione del file selezionato e abilitazione del tasto Avanti
    Private Sub editFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editFileName.TextChanged
        If File.Exists(editFileName.Text) Then
            lblFilename.Text = Path.GetFileName(editFileName.Text)
            ' Keeps Next in step with the path on every edit, whichever page is showing.
            btnNext.Enabled = True
            btnShowSourceFile.Visible = True
        Else
            lblFilename.Text = String.Empty
            btnNext.Enabled = False
            btnShowSourceFile.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the file dialog at the current file if it exists. The filter list and its starting
    ''' entry follow the chosen format.
    ''' </summary>
    Private Sub btnSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click
        If File.Exists(editFileName.Text) Then
            OpenFileDialog.FileName = editFileName.Text
        Else
            OpenFileDialog.FileName = String.Empty
        End If
        Dim cExt As String = "Microsoft Excel 97-2003 (*.xls)|*.xls|Microsoft Excel 2007 (*.xlsx, *.xlsm, *.xlsb)|*.xlsx;*.xlsm;*.xlsb|File di testo delimitato |*.csv;*.txt"
        If optMetel.Checked Then
            cExt &= "|Listino Metel (*.txt)|*.txt"
        End If
        OpenFileDialog.Filter = cExt & "|Tutti i files (*.*)|*.*"

        If optCsv.Checked Then
            ' FilterIndex is 1-based: 1 is .xls, 2 the newer spreadsheet formats, 3 delimited
            ' text, and 4 the price-list entry. That entry is appended only when its format is
            ' checked; otherwise index 4 would be the all-files entry.
            OpenFileDialog.FilterIndex = 3
        ElseIf optXlsx.Checked Then
            OpenFileDialog.FilterIndex = 2
        ElseIf optXls.Checked Then
            OpenFileDialog.FilterIndex = 1
        ElseIf optMetel.Checked Then
            OpenFileDialog.FilterIndex = 4
        End If

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            editFileName.Text = OpenFileDialog.FileName
            btnNext.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Toggles the advanced number, date and currency panels together. The visibility of
    ''' gbCSVNumeric then decides whether Preview passes these options to the reader and whether
    ''' Summary lists them.
    ''' </summary>
    Private Sub btnAvanzate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanzate.Click
        gbCSVNumeric.Visible = Not gbCSVNumeric.Visible
        gbCSVDate.Visible = Not gbCSVDate.Visible
        gbCSVCurrency.Visible = Not gbCSVCurrency.Visible
        lblAvanzate.Visible = Not lblAvanzate.Visible
        If gbCSVNumeric.Visible Then
            editNumberDigits.Focus()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoInternet.Click
        gbNoInternet.Visible = True
    End Sub

    ''' <summary>
    ''' Runs the external updater silently and waits for it to exit, to install the provider the
    ''' spreadsheet formats read through. It then runs the driver page again: with the direction
    ''' still +1, the page moves on by itself once the provider is found. Any failure is logged and
    ''' reported as a connection problem, and the page stays.
    ''' </summary>
    Private Sub btnDriverDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDriverDownload.Click
        Try
            BrameVan.UpdateService.Agent.WaitOnExit = True
            BrameVan.UpdateService.Agent.User = ImportEngine.User
            BrameVan.UpdateService.Agent.CommandLine = "/q"
            BrameVan.UpdateService.Agent.ApplicationId = "AccessDatabaseEngine"
            BrameVan.UpdateService.Agent.CurrentApplicationVersion = New System.Version(0, 1, 0, 0)
            BrameVan.UpdateService.Agent.ShowNotifications(BrameVan.UpdateService.Agent.AgentMode.Silent)
            Wizard_DriverDownload()

        Catch ex As Exception
            ImportEngine.LogException.Log(ex)
            MessageBox.Show("Non è stato possibile verificare la disponibilità degli Strumenti Accessori. Assicurarsi di disporre di una connessione internet attiva e ritentare.", "Download fallito", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' New list: the name box and the supplier combo are active and the existing-list combo is not.
    ''' Validation then runs again for the new state.
    ''' </summary>
    Private Sub optNuovoListino_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNuovoListino.CheckedChanged
        cboAggiornaListino.Enabled = False
        editNuovoListino.Enabled = True
        cboFornitore.Enabled = True
        ValidateListinoOptions()
        editNuovoListino.Focus()
    End Sub

    ''' <summary>
    ''' Existing list: the supplier combo is disabled, so ValidateListinoOptions no longer requires
    ''' a supplier.
    ''' </summary>
    Private Sub optAggiornaListino_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optAggiornaListino.CheckedChanged
        editNuovoListino.Enabled = False
        cboFornitore.Enabled = False
        cboAggiornaListino.Enabled = True
        ValidateListinoOptions()
        cboAggiornaListino.Focus()
    End Sub

    ''' <summary>
    ''' Copies the saved settings into the option buttons and text fields. An enum value that
    ''' matches no case leaves the designer's default option checked.
    ''' </summary>
    Private Sub SettingsSetup()
        Cursor.Current = Cursors.WaitCursor

        With ImportEngine.Settings
            '--- Operazione
            Select Case .OperationType
                Case ImportEngine.ImportSettings.OperationTypes.Add
                    optAggiungi.Checked = True
                Case ImportEngine.ImportSettings.OperationTypes.Update
                    optAggiorna.Checked = True
                Case ImportEngine.ImportSettings.OperationTypes.Both
                    optAggiornaAggiungi.Checked = True
            End Select

            '--- Tipo dati
            Select Case .SourceType
                Case ImportEngine.ImportSettings.SourceTypes.Clienti
                    optClienti.Checked = True
                Case ImportEngine.ImportSettings.SourceTypes.Fornitori
                    optFornitori.Checked = True
                Case ImportEngine.ImportSettings.SourceTypes.Articoli
                    optArticoli.Checked = True
                Case ImportEngine.ImportSettings.SourceTypes.ListinoClienti
                    optListinoClienti.Checked = True
                Case ImportEngine.ImportSettings.SourceTypes.ListinoFornitori
                    optListinoFornitori.Checked = True
            End Select

            '--- Formato dati
            Select Case .FileFormat
                Case ImportEngine.ImportSettings.SupportedFileFormats.Csv
                    optCsv.Checked = True
                Case ImportEngine.ImportSettings.SupportedFileFormats.Excel2007
                    optXlsx.Checked = True
                Case ImportEngine.ImportSettings.SupportedFileFormats.Excel97
                    optXls.Checked = True
                Case ImportEngine.ImportSettings.SupportedFileFormats.Metel
                    optMetel.Checked = True
            End Select

            editFileName.Text = .FileName
            cboDelimiter.Text = .CSVDelimiter
            chkSkipFirstRow.Checked = .CSVSkipFirstRow
            If .ListinoNuovo Then
                optNuovoListino.Checked = True
                editNuovoListino.Text = .ListinoNome
            Else
                optAggiornaListino.Checked = True
                cboAggiornaListino.Text = .ListinoNome
            End If
            If cboAggiornaListino.Items.Count > 0 Then cboAggiornaListino.SelectedIndex = 0
            If Not String.IsNullOrEmpty(.ExcelSelection) Then
                editExcelSelection.Text = .ExcelSelection
                optExcelSelection.Checked = True
            Else
                optWorkSheet.Checked = True
            End If

        End With
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sets Next from three checks, any of which can block it. A new list needs a non-empty name;
    ''' updating needs a selected list once the combo is bound; and a visible, enabled supplier
    ''' combo needs a selected supplier. For example, a supplier list with "new list" chosen and no
    ''' supplier selected keeps Next disabled.
    ''' </summary>
    Private Sub ValidateListinoOptions()
        Dim cOK As Boolean = True
        If optNuovoListino.Checked AndAlso String.IsNullOrEmpty(editNuovoListino.Text) Then
            cOK = False
        End If
        If optAggiornaListino.Checked AndAlso
        cboAggiornaListino.DataSource IsNot Nothing AndAlso cboAggiornaListino.SelectedValue Is Nothing Then
            cOK = False
        End If
        If cboFornitore.Visible AndAlso cboFornitore.Enabled AndAlso cboFornitore.SelectedValue Is Nothing Then
            cOK = False
        End If
        btnNext.Enabled = cOK
    End Sub

    ''' <summary>
    ''' Checked again on every keystroke, so clearing the name disables Next at once.
    ''' </summary>
    Private Sub editNuovoListino_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editNuovoListino.TextChanged
        ValidateListinoOptions()
    End Sub

    ''' <summary>
    ''' Choosing a range enables its box and checks it straight away, so Next stays off until a
    ''' range is typed.
    ''' </summary>
    Private Sub optExcelSelection_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optExcelSelection.CheckedChanged
        If optExcelSelection.Checked Then
            editExcelSelection.Enabled = True
            editExcelSelection.Focus()
            editExcelSelection_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Choosing the whole sheet turns Next back on only when a worksheet name is present.
    ''' </summary>
    Private Sub optWorkSheet_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optWorkSheet.CheckedChanged
        If optWorkSheet.Checked Then
            editExcelSelection.Enabled = False
            If Not String.IsNullOrEmpty(cboExcelWorkSheet.Text) Then
                btnNext.Enabled = True
            End If
        End If
    End Sub

    Private Sub editExcelSelection_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editExcelSelection.TextChanged
        If String.IsNullOrEmpty(editExcelSelection.Text) Then
            btnNext.Enabled = False
        Else
            btnNext.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the source file through the shell in the application registered for its type; errors
    ''' are logged and shown.
    ''' </summary>
    Private Sub btnShowSourceFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowSourceFile.Click
        Try
            System.Diagnostics.Process.Start(editFileName.Text)
        Catch ex As Exception
            ImportEngine.LogException.Log(ex)
            MessageBox.Show("Si è verificato un problema durante il tentativo di apertura della sorgente dati." & vbLf & vbLf & ex.Message, "Impossibile aprire la sorgente dati", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Accepts only drags that carry a column index, which are the ones gridPreview_MouseDown
    ''' starts.
    ''' </summary>
    Private Sub gridPreview_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles gridPreview.DragOver
        If e.Data.GetDataPresent(GetType(Int32)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' A left press on any column except 0 starts a drag whose data is that column's index. An
    ''' index of -1 means the press hit no column, for example the row header.
    ''' </summary>
    Private Sub gridPreview_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridPreview.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim cHitTestInfo As DataGridView.HitTestInfo = gridPreview.HitTest(e.X, e.Y)
            If cHitTestInfo.ColumnIndex <> -1 AndAlso cHitTestInfo.ColumnIndex <> 0 Then
                Dim cColumnIndex As Int32 = gridPreview.Columns(cHitTestInfo.ColumnIndex).Index
                gridPreview.DoDragDrop(cColumnIndex, DragDropEffects.Copy)
            End If
        End If
    End Sub

    ''' <summary>
    ''' viewMapping_SelectedIndexChanged enables this button only when the selected row shows a
    ''' source column. The handler restores that column's plain header, unmaps the entry and
    ''' validates again.
    ''' </summary>
    Private Sub btnRemoveMapping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveMapping.Click
        Dim cMappingIndex As Integer = viewMapping.SelectedItems(0).Index
        gridPreview.SuspendLayout()
        Dim cGridColumn As DataGridViewColumn = gridPreview.Columns.Item(m_mapping(cMappingIndex).SourceColumnIndex)
        cGridColumn.HeaderText = cGridColumn.DataPropertyName
        gridPreview.ResumeLayout()
        gridPreview.Refresh()
        m_mapping.Item(cMappingIndex).SourceColumnIndex = -1

        viewMapping.SelectedItems(0).SubItems(1).Text = String.Empty
        btnRemoveMapping.Enabled = False
        ValidateMapping()
    End Sub

    'Prima controlla che le mapature necessarie siano state indicate
    'se falso blocca il tasto NEXT
    Private Function ValidateMapping() As Boolean
        ' Walks the entries in schema order against the list rows with the same index. The first
        ' mandatory or mandatory-identity entry with an empty source cell disables Next and stops
        ' the walk. Identity-only and optional entries never block.
        For i As Integer = 0 To m_mapping.Count - 1
            Dim cElem As MappingSchemaCollection.MappingSchema = m_mapping.Item(i)
            If cElem IsNot Nothing Then
                If cElem.Necessity = MappingSchemaCollection.MappingSchema.FieldNecessity.Mandatory OrElse cElem.Necessity = MappingSchemaCollection.MappingSchema.FieldNecessity.MandatoryIdentity Then
                    If String.IsNullOrEmpty(viewMapping.Items(i).SubItems(1).Text) Then
                        btnNext.Enabled = False
                        Return False
                    End If
                End If
            End If
        Next
        btnNext.Enabled = True
        Return True
    End Function

    ''' <summary>
    ''' Dropping a column index on a field row maps that column to the field. Before assigning it,
    ''' the loop restores the plain header of the column the field held and unmaps any other field
    ''' already using the dropped column, so one column feeds at most one field. Example: field A is
    ''' on column 3 and field B on column 5; dropping column 5 on A resets column 3's header, clears
    ''' B, sets A to 5 and titles column 5 "A (name)".
    ''' </summary>
    Private Sub viewMapping_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles viewMapping.DragDrop
        If e.Data.GetDataPresent(GetType(Int32)) Then
            gridPreview.ResumeLayout()
            Dim cOLEData As Integer = CInt(e.Data.GetData(GetType(Int32)))
            Dim cPoint As Point = New Point
            cPoint = viewMapping.PointToClient(New Point(e.X, e.Y))
            Dim cItem As ListViewItem = viewMapping.GetItemAt(cPoint.X, cPoint.Y)
            If cItem IsNot Nothing Then
                Dim cMapping As MappingSchemaCollection.MappingSchema = m_mapping.Item(cItem.Index)
                If cMapping IsNot Nothing Then
                    'Prima disimpegna tutte le mappature alla stessa colonna
                    For i As Integer = 0 To m_mapping.Count - 1
                        Dim cColumnMapping As MappingSchemaCollection.MappingSchema = m_mapping.Item(i)
                        If cColumnMapping.SourceColumnIndex <> -1 Then
                            If cColumnMapping.SourceColumnIndex = cMapping.SourceColumnIndex Then
                                gridPreview.Columns.Item(cColumnMapping.SourceColumnIndex).HeaderText = gridPreview.Columns.Item(cColumnMapping.SourceColumnIndex).DataPropertyName
                            End If
                            If cColumnMapping.SourceColumnIndex = cOLEData Then
                                viewMapping.Items(i).SubItems(1).Text = String.Empty
                                cColumnMapping.SourceColumnIndex = -1
                            End If
                        End If
                    Next
                    cMapping.SourceColumnIndex = cOLEData
                    cItem.SubItems(1).Text = gridPreview.Columns(cOLEData).DataPropertyName
                    cItem.Selected = True
                    ' Updates the remove button for the row that was just selected.
                    viewMapping_SelectedIndexChanged(Nothing, Nothing)
                    gridPreview.Columns.Item(cOLEData).HeaderText = cItem.SubItems(0).Text & " (" & gridPreview.Columns.Item(cOLEData).DataPropertyName & ")"
                    ValidateMapping()
                End If
            End If
            gridPreview.ResumeLayout()
        End If
        ' The hover highlight is cleared whether or not the drop landed on a row.
        ClearLVHighlight(viewMapping)
    End Sub

    Private Sub viewMapping_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles viewMapping.DragOver
        If e.Data.GetDataPresent(GetType(Int32)) Then
            Dim cPoint As Point = New Point
            cPoint = viewMapping.PointToClient(New Point(e.X, e.Y))
            ' Auto-scroll band: within half a font height of the top or bottom edge, e.g. 8 pixels
            ' for a 16-pixel font, the timer scrolls the list toward that edge.
            If cPoint.Y <= viewMapping.Font.Height \ 2 Then
                m_ScrollDirection = 0
                tmrLVScroll.Enabled = True
            ElseIf cPoint.Y >= (viewMapping.ClientSize.Height - viewMapping.Font.Height \ 2) Then
                m_ScrollDirection = 1
                tmrLVScroll.Enabled = True
            Else
                tmrLVScroll.Enabled = False
            End If
            ' Only rows are valid targets; a drop between or below rows is refused.
            Dim cItem As ListViewItem = viewMapping.GetItemAt(cPoint.X, cPoint.Y)
            If Not cItem Is Nothing Then
                e.Effect = DragDropEffects.Copy
                If m_SavedHoverIndex <> cItem.Index Then
                    viewMapping.BeginUpdate()
                    ClearLVHighlight(viewMapping)
                    cItem.BackColor = Color.DarkBlue
                    cItem.ForeColor = Color.White
                    viewMapping.EndUpdate()
                    m_SavedHoverIndex = cItem.Index
                End If
            Else
                e.Effect = DragDropEffects.None
            End If
        End If
    End Sub

    ''' <summary>
    ''' Remove is enabled only while the selected row shows a mapped source column.
    ''' </summary>
    Private Sub viewMapping_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewMapping.SelectedIndexChanged
        If viewMapping.SelectedItems.Count > 0 Then
            If String.IsNullOrEmpty(viewMapping.SelectedItems(0).SubItems(1).Text) Then
                btnRemoveMapping.Enabled = False
            Else
                btnRemoveMapping.Enabled = True
            End If
        Else
            btnRemoveMapping.Enabled = False
        End If
    End Sub


    Private Sub tmrLVScroll_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrLVScroll.Tick
        ScrollControl(viewMapping, m_ScrollDirection)
    End Sub

    ''' <summary>
    ''' Win32 SendMessage, used by ScrollControl to post a scroll request to the list's window
    ''' handle.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Object) As Integer


    ''' <summary>
    ''' Sends WM_VSCROLL (&amp;H115) to the control. wParam 0 scrolls one line up and 1 one line
    ''' down, so each timer tick moves the list by one row.
    ''' </summary>
    Private Sub ScrollControl(ByRef objControl As Control, ByRef intDirection As Integer)
        Dim hWnd As Integer
        Dim WM_COMMAND_SCROLL As Integer
        Dim vParam As Object
        hWnd = objControl.Handle.ToInt32
        WM_COMMAND_SCROLL = &H115
        vParam = vbNull
        SendMessage(CInt(hWnd), CInt(WM_COMMAND_SCROLL), CInt(intDirection), CObj(vParam))
    End Sub

    ''' <summary>
    ''' A white foreground marks the drag highlight set in viewMapping_DragOver, and only those rows
    ''' are reset to black on white.
    ''' </summary>
    Private Sub ClearLVHighlight(ByVal objLV As ListView)
        For i As Int32 = 0 To objLV.Items.Count - 1
            If objLV.Items(i).ForeColor = Color.White Then
                objLV.Items(i).ForeColor = Color.Black
                objLV.Items(i).BackColor = Color.White
            End If
        Next
    End Sub

    ''' <summary>
    ''' ImportEngine.UpdateChanges stores the imported data. The form closes without the prompt only
    ''' when it reports success; otherwise it stays open for another try or a rollback.
    ''' </summary>
    Private Sub btnUpdateChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateChanges.Click
        If ImportEngine.UpdateChanges(Me) Then
            m_canClose = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rolls the import back after confirmation and closes without a second prompt.
    ''' </summary>
    Private Sub btnRejectChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRejectChanges.Click
        'RollBack delle modifiche apportate durante la procedura di import
        If MessageBox.Show("Confermi annullamento dell'importazione?", "Annulla", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ImportEngine.RejectChanges(Me)
            m_canClose = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes the report text to a fixed file name relative to the current directory, replacing any
    ''' earlier file, and opens it in Notepad. If Notepad cannot start, the user is told where the
    ''' file was saved.
    ''' </summary>
    Private Sub btnReportExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportExport.Click
        Dim cTempFileName As String = "Rapporto importazione dati in Lanterex.txt"
        Using cWriter As New StreamWriter(cTempFileName, False)
            cWriter.Write(editReport.Text)
            cWriter.Close()
        End Using
        Try
            System.Diagnostics.Process.Start("NOTEPAD.EXE", cTempFileName)
        Catch ex As Exception
            ImportEngine.LogException.Log(ex)
            MessageBox.Show("Non è stato possibile lanciare il Blocco Appunti (Notepad.exe) di Windows. Il rapporto è stato memorizzato come '" & cTempFileName & "'", "Blocco appunti non trovato", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a supplier runs validation again, so Next follows the selection.
    ''' </summary>
    Private Sub cboFornitore_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFornitore.SelectedValueChanged
        ValidateListinoOptions()
    End Sub

    ''' <summary>
    ''' Opens the purchase link stored in the application resources.
    ''' </summary>
    Private Sub lblAcquista_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAcquista.LinkClicked
        Process.Start(My.Resources.AcquistaUrl)
    End Sub
End Class
