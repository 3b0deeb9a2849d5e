''' <summary>
''' The provider on a real database file: statements, parameters, the data reader and the data
''' adapter with commands built the way DataProvider builds them.
''' </summary>
Public Class TurboDBTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own temporary folder holding a fresh single-file database and one shared
    ''' connection, which the constructor opens and Dispose closes before deleting the folder. The
    ''' constructor creates a Clienti table whose Id is AUTOINC and whose TimeStamp defaults to NOW.
    ''' Tests fill it through Insert (a parameterised statement) or Execute (plain SQL), then read
    ''' it back through a data reader, ExecuteScalar or a data adapter and compare. The order
    ''' matters: the database file must exist before the working connection opens, and the table
    ''' must exist before any test body runs.
    ''' </summary>
    Private ReadOnly m_Folder As String
    Private ReadOnly m_Connection As TurboDBConnection

    Public Sub New()
        ' The GUID in "N" format (32 hex digits, no dashes) makes the folder name unique per test
        ' instance, so parallel or leftover folders never collide.
        m_Folder = Path.Combine(Path.GetTempPath(), "turbodb-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(m_Folder)
        Dim dbFile As String = Path.Combine(m_Folder, "Company.tdbd")

        ' This connection object only creates the file and is never opened; the working connection
        ' below reaches the same file through its connection string.
        Dim creator As New TurboDBConnection(dbFile)
        creator.CreateDatabase(TurboDBDatabaseType.SingleFile)

        m_Connection = New TurboDBConnection
        m_Connection.ConnectionString = "Datasource=" & dbFile & ";Exclusive=False"
        m_Connection.Open()

        ' The password clause is the one Maintenance puts after the table name.
        Execute("CREATE TABLE [Clienti] ENCRYPTION Protection PASSWORD '<TABLE_PASSWORD>' " &
                "([Id] AUTOINC, [Nome] CHAR(40), [Saldo] DOUBLE PRECISION, [Nascita] DATE, " &
                "[Attivo] BOOLEAN, [Note] MEMO, [TimeStamp] TIMESTAMP DEFAULT NOW)")
    End Sub

    ''' <summary>
    ''' Closing first means the database file is no longer in use by this connection when the folder
    ''' and everything in it are deleted recursively.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        m_Connection.Close()
        Directory.Delete(m_Folder, True)
    End Sub

    ''' <summary>
    ''' Returns the number of rows the statement affected; a failing statement surfaces as
    ''' TurboDBException, which the error-code test relies on.
    ''' </summary>
    Private Function Execute(sql As String) As Integer
        Return New TurboDBCommand(sql, m_Connection).ExecuteNonQuery()
    End Function

    ''' <summary>
    ''' The SQL names parameters with a leading colon, but they are added without it; each gets a
    ''' type before its value. Note and TimeStamp are left out, so Note stays null and TimeStamp
    ''' takes its default. Returns 1 for a successful insert.
    ''' </summary>
    Private Function Insert(nome As String, saldo As Double, nascita As Date, attivo As Boolean) As Integer
        Dim cmd As New TurboDBCommand("INSERT INTO [Clienti] ([Nome], [Saldo], [Nascita], [Attivo]) VALUES (:Nome, :Saldo, :Nascita, :Attivo)", m_Connection)
        cmd.Parameters.Add("Nome", TurboDBType.TString)
        cmd.Parameters.Add("Saldo", TurboDBType.TDouble)
        cmd.Parameters.Add("Nascita", TurboDBType.TDateTime)
        cmd.Parameters.Add("Attivo", TurboDBType.TBoolean)
        cmd.Parameters("Nome").Value = nome
        cmd.Parameters("Saldo").Value = saldo
        cmd.Parameters("Nascita").Value = nascita
        cmd.Parameters("Attivo").Value = attivo
        Return cmd.ExecuteNonQuery()
    End Function

    <Fact>
    Public Sub InsertWithParametersAndReadBackThroughTheReader()
        Assert.Equal(1, Insert("Rossi Mario", 1234.5, New Date(1970, 5, 17), True))
        Assert.Equal(1, Insert("Bianchi", -3.25, New Date(1985, 12, 1), False))

        Dim reader As TurboDBDataReader = New TurboDBCommand("SELECT [Id], [Nome], [Saldo], [Nascita], [Attivo], [Note], [TimeStamp] FROM [Clienti] ORDER BY [Id]", m_Connection).ExecuteReader()
        Assert.True(reader.Read())
        ' Ids start at 1 on the new table, so the first Insert is Id 1 and the second Id 2, which
        ' ORDER BY [Id] relies on.
        Assert.Equal(1, reader.GetInt32(0))
        Assert.Equal("Rossi Mario", reader.GetString(1))
        Assert.Equal(1234.5, reader.GetDouble(2))
        Assert.Equal(New Date(1970, 5, 17), reader.GetDateTime(3))
        Assert.True(reader.GetBoolean(4))
        Assert.True(reader.IsDBNull(5))
        ' DEFAULT NOW filled the time stamp of the new record.
        Assert.InRange(reader.GetDateTime(6), Now.AddMinutes(-5), Now.AddMinutes(5))
        Assert.True(reader.Read())
        Assert.Equal(2, reader.GetInt32(0))
        ' The indexer by name returns Object, which Assert.Equal compares with the string.
        Assert.Equal("Bianchi", reader("Nome"))
        Assert.False(reader.GetBoolean(4))
        Assert.False(reader.Read())
        reader.Close()
    End Sub

    <Fact>
    Public Sub NullFlagIsReadAgainOnTheNextRow()
        ' Row one has a null Note and row two a value; the test checks that row one's null flag
        ' does not carry over when the reader moves on.
        Insert("Senza note", 1, New Date(2001, 1, 1), True)
        Execute("INSERT INTO [Clienti] ([Nome], [Note]) VALUES ('Con note', 'Da richiamare')")

        Dim reader As TurboDBDataReader = New TurboDBCommand("SELECT [Nome], [Note] FROM [Clienti] ORDER BY [Id]", m_Connection).ExecuteReader()
        Assert.True(reader.Read())
        Assert.True(reader.IsDBNull(1))
        Assert.True(reader.Read())
        Assert.False(reader.IsDBNull(1))
        Assert.Equal("Da richiamare", reader.GetString(1))
        reader.Close()
    End Sub

    <Fact>
    Public Sub AdapterFillsAndWritesBackInsertsUpdatesAndDeletes()
        Insert("Rossi", 10, New Date(2001, 1, 1), True)
        Insert("Verdi", 20, New Date(2002, 2, 2), True)
        Insert("Neri", 30, New Date(2003, 3, 3), False)

        Dim ds As New DataSet
        Dim da As New TurboDBDataAdapter("SELECT * FROM [Clienti]", m_Connection)
        ' AddWithKey makes Fill read key information, so the table gets a primary key and
        ' Rows.Find works.
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey
        da.Fill(ds, "Clienti")
        Dim table As DataTable = ds.Tables("Clienti")
        Assert.Equal(3, table.Rows.Count)
        ' The AUTOINC field is the key, so rows can be found by Id.
        Assert.Equal("Id", table.PrimaryKey(0).ColumnName)
        Assert.Equal("Verdi", table.Rows.Find(2)("Nome"))

        ' Commands as DataProvider.InitializeDataAdapter builds them.
        da.DeleteCommand = New TurboDBCommand("DELETE FROM [Clienti] WHERE ([Id] = :Id)", m_Connection)
        ' Parameters.Add returns the new parameter's index, used to reach it and set SourceColumn,
        ' which binds the parameter to that row column when Update runs.
        da.DeleteCommand.Parameters(da.DeleteCommand.Parameters.Add("Id", TurboDBType.TInt32)).SourceColumn = "Id"
        da.InsertCommand = New TurboDBCommand("INSERT INTO [Clienti] ([Id], [Nome], [Saldo]) VALUES (:p1, :p2, :p3)", m_Connection)
        da.InsertCommand.Parameters(da.InsertCommand.Parameters.Add("p1", TurboDBType.TInt32)).SourceColumn = "Id"
        da.InsertCommand.Parameters(da.InsertCommand.Parameters.Add("p2", TurboDBType.TString)).SourceColumn = "Nome"
        da.InsertCommand.Parameters(da.InsertCommand.Parameters.Add("p3", TurboDBType.TDouble)).SourceColumn = "Saldo"
        da.UpdateCommand = New TurboDBCommand("UPDATE [Clienti] SET [Nome]=:p1, [Saldo]=:p2 WHERE [Id]=:IdOriginal", m_Connection)
        da.UpdateCommand.Parameters(da.UpdateCommand.Parameters.Add("p1", TurboDBType.TString)).SourceColumn = "Nome"
        da.UpdateCommand.Parameters(da.UpdateCommand.Parameters.Add("p2", TurboDBType.TDouble)).SourceColumn = "Saldo"
        ' The Id is never changed, so the row's current Id matches the stored record the WHERE
        ' clause must find.
        da.UpdateCommand.Parameters(da.UpdateCommand.Parameters.Add("IdOriginal", TurboDBType.TInt32)).SourceColumn = "Id"

        Dim updated As New List(Of StatementType)
        AddHandler da.RowUpdated, Sub(sender As Object, e As System.Data.Common.RowUpdatedEventArgs) updated.Add(e.StatementType)

        ' Three changes follow: one modified row, one deleted, one added. Update runs one command
        ' per changed row, hence 3 rows affected and three RowUpdated events.
        table.Rows.Find(1)("Nome") = "Rossi Mario"
        table.Rows.Find(1)("Saldo") = 11.5
        table.Rows.Find(3).Delete()
        Dim added As DataRow = table.NewRow()
        ' The explicit Id 10 is written by InsertCommand itself; on reread it comes third after
        ' Ids 1 and 2, since Id 3 was deleted.
        added("Id") = 10
        added("Nome") = "Gialli"
        added("Saldo") = 0.75
        table.Rows.Add(added)
        Assert.Equal(3, da.Update(table))
        Assert.Equal(3, updated.Count)

        Dim check As New DataTable
        Dim reread As New TurboDBDataAdapter("SELECT [Id], [Nome], [Saldo] FROM [Clienti] ORDER BY [Id]", m_Connection)
        reread.Fill(check)
        Assert.Equal(3, check.Rows.Count)
        Assert.Equal("Rossi Mario", check.Rows(0)("Nome"))
        Assert.Equal(11.5, check.Rows(0)("Saldo"))
        Assert.Equal("Verdi", check.Rows(1)("Nome"))
        Assert.Equal(10, check.Rows(2)("Id"))
        Assert.Equal("Gialli", check.Rows(2)("Nome"))
    End Sub

    <Fact>
    Public Sub FailingStatementsRaiseTurboDBExceptionWithTheirCodes()
        ' A misspelled keyword; only the sign of the code is checked.
        Dim bad As TurboDBException = Assert.Throws(Of TurboDBException)(Function() Execute("SELEKT * FROM [Clienti]"))
        Assert.True(bad.ErrorCode < 0)

        ' A duplicate key is the error DataProvider.OnRowUpdated resolves with a new Id.
        Execute("INSERT INTO [Clienti] ([Id], [Nome]) VALUES (7, 'Uno')")
        Dim duplicate As TurboDBException = Assert.Throws(Of TurboDBException)(Function() Execute("INSERT INTO [Clienti] ([Id], [Nome]) VALUES (7, 'Due')"))
        ' The duplicate Id 7 is reported with these two codes, which the test pins down.
        Assert.Equal(-60, duplicate.ErrorCode)
        Assert.Equal(-30, duplicate.ReasonCode)
    End Sub

    <Fact>
    Public Sub TimeStampFilterTopAndDateLiteralsSelectTheRightRows()
        Insert("Vecchio", 1, New Date(2009, 12, 31), True)
        Insert("Nuovo", 2, New Date(2010, 1, 1), True)

        ' The archive cut-off of the maintenance program.
        Dim before As Object = New TurboDBCommand("SELECT COUNT(*) FROM Clienti WHERE Nascita < '01/01/2010'", m_Connection).ExecuteScalar()
        Assert.Equal(1, CInt(before))

        ' The refetch of DataProvider: only rows stamped after the given moment.
        Execute("UPDATE [Clienti] SET [TimeStamp] = '2000-01-01 00:00:00' WHERE [Nome] = 'Vecchio'")
        Dim refetch As New TurboDBCommand("SELECT * FROM [Clienti] WHERE ([TimeStamp] > :TimeStamp)", m_Connection)
        Dim stamp As New TurboDBParameter("TimeStamp", TurboDBType.TDateTime)
        stamp.Value = New Date(2005, 6, 1, 12, 0, 0)
        refetch.Parameters.Add(stamp)
        Dim rows As New DataTable
        Dim da As New TurboDBDataAdapter(refetch)
        da.Fill(rows)
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("Nuovo", rows.Rows(0)("Nome"))

        ' Descending birth date puts 2010-01-01 (Nuovo) ahead of 2009-12-31 (Vecchio), and TOP 1
        ' keeps just that row.
        Assert.Equal("Nuovo", New TurboDBCommand("SELECT TOP 1 [Nome] FROM [Clienti] ORDER BY [Nascita] DESC", m_Connection).ExecuteScalar())
    End Sub
    <Fact>
    Public Sub BinaryValuesComeBackUnchanged()
        ' The ALTER repeats the protection clause the table was created with.
        Execute("ALTER TABLE [Clienti] ENCRYPTION Protection PASSWORD '<TABLE_PASSWORD>' ADD COLUMN [Foto] BLOB")
        Dim cmd As New TurboDBCommand("INSERT INTO [Clienti] ([Nome], [Foto]) VALUES (:p1, :p2)", m_Connection)
        cmd.Parameters.Add("p1", TurboDBType.TString)
        cmd.Parameters.Add("p2", TurboDBType.TBinary)
        cmd.Parameters("p1").Value = "Con foto"
        ' The table holds only this row, so Rows(0) below is it, and the same array is expected
        ' back byte for byte.
        cmd.Parameters("p2").Value = New Byte() {0, 137, 80, 78, 71, 255}
        cmd.ExecuteNonQuery()

        Dim rows As New DataTable
        Dim da As New TurboDBDataAdapter("SELECT [Foto] FROM [Clienti]", m_Connection)
        da.Fill(rows)
        Assert.Equal(New Byte() {0, 137, 80, 78, 71, 255}, CType(rows.Rows(0)("Foto"), Byte()))
    End Sub
    <Fact>
    Public Sub DeletionLogTakesTwoValuesAndIsFoundByTableAndTime()
        ' As DataProvider logs deletions: two values for a table with a third, stamped field.
        Execute("CREATE TABLE [Cancellazioni] ([TableName] CHAR(60), [IdRecord] INTEGER, [TimeStamp] TIMESTAMP DEFAULT NOW)")
        ' No column list: the two values fill TableName and IdRecord, and TimeStamp takes its NOW
        ' default.
        Dim log As New TurboDBCommand("INSERT INTO [Cancellazioni] VALUES (:TableName, :IdRecord)", m_Connection)
        log.Parameters.Add(New TurboDBParameter("TableName", TurboDBType.TString))
        log.Parameters.Add(New TurboDBParameter("IdRecord", TurboDBType.TInt32))
        log.Parameters("TableName").Value = "Clienti"
        log.Parameters("IdRecord").Value = 42
        Assert.Equal(1, log.ExecuteNonQuery())

        Dim find As New TurboDBCommand("SELECT * FROM [Cancellazioni] WHERE [TableName] = :TableName AND [TimeStamp] > :TimeStamp", m_Connection)
        find.Parameters.Add(New TurboDBParameter("TableName", TurboDBType.TString))
        find.Parameters.Add(New TurboDBParameter("TimeStamp", TurboDBType.TDateTime))
        find.Parameters("TableName").Value = "Clienti"
        ' One hour back is before the NOW stamp of the row just logged, so exactly that one row
        ' matches.
        find.Parameters("TimeStamp").Value = Now.AddHours(-1)
        Dim dr As System.Data.Common.DbDataReader = find.ExecuteReader()
        Assert.True(dr.Read())
        Assert.Equal(42, dr("IdRecord"))
        Assert.False(dr.Read())
        dr.Close()
    End Sub
End Class
