' Imports the rows of ImportEngine.SourceTable into the Anagrafiche table of the company dataset,
' inserting new records or updating existing ones according to Settings.OperationType. DoWork
' first reads from the mapping which source columns feed the three matching keys. It then walks
' the source rows in order, finds an existing record through PerformSearch, copies each mapped
' non-empty value and reports progress after every row. ImportEngine.Mapping (read as an
' AnagraficaMappingSchema), SourceTable, Settings and DataProvider are all read by DoWork, so they
' are populated first. Counts and the text report go out through ReportDone only when the loop
' finishes without an exception.
Imports System.Text

Friend Class AnagraficaFactory : Inherits Factory

    Public Sub New()
    End Sub

    Public Overrides Sub DoWork()

        Dim mapping As AnagraficaMappingSchema = ImportEngine.Mapping
        Dim iPartitaIvaIndex As Integer = -1
        Dim iCodiceFiscaleIndex As Integer = -1
        Dim iRagioneSociale1Index As Integer = -1
        Dim iRagioneSociale1Check As Integer = -1
        ' Scans the whole mapping, so if two entries target the same destination column the later
        ' one wins. A key left at -1 is simply not used for matching, and RagioneSociale1 also
        ' serves as the required-field check.
        For i As Integer = 0 To mapping.Count - 1
            With mapping(i)
                If .DestinationColumn = "PartitaIVA" Then
                    iPartitaIvaIndex = .SourceColumnIndex
                ElseIf .DestinationColumn = "CodiceFiscale" Then
                    iCodiceFiscaleIndex = .SourceColumnIndex
                ElseIf .DestinationColumn = "RagioneSociale1" Then
                    iRagioneSociale1Index = .SourceColumnIndex
                    iRagioneSociale1Check = .SourceColumnIndex
                End If
            End With
        Next
        Dim anagrafiche As Data.companyDataSet.AnagraficheDataTable = ImportEngine.DataProvider.CompanyDataSet.Anagrafiche

        Dim rowsTotal As Integer = ImportEngine.SourceTable.Rows.Count
        Dim rowsSuccess As Integer = 0
        Dim rowsInsert As Integer = 0
        Dim rowsUpdate As Integer = 0
        Dim rowsError As Integer = 0
        Dim report As New StringBuilder
        Dim rowIndex As Integer = 0
        Try
            For Each importRow As DataRow In ImportEngine.SourceTable.Rows
                rowIndex += 1
                ' Every source row counts toward rowsTotal, so unselected rows still advance
                ' progress and are counted as errors with a report line.
                If CBool(importRow("Seleziona")) Then
                    ' When RagioneSociale1 is not mapped at all, the required-field check is
                    ' skipped and every selected row goes on to matching.
                    If iRagioneSociale1Check = -1 OrElse Not String.IsNullOrEmpty(importRow(iRagioneSociale1Check).ToString) Then
                        Dim existingAccount As Data.companyDataSet.AnagraficheRow = Nothing
                        ' Matching order is PartitaIVA, then CodiceFiscale, then
                        ' RagioneSociale1. Each later search runs only when the earlier ones
                        ' found nothing. An empty key identifies nothing and matches no record.
                        If iPartitaIvaIndex <> -1 Then
                            existingAccount = Me.PerformSearch("PartitaIVA", importRow(iPartitaIvaIndex).ToString)
                        End If
                        If iCodiceFiscaleIndex <> -1 AndAlso existingAccount Is Nothing Then
                            existingAccount = Me.PerformSearch("CodiceFiscale", importRow(iCodiceFiscaleIndex).ToString)
                        End If
                        If iRagioneSociale1Index <> -1 AndAlso existingAccount Is Nothing Then
                            ' The name key is cut to the column's MaxLength, the most a stored
                            ' name can hold. For example, with MaxLength 50 a 60-character name is
                            ' searched by its first 50 characters.
                            If importRow(iRagioneSociale1Index).ToString.Length > anagrafiche.RagioneSociale1Column.MaxLength Then
                                existingAccount = Me.PerformSearch("RagioneSociale1", importRow(iRagioneSociale1Index).ToString.Substring(0, anagrafiche.RagioneSociale1Column.MaxLength))
                            Else
                                existingAccount = Me.PerformSearch("RagioneSociale1", importRow(iRagioneSociale1Index).ToString)
                            End If
                        End If
                        Dim account As Data.companyDataSet.AnagraficheRow = Nothing
                        Dim insert As Boolean = False
                        ' Operation type decides the outcome. Under Add an existing match is left
                        ' alone; under Both or Update it is edited. With no match, Add or Both
                        ' creates a detached new row and Update does nothing. A Nothing account is
                        ' counted in rowsError without a report line.
                        If existingAccount IsNot Nothing Then
                            Select Case ImportEngine.Settings.OperationType
                                Case ImportEngine.ImportSettings.OperationTypes.Add
                                    account = Nothing
                                Case ImportEngine.ImportSettings.OperationTypes.Both, ImportEngine.ImportSettings.OperationTypes.Update
                                    account = existingAccount
                            End Select
                        Else
                            Select Case ImportEngine.Settings.OperationType
                                Case ImportEngine.ImportSettings.OperationTypes.Add, ImportEngine.ImportSettings.OperationTypes.Both
                                    account = anagrafiche.NewAnagraficheRow
                                    insert = True
                                Case ImportEngine.ImportSettings.OperationTypes.Update
                                    account = Nothing
                            End Select
                        End If
                        If account IsNot Nothing Then
                            account.BeginEdit()
                            ' Only the flag for the current source type is set to True and the
                            ' other flag is not touched, so a record that was already a supplier
                            ' stays one when imported as a client.
                            If ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.Clienti Then
                                account.IsCliente = True
                            ElseIf ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.Fornitori Then
                                account.IsFornitore = True
                            End If
                            account.IsAttivo = True
                            For Each schema As MappingSchemaCollection.MappingSchema In mapping
                                ' Empty source cells are skipped, so an update never blanks an
                                ' existing field, and destinations the table lacks are ignored.
                                If schema.SourceColumnIndex <> -1 AndAlso Not String.IsNullOrEmpty(importRow(schema.SourceColumnIndex).ToString) _
                                AndAlso anagrafiche.Columns.Contains(schema.DestinationColumn) Then
                                    If anagrafiche.Columns(schema.DestinationColumn).DataType Is GetType(String) Then
                                        ' Only ASCII spaces are trimmed, and this happens before
                                        ' the length check. For example, with MaxLength 5, ' Rossi
                                        ' Srl ' becomes 'Rossi Srl' (9 characters), is stored as
                                        ' 'Rossi' and adds a report line naming the column.
                                        Dim Value As String = importRow(schema.SourceColumnIndex).ToString.Trim(Chr(32))
                                        If Value.Length > anagrafiche.Columns(schema.DestinationColumn).MaxLength Then
                                            account(schema.DestinationColumn) = Value.Substring(0, anagrafiche.Columns(schema.DestinationColumn).MaxLength)
                                            report.AppendLine("record #" & rowIndex.ToString & ": testo troppo lungo per il campo " & anagrafiche.Columns(schema.DestinationColumn).ColumnName & "; testo accorciato a '" & account(schema.DestinationColumn) & "'")
                                        Else
                                            account(schema.DestinationColumn) = Value
                                        End If
                                    Else
                                        ' Non-string values are assigned as they come from the
                                        ' source. A value the column type can't accept raises an
                                        ' exception that ends the whole import through the Catch
                                        ' below.
                                        account(schema.DestinationColumn) = importRow(schema.SourceColumnIndex)
                                    End If
                                End If
                            Next
                            account.EndEdit()
                            ' The new row joins the table only after its fields are copied, so a
                            ' failure while copying leaves it out of Anagrafiche.
                            If insert Then
                                anagrafiche.AddAnagraficheRow(account)
                                rowsInsert += 1
                            Else
                                rowsUpdate += 1
                            End If
                            rowsSuccess += 1
                        Else
                            rowsError += 1
                        End If
                    Else
                        report.AppendLine("record #" & rowIndex.ToString & ": campo obbligatorio RagioneSociale1 mancante; record non importato.")
                        rowsError += 1
                    End If
                Else
                    report.AppendLine("record #" & rowIndex.ToString & ": record non selezionato per l'importazione.")
                    rowsError += 1
                End If
                ' Integer division gives a whole percentage: row 3 of 8 reports 37. With zero
                ' source rows the loop body never runs, so there is no division by zero.
                ReportProgress(Me, rowIndex * 100 \ rowsTotal)
            Next
            ReportDone(Me, rowsSuccess, rowsInsert, rowsUpdate, rowsError, report.ToString)
        Catch ex As Exception
            Throw New ApplicationException("AnagraficaFactory|DoWork: Problema durante l'importazione dei dati.", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Linear, case-insensitive scan that returns the first match in table order. ToUpper uses
    ''' the current culture. An empty value matches nothing, so a null column value, which
    ''' compares as an empty string, is never a match.
    ''' </summary>
    Private Function PerformSearch(column As String, value As String) As Data.companyDataSet.AnagraficheRow
        If String.IsNullOrEmpty(value) Then Return Nothing
        For Each r As Data.companyDataSet.AnagraficheRow In ImportEngine.DataProvider.CompanyDataSet.Anagrafiche
            If r(column).ToString.ToUpper = value.ToUpper Then
                Return r
            End If
        Next
        Return Nothing
    End Function

End Class
