' Defines a fixed catalog of groupings with the columns each may show, and builds up to three
' nested summary tables of document lines for statistics. Raggruppamenti fills two related tables
' once, in its shared constructor, and exposes groups and their child columns. Statistica needs
' StatisticaRow set first; ComputeRawTable then filters the line view by the period and type of
' that row and refills the raw statistics table. Elabora reshapes table1..table3 from Gruppo1..3
' and ColonneGruppo1..3 through AdjustTablesSchema. It then walks the given grid rows once,
' opening a new row at a level whenever that level's group value changes and summing quantities
' and amounts into the current row otherwise.
Imports Lanterex.Data
Imports Lanterex.Tools
Imports Lanterex.Print
Imports Janus.Windows.GridEX

Namespace Statistiche
    ''' <summary>
    ''' Catalog of groups, each with a display label (FriendlyNome) and a column name (Nome), linked
    ''' to the columns that can be shown beside it; all data lives in shared tables built once per
    ''' process.
    ''' </summary>
    Friend Class Raggruppamenti
        ''' <summary>
        ''' Both tables must belong to this DataSet, because a relation can only link tables of the
        ''' same DataSet.
        ''' </summary>
        Private Shared mDataSet As New DataSet
        Private Shared tabellaGruppi As DataTable
        Private Shared tabellaColonne As DataTable

        ''' <summary>
        ''' Builds the schema before loading data: both tables get an auto-increment Id from 1 as
        ''' primary key. The relation is added with createConstraints False, so it only links rows
        ''' and imposes no foreign-key rule on IdGruppo.
        ''' </summary>
        Shared Sub New()
            Dim pks(0) As DataColumn
            Dim pk As DataColumn

            tabellaGruppi = New DataTable
            With tabellaGruppi
                .TableName = "Raggruppamenti"
                pk = New DataColumn
                pk.ColumnName = "Id"
                pk.DataType = GetType(System.Int32)
                pk.AutoIncrement = True
                pk.AutoIncrementSeed = 1
                pk.Unique = True
                .Columns.Add(pk)
                pks(0) = pk
                .PrimaryKey = pks
                .Columns.Add("Nome", GetType(String))
                .Columns.Add("FriendlyNome", GetType(String))
            End With
            mDataSet.Tables.Add(tabellaGruppi)

            tabellaColonne = New DataTable
            With tabellaColonne
                .TableName = "Colonne"
                pk = New DataColumn
                pk.ColumnName = "Id"
                pk.DataType = GetType(System.Int32)
                pk.AutoIncrement = True
                pk.AutoIncrementSeed = 1
                pk.Unique = True
                .Columns.Add(pk)
                pks(0) = pk
                .PrimaryKey = pks
                .Columns.Add("IdGruppo", GetType(Int32))
                .Columns.Add("Nome", GetType(String))
                .Columns.Add("FriendlyNome", GetType(String))
            End With
            mDataSet.Tables.Add(tabellaColonne)

            tabellaGruppi.ChildRelations.Add("Gruppi_Colonne", tabellaGruppi.Columns("Id"), tabellaColonne.Columns("IdGruppo"), False)

            ' Runs last because AddGruppo and AddColonna need the columns and the relation already
            ' in place.
            Dati()
        End Sub

        Private Shared Sub Dati()
            tabellaGruppi.Rows.Clear()

            ' Each AddGruppo returns the new group's Id, and the AddColonna calls that follow pass
            ' it as IdGruppo, so those columns become children of that group.
            Dim id As Int32 = AddGruppo("Agente")
            AddColonna("Indirizzo", "Indirizzoagente", id)
            AddColonna("Località", "Localitàagente", id)
            AddColonna("Provincia", "Provinciaagente", id)
            AddColonna("Cap", "CAPagente", id)
            AddColonna("Area", "Areaagente", id)

            id = AddGruppo("Codice articolo", "CodiceArticolo")
            AddColonna("Magazzino", id)
            AddColonna("Unità di minura", "Unitàmisura", id)
            AddColonna("Descrizione", "Descrizionearticolo", id)
            AddColonna("Produttore", id)
            AddColonna("Marca", id)
            AddColonna("Gruppo", "Gruppoarticolo", id)
            AddColonna("Categoria", "Categoriaarticolo", id)

            id = AddGruppo("Descrizione articolo", "DescrizioneArticolo")
            AddColonna("Magazzino", id)
            AddColonna("Unità di misura", "Unitàmisura", id)
            AddColonna("Codice", "Codicearticolo", id)
            AddColonna("Produttore", id)
            AddColonna("Marca", id)
            AddColonna("Gruppo", "Gruppoarticolo", id)
            AddColonna("Categoria", "Categoriaarticolo", id)

            id = AddGruppo("Data documento", "DataDocumento")
            AddColonna("Numero documento", "Numerodocumento", id)
            AddColonna("Ragione sociale cli/for", "Ragionesociale", id)
            AddColonna("Provincia cli/for", "Provincia", id)
            AddColonna("Località cli/for", "Località", id)

            id = AddGruppo("Numero documento", "NumeroDocumento")
            AddColonna("Data documento", "Datadocumento", id)
            AddColonna("Ragione sociale cli/for", "Ragionesociale", id)
            AddColonna("Provincia cli/for", "Provincia", id)
            AddColonna("Località cli/for", "Località", id)

            id = AddGruppo("Ragione sociale cli/for", "RagioneSociale")
            AddColonna("Indirizzo cli/for", "Indirizzo", id)
            AddColonna("CAP cli/for", "CAP", id)
            AddColonna("Provincia cli/for", "Provincia", id)
            AddColonna("Località cli/for", "Località", id)
            AddColonna("Email cli/for", "Email", id)
            AddColonna("Telefono cli/for", "Telefono", id)
            AddColonna("Categoria cli/for", "CategoriaAnagrafica", id)
            AddColonna("Area geografica cli/for", "Areageografica", id)
            AddColonna("Nazione cli/for", "Nazione", id)

            ' These groups get no columns, so GetColonne returns an empty array for them.
            id = AddGruppo("Areageografica")
            id = AddGruppo("CategoriaAnagrafica")
            id = AddGruppo("Nazione")

            id = AddGruppo("Categoria articolo", "Categoriaarticolo")
            id = AddGruppo("Gruppo articolo", "Gruppoarticolo")
            id = AddGruppo("Magazzino")
            id = AddGruppo("Marca")
            id = AddGruppo("Produttore")

            id = AddGruppo("Nessun elemento", "Nessuno")
        End Sub

        ''' <summary>
        ''' Adds a group whose column name differs from its label and returns the auto-increment Id
        ''' assigned to the row. On the freshly built table the first call, for Agente, returns 1,
        ''' so its five columns get IdGruppo 1.
        ''' </summary>
        Private Shared Function AddGruppo(ByVal friendlynome As String, ByVal nome As String) As Int32
            Dim row As DataRow

            row = tabellaGruppi.NewRow
            row("Nome") = nome
            row("FriendlyNome") = friendlynome
            tabellaGruppi.Rows.Add(row)
            Return CInt(row("Id"))
        End Function

        ''' <summary>
        ''' Overload for groups whose column name equals the label, for example Magazzino stored in
        ''' both Nome and FriendlyNome.
        ''' </summary>
        Private Shared Function AddGruppo(ByVal friendlynome As String) As Int32
            Dim row As DataRow

            row = tabellaGruppi.NewRow
            row("Nome") = friendlynome
            row("FriendlyNome") = friendlynome
            tabellaGruppi.Rows.Add(row)
            Return CInt(row("Id"))
        End Function

        ''' <summary>
        ''' Adds a column row under group idGruppo; the Id is not checked against the group table,
        ''' since the relation has no constraint.
        ''' </summary>
        Private Shared Function AddColonna(ByVal friendlynome As String, ByVal nome As String, ByVal idGruppo As Int32) As Int32
            Dim row As DataRow

            row = tabellaColonne.NewRow
            row("IdGruppo") = idGruppo
            row("Nome") = nome
            row("FriendlyNome") = friendlynome
            tabellaColonne.Rows.Add(row)
            Return CInt(row("Id"))
        End Function

        ''' <summary>
        ''' Overload for columns whose name equals the label, as for Marca or Produttore.
        ''' </summary>
        Private Shared Function AddColonna(ByVal friendlynome As String, ByVal idGruppo As Int32) As Int32
            Dim row As DataRow

            row = tabellaColonne.NewRow
            row("IdGruppo") = idGruppo
            row("Nome") = friendlynome
            row("FriendlyNome") = friendlynome
            tabellaColonne.Rows.Add(row)
            Return CInt(row("Id"))
        End Function

        ''' <summary>
        ''' Instance property over the shared table, so every instance sees the same rows, but
        ''' callers must create a Raggruppamenti to reach it.
        ''' </summary>
        Public ReadOnly Property Gruppi() As DataTable
            Get
                Return tabellaGruppi
            End Get
        End Property

        ''' <summary>
        ''' Follows Gruppi_Colonne from a group row to the column rows whose IdGruppo equals its Id;
        ''' the row must come from the Gruppi table, the relation's parent.
        ''' </summary>
        Public Function GetColonne(ByVal gruppo As DataRow) As DataRow()
            Return gruppo.GetChildRows("Gruppi_Colonne")
        End Function
    End Class

    ''' <summary>
    ''' Shared state and logic for one statistic at a time: the definition row, the raw line table
    ''' and three summary levels reused on every call.
    ''' </summary>
    Friend Class Statistica
        ''' <summary>
        ''' Line view obtained once at type initialization; RetrieveData replaces its RowFilter on
        ''' each run.
        ''' </summary>
        Private Shared righe As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Righe)
        ''' <summary>
        ''' Raw per-line statistics table, Nothing until ComputeRawTable runs.
        ''' </summary>
        Private Shared righeStat As companyDataSet.RigheStatisticheDataTable
        Private Shared elencoTipologie As New Tipologie

        ''' <summary>
        ''' Statistic definition row; its TipoStatistica, InizioPeriodo and FinePeriodo drive
        ''' RetrieveData.
        ''' </summary>
        Private Shared myStatistica As DataRowView
        Private Shared myDataSet As DataSet
        ''' <summary>
        ''' Summary levels; table2 and table3 keep their Id and parent-key columns across schema
        ''' changes, while AdjustTablesSchema rebuilds every other column.
        ''' </summary>
        Private Shared table1 As DataTable, table2 As DataTable, table3 As DataTable

        ''' <summary>
        ''' Gruppo1..3 name the source column each level groups on, empty meaning the level is
        ''' unused, with Gruppo1 required. ColonneGruppo1..3 list extra columns to copy, comma
        ''' separated; each one for a used level must not be Nothing, since AdjustTablesSchema calls
        ''' Split on it.
        ''' </summary>
        Public Shared Gruppo1 As String, ColonneGruppo1 As String
        Public Shared Gruppo2 As String, ColonneGruppo2 As String
        Public Shared Gruppo3 As String, ColonneGruppo3 As String

        ''' <summary>
        ''' Creates the three tables in one DataSet with Id keys and chains them with the
        ''' Table1_Table2 and Table2_Table3 relations, without constraints, so each summary row can
        ''' reach its nested rows.
        ''' </summary>
        Shared Sub New()
            Dim pk As New DataColumn
            Dim pks(1) As DataColumn

            pk = NewIdCol()
            pks(0) = pk
            table1 = New DataTable
            table1.Columns.Add(pk)
            table1.PrimaryKey = pks

            pk = NewIdCol()
            pks(0) = pk
            table2 = New DataTable
            table2.Columns.Add(pk)
            table2.Columns.Add("IdTable1", GetType(Int32))
            table2.PrimaryKey = pks

            pk = NewIdCol()
            pks(0) = pk
            table3 = New DataTable
            table3.Columns.Add(pk)
            table3.Columns.Add("IdTable2", GetType(Int32))
            table3.PrimaryKey = pks

            myDataSet = New DataSet
            myDataSet.Tables.Add(table1)
            myDataSet.Tables.Add(table2)
            myDataSet.Tables.Add(table3)

            table1.ChildRelations.Add("Table1_Table2", table1.Columns("Id"), table2.Columns("IdTable1"), False)
            table2.ChildRelations.Add("Table2_Table3", table2.Columns("Id"), table3.Columns("IdTable2"), False)
        End Sub

        ''' <summary>
        ''' Adds two possibly null values, treating DBNull as missing: Somma(DBNull, 5) gives 5,
        ''' Somma(3, DBNull) gives 3 and Somma(3, 5) gives 8 through late-bound addition on Object.
        ''' </summary>
        Private Shared Function Somma(ByVal totale As Object, ByVal valore As Object) As Object
            If IsDBNull(valore) Then
                Return totale
            End If
            If IsDBNull(totale) Then
                Return valore
            End If
            Return totale + valore
        End Function

        ''' <summary>
        ''' No DataType is given; setting AutoIncrement turns the column into Int32, and it counts
        ''' from 1.
        ''' </summary>
        Private Shared Function NewIdCol() As DataColumn
            Dim pk As New DataColumn

            pk.ColumnName = "Id"
            pk.AutoIncrementSeed = 1
            pk.AutoIncrement = True
            pk.Unique = True
            Return pk
        End Function

        Public Shared Property StatisticaRow() As DataRowView
            Get
                Return myStatistica
            End Get
            Set(value As DataRowView)
                myStatistica = value
            End Set
        End Property

        Public Shared ReadOnly Property RawTable() As companyDataSet.RigheStatisticheDataTable
            Get
                Return righeStat
            End Get
        End Property

        ''' <summary>
        ''' Requires StatisticaRow. With structureOnly it only makes sure a typed table exists,
        ''' keeping an existing one together with its rows; otherwise it reloads the rows from the
        ''' data.
        ''' </summary>
        Public Shared Sub ComputeRawTable(Optional ByVal structureOnly As Boolean = False)
            If Not myStatistica Is Nothing Then
                If structureOnly Then
                    If righeStat Is Nothing Then
                        righeStat = New companyDataSet.RigheStatisticheDataTable
                    End If
                Else
                    RetrieveData()
                End If
            Else
                Throw New StatisticaPropertyNotSetException
            End If
        End Sub

        ''' <summary>
        ''' Filters the line view by the period and type of the current statistic, then refills the
        ''' shared RigheStatistiche table with one row for each matching line.
        ''' </summary>
        Private Shared Sub RetrieveData()
            Dim tipologia As Tipologie.Tipologia
            Dim filter As String
            Dim dr, row1 As DataRowView, row3 As DataRow, datarow3 As DataRow
            Dim calculatedcols As DataTable

            ' The integer TipoStatistica selects the Tipologia whose optional RowFilter narrows
            ' the lines further.
            tipologia = elencoTipologie(CInt(myStatistica("TipoStatistica")))

            ' Dates go into #...# literals in month/day/year order, which DataView filter
            ' expressions read the same under any culture; the period includes both ends.
            filter = "(DataDocumento >= #" & _
                        Format(myStatistica("InizioPeriodo"), "MM/dd/yyyy") & _
                        "# And DataDocumento <= #" & _
                        Format(myStatistica("FinePeriodo"), "MM/dd/yyyy") & _
                        "#)"

            ' The type's filter is wrapped in parentheses so that an Or inside it cannot escape
            ' the And with the period.
            If tipologia.RowFilter <> "" Then
                filter &= " And (" & tipologia.RowFilter & ")"
            End If

            righe.RowFilter = filter
            ' The table comes from the data provider and is emptied before refilling, so earlier
            ' results are discarded.
            righeStat = CType(GenericTools.DataProvider.GetData(DataProvider.DataKeys.RigheStatistiche).Table, companyDataSet.RigheStatisticheDataTable)
            righeStat.Rows.Clear()

            ' Stores each computed column by ordinal and expression, then blanks the expression so
            ' adding rows does not evaluate it row by row. The loop after the insertions puts
            ' every expression back, and the table then computes them over the new rows.
            calculatedcols = New DataTable
            calculatedcols.Columns.Add("Column", GetType(Integer))
            calculatedcols.Columns.Add("Expression", GetType(String))
            With righeStat
                For Each col As DataColumn In .Columns
                    If Not String.IsNullOrEmpty(col.Expression) Then
                        datarow3 = calculatedcols.NewRow
                        datarow3("Column") = col.Ordinal
                        datarow3("Expression") = col.Expression
                        calculatedcols.Rows.Add(datarow3)
                        col.Expression = ""
                    End If
                Next
            End With

            myDataSet.EnforceConstraints = False
            ' Only IdRiga is written for each row. Every line needs a parent document through
            ' FK_Documenti_Righe, because its IdModello is read directly.
            For Each dr In righe
                '
                ' Per saltare righe stampate su documenti della IVA differita
                ' QUESTO CRITERIO NON e' COERENTE CON
                ' QUELLO USATO PER CREARE DOCUMENTI BOZZA
                ' DI CLIENTI PER FATTURE DI ACCOMPAGNAMENTO
                '
                If dr.Row.GetParentRow("FK_Documenti_Righe")("IdModello") Is DBNull.Value Then
                    row3 = righeStat.NewRow()
                    row3("IdRiga") = dr("Id")
                    righeStat.Rows.Add(row3)
                End If
            Next

            For Each datarow3 In calculatedcols.Rows
                righeStat.Columns(datarow3("Column")).Expression = datarow3("Expression")
            Next
            calculatedcols.Dispose()
            myDataSet.EnforceConstraints = True
        End Sub

        ''' <summary>
        ''' Groups the given grid rows into table1..table3 in one pass and returns table1. Rows must
        ''' arrive ordered so that equal group values are adjacent, because a group only continues
        ''' while its value matches the previous row's. With Gruppo1 values A, A, B, the first A
        ''' adds table1 row 0 (index1 = 0), the second A adds its amounts to row 0, and B adds row
        ''' 1. Columns that are not summed, such as PrezzoNetto, keep the first row's value.
        ''' </summary>
        Public Shared Function Elabora(ByVal rows() As GridEXRow) As DataTable
            Dim row1 As DataRow, rowTable1 As DataRow, row2 As DataRow, row3 As DataRow
            Dim rowAdded As Boolean, rowAdded2 As Boolean
            Dim col As DataColumn
            ' Position of the last row added at each level; AdjustTablesSchema clears the tables,
            ' so these equal Rows.Count - 1.
            Dim index1 As Integer = -1, index2 As Integer = -1, index3 As Integer = -1
            ' Starting markers that real group values are expected to differ from, so the first
            ' grid row opens a new group at every level.
            Dim root As String = "HURU!HURU!HURU!"
            Dim node2 As String = "HURU!HURU!HURU!"
            Dim node3 As String = "HURU!HURU!HURU!"
            Dim value1 As String, value2 As String, value3 As String

            ' Clears old results and rebuilds the columns from the group settings before any row
            ' is copied.
            AdjustTablesSchema()

            For Each gridRow As GridEXRow In rows
                ' Each grid row must be bound to a DataRowView whose row has every column that the
                ' level tables contain.
                row1 = CType(gridRow.DataRow, DataRowView).Row

                rowAdded = False
                rowAdded2 = False

                ' Group values are compared as strings. Dates use the current culture's short
                ' format, so rows with the same day but different times fall in the same group,
                ' and DBNull becomes an empty string.
                If TypeOf row1(Gruppo1) Is Date Then
                    value1 = CDate(row1(Gruppo1)).ToShortDateString
                ElseIf TypeOf row1(Gruppo1) Is String Then
                    value1 = CStr(row1(Gruppo1))
                Else
                    value1 = row1(Gruppo1).ToString
                End If
                If Gruppo2 <> "" Then
                    If TypeOf row1(Gruppo2) Is Date Then
                        value2 = CDate(row1(Gruppo2)).ToShortDateString
                    ElseIf TypeOf row1(Gruppo2) Is String Then
                        value2 = CStr(row1(Gruppo2))
                    Else
                        value2 = row1(Gruppo2).ToString
                    End If
                End If
                If Gruppo3 <> "" Then
                    If TypeOf row1(Gruppo3) Is Date Then
                        value3 = CDate(row1(Gruppo3)).ToShortDateString
                    ElseIf TypeOf row1(Gruppo3) Is String Then
                        value3 = CStr(row1(Gruppo3))
                    Else
                        value3 = row1(Gruppo3).ToString
                    End If
                End If

                ' A changed value opens a new top-level row, copying every column except Id by
                ' name from the source row; otherwise the amounts add into the current row.
                If root <> value1 Then
                    root = value1
                    rowTable1 = table1.NewRow
                    For Each col In table1.Columns
                        If col.ColumnName <> "Id" Then
                            rowTable1(col) = row1(col.ColumnName)
                        End If
                    Next
                    table1.Rows.Add(rowTable1)
                    rowAdded = True
                    index1 += 1
                Else
                    ' BeginEdit and EndEdit make the several column updates a single edit of the
                    ' row.
                    table1.Rows(index1).BeginEdit()

                    If Not IsDBNull(row1("Quantità")) Then
                        table1.Rows(index1)("Quantità") = Somma(table1.Rows(index1)("Quantità"), row1("Quantità"))
                    End If
                    If Not IsDBNull(row1("QuantitàEvasa")) Then
                        table1.Rows(index1)("QuantitàEvasa") = Somma(table1.Rows(index1)("QuantitàEvasa"), row1("QuantitàEvasa"))
                    End If
                    If Not IsDBNull(row1("QuantitàNonEvasa")) Then
                        table1.Rows(index1)("QuantitàNonEvasa") = Somma(table1.Rows(index1)("QuantitàNonEvasa"), row1("QuantitàNonEvasa"))
                    End If

                    If Not IsDBNull(row1("ImportoNetto")) Then
                        table1.Rows(index1)("ImportoNetto") = Somma(table1.Rows(index1)("ImportoNetto"), row1("ImportoNetto"))
                    End If
                    If Not IsDBNull(row1("ImportoEvaso")) Then
                        table1.Rows(index1)("ImportoEvaso") = Somma(table1.Rows(index1)("ImportoEvaso"), row1("ImportoEvaso"))
                    End If
                    If Not IsDBNull(row1("ImportoNonEvaso")) Then
                        table1.Rows(index1)("ImportoNonEvaso") = Somma(table1.Rows(index1)("ImportoNonEvaso"), row1("ImportoNonEvaso"))
                    End If

                    ' The head commission is summed only when the base commission has a value;
                    ' Somma still skips a DBNull head commission.
                    If Not IsDBNull(row1("ImportoProvvigione")) Then
                        table1.Rows(index1)("ImportoProvvigione") = Somma(table1.Rows(index1)("ImportoProvvigione"), row1("ImportoProvvigione"))
                        table1.Rows(index1)("ImportoProvvigioneCapo") = Somma(table1.Rows(index1)("ImportoProvvigioneCapo"), row1("ImportoProvvigioneCapo"))
                    End If

                    table1.Rows(index1).EndEdit()
                End If

                ' A second-level row opens when its value changes or when a new parent was just
                ' opened, so (A,X) followed by (B,X) gives two table2 rows. rowTable1 keeps its
                ' value between iterations, so a continuing parent links to the row created
                ' earlier.
                If Gruppo2 <> "" Then
                    If rowAdded OrElse node2 <> value2 Then
                        node2 = value2
                        row2 = table2.NewRow
                        row2("IdTable1") = rowTable1("Id")
                        For Each col In table2.Columns
                            If col.ColumnName <> "Id" AndAlso col.ColumnName <> "IdTable1" Then
                                row2(col) = row1(col.ColumnName)
                            End If
                        Next
                        table2.Rows.Add(row2)
                        rowAdded2 = True
                        index2 += 1
                    Else
                        table2.Rows(index2).BeginEdit()

                        If Not IsDBNull(row1("Quantità")) Then
                            table2.Rows(index2)("Quantità") = Somma(table2.Rows(index2)("Quantità"), row1("Quantità"))
                        End If
                        If Not IsDBNull(row1("QuantitàEvasa")) Then
                            table2.Rows(index2)("QuantitàEvasa") = Somma(table2.Rows(index2)("QuantitàEvasa"), row1("QuantitàEvasa"))
                        End If
                        If Not IsDBNull(row1("QuantitàNonEvasa")) Then
                            table2.Rows(index2)("QuantitàNonEvasa") = Somma(table2.Rows(index2)("QuantitàNonEvasa"), row1("QuantitàNonEvasa"))
                        End If

                        If Not IsDBNull(row1("ImportoNetto")) Then
                            table2.Rows(index2)("ImportoNetto") = Somma(table2.Rows(index2)("ImportoNetto"), row1("ImportoNetto"))
                        End If
                        If Not IsDBNull(row1("ImportoEvaso")) Then
                            table2.Rows(index2)("ImportoEvaso") = Somma(table2.Rows(index2)("ImportoEvaso"), row1("ImportoEvaso"))
                        End If
                        If Not IsDBNull(row1("ImportoNonEvaso")) Then
                            table2.Rows(index2)("ImportoNonEvaso") = Somma(table2.Rows(index2)("ImportoNonEvaso"), row1("ImportoNonEvaso"))
                        End If

                        If Not IsDBNull(row1("ImportoProvvigione")) Then
                            table2.Rows(index2)("ImportoProvvigione") = Somma(table2.Rows(index2)("ImportoProvvigione"), row1("ImportoProvvigione"))
                            table2.Rows(index2)("ImportoProvvigioneCapo") = Somma(table2.Rows(index2)("ImportoProvvigioneCapo"), row1("ImportoProvvigioneCapo"))
                        End If

                        table2.Rows(index2).EndEdit()
                    End If
                End If

                ' Same rule one level down: a new table3 row starts with every new table2 row and
                ' links to row2, which also carries over between iterations.
                If Gruppo3 <> "" Then
                    If rowAdded2 OrElse node3 <> value3 Then
                        node3 = value3
                        row3 = table3.NewRow
                        row3("IdTable2") = row2("Id")
                        For Each col In table3.Columns
                            If col.ColumnName <> "Id" AndAlso col.ColumnName <> "IdTable2" Then
                                row3(col) = row1(col.ColumnName)
                            End If
                        Next
                        table3.Rows.Add(row3)
                        index3 += 1
                    Else
                        table3.Rows(index3).BeginEdit()

                        If Not IsDBNull(row1("Quantità")) Then
                            table3.Rows(index3)("Quantità") = Somma(table3.Rows(index3)("Quantità"), row1("Quantità"))
                        End If
                        If Not IsDBNull(row1("QuantitàEvasa")) Then
                            table3.Rows(index3)("QuantitàEvasa") = Somma(table3.Rows(index3)("QuantitàEvasa"), row1("QuantitàEvasa"))
                        End If
                        If Not IsDBNull(row1("QuantitàNonEvasa")) Then
                            table3.Rows(index3)("QuantitàNonEvasa") = Somma(table3.Rows(index3)("QuantitàNonEvasa"), row1("QuantitàNonEvasa"))
                        End If

                        If Not IsDBNull(row1("ImportoNetto")) Then
                            table3.Rows(index3)("ImportoNetto") = Somma(table3.Rows(index3)("ImportoNetto"), row1("ImportoNetto"))
                        End If
                        If Not IsDBNull(row1("ImportoEvaso")) Then
                            table3.Rows(index3)("ImportoEvaso") = Somma(table3.Rows(index3)("ImportoEvaso"), row1("ImportoEvaso"))
                        End If
                        If Not IsDBNull(row1("ImportoNonEvaso")) Then
                            table3.Rows(index3)("ImportoNonEvaso") = Somma(table3.Rows(index3)("ImportoNonEvaso"), row1("ImportoNonEvaso"))
                        End If

                        If Not IsDBNull(row1("ImportoProvvigione")) Then
                            table3.Rows(index3)("ImportoProvvigione") = Somma(table3.Rows(index3)("ImportoProvvigione"), row1("ImportoProvvigione"))
                            table3.Rows(index3)("ImportoProvvigioneCapo") = Somma(table3.Rows(index3)("ImportoProvvigioneCapo"), row1("ImportoProvvigioneCapo"))
                        End If

                        table3.Rows(index3).EndEdit()
                    End If
                End If
            Next
            ' table1 belongs to myDataSet, so callers reach the lower levels through the
            ' Table1_Table2 and Table2_Table3 relations.
            Return table1
        End Function

        ''' <summary>
        ''' Rebuilds the three schemas from the group settings and throws when Gruppo1 is empty or
        ''' Nothing. Each table keeps its key columns, then gets the group column and the extra
        ''' columns, all as String, followed by the numeric columns.
        ''' </summary>
        Public Shared Sub AdjustTablesSchema()
            If Gruppo1 = "" Then
                Throw New Gruppo1PropertyNotSetException
            End If

            ' Resetting the lower table names first avoids a duplicate name in the DataSet when
            ' Gruppo1 takes a name still held by table2 or table3; for the same reason Gruppo1,
            ' Gruppo2 and Gruppo3 must differ.
            table2.TableName = "Table2"
            table3.TableName = "Table3"

            table1.Rows.Clear()
            ' Removing from the end down to ordinal 1 leaves only Id, the first column.
            For index As Integer = table1.Columns.Count - 1 To 1 Step -1
                table1.Columns.RemoveAt(index)
            Next
            table1.TableName = Gruppo1
            table1.Columns.Add(Gruppo1, GetType(String))
            ' Empty entries are skipped, so the list "Marca,,Produttore," adds only Marca and
            ' Produttore.
            For Each col_s As String In ColonneGruppo1.Split(","c)
                If col_s <> "" Then
                    table1.Columns.Add(col_s, GetType(String))
                End If
            Next
            AddNumericColumns(table1)

            table2.Rows.Clear()
            ' Stops at ordinal 2 to keep Id and IdTable1, the columns the relations use.
            For index As Integer = table2.Columns.Count - 1 To 2 Step -1
                table2.Columns.RemoveAt(index)
            Next
            If Gruppo2 <> "" Then
                table2.TableName = Gruppo2
                table2.Columns.Add(Gruppo2, GetType(String))
                For Each col_s As String In ColonneGruppo2.Split(","c)
                    If col_s <> "" Then
                        table2.Columns.Add(col_s, GetType(String))
                    End If
                Next
                AddNumericColumns(table2)
            Else
                ' An unused level keeps only its key columns and a neutral name.
                table2.TableName = "Table2"
            End If

            table3.Rows.Clear()
            For index As Integer = table3.Columns.Count - 1 To 2 Step -1
                table3.Columns.RemoveAt(index)
            Next
            If Gruppo3 <> "" Then
                table3.TableName = Gruppo3
                table3.Columns.Add(Gruppo3, GetType(String))
                For Each col_s As String In ColonneGruppo3.Split(","c)
                    If col_s <> "" Then
                        table3.Columns.Add(col_s, GetType(String))
                    End If
                Next
                AddNumericColumns(table3)
            Else
                table3.TableName = "Table3"
            End If

        End Sub

        ''' <summary>
        ''' Adds the measure columns that every used level carries. Elabora copies them from the
        ''' source row by name, so the source needs columns with the same names, and it sums the
        ''' quantities, amounts and commissions into them.
        ''' </summary>
        Private Shared Sub AddNumericColumns(ByVal table As DataTable)
            With table
                .Columns.Add("Quantità", GetType(Double))
                .Columns.Add("QuantitàEvasa", GetType(Decimal))
                .Columns.Add("PrezzoNetto", GetType(Decimal))
                .Columns.Add("ImportoNetto", GetType(Decimal))
                .Columns.Add("Segno", GetType(Decimal))
                .Columns.Add("Provvigione", GetType(Double))
                .Columns.Add("ProvvigioneCapo", GetType(Double))
                .Columns.Add("ImportoProvvigione", GetType(Decimal))
                .Columns.Add("ImportoProvvigioneCapo", GetType(Decimal))
                .Columns.Add("ImportoEvaso", GetType(Decimal))
                .Columns.Add("ImportoNonEvaso", GetType(Decimal))
                .Columns.Add("QuantitàNonEvasa", GetType(Double))

            End With
        End Sub

        ''' <summary>
        ''' Raised by ComputeRawTable when StatisticaRow has not been set.
        ''' </summary>
        Public Class StatisticaPropertyNotSetException
            Inherits ApplicationException

            Public Sub New()
                MyBase.New("Proprietà 'Statistica' non impostata.")
            End Sub

        End Class

        ''' <summary>
        ''' Raised by AdjustTablesSchema, and so by Elabora, when Gruppo1 is empty or Nothing.
        ''' </summary>
        Public Class Gruppo1PropertyNotSetException
            Inherits ApplicationException

            Public Sub New()
                MyBase.New("Proprietà 'Gruppo1' non impostata.")
            End Sub

        End Class

    End Class

End Namespace
