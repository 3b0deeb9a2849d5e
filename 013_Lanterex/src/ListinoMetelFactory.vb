' Imports a Metel article file into Articoli and writes each article's price into a price list,
' replacing the inherited ListinoFactory.DoWork. It skips the mapping lookup and uses fixed source
' positions: column 1 is the code, and PrezziAlPubblico picks column 9 or 10 as the price. The
' flow follows the base class: resolve the list, match by Codice, insert or update per operation
' type, write the list entry, report progress. Unlike the base class, no row is skipped as
' unselected, and the price is stored as read with no multiplier or discounts. ListinoNome,
' ListinoNuovo, FornitoreId and PrezziAlPubblico are read here, so they are set before DoWork.
Imports System.Text

Friend Class ListinoMetelFactory : Inherits ListinoFactory

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Sub DoWork()

        Dim mapping As ListinoMetelMappingSchema = ImportEngine.Mapping
        Dim iCodiceIndex As Integer = 1
        Dim iPrezzoCheck As Integer = 1
        Dim iPrezzoIndex As Integer = -1
        ' iPrezzoIndex is always set to 9 or 10 and is never -1 here, so a price list is always
        ' resolved below.
        If Me.PrezziAlPubblico Then
            iPrezzoIndex = 9
        Else
            iPrezzoIndex = 10
        End If
        Dim listinoId As Integer = -1
        Dim report As New StringBuilder
        Dim listinoArticoli As Data.companyDataSet.ListiniArticoliDataTable = Nothing
        If iPrezzoIndex <> -1 Then
            Dim listini As Data.companyDataSet.ListiniDataTable = ImportEngine.DataProvider.CompanyDataSet.Listini
            listinoArticoli = ImportEngine.DataProvider.CompanyDataSet.ListiniArticoli
            Dim listino As Data.companyDataSet.ListiniRow
            ' A new list is created when ListinoNuovo is True or when Settings.ListinoId matches
            ' no list.
            If Me.ListinoNuovo Then
                listino = listini.NewListiniRow
            Else
                listino = listini.FindById(ImportEngine.Settings.ListinoId)
                If listino Is Nothing Then
                    listino = listini.NewListiniRow
                End If
            End If
            If listino IsNot Nothing Then
                ' A newly created list gets TipoListino 2 and the supplier when FornitoreId is
                ' positive, otherwise TipoListino 1. ValidoAl and ValidoDal are both set to the
                ' same fixed date literal. An existing list is left unchanged.
                If listino.RowState = DataRowState.Detached Then
                    listino.Nome = Me.ListinoNome
                    If Me.FornitoreId > 0 Then
                        listino.TipoListino = 2
                        listino.IdFornitore = Me.FornitoreId
                    Else
                        listino.TipoListino = 1
                    End If
                    listino.CalcoloPrezzo = 1
                    listino.ValidoAl = #1/1/0100#
                    listino.ValidoDal = #1/1/0100#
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
                ' There is no Seleziona check here. A row with an empty code is reported as
                ' missing Codice and counted as an error.
                If iPrezzoCheck = -1 OrElse Not String.IsNullOrEmpty(importRow(iPrezzoCheck).ToString) Then
                    Dim existingArticles() As Data.companyDataSet.ArticoliRow = Nothing
                    If iCodiceIndex <> -1 Then
                        ' The code is cut to the column's MaxLength, and single quotes are doubled
                        ' so it stays a literal in the Select filter.
                        If importRow(iCodiceIndex).ToString.Length > articoli.CodiceColumn.MaxLength Then
                            existingArticles = articoli.Select(String.Format("Codice = '{0}'", importRow(iCodiceIndex).ToString.Substring(0, articoli.CodiceColumn.MaxLength).Replace("'", "''")))
                        Else
                            existingArticles = articoli.Select(String.Format("Codice = '{0}'", importRow(iCodiceIndex).ToString.Replace("'", "''")))
                        End If
                    End If
                    Dim article As Data.companyDataSet.ArticoliRow = Nothing
                    ' insert records that the row came from NewArticoliRow, so after EndEdit it is
                    ' added to the table and counted as an insert.
                    Dim insert As Boolean = False
                    ' Add leaves an existing article untouched and Update ignores unknown codes;
                    ' both count as errors without a report line. With duplicate codes, only the
                    ' first match is updated.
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
                                insert = True
                            Case ImportEngine.ImportSettings.OperationTypes.Update
                                article = Nothing
                        End Select
                    End If
                    If article IsNot Nothing Then
                        article.IsAttivo = True
                        For Each schema As MappingSchemaCollection.MappingSchema In mapping
                            ' Empty cells are skipped, so updates never blank a field. Strings
                            ' lose their ASCII spaces and are truncated to MaxLength, with a
                            ' report line.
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
                        If insert Then
                            articoli.AddArticoliRow(article)
                            rowsInsert += 1
                        Else
                            rowsUpdate += 1
                        End If
                        rowsSuccess += 1
                        If listinoId <> -1 AndAlso listinoArticoli IsNot Nothing Then
                            Dim listinoArticolo As Data.companyDataSet.ListiniArticoliRow
                            ' An existing entry for this article and list is reused, so
                            ' re-importing updates the price instead of duplicating it.
                            Dim listinoArticoli_ As Data.companyDataSet.ListiniArticoliRow() = listinoArticoli.Select("IdArticolo = " & article.Id & " AND IdListino = " & listinoId)
                            If listinoArticoli_.Length > 0 Then
                                listinoArticolo = listinoArticoli_(0)
                            Else
                                listinoArticolo = listinoArticoli.NewListiniArticoliRow
                            End If
                            listinoArticolo.BeginEdit()
                            listinoArticolo.IdListino = listinoId
                            listinoArticolo.IdArticolo = article.Id
                            ' The price is stored as read from the file, with no multiplier
                            ' division and no discounts. CDbl parses a string with the current
                            ' culture and throws on text it can't convert, which aborts the
                            ' import.
                            listinoArticolo.Prezzo = CDbl(importRow(iPrezzoIndex))
                            listinoArticolo.EndEdit()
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
                ' Whole percentage by integer division: row 2 of 3 reports 66.
                ReportProgress(Me, rowIndex * 100 \ rowsTotal)
            Next
            ReportDone(Me, rowsSuccess, rowsInsert, rowsUpdate, rowsError, report.ToString)
        Catch ex As Exception
            Throw New ApplicationException("ListinoFactory|DoWork: Problema durante l'importazione dei dati.", ex)
        End Try

    End Sub

    ''' <summary>
    ''' True reads the price from column 9, False from column 10.
    ''' </summary>
    Friend Property PrezziAlPubblico As Boolean

End Class
