' Merges the rows described by an Application's import tables into one company's dataset through a
' DataProvider, and can also copy print project files with field names rewritten. Import checks
' its settings and turns off constraint checking. When asked, it imports prints. Then, for each
' table, it gets the destination data, adds computed parent-lookup columns, and for every source
' row finds or adds a destination row and fills it. Each source table keeps a Hashtable from its
' source primary key to the destination Id; mappings with a parent table read it to translate
' foreign keys, so a parent table must be merged before the tables that refer to it. Events report
' progress for tables, source tables, prints and the whole run.
Imports Lanterex.Data.Scripting
Imports Lanterex.VBLibrary
Imports System.IO
Imports System.Text
Imports Latino

Namespace DataImport

  ''' <summary>
  ''' Settings live in fields between calls, and the Import overloads write them through the
  ''' properties, so a later call without arguments reuses the last application, provider and
  ''' company.
  ''' </summary>
  Friend Class ImportEngine
#Region "Events"
    ''' <summary>
    ''' For each imported table, Import raises ImportingTable, then MergingSourceTable and
    ''' SourceTableMergeComplete around each of its source tables, then WritingData only when
    ''' writing, then TableImportComplete; a table whose ShouldImport is false raises only
    ''' TableSkipped.
    ''' </summary>
    Public Event ImportingTable(ByVal sender As Object, ByVal e As TableEventArgs)
    Public Event TableSkipped(ByVal sender As Object, ByVal e As TableEventArgs)
    Public Event TableImportComplete(ByVal sender As Object, ByVal e As TableEventArgs)
    Public Event WritingData(ByVal sender As Object, ByVal e As TableEventArgs)

    ''' <summary>
    ''' Raised by MergeSourceTables before and after the rows of one source table are merged, each
    ''' time with new arguments for the same source table.
    ''' </summary>
    Public Event MergingSourceTable(ByVal sender As Object, ByVal e As SourceTableEventArgs)
    Public Event SourceTableMergeComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs)

    ''' <summary>
    ''' ImportingPrint is raised for every print when prints are imported, PrintImportComplete only
    ''' when its file was found and copied.
    ''' </summary>
    Public Event ImportingPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
    Public Event PrintImportComplete(ByVal sender As Object, ByVal e As PrintEventArgs)

    ''' <summary>
    ''' Raised last, after constraint checking is restored, and raised as well when write is False.
    ''' </summary>
    Public Event ImportComplete(ByVal sender As Object, ByVal e As EventArgs)
#End Region

#Region "Fields"
    ''' <summary>
    ''' Destination of the merge: its CompanyDataSet holds the rows, GetData gives the views, and
    ''' UpdateCompany saves them by data key.
    ''' </summary>
    Private mProvider As DataProvider
    Private mApp As Application
    ''' <summary>
    ''' Zero means not set, and Import refuses to run with it.
    ''' </summary>
    Private mCompanyId As Integer
    ''' <summary>
    ''' False until a caller sets it, so print projects are left alone by default.
    ''' </summary>
    Private m_ImportPrints As Boolean
#End Region

#Region "Properties"
    ''' <summary>
    ''' Only a different provider is stored and told not to show its loading dialog. Assigning a
    ''' provider does not pass DestinationCompanyId to it, so set the company id afterwards, as the
    ''' three-argument Import does.
    ''' </summary>
    Friend Property DataProvider() As DataProvider
      Get
        Return mProvider
      End Get
      Set(ByVal Value As DataProvider)
        If Value IsNot mProvider Then
          mProvider = Value
          mProvider.ShouldShowLoadingDialog = False
        End If
      End Set
    End Property

    Friend Property ImportPrints() As Boolean
      Get
        Return m_ImportPrints
      End Get
      Set(ByVal Value As Boolean)
        m_ImportPrints = Value
      End Set
    End Property


    Friend Property Application() As Application
      Get
        Return mApp
      End Get
      Set(ByVal Value As Application)
        If Value IsNot mApp Then
          mApp = Value
        End If
      End Set
    End Property

    ''' <summary>
    ''' The setter also makes the current provider's ActiveCompanyId follow; ImportPrint builds the
    ''' path of the copied print file from it. With no provider yet, only the field changes.
    ''' </summary>
    Friend Property DestinationCompanyId() As Integer
      Get
        Return mCompanyId
      End Get
      Set(ByVal Value As Integer)
        mCompanyId = Value
        If mProvider IsNot Nothing Then
          mProvider.ActiveCompanyId = mCompanyId
        End If
      End Set
    End Property
#End Region

#Region "Methods"
    ''' <summary>
    ''' Needs Application, DataProvider and a non-zero DestinationCompanyId already set, else it
    ''' throws before touching the dataset. With write False no table rows are saved, but the print
    ''' rows are still saved whenever ImportPrints is set.
    ''' </summary>
    Friend Sub Import(Optional ByVal write As Boolean = True)
      If mApp Is Nothing OrElse _
          mProvider Is Nothing OrElse _
          mCompanyId = 0 Then
        Throw New ApplicationException(My.Resources.PropertyMissing)
      End If

      ' Constraint checking is suspended before any merge, so rows can be added while their
      ' related rows are not yet in the dataset. Reading CompanyDataSet also loads the company,
      ' which the save of the print rows below needs even when no print file was found.
      Dim enforceConstraints As Boolean = mProvider.CompanyDataSet.EnforceConstraints
      mProvider.CompanyDataSet.EnforceConstraints = False

      ' Prints come first, and their rows are saved at once under the Stampe key, whatever write
      ' says.
      If Me.ImportPrints Then
        For Each p As Print In mApp.Prints
          Me.ImportPrint(p)
        Next p
        mProvider.UpdateCompany(DataProvider.DataKeys.Stampe, False)
      End If

      Dim dv As DataProvider.ADataView

      ' Tables are merged in the application's order; a table whose mappings read a parent's
      ' hashtable must come after that parent here.
      For Each table As Table In mApp.Tables
        Dim e As New TableEventArgs(table)

        If table.ShouldImport Then
          RaiseEvent ImportingTable(Me, e)

          dv = MergeSourceTables(table)

          ' A key that LanterexDataView does not list gives Nothing here, and the table then raises
          ' neither TableImportComplete nor TableSkipped.
          If dv IsNot Nothing Then
            ' Records on the table which provider data key received its rows.
            table.SetDataKey(dv.DataKey)

            If write Then
              RaiseEvent WritingData(Me, e)
              ' Saves only the rows under this table's data key. Several table keys share one data
              ' key, so such data is saved once for each table that uses it.
              mProvider.UpdateCompany(dv.DataKey, False)
            End If
            RaiseEvent TableImportComplete(Me, e)
          End If
        Else
          RaiseEvent TableSkipped(Me, e)
        End If
      Next table
      ' Without write the checking stays suspended, since LanterexImport repairs links in the
      ' merged rows before it writes them.
      If write Then
        mProvider.CompanyDataSet.EnforceConstraints = enforceConstraints
      End If
      RaiseEvent ImportComplete(Me, New EventArgs)

    End Sub

    ''' <summary>
    ''' The provider is set before the company id so that the id also reaches the provider's
    ''' ActiveCompanyId.
    ''' </summary>
    Friend Sub Import(ByVal application As Application, ByVal provider As DataProvider, ByVal destinationCompanyId As Integer)
      Me.Application = application
      Me.DataProvider = provider
      Me.DestinationCompanyId = destinationCompanyId

      Me.Import()
    End Sub

    ''' <summary>
    ''' Keeps the provider already set; the new company id reaches it through the property.
    ''' </summary>
    Friend Sub Import(ByVal application As Application, ByVal destinationCompanyId As Integer)
      Me.Application = application
      Me.DestinationCompanyId = destinationCompanyId

      Me.Import()
    End Sub

    ''' <summary>
    ''' Reuses the provider and company id already set, and always writes.
    ''' </summary>
    Friend Sub Import(ByVal application As Application)
      Me.Application = application
      Me.Import()
    End Sub


    ''' <summary>
    ''' Adds computed columns whose values come from a parent row through a named relation of the
    ''' destination dataset. Expression columns are read-only, so UpdateLanterexRow never writes
    ''' them. Adding a column whose name the table already has throws, so this can run only once for
    ''' a given destination table.
    ''' </summary>
    Private Sub SetColumn(ByVal dv As DataView, ByVal table As String)
      Dim column As DataColumn

      ' Compared against table.Key; any other key adds nothing.
      Select Case table
        Case Is = "Documenti"
          column = New DataColumn
          column.ColumnName = "PartitaCF"
          column.DataType = GetType(String)
          ' Prefers the parent's partita IVA and falls back to its codice fiscale: a null or empty
          ' partitaiva turns into '' and selects codicefiscale, while a value such as 'X' is kept.
          column.Expression = _
          "iif(isnull(parent(fk_anagrafiche_documenti).partitaiva,'')='' ," & _
          "parent(fk_anagrafiche_documenti).codicefiscale, " & _
          "parent(fk_anagrafiche_documenti).partitaiva)"
          dv.Table.Columns.Add(column)

        Case Is = "Tributi"
          column = New DataColumn
          column.ColumnName = "Nome"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(fk_modellif24_tributi).nome"
          dv.Table.Columns.Add(column)

        Case Is = "IndirizziClientiSedeOperativa"
          column = New DataColumn
          column.ColumnName = "PartitaIVA"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(fk_Anagrafiche_Indirizzi).PartitaIVA"
          dv.Table.Columns.Add(column)
          column = New DataColumn
          column.ColumnName = "CodiceFiscale"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(fk_Anagrafiche_Indirizzi).CodiceFiscale"
          dv.Table.Columns.Add(column)

        Case Is = "SchedeClienti"
          column = New DataColumn
          column.ColumnName = "PartitaIVA"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(fk_Anagrafiche_SchedeClienti).PartitaIVA"
          dv.Table.Columns.Add(column)
          column = New DataColumn
          column.ColumnName = "CodiceFiscale"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(fk_Anagrafiche_SchedeClienti).CodiceFiscale"
          dv.Table.Columns.Add(column)

        Case Is = "SchedeFornitori"
          column = New DataColumn
          column.ColumnName = "PartitaIVA"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(fk_Anagrafiche_SchedeFornitori).PartitaIVA"
          dv.Table.Columns.Add(column)
          column = New DataColumn
          column.ColumnName = "CodiceFiscale"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(fk_Anagrafiche_SchedeFornitori).CodiceFiscale"
          dv.Table.Columns.Add(column)

        Case Is = "Componenti"
          column = New DataColumn
          column.ColumnName = "CodiceComposto"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(FK_Articoli_Componenti).Codice"
          dv.Table.Columns.Add(column)

          column = New DataColumn
          column.ColumnName = "CodiceComponente"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(FK_Componenti_Componenti).Codice"
          dv.Table.Columns.Add(column)

          ' VeroCodice names the two columns above, so it must be added after them; codes 'A1' and
          ' 'B2' give 'A1 B2'.
          column = New DataColumn
          column.ColumnName = "VeroCodice"
          column.DataType = GetType(String)
          column.Expression = _
          "CodiceComposto + ' ' + CodiceComponente"
          dv.Table.Columns.Add(column)

        Case Is = "ModelliContabiliDettagli"
          column = New DataColumn
          column.ColumnName = "CodiceModello"
          column.DataType = GetType(String)
          column.Expression = _
          "parent(FK_ModelliContabili_ModelliContabiliDettagli).Codice"
          dv.Table.Columns.Add(column)
      End Select
    End Sub

    ''' <summary>
    ''' Returns the destination view for the table, filled from all its source tables. Source tables
    ''' are merged in their listed order, and a later row that finds the same destination row
    ''' overwrites the columns it sets.
    ''' </summary>
    Private Function MergeSourceTables(ByVal table As Table) As DataProvider.ADataView

      Dim source As SourceTable
      Dim drv As DataRowView

      Dim dv As DataView = LanterexDataView(table)
      ' This runs before the null check, so every key SetColumn handles must also be handled by
      ' LanterexDataView.
      Me.SetColumn(dv, table.Key)

      If dv IsNot Nothing Then
        For Each source In table.SourceTables
          RaiseEvent MergingSourceTable(Me, New SourceTableEventArgs(source))

          ' Each source row is committed by UpdateLanterexRow before the next one is searched, so
          ' a repeated identity later in the same source finds the row added earlier instead of
          ' adding another.
          For Each row As DataRow In source.DataTable.Rows
            drv = Me.GetDestinationRow(dv, source, row, table)
            If drv IsNot Nothing Then
              Me.UpdateLanterexRow(drv, source, row)
            End If
          Next row

          RaiseEvent SourceTableMergeComplete(Me, New SourceTableEventArgs(source))
        Next
      End If

      Return dv
    End Function

    ''' <summary>
    ''' Fills one destination row from one source row, column by column, in order of priority:
    ''' explicit values, then mappings, then a same-named source column. Read-only columns and Id
    ''' are never filled by the column loop. Afterwards it records the destination Id against the
    ''' source primary key.
    ''' </summary>
    Private Sub UpdateLanterexRow(ByVal lanterexRow As DataRowView, ByVal sourceTable As SourceTable, ByVal sourceRow As DataRow)
      Dim columnuset As Boolean
      Dim x
      Dim y As Integer
      Dim mapped As Boolean

      lanterexRow.BeginEdit()
      ' This first pass sets every matching column, Id included, with "Now" as the full current
      ' date and time; the pass below sets the writable non-Id columns again, and its value wins
      ' for them.
      For Each v As ExplicitValue In sourceTable.ExplicitValues
        If lanterexRow.Row.Table.Columns.Contains(v.Field) Then
          If v.Value = "Now" Then
            lanterexRow(v.Field) = System.DateTime.Now
          Else
            lanterexRow(v.Field) = v.Value
          End If
        End If
      Next

      For Each col As DataColumn In lanterexRow.Row.Table.Columns
        If Not col.ReadOnly AndAlso col.ColumnName <> "Id" Then

          mapped = False

          For Each v As ExplicitValue In sourceTable.ExplicitValues
            If v.Field = col.ColumnName Then
              ' Here "Now" is written as the short date string, so these columns get today's date
              ' without the time of day.
              If v.Value = "Now" Then
                lanterexRow(col.ColumnName) = System.DateTime.Now.ToShortDateString
              Else
                lanterexRow(col.ColumnName) = v.Value
              End If
              mapped = True
              Exit For
            End If
          Next v

          If Not mapped Then
            ' Per riga vedo se c'è il mapping
            columnuset = False
            ' Among single-field mappings, only the first one naming this column is applied. A
            ' split mapping can also match, and its match does not end this loop, so a later
            ' mapping naming the same column writes over it.
            For Each mapping As Mapping In sourceTable.Mappings

              If mapping.DestinationFields.Count = 1 Then
                If mapping.DestinationFields(1) = col.ColumnName Then
                  x = sourceRow(mapping.SourceField)

                  ' NullableValue is compared as text: with NullableValue "0", a source 0 or "0"
                  ' is stored as null.
                  If x Is DBNull.Value OrElse mapping.NullableValue = x.ToString Then
                    lanterexRow(col.ColumnName) = DBNull.Value

                  ElseIf mapping.ParentTable = "" Then

                    ' A value table takes priority over a conversion factor, and when no entry
                    ' matches, the source value is kept unchanged. With factor 0.01 a source 1500
                    ' becomes 15.
                    If mapping.Values.Count > 0 Then
                      For Each val As Value In mapping.Values
                        If val.SourceValue = x Then
                          x = val.DestinationValue
                          Exit For
                        End If
                      Next val
                    ElseIf mapping.ConversionFactor IsNot DBNull.Value Then
                      x = CDec(x) * CDec(mapping.ConversionFactor)
                    End If
                    lanterexRow(col.ColumnName) = x
                  Else
                    mapped = False

                    ' Searches every table's source tables for the one keyed as the mapping's
                    ' parent. If none has that key, the column is left unchanged yet counted as
                    ' set, so the same-named fallback below does not run.
                    For Each t As Table In mApp.Tables
                      For Each s As SourceTable In t.SourceTables
                        If s.Key = mapping.ParentTable Then
                          mapped = True
                          ' The mapped source value is looked up directly, whether or not it is a
                          ' string. A key missing from
                          ' the hashtable, including one whose parent has not been imported yet,
                          ' gives DBNull.
                          If Not TypeOf (sourceRow(mapping.SourceField)) Is String Then
                            If s.Hashtable(sourceRow(mapping.SourceField)) IsNot Nothing Then
                              lanterexRow(col.ColumnName) = s.Hashtable(sourceRow(mapping.SourceField))
                            Else
                              lanterexRow(col.ColumnName) = DBNull.Value
                            End If
                          Else
                            If s.Hashtable(sourceRow(mapping.SourceField)) IsNot Nothing Then
                              lanterexRow(col.ColumnName) = s.Hashtable(sourceRow(mapping.SourceField))
                            Else
                              lanterexRow(col.ColumnName) = DBNull.Value
                            End If
                          End If
                          Exit For
                        End If
                      Next
                      If mapped Then
                        Exit For
                      End If
                    Next

                  End If
                  columnuset = True
                  Exit For
                End If
              Else
                Dim i As Short = mapping.DestinationFields.Count
                x = sourceRow(mapping.SourceField)
                ' Splits one source string into equal pieces, one per destination field. The
                ' Double quotient is rounded to even when stored in an Integer. Length 10 over 3
                ' fields gives 3, so the pieces are characters 1-3, 4-6 and 7-9, and the tenth is
                ' dropped. Length 11 over 2 gives 6, so the pieces are 1-6 and 7-11. A null, or a
                ' length of at most half the field count, gives 0, and no field is set.
                y = If(IsDBNull(x), 0, Len(x)) / i

                If y > 0 Then
                  Dim idx As Short = 1
                  For Each param As String In mapping.DestinationFields
                    If col.ColumnName = param Then
                      lanterexRow(col.ColumnName) = Mid(CStr(x), (idx - 1) * y + 1, y)
                      columnuset = True
                      Exit For
                    End If
                    idx += 1
                  Next param
                End If
              End If
            Next mapping
          End If
          ' The fallback copies a same-named source column only when no explicit value or mapping
          ' handled this column; an empty string becomes null.
          If Not (columnuset) AndAlso Not (mapped) AndAlso sourceRow.Table.Columns.Contains(col.ColumnName) Then
            If TypeOf sourceRow(col.ColumnName) Is String AndAlso _
                sourceRow(col.ColumnName) = "" Then
              lanterexRow(col.ColumnName) = DBNull.Value
            Else
              lanterexRow(col.ColumnName) = sourceRow(col.ColumnName)
            End If
          End If
        End If
      Next col

      ' Parent mappings in later tables read this entry to turn this source key into the
      ' destination Id. For a row from AddNew, the Id is read before EndEdit commits the row. A
      ' second source row with the same primary key replaces the entry.
      sourceTable.Hashtable(sourceRow(sourceTable.PrimaryKey)) = lanterexRow("Id")

      ' Only an InvalidConstraintException on ModelliContabiliDettagli is retried, once, with
      ' Conto cleared. Other exceptions are rethrown and not retried. The hashtable entry is
      ' already written either way.
      Try
        lanterexRow.EndEdit()

      Catch ex As Exception
        If sourceTable.Key = "ModelliContabiliDettagli" AndAlso _
            ex.GetType Is GetType(InvalidConstraintException) Then
          lanterexRow("Conto") = DBNull.Value
          lanterexRow.EndEdit()
        Else
          Throw
        End If
      End Try
    End Sub

    ''' <summary>
    ''' Finds the destination row that matches the source row on its identity fields, or adds a new
    ''' one. The source identity fields name source columns and the table's identity fields the
    ''' matching destination columns, paired by position in 1-based collections.
    ''' </summary>
    Private Function GetDestinationRow(ByVal lanterexDataView As DataProvider.ADataView, ByVal sourceTable As SourceTable, ByVal sourceRow As DataRow, ByVal table As Table) As DataRowView
      Dim drv As DataRowView
      Dim idx As Integer
      Dim sort As String
      ' Sized to the identity count; with zero fields it is empty, and Case Else adds a row
      ' without using it.
      Dim findVals(sourceTable.IdentityFields.Count - 1)
      Select Case sourceTable.IdentityFields.Count
        Case Is = 1
          ' With one field, a null or empty key adds a new row without searching, and the source
          ' row is left as it is.
          If sourceRow.Item(sourceTable.IdentityFields(1)) IsNot DBNull.Value AndAlso _
             sourceRow.Item(sourceTable.IdentityFields(1)).ToString <> "" Then
            sort = CStr(table.IdentityFields(1))
            findVals(0) = sourceRow.Item(sourceTable.IdentityFields(1))
          Else
            drv = lanterexDataView.AddNew
            Return drv
          End If
        Case Is = 2
          ' With two to four fields, empty strings in the source row itself are set to null, so
          ' later steps, including the fallback copy in UpdateLanterexRow, see null there. A row
          ' is added unsearched only when every field is null; otherwise nulls take part in the
          ' search, so ("", "ABC") searches for (null, "ABC").
          If sourceRow.Item(sourceTable.IdentityFields(1)) IsNot DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(1)).ToString = "" Then
            sourceRow.Item(sourceTable.IdentityFields(1)) = DBNull.Value
          End If
          If sourceRow.Item(sourceTable.IdentityFields(2)) IsNot DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(2)).ToString = "" Then
            sourceRow.Item(sourceTable.IdentityFields(2)) = DBNull.Value
          End If
          If sourceRow.Item(sourceTable.IdentityFields(1)) Is DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(2)) Is DBNull.Value Then
            drv = lanterexDataView.AddNew
            Return drv
          Else
            sort = table.IdentityFields(1) & ", " & _
                   table.IdentityFields(2)
            findVals(0) = sourceRow.Item(sourceTable.IdentityFields(1))
            findVals(1) = sourceRow.Item(sourceTable.IdentityFields(2))
          End If
        Case Is = 3
          If sourceRow.Item(sourceTable.IdentityFields(1)) IsNot DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(1)).ToString = "" Then
            sourceRow.Item(sourceTable.IdentityFields(1)) = DBNull.Value
          End If
          If sourceRow.Item(sourceTable.IdentityFields(2)) IsNot DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(2)).ToString = "" Then
            sourceRow.Item(sourceTable.IdentityFields(2)) = DBNull.Value
          End If
          If sourceRow.Item(sourceTable.IdentityFields(3)) IsNot DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(3)).ToString = "" Then
            sourceRow.Item(sourceTable.IdentityFields(3)) = DBNull.Value
          End If
          If sourceRow.Item(sourceTable.IdentityFields(1)) Is DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(2)) Is DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(3)) Is DBNull.Value Then
            drv = lanterexDataView.AddNew
            Return drv
          Else
            sort = table.IdentityFields(1) & ", " & _
                   table.IdentityFields(2) & ", " & _
                   table.IdentityFields(3)
            findVals(0) = sourceRow.Item(sourceTable.IdentityFields(1))
            findVals(1) = sourceRow.Item(sourceTable.IdentityFields(2))
            findVals(2) = sourceRow.Item(sourceTable.IdentityFields(3))
          End If
        Case Is = 4
          If sourceRow.Item(sourceTable.IdentityFields(1)) IsNot DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(1)).ToString = "" Then
            sourceRow.Item(sourceTable.IdentityFields(1)) = DBNull.Value
          End If
          If sourceRow.Item(sourceTable.IdentityFields(2)) IsNot DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(2)).ToString = "" Then
            sourceRow.Item(sourceTable.IdentityFields(2)) = DBNull.Value
          End If
          If sourceRow.Item(sourceTable.IdentityFields(3)) IsNot DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(3)).ToString = "" Then
            sourceRow.Item(sourceTable.IdentityFields(3)) = DBNull.Value
          End If
          If sourceRow.Item(sourceTable.IdentityFields(4)) IsNot DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(4)).ToString = "" Then
            sourceRow.Item(sourceTable.IdentityFields(4)) = DBNull.Value
          End If
          If sourceRow.Item(sourceTable.IdentityFields(1)) Is DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(2)) Is DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(3)) Is DBNull.Value AndAlso _
              sourceRow.Item(sourceTable.IdentityFields(4)) Is DBNull.Value Then
            drv = lanterexDataView.AddNew
            Return drv
          Else
            sort = table.IdentityFields(1) & ", " & _
                   table.IdentityFields(2) & ", " & _
                   table.IdentityFields(3) & ", " & _
                   table.IdentityFields(4)
            findVals(0) = sourceRow.Item(sourceTable.IdentityFields(1))
            findVals(1) = sourceRow.Item(sourceTable.IdentityFields(2))
            findVals(2) = sourceRow.Item(sourceTable.IdentityFields(3))
            findVals(3) = sourceRow.Item(sourceTable.IdentityFields(4))
          End If
        ' Zero identity fields or more than four always give a new row.
        Case Else
          drv = lanterexDataView.AddNew
          Return drv
      End Select

      ' Changing Sort rebuilds the view's index, so it is set only when it differs; consecutive
      ' rows of one source keep the same sort.
      If lanterexDataView.Sort <> sort Then
        lanterexDataView.Sort = sort
      End If

      ' Find gives the position of a row whose sort columns equal findVals in order, or -1, in
      ' which case a new row is added.
      idx = lanterexDataView.Find(findVals)
      If idx <> -1 Then
        drv = lanterexDataView.Item(idx)
      Else
        drv = lanterexDataView.AddNew
      End If
      Return drv
    End Function

    ''' <summary>
    ''' Maps a table key to the provider data for the destination company. Several keys share one
    ''' data key, such as Colori through Colori10, so those tables merge into the same destination
    ''' data and their rows are searched together.
    ''' </summary>
    Private Function LanterexDataView(ByVal table As Table) As DataProvider.ADataView
      Select Case table.Key
        Case Is = "ModalitàPagamento" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.ModalitàPagamento)
        Case Is = "Anagrafiche" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Anagrafiche)
        Case Is = "AnagraficheCapiArea" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Anagrafiche)
        Case Is = "IndirizziClientiSedeOperativa" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Indirizzi)
        Case Is = "IndirizziClientiSedeAltra" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Indirizzi)
        Case Is = "IndirizziFornitoriSedeOperativa" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Indirizzi)
        Case Is = "IndirizziFornitoriSedeAltra" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Indirizzi)
        Case Is = "AreeGeografiche" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.AreeGeografiche)
        Case Is = "Banche" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Banche)
        Case Is = "DistinteRiBa" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.DistinteRiBa)
        Case Is = "Pagamenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Pagamenti)
        Case Is = "Nazioni" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Nazioni)
        Case Is = "CategorieAnagrafiche" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.CategorieAnagrafiche)
        Case Is = "Valute" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Valute)
        Case Is = "ValuteEuro" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Valute)
        Case Is = "Spese" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Spese)
        Case Is = "TipiDocumento" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.TipiDocumento)
        Case Is = "BilancioCEE" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.BilancioCEE)
        Case Is = "Magazzini" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Magazzini)
        Case Is = "CausaliContabili" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.CausaliContabili)
        Case Is = "CausaliIVA" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.CausaliIVA)
        Case Is = "CategorieMerceologiche" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.CategorieMerceologiche)
        Case Is = "GruppiMerceologici" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.GruppiMerceologici)
        Case Is = "CausaliDocumenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.CausaliDocumenti)
        Case Is = "RegistriIva" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.RegistriIva)
        Case Is = "Documenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Documenti)
        Case Is = "Conti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Conti)
        Case Is = "Reparti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Reparti)
        Case Is = "Taglie" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Taglie)
        Case Is = "ModelliContabili" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.ModelliContabili)
        Case Is = "ModelliContabiliDettagli" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.ModelliContabiliDettagli)
        Case Is = "Articoli" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Articoli)
        Case Is = "ArticoliTaglie" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Articoli)
        Case Is = "Componenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Componenti)
        Case Is = "Assegni" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Assegni)
        Case Is = "Colori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Colori2" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Colori3" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Colori4" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Colori5" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Colori6" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Colori7" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Colori8" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Colori9" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Colori10" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Colori)
        Case Is = "Marche" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Marche)
        Case Is = "Produttori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Produttori)
        Case Is = "SchedeClienti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SchedeClienti)
        Case Is = "SchedeFornitori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SchedeFornitori)
        Case Is = "Listini" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Listini)
        Case Is = "SchedeCapiArea" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SchedeFornitori)
        Case Is = "SchedeAgenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SchedeFornitori)
        Case Is = "SchedeVettori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SchedeFornitori)
        Case Is = "ListiniArticoli" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.ListiniArticoli)
        Case Is = "RegistrazioniContabili" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.RegistrazioniContabili)
        Case Is = "Movimenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Movimenti)
        Case Is = "MovimentiTaglie" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Movimenti)
        Case Is = "SpeseImballoDocumenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseTrasportoDocumenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseIncassoDocumenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseAssicurazioneDocumenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseBolliDocumenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseVarieDocumenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseImballoDocumentiFornitori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseTrasportoDocumentiFornitori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseIncassoDocumentiFornitori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseAssicurazioneDocumentiFornitori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseBolliDocumentiFornitori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "SpeseVarieDocumentiFornitori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.SpeseDocumenti)
        Case Is = "ListiniAgenti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.ListiniAgenti)
        Case Is = "RigheClienti" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Righe)
        Case Is = "RigheFornitori" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Righe)
        Case Is = "Scadenze" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Scadenze)
        Case Is = "RegistrazioniContabiliDettagli" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.RegistrazioniContabiliDettagli)
        Case Is = "CastellettoIVA" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.CastellettoIVA)
        Case Is = "Giacenze" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Giacenze)
        Case Is = "GiacenzeTaglie" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Giacenze)
        Case Is = "GiornaleMagazzino" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.GiornaleMagazzino)
        Case Is = "GiornaleMagazzinoTaglie" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.GiornaleMagazzino)
        Case Is = "ModelliF24" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.ModelliF24)
        Case Is = "Tributi" : Return mProvider.GetData(Me.DestinationCompanyId, DataProvider.DataKeys.Tributi)

      End Select
      Return Nothing
    End Function
    ''' <summary>
    ''' Replaces every occurrence of strSearch in strExpression with strReplace. Mode 1 ignores case
    ''' by searching an uppercased copy and cutting the original at the same positions; any other
    ''' mode is a plain case-sensitive Replace. In mode 1, "aXbxc" with "x" and "-" gives "a-b-c".
    ''' In mode 1 strSearch must be non-empty, since an empty search is found at position 0 and the
    ''' text never shrinks.
    ''' </summary>
    Public Function CReplace(ByVal strExpression As String, _
                             ByVal strSearch As String, _
                             ByVal strReplace As String, _
                             ByVal intMode As Integer) As String

      Dim workStr As String
      Dim strResult As String
      Dim tempStr As String
      Dim position As Long

      If intMode = 1 Then 'Alpha
        workStr = ""
        strSearch = strSearch.ToUpper
        tempStr = strExpression.ToUpper
        position = tempStr.IndexOf(strSearch)
        ' Each match appends the text before it plus the replacement, then both strings drop
        ' everything up to the end of the match, so inserted text is never searched again.
        While position >= 0
          workStr = workStr & strExpression.Substring(0, position) & strReplace
          strExpression = strExpression.Substring(position + strSearch.Length)
          tempStr = tempStr.Substring(position + strSearch.Length)
          position = tempStr.IndexOf(strSearch)
        End While

        workStr = workStr & strExpression
      Else
        workStr = strExpression.Replace(strSearch, strReplace)
      End If

      strResult = workStr
      CReplace = strResult
    End Function

    ''' <summary>
    ''' Copies one print project file into the company's Print Projects folder, with field names
    ''' rewritten by its mappings, under the Id of a new Stampe row. When the file is missing,
    ''' nothing is written and no row is added. Import saves the row afterwards.
    ''' </summary>
    Private Sub ImportPrint(ByVal print As Print)

      Dim i As Short
      Dim buffer As String
      Dim reader As StreamReader
      Dim s As StringBuilder
      Dim tables() As String
      Dim table As String
      Dim idx As Short

      RaiseEvent ImportingPrint(Me, New PrintEventArgs(print))

      Dim fileName As String = IO.Path.Combine(print.Application.PrintsPath, print.A3File)

      If File.Exists(fileName) Then

        ' ISO-8859-1 maps each byte to one character, so the stream length in bytes is also the
        ' character count used as the builder's capacity, and the file is written back in the same
        ' encoding.
        reader = New StreamReader(fileName, System.Text.Encoding.GetEncoding("iso-8859-1"))

        If Not reader Is Nothing Then
          s = New StringBuilder(reader.ReadToEnd(), CInt(reader.BaseStream.Length))
          reader.Close()
          buffer = s.ToString()

          table = ""
          For Each d As PrintMapping In print.Mappings

            If d.Ignore <> "" Then

              ' Ignore is a comma list of texts to protect from this mapping; a single quote in an
              ' entry stands for a double quote in the file, so 'Nome' protects "Nome" together
              ' with its quotes.
              tables = d.Ignore.Split(","c)
              idx = 0
              For Each param As String In tables

                If param.IndexOf("'") >= 0 Then
                  table = param.Replace("'", """")
                Else
                  table = param
                End If

                If table <> "" Then
                  ' Each protected text is swapped for a numbered placeholder before the
                  ' substitution. Empty entries are skipped, which also keeps CReplace's search
                  ' non-empty, but they still use up a number.
                  buffer = Me.CReplace(buffer, table, "HURU!HURU!" + idx.ToString(), 1)
                End If
                idx += 1
              Next param

            End If

            ' Mappings run in list order, each on the result of the one before, so a later mapping
            ' can rewrite text an earlier one produced.
            buffer = Me.CReplace(buffer, d.SourceField, d.DestinationField, 1)

            If d.Ignore <> "" Then

              ' Placeholders are restored from the highest number down: placeholder 1 is a prefix
              ' of placeholder 10, so restoring 1 first would break 10 through 19.
              For i = tables.Length - 1 To 0 Step -1

                If tables(i).IndexOf("'") >= 0 Then
                  table = tables(i).Replace("'", """")
                Else
                  table = tables(i)
                End If

                buffer = Me.CReplace(buffer, "HURU!HURU!" + i.ToString(), table, 1)
              Next i

            End If


          Next d

          ' The new Stampe row has its Id on creation, and that Id names the copied file.
          Dim row As DataRowView = mProvider.GetData(DataProvider.DataKeys.Stampe).AddNew

          row("Nome") = print.Name
          row("FeatureTag") = print.FeatureTag
          row("Tipo") = print.PrintMode
          row("FeatureNome") = print.FeatureName


          Dim id As Integer = CInt(row("Id"))

          row.EndEdit()

          Dim ext As String = ""
          ' The two list modes get .lst, the label mode .lbl, and any other mode no extension.
          If print.PrintMode = MA.Filesystem.File.PrintProject.PrintProjectType.displayList OrElse _
             print.PrintMode = MA.Filesystem.File.PrintProject.PrintProjectType.printList Then
            ext = ".lst"

          ElseIf print.PrintMode = MA.Filesystem.File.PrintProject.PrintProjectType.labelList Then
            ext = ".lbl"
          End If

          ' The folder sits under the database path, in a subfolder named after the provider's
          ' ActiveCompanyId; StreamWriter does not create folders, so Print Projects must already
          ' exist.
          Dim printPath As String = Path.Combine(Path.Combine(mProvider.DatabasePath, _
                                            Me.DataProvider.ActiveCompanyId.ToString()), _
                                            "Print Projects\" + id.ToString() + ext)

          ' Overwrites any file already at that path, and WriteLine adds a line break after the
          ' buffer.
          Dim writer As New StreamWriter(printPath, False, System.Text.Encoding.GetEncoding("iso-8859-1"))

          writer.WriteLine(buffer)

          writer.Close()

          RaiseEvent PrintImportComplete(Me, New PrintEventArgs(print))
        End If
      End If
    End Sub

#End Region

  End Class
End Namespace
