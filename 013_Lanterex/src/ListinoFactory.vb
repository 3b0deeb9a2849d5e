' Imports article rows from ImportEngine.SourceTable into the Articoli table and, when a price
' column is known, writes their prices into a price list in ListiniArticoli. DoWork resolves the
' source column indexes, either as fixed positions for a ListinoMetelMappingSchema or by lookup in
' the mapping. It then finds or creates the target price list before walking the source rows. For
' each selected row it matches an article by Codice, inserts or updates it according to
' Settings.OperationType, then creates or updates that article's entry in the list. ListinoNome,
' ListinoNuovo and FornitoreId are read by DoWork along with the ImportEngine state, so the caller
' sets them first.
Imports System.Text

Friend Class ListinoFactory : Inherits Factory

    Public Sub New()
    End Sub

    Public Overrides Sub DoWork()

        Dim mapping As MappingSchemaCollection = ImportEngine.Mapping
        Dim iCodiceIndex As Integer = -1
        Dim iSconto1Index As Integer = -1
        Dim iSconto2Index As Integer = -1
        Dim iPrezzoIndex As Integer = -1
        Dim iPrezzoCheck As Integer = -1
        ' A Metel mapping uses fixed source positions: column 1 for the code, and column 9 or 10
        ' for the price depending on whether the list is for customers or suppliers. Any other
        ' source type leaves iPrezzoIndex at -1, so no price list is touched.
        If TypeOf ImportEngine.Mapping Is ListinoMetelMappingSchema Then
            iCodiceIndex = 1
            iPrezzoCheck = 1
            If ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoClienti Then
                iPrezzoIndex = 9
            ElseIf ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoFornitori Then
                iPrezzoIndex = 10
            End If
        Else
            For i As Integer = 0 To mapping.Count - 1
                With mapping(i)
                    If .DestinationColumn = "Codice" Then
                        iCodiceIndex = .SourceColumnIndex
                        ' iPrezzoCheck holds the Codice column; it drives the required-field check
                        ' and the 'Codice mancante' report line.
                        iPrezzoCheck = .SourceColumnIndex
                    ElseIf .DestinationColumn = "Prezzo" Then
                        ' Price and discount columns are recorded only for list source types, so
                        ' importing plain articles never writes list entries.
                        If ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoClienti OrElse ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoFornitori Then
                            iPrezzoIndex = .SourceColumnIndex
                        End If
                    ElseIf .DestinationColumn = "Sconto1" Then
                        If ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoClienti OrElse ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoFornitori Then
                            iSconto1Index = .SourceColumnIndex
                        End If
                    ElseIf .DestinationColumn = "Sconto2" Then
                        If ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoClienti OrElse ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoFornitori Then
                            iSconto2Index = .SourceColumnIndex
                        End If
                    End If
                End With
            Next
        End If

        Dim listinoId As Integer = -1
        Dim report As New StringBuilder
        Dim listinoArticoli As Data.companyDataSet.ListiniArticoliDataTable = Nothing
        ' With no price column, listinoId stays -1 and listinoArticoli stays Nothing, which
        ' disables the per-row list update below.
        If iPrezzoIndex <> -1 Then
            Dim listini As Data.companyDataSet.ListiniDataTable = ImportEngine.DataProvider.CompanyDataSet.Listini
            listinoArticoli = ImportEngine.DataProvider.CompanyDataSet.ListiniArticoli
            Dim listino As Data.companyDataSet.ListiniRow
            ' ListinoNuovo forces a new list. Otherwise the id from Settings is looked up, and an
            ' id that matches no list also falls back to a new one.
            If Me.ListinoNuovo Then
                listino = listini.NewListiniRow
            Else
                listino = listini.FindById(ImportEngine.Settings.ListinoId)
                If listino Is Nothing Then
                    listino = listini.NewListiniRow
                End If
            End If
            If listino IsNot Nothing Then
                ' Only a detached, newly created list gets defaults and is added; an existing list
                ' found by id keeps its name and type. A positive FornitoreId gives TipoListino 2
                ' tied to that supplier, otherwise TipoListino 1.
                If listino.RowState = DataRowState.Detached Then
                    listino.Nome = Me.ListinoNome
                    If Me.FornitoreId > 0 Then
                        listino.TipoListino = 2
                        listino.IdFornitore = Me.FornitoreId
                    Else
                        listino.TipoListino = 1
                    End If
                    listino.CalcoloPrezzo = 1
                    listino.IdValuta = 1
                    listino.DataCreazione = Now.Date
                    listini.AddListiniRow(listino)
                End If
                listinoId = listino.Id
            End If
        End If

        Dim articoli As Data.companyDataSet.ArticoliDataTable = ImportEngine.DataProvider.CompanyDataSet.Articoli

        Dim rowsTotal As Integer = ImportEngine.SourceTable.Rows.Count
        Dim rowsSuccess As Integer = 0
        Dim rowsInsert As Integer = 0
        Dim rowsUpdate As Integer = 0
        Dim rowsError As Integer = 0
        Dim rowIndex As Integer = 0
        Try
            For Each importRow As DataRow In ImportEngine.SourceTable.Rows
                rowIndex += 1
                If CBool(importRow("Seleziona")) Then
                    ' When Codice is not mapped, the check is skipped and every selected row
                    ' proceeds, but without a code no existing article can be found.
                    If iPrezzoCheck = -1 OrElse Not String.IsNullOrEmpty(importRow(iPrezzoCheck).ToString) Then
                        Dim existingArticles() As Data.companyDataSet.ArticoliRow = Nothing
                        If iCodiceIndex <> -1 Then
                            ' The code is cut to the column's MaxLength so it has the length a
                            ' stored code can have. Single quotes are doubled so the value stays a
                            ' literal inside the Select filter: O'Neil becomes Codice = 'O''Neil'.
                            If importRow(iCodiceIndex).ToString.Length > articoli.CodiceColumn.MaxLength Then
                                existingArticles = articoli.Select(String.Format("Codice = '{0}'", importRow(iCodiceIndex).ToString.Substring(0, articoli.CodiceColumn.MaxLength).Replace("'", "''")))
                            Else
                                existingArticles = articoli.Select(String.Format("Codice = '{0}'", importRow(iCodiceIndex).ToString.Replace("'", "''")))
                            End If
                        End If
                        Dim article As Data.companyDataSet.ArticoliRow = Nothing
                        ' Only the first matching article is used when several share a code. Add
                        ' skips existing articles and Update skips unknown ones; a skipped row
                        ' counts as an error with no report line.
                        If existingArticles IsNot Nothing AndAlso existingArticles.Length > 0 Then
                            Select Case ImportEngine.Settings.OperationType
                                Case ImportEngine.ImportSettings.OperationTypes.Add
                                    article = Nothing
                                Case ImportEngine.ImportSettings.OperationTypes.Both, ImportEngine.ImportSettings.OperationTypes.Update
                                    article = existingArticles(0)
                            End Select
                        Else
                            Select Case ImportEngine.Settings.OperationType
                                Case ImportEngine.ImportSettings.OperationTypes.Add, ImportEngine.ImportSettings.OperationTypes.Both
                                    article = articoli.NewArticoliRow
                                Case ImportEngine.ImportSettings.OperationTypes.Update
                                    article = Nothing
                            End Select
                        End If
                        If article IsNot Nothing Then
                            article.IsAttivo = True
                            For Each schema As MappingSchemaCollection.MappingSchema In mapping
                                If schema.SourceColumnIndex <> -1 AndAlso Not String.IsNullOrEmpty(importRow(schema.SourceColumnIndex).ToString) _
                                AndAlso articoli.Columns.Contains(schema.DestinationColumn) Then
                                    If articoli.Columns(schema.DestinationColumn).DataType Is GetType(String) Then
                                        Dim Value As String = importRow(schema.SourceColumnIndex).ToString.Trim(Chr(32))
                                        If Value.Length > articoli.Columns(schema.DestinationColumn).MaxLength Then
                                            article(schema.DestinationColumn) = Value.Substring(0, articoli.Columns(schema.DestinationColumn).MaxLength)
                                            report.AppendLine("record #" & rowIndex.ToString & ": testo troppo lungo per il campo " & articoli.Columns(schema.DestinationColumn).ColumnName & "; testo accorciato a '" & article(schema.DestinationColumn) & "'")
                                        Else
                                            article(schema.DestinationColumn) = Value
                                        End If
                                    Else
                                        article(schema.DestinationColumn) = importRow(schema.SourceColumnIndex)
                                    End If
                                End If
                            Next
                            article.EndEdit()
                            ' A row from NewArticoliRow stays detached until it is added, so
                            ' RowState tells an insert from an update.
                            If article.RowState = DataRowState.Detached Then
                                articoli.AddArticoliRow(article)
                                rowsInsert += 1
                            Else
                                rowsUpdate += 1
                            End If
                            rowsSuccess += 1
                            ' The list entry is looked up by both ids, so re-importing the same
                            ' article into the same list updates its existing entry instead of
                            ' adding another.
                            If listinoId <> -1 AndAlso listinoArticoli IsNot Nothing Then
                                Dim listinoArticolo As Data.companyDataSet.ListiniArticoliRow
                                Dim listinoArticoli_ As Data.companyDataSet.ListiniArticoliRow() = listinoArticoli.Select(String.Format("IdListino = {0} AND IdArticolo = {1}", listinoId, article.Id))
                                If listinoArticoli_.Length > 0 Then
                                    listinoArticolo = listinoArticoli_(0)
                                Else
                                    listinoArticolo = listinoArticoli.NewListiniArticoliRow
                                End If
                                listinoArticolo.BeginEdit()
                                listinoArticolo.IdListino = listinoId
                                listinoArticolo.IdArticolo = article.Id
                                ' Metel prices are divided by the row's MoltiplicatorePrezzo times
                                ' 100. For example, a price field of 12345 with multiplier 1 gives
                                ' 123.45, while a multiplier of 0 stores the raw value.
                                If ImportEngine.Settings.FileFormat = ImportEngine.ImportSettings.SupportedFileFormats.Metel Then
                                    Dim importMoldiplier As Integer = CInt(importRow("MoltiplicatorePrezzo"))
                                    If importMoldiplier <> 0 Then
                                        listinoArticolo.Prezzo = CDbl(importRow(iPrezzoIndex) / (importMoldiplier * 100))
                                    Else
                                        listinoArticolo.Prezzo = CDbl(importRow(iPrezzoIndex))
                                    End If
                                Else
                                    ' Non-Metel sources write only non-null values, so a blank
                                    ' price or discount keeps what the entry already had.
                                    ' Discounts are written only when their columns are mapped.
                                    If importRow(iPrezzoIndex) IsNot DBNull.Value Then
                                        listinoArticolo.Prezzo = CDbl(importRow(iPrezzoIndex))
                                    End If
                                    If iSconto1Index <> -1 AndAlso importRow(iSconto1Index) IsNot DBNull.Value Then
                                        listinoArticolo.Sconto1 = CDbl(importRow(iSconto1Index))
                                    End If
                                    If iSconto2Index <> -1 AndAlso importRow(iSconto2Index) IsNot DBNull.Value Then
                                        listinoArticolo.Sconto2 = CDbl(importRow(iSconto2Index))
                                    End If
                                End If
                                listinoArticolo.EndEdit()
                                ' A new entry is added to the table only after its fields are set;
                                ' an existing one is already in the table.
                                If listinoArticolo.RowState = DataRowState.Detached Then
                                    listinoArticoli.AddListiniArticoliRow(listinoArticolo)
                                End If
                            End If
                        Else
                            rowsError += 1
                        End If
                    Else
                        report.AppendLine("record #" & rowIndex.ToString & ": campo obbligatorio Codice mancante; record non importato.")
                        rowsError += 1
                    End If
                Else
                    report.AppendLine("record #" & rowIndex.ToString & ": record non selezionato per l'importazione.")
                    rowsError += 1
                End If
                ' Whole percentage by integer division: row 1 of 3 reports 33.
                ReportProgress(Me, rowIndex * 100 \ rowsTotal)
            Next
            ReportDone(Me, rowsSuccess, rowsInsert, rowsUpdate, rowsError, report.ToString)
        Catch ex As Exception
            Throw New ApplicationException("ListinoFactory|DoWork: Problema durante l'importazione dei dati.", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Name given to a list that DoWork creates.
    ''' </summary>
    Friend Property ListinoNome As String

    Friend Property ListinoId As Integer

    ''' <summary>
    ''' When True, DoWork creates a new list instead of looking up Settings.ListinoId.
    ''' </summary>
    Friend Property ListinoNuovo As Boolean

    ''' <summary>
    ''' A value above zero makes a newly created list a supplier list tied to this id.
    ''' </summary>
    Friend Property FornitoreId As Integer

End Class
