' Keeps in-memory DataSets for one configuration database, under key 0, and for any number of
' company databases, each under its positive company id. TurboDB connections and one data adapter
' per table are created the first time a database is used. Reads fill whole tables in a fixed
' order. Later refreshes compare the per-table counters in Accessi with m_LastRefetchAll, then
' fetch only rows with a newer TimeStamp and drop rows logged in Cancellazioni. Writes send added
' and modified rows from parent to child tables and deleted rows from child to parent, logging
' each deletion and bumping the Accessi counters. Set ConnectionType before DatabasePath, and set
' DatabasePath before ActiveCompanyId, GetData or any load.
Imports System.ComponentModel
Imports Lanterex.Enums
Imports Lanterex.VFP.Documents
Imports System.Reflection
Imports FenviRia.TurboDB
Imports System.IO
Imports Lanterex.Enums.Documenti
Imports System.Text
Imports Lanterex.VFP.ModelliContabili
Imports Janus.Windows.Grid
Imports Lanterex.Enums.PianoDeiConti
Imports Lanterex.VFP

Public Class DataProvider
    Implements IDisposable

    ''' <summary>
    ''' Each member's name is used verbatim as a DataTable name and a database table name, through
    ''' Enum.GetName in GetTableName, so renaming a member changes which table every lookup, SELECT
    ''' and UPDATE targets.
    ''' </summary>
    Public Enum DataKeys
        Anagrafiche
        Aziende
        AreeGeografiche
        CategorieAnagrafiche
        Listini
        Nazioni
        Pagamenti
        ModalitàPagamento
        Utenti
        Valute
        Articoli
        GruppiMerceologici
        CategorieMerceologiche
        CausaliIVA
        Reparti
        ListiniArticoli
        Magazzini
        Taglie
        Colori
        Marche
        Produttori
        Prestazioni
        Componenti
        Viste
        Spese
        SpeseDocumenti
        Documenti
        Righe
        CausaliDocumenti
        Modelli
        Forms
        Indirizzi
        Giacenze
        CausaliMagazzino
        GiornaleMagazzino
        Movimenti
        Inventari
        DettagliInventario
        Preferenze
        CausaliContabili
        RegistriIva
        BilancioCEE
        Conti
        ModelliContabili
        ModelliContabiliDettagli
        RegistrazioniContabili
        RegistrazioniContabiliDettagli
        CastellettoIVA
        Barcodes
        SchedeClienti
        SchedeFornitori
        Scadenze
        TipiDocumento
        ListiniAgenti
        DistinteRiBa
        Assegni
        ModelliF24
        Tributi
        Banche
        Stampe
        Partite
        RigheStatistiche
        Statistiche
        Accessi
        Bilanci
        ChiusuraIVA
        Mastrini
        RegistriIVA_Elaborazione
        PrimaNota
        CausaliPrimaNota
        FattureElettroniche
        ' Added for part 001 (additive): the key of no single table, which the main window compares a section's key with.
        Tutte
    End Enum

    ''' <summary>
    ''' Direct opens the .tdbd files found under DatabasePath. Server builds a data source of the
    ''' form "name@DatabasePath" and skips every file-system check.
    ''' </summary>
    Public Enum DatabaseConnectionType
        Direct = 1
        Server = 2
    End Enum

#Region "Public Event"
    ''' <summary>
    ''' MaintenanceProgress and RepairProgress are re-raised from a Maintenance object only while
    ''' one of the maintenance methods is running it.
    ''' </summary>
    Public Event MaintenanceProgress(ByVal sender As Object, ByVal e As MaintenanceProgressEventArgs)
    Public Event RepairProgress(ByVal sender As Object, ByVal e As RepairProgressEventArgs)
    ''' <summary>
    ''' LoadingTable and TableLoaded bracket each company table fill, except fills of Accessi, which
    ''' runs as bookkeeping on every refresh and save.
    ''' </summary>
    Public Event LoadingTable(ByVal sender As Object, ByVal e As TableEventArgs)
    Public Event TableLoaded(ByVal sender As Object, ByVal e As TableEventArgs)
    Public Event UpdatingTable(ByVal sender As Object, ByVal e As TableEventArgs)
    Public Event TableUpdated(ByVal sender As Object, ByVal e As TableEventArgs)
    Public Event LoadingCompanyTables(ByVal sender As Object, ByVal e As CompanyEventArgs)
    Public Event CompanyTablesLoaded(ByVal sender As Object, ByVal e As CompanyEventArgs)
    Public Event LoadingConfigTables(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ConfigTablesLoaded(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Raised when an inserted row's Id collided with an existing one and was reassigned, so that a
    ''' caller holding the old Id can follow the change.
    ''' </summary>
    Public Event UpdateConflictResolved(ByVal sender As Object, ByVal e As UpdateConflictEventArgs)

#End Region

#Region "Public Shared Class"

#Region "ADataView class"

    ''' <summary>
    ''' A DataView that also records which DataKeys member and which provider produced it. GetData
    ''' creates a fresh one per call over the shared cached DataTable, so edits made through any
    ''' view reach the same rows.
    ''' </summary>
    Public Class ADataView
        Inherits DataView

        Private m_dataProvider As DataProvider
        Private m_Key As DataKeys

        Friend Sub New(ByRef provider As DataProvider, ByVal key As DataKeys)
            Me.m_Key = key
            m_dataProvider = provider
        End Sub

        Public ReadOnly Property DataKey() As DataKeys
            Get
                Return m_Key
            End Get
        End Property

        Public ReadOnly Property DataProvider() As DataProvider
            Get
                Return m_dataProvider
            End Get
        End Property

    End Class

#End Region

#Region "Private class"

    ''' <summary>
    ''' Carries the table name, the rejected Id and the assigned Id from InsertConflict back to
    ''' OnRowUpdated. A default instance, whose tablename is Nothing, means no reassignment took
    ''' place.
    ''' </summary>
    Private Structure ConflictArgs

        Dim tablename As String
        Dim conflictId As Integer
        Dim Id As Integer

        Public Sub New(ByVal tname As String, ByVal oldId As Integer, ByVal newId As Integer)
            tablename = tname
            conflictId = oldId
            Id = newId
        End Sub

    End Structure

#End Region

#Region "Event Args"

    ''' <summary>
    ''' Public fields so handlers can read which table and which Ids were involved in a reassigned
    ''' insert.
    ''' </summary>
    Public Class UpdateConflictEventArgs
        Inherits EventArgs

        Public ConflictId As Integer
        Public NewId As Integer
        Public Table As String

        Friend Sub New(ByVal tableName As String, ByVal conflictingId As Integer, ByVal assignedId As Integer)
            Me.Table = tableName
            Me.ConflictId = conflictingId
            Me.NewId = assignedId
        End Sub

    End Class

    Public Class TableEventArgs
        Inherits EventArgs

        Public Table As String

        Friend Sub New(ByVal tableName As String)
            Me.Table = tableName
        End Sub

    End Class

    ''' <summary>
    ''' The integer company number is stored as text in CompanyId through VB's implicit conversion,
    ''' so a value of 7 becomes "7".
    ''' </summary>
    Public Class CompanyEventArgs
        Inherits EventArgs

        Public CompanyId As String

        Friend Sub New(ByVal companyNumber As Integer)
            Me.CompanyId = companyNumber
        End Sub

    End Class

    ''' <summary>
    ''' OverallProgress and CurrentCompany come straight from the Maintenance repair callback
    ''' through RepairProgressHandler.
    ''' </summary>
    Public Class RepairProgressEventArgs
        Inherits EventArgs

        Public CurrentCompany As String
        Public OverallProgress As Integer

        Friend Sub New(ByVal OverallProgress As Integer, ByVal CurrentCompany As String)
            Me.OverallProgress = OverallProgress
            Me.CurrentCompany = CurrentCompany
        End Sub
    End Class

    ''' <summary>
    ''' Update is the index of the current maintenance step and UpdatesCount the total, both passed
    ''' through unchanged from Maintenance.
    ''' </summary>
    Public Class MaintenanceProgressEventArgs
        Inherits EventArgs

        Public OverallProgress As Integer
        Public UpdatesCount As Integer
        Public Update As Integer

        Friend Sub New(ByVal OverallProgress As Integer, ByVal Update As Integer, ByVal UpdateCount As Integer)
            Me.OverallProgress = OverallProgress
            Me.Update = Update
            Me.UpdatesCount = UpdateCount
        End Sub
    End Class

#End Region

#End Region

#Region "DataProvider Exceptions"

    ''' <summary>
    ''' Every failure inside UpdateTables is rethrown wrapped in this type, with the original
    ''' exception as InnerException.
    ''' </summary>
    Public Class DataUpdateException
        Inherits ApplicationException

        Friend Sub New(ByVal inner As Exception)
            MyBase.New(My.Resources.UpdateFailed, inner)
        End Sub

    End Class

    ''' <summary>
    ''' The message is the resource text followed by the table name in parentheses. For example, a
    ''' failed Articoli fill reads as the resource text plus "(Articoli).".
    ''' </summary>
    Public Class DataLoadException
        Inherits ApplicationException

        Friend Sub New(ByVal tableName As String, ByVal inner As Exception)
            MyBase.New(My.Resources.LoadFailed & "(" & tableName & ").", inner)

        End Sub

    End Class

    Public Class DeleteCompanyDirectoryFailedException
        Inherits ApplicationException

        Friend Sub New(ByVal inner As Exception)
            MyBase.New(My.Resources.DeleteCompanyDirectoryFailed, inner)
        End Sub


    End Class

    Public Class DeleteCompanyNotFoundException
        Inherits ApplicationException

        Friend Sub New()
            MyBase.New(My.Resources.DeleteCompanyNotFound)
        End Sub


    End Class

    Public Class ActiveCompanyNotSetException
        Inherits ApplicationException

        Friend Sub New()
            MyBase.New(My.Resources.ActiveCompanyNotSet)
        End Sub


    End Class

    Public Class NotAConfigTableException
        Inherits ApplicationException

        Friend Sub New()
            MyBase.New(My.Resources.NotAConfigTable)
        End Sub


    End Class

    Public Class CannotCompleteExistMethodException
        Inherits ApplicationException

        Friend Sub New(ByVal inner As Exception)
            MyBase.New(My.Resources.CantPerformExistMethod, inner)
        End Sub


    End Class

    Public Class ExecuteScalarMethodException
        Inherits ApplicationException

        Friend Sub New(ByVal inner As Exception)
            MyBase.New(My.Resources.ExecuteScalarMethodFailed, inner)
        End Sub


    End Class

    ''' <summary>
    ''' Thrown by the DatabasePath setter in Direct mode when the folder does not exist.
    ''' </summary>
    Public Class DatabasePathException
        Inherits ArgumentException

        Friend Sub New()
            MyBase.New(My.Resources.DatabasePathException, "DatabasePath")
        End Sub


    End Class

    Public Class ActiveCompanyIdException
        Inherits ArgumentException

        Friend Sub New()
            MyBase.New(My.Resources.DatabasePathException, "ActiveCompanyId")
        End Sub


    End Class

    ''' <summary>
    ''' Thrown by GetTableName when the value is not a defined DataKeys member, for example an
    ''' integer cast to the enum.
    ''' </summary>
    Public Class DataKeyException
        Inherits ArgumentException

        Friend Sub New()
            MyBase.New(My.Resources.DataKeyException, "Key")
        End Sub

    End Class

#End Region

#Region "Private Variables"

    ''' <summary>
    ''' Read by the DatabasePath setter, so a change made after the path is set does not re-validate
    ''' that path.
    ''' </summary>
    Private m_ConnectionType As DatabaseConnectionType = DatabaseConnectionType.Direct
    ''' <summary>
    ''' Handed to every connection that raises PasswordNeeded, both through InitializeConnection and
    ''' for the directly opened connection in NewCompanyEntry.
    ''' </summary>
    Private m_TablePassword As String = "<TABLE_PASSWORD>"
    ''' <summary>
    ''' 0 means no company is active. Key 0 is reserved for the configuration database in
    ''' m_Connections, which is why the setter accepts only positive ids.
    ''' </summary>
    Private m_ActiveCompanyId As Integer = 0
    Private m_DataPath As String
    ''' <summary>
    ''' Copied onto the adapter currently in use before each Update in UpdateTree. It also decides
    ''' whether inserted rows receive values back from the database.
    ''' </summary>
    Private mAcceptChangesDuringUpdate As Boolean = True
    ''' <summary>
    ''' A single loading window is reused for every company load. Loading code tests its Visible
    ''' flag before reporting progress, so nothing is reported when the window was not shown.
    ''' </summary>
    Private m_LoadingForm As LoadingForm = New LoadingForm
    ''' <summary>
    ''' When False, LoadCompanyTables never shows the window, and all progress updates guarded by
    ''' Visible are skipped.
    ''' </summary>
    Private m_ShouldShowLoadingDialog As Boolean = True

    ''' <summary>
    ''' Points at whichever table adapter UpdateTree is flushing. Because of WithEvents, reassigning
    ''' it moves the RowUpdated handler to that adapter, and InsertConflict reads
    ''' AcceptChangesDuringUpdate from it.
    ''' </summary>
    Private WithEvents m_Da As TurboDBDataAdapter
    ''' <summary>
    ''' The one adapter for the Cancellazioni deletion log. It is built lazily and re-pointed at
    ''' whichever connection the current operation uses.
    ''' </summary>
    Private mDa_Delete As TurboDBDataAdapter
    Private m_DSConfig As configDataSet = New configDataSet
    ''' <summary>
    ''' Config adapters keyed by table name. An entry's presence means the table was filled once and
    ''' its commands were generated.
    ''' </summary>
    Private m_ConfigDataAdapters As DataAdaptersDictionary = New DataAdaptersDictionary
    ''' <summary>
    ''' Key 0 is the Config database and positive keys are company ids. Key 0's presence is also the
    ''' flag that config tables were loaded.
    ''' </summary>
    Private m_Connections As ConnectionsDictionary = New ConnectionsDictionary
    ''' <summary>
    ''' Company id to companyDataSet. The indexer yields Nothing for an id not yet added, which
    ''' CompanyDataSet relies on.
    ''' </summary>
    Private m_Companies As DataSetDictionary = New DataSetDictionary
    ''' <summary>
    ''' Company id to that company's per-table adapters. Adding the inner dictionary marks the
    ''' company as loaded, so InitializeCompanyDataObjects loads tables only once.
    ''' </summary>
    Private m_CompaniesDataAdapters As DataAdaptersCollection = New DataAdaptersCollection
    Private m_disposedValue As Boolean = False         ' Per rilevare chiamate ridondanti

    ''' <summary>
    ''' Lower bound for incremental fetches. Rows whose TimeStamp is later than this are re-read. It
    ''' is set to Now before the first load and advanced by Refetch through FixDate.
    ''' </summary>
    Private m_LastRefetchAll As DateTime
    ''' <summary>
    ''' Sum of the Accessi Updates counters for Documenti and Righe at the previous refetch that
    ''' found changes. Refetch compares against it to detect a burst of writes.
    ''' </summary>
    Private m_LastUpdatesCount As Integer

    ''' <summary>
    ''' Timeout applied to every generated command, in seconds.
    ''' </summary>
    Private Const mc_CommandTimeout As Integer = 600

#End Region

#Region "DataProvider Constructors"

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The path goes through the property setter, so in Direct mode a missing folder throws
    ''' DatabasePathException. These constructors cannot select Server before that check.
    ''' </summary>
    Public Sub New(ByVal databasePath As String)

        Me.New()
        Me.DatabasePath = databasePath
    End Sub

    ''' <summary>
    ''' Both values go through their setters, so a missing folder in Direct mode or an id of zero or
    ''' less throws.
    ''' </summary>
    Public Sub New(ByVal databasePath As String, ByVal activeCompanyId As Integer)

        Me.New()
        Me.DatabasePath = databasePath
        Me.ActiveCompanyId = activeCompanyId

    End Sub

#End Region

#Region "DataProvider Properties"

    ''' <summary>
    ''' Exposes the shared connection map to code in the same assembly, such as Maintenance, so it
    ''' can reuse open connections.
    ''' </summary>
    Friend ReadOnly Property Connections() As ConnectionsDictionary
        Get
            Return CType(Me.m_Connections, ConnectionsDictionary)
        End Get
    End Property

    ''' <summary>
    ''' Restituisce o imposta se il framework esegua o meno la chiamata implicita al metodo AcceptChange
    ''' nel metodo Update.
    ''' </summary>
    Public Property AcceptChangesDuringUpdate() As Boolean
        Get
            Return mAcceptChangesDuringUpdate
        End Get
        Set(ByVal value As Boolean)
            mAcceptChangesDuringUpdate = value
        End Set
    End Property

    ''' <summary>
    ''' Read only at the start of LoadCompanyTables. Changing it during a load has no effect until
    ''' the next company load.
    ''' </summary>
    Public Property ShouldShowLoadingDialog() As Boolean
        Get
            Return m_ShouldShowLoadingDialog
        End Get
        Set(ByVal value As Boolean)
            m_ShouldShowLoadingDialog = value
        End Set
    End Property

    ''' <summary>
    ''' In Direct mode the folder must exist when assigned. In Server mode any text is accepted,
    ''' because it names the server part of "db@server".
    ''' </summary>
    Public Property DatabasePath() As String
        Get
            Return Me.m_DataPath
        End Get
        Set(ByVal Value As String)

            If Me.ConnectionType = DatabaseConnectionType.Direct Then
                If (Directory.Exists(Value)) Then
                    Me.m_DataPath = Value
                Else
                    Throw New DatabasePathException
                End If
            Else
                Me.m_DataPath = Value
            End If

        End Set
    End Property

    ''' <summary>
    ''' Loads the active company on first access, which may show the loading window and read every
    ''' table. Returns Nothing while no company is active.
    ''' </summary>
    Public ReadOnly Property CompanyDataSet() As companyDataSet
        Get
            If Me.m_ActiveCompanyId > 0 Then

                ' A missing id makes the typed indexer return Nothing, which triggers the full
                ' initialisation for that company.
                If Me.m_Companies(Me.m_ActiveCompanyId) Is Nothing Then
                    Me.InitializeCompanyDataObjects(Me.m_ActiveCompanyId)
                End If

                Return Me.m_Companies(Me.m_ActiveCompanyId)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses connection key 0 as the loaded flag, so the first access opens Config and fills
    ''' Aziende, Utenti and Forms.
    ''' </summary>
    Public ReadOnly Property ConfigDatSet() As configDataSet
        Get

            If Not Me.m_Connections.Contains(0) Then
                Me.InitializeConfigDataObjects()
            End If

            Return Me.m_DSConfig
        End Get
    End Property

    Public Property ActiveCompanyId() As Integer
        Get
            Return Me.m_ActiveCompanyId
        End Get
        Set(ByVal Value As Integer)
            If Value > 0 Then
                Me.m_ActiveCompanyId = Value
            Else
                Throw New ActiveCompanyIdException
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Integer id is converted to Boolean for AndAlso, so any nonzero id passes. With
    ''' DatabasePath "C:\Dati" and id 3 the result is "C:\Dati\3".
    ''' </summary>
    Public ReadOnly Property ActiveCompanyPath() As String
        Get

            If Me.ActiveCompanyId AndAlso DatabasePath <> Nothing Then
                Return Path.Combine(DatabasePath, ActiveCompanyId.ToString)
            Else
                Return ""
            End If

        End Get
    End Property

    ''' <summary>
    ''' Builds the company folder path without checking that the id or folder exists. An empty path
    ''' yields "" instead of a relative folder name.
    ''' </summary>
    Default Public ReadOnly Property CompanyPath(ByVal companyId As Integer) As String
        Get
            If DatabasePath <> Nothing Then
                Return Path.Combine(DatabasePath, companyId.ToString)
            Else
                Return ""
            End If
        End Get
    End Property

    ''' <summary>
    ''' The configuration database lives in a fixed "Config" subfolder of DatabasePath.
    ''' </summary>
    Public ReadOnly Property ConfigPath() As String
        Get
            If DatabasePath <> Nothing Then
                Return Path.Combine(DatabasePath, "Config")
            Else
                Return ""
            End If
        End Get
    End Property

    Public Property ConnectionType() As DatabaseConnectionType
        Get
            Return m_ConnectionType
        End Get
        Set(ByVal value As DatabaseConnectionType)
            m_ConnectionType = value
        End Set
    End Property

#End Region

#Region "Create or open connections to databases"

    ''' <summary>
    ''' Each of the three steps is guarded separately, so repeated calls are cheap once a company is
    ''' loaded. The adapter dictionary is added before LoadCompanyTables because LoadCompanyTable
    ''' looks it up by company id.
    ''' </summary>
    Private Sub InitializeCompanyDataObjects(ByVal companyId As Integer)
        If Not Me.m_Companies.Contains(companyId) Then
            Me.m_Companies.Add(companyId, New companyDataSet)
        End If

        If Not Me.m_Connections.Contains(companyId) Then
            Dim Con As TurboDBConnection = Me.InitializeConnection(companyId.ToString)
            Me.m_Connections.Add(companyId, Con)
        End If

        ' Table loading is tied to the adapter dictionary rather than to the DataSet, so a DataSet
        ' created earlier through another path still gets filled here exactly once.
        If Not Me.m_CompaniesDataAdapters.Contains(companyId) Then
            Me.m_CompaniesDataAdapters.Add(companyId, New DataAdaptersDictionary)
            Me.LoadCompanyTables(companyId)
        End If

    End Sub

    ''' <summary>
    ''' Only Aziende, Utenti and Forms live in Config. GetData and UpdateConfig treat exactly these
    ''' three keys as config tables.
    ''' </summary>
    Private Sub InitializeConfigDataObjects()
        If Not Me.m_Connections.Contains(0) Then
            RaiseEvent LoadingConfigTables(Me, New EventArgs)
            Dim Con As TurboDBConnection = Me.InitializeConnection("Config")
            ' The connection is registered under key 0 before any fill, because LoadConfigTable
            ' takes its connection from m_Connections(0).
            Me.m_Connections.Add(0, Con)
            Me.LoadConfigTable("Aziende")
            Me.LoadConfigTable("Utenti")
            Me.LoadConfigTable("Forms")
            RaiseEvent ConfigTablesLoaded(Me, New EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' databaseName is either "Config" or a company id as text. In Direct mode "5" resolves to
    ''' DatabasePath\5\Company.tdbd. In Server mode it becomes "5@" followed by DatabasePath. Both
    ''' open non-exclusively.
    ''' </summary>
    Friend Function InitializeConnection(ByVal databaseName As String) As TurboDBConnection

        Dim Con As TurboDBConnection = New TurboDBConnection
        Con.Exclusive = False

        If Not String.IsNullOrEmpty(DatabasePath) Then
            If ConnectionType = DatabaseConnectionType.Direct Then
                Dim dbp As String

                ' Config and company databases use different file names, so only the literal
                ' "Config" maps to Config.tdbd.
                If databaseName = "Config" Then
                    dbp = Path.Combine(DatabasePath, "Config\Config.tdbd")
                Else
                    dbp = Path.Combine(DatabasePath, databaseName & "\Company.tdbd")
                End If

                If Not File.Exists(dbp) Then
                    Throw New ApplicationException(My.Resources.DatabaseNotFound)
                End If

                Con.ConnectionString = "Datasource=" & dbp & ";Exclusive=False"
            ElseIf ConnectionType = DatabaseConnectionType.Server Then
                ' No file check is possible here. A wrong server path surfaces as
                ' ConnectionOpenFailed when Open runs.
                Dim database As String = databaseName & "@" & DatabasePath
                Con.ConnectionString = "Datasource=" & database & ";Exclusive=False"
            End If
        Else
            Throw New ApplicationException(My.Resources.ApplicationPathMissing)
        End If

        Try
            ' The handler is attached before Open so it can answer the password request that
            ' opening a protected database raises.
            AddHandler Con.PasswordNeeded, AddressOf PasswordNeeded
            Con.Open()
        Catch ex As Exception
            Throw New ApplicationException(My.Resources.ConnectionOpenFailed, ex)
        End Try

        Return Con

    End Function

    ''' <summary>
    ''' Supplies the stored table password for any database that asks, and sets Retry so the driver
    ''' tries again with it.
    ''' </summary>
    Private Sub PasswordNeeded(ByVal sender As Object, ByVal e As TurboDBPasswordNeededEventArgs)
        Dim myPassword As String = Me.m_TablePassword

        e.Password = myPassword
        e.Retry = True
    End Sub

#End Region

#Region "Load data into DataSet objects"

    ''' <summary>
    ''' Performs the full first read of a company. Expressions and constraints are switched off,
    ''' every table is read from the beginning of time, and a refetch catches writes made by others
    ''' during the load. Then expressions and constraints are restored, and EnforceConstraints
    ''' raises if any loaded rows break the schema's relations or keys.
    ''' </summary>
    Private Sub LoadCompanyTables(ByVal companyId As Integer)
        Dim CEvent As New CompanyEventArgs(companyId)

        RaiseEvent LoadingCompanyTables(Me, CEvent)

        If ShouldShowLoadingDialog Then
            m_LoadingForm.Show()
        End If

        ' Computed columns are emptied before the fill so they are not re-evaluated for every
        ' incoming row. Their text is kept in the returned table for the restore below.
        Dim dtOriginalExpressions As DataTable = Me.DisableDataSetExpressions(Me.m_Companies(companyId))
        ' Set before loading, so the Refetch at the end re-reads anything stamped after the load
        ' started.
        Me.m_LastRefetchAll = Now
        ' Child tables are filled while their parents may be incomplete, so relation and key
        ' checks wait until all tables are in.
        Me.m_Companies(companyId).EnforceConstraints = False

        ' Tables are filled in this order: lookup tables first, then masters, then detail tables
        ' such as Righe and Scadenze. The progress percentage follows this position.
        Me.LoadCompanyTable(companyId, "Modelli", "Barcodes", "Magazzini", _
        "CausaliMagazzino", "GruppiMerceologici", "CategorieMerceologiche", _
        "CausaliContabili", "CausaliIVA", "CausaliDocumenti", "CausaliPrimaNota", "Nazioni", _
        "ModalitàPagamento", "AreeGeografiche", "Spese", "ModelliF24", _
        "CategorieAnagrafiche", "Valute", "Taglie", "BilancioCEE", "Accessi", _
        "TipiDocumento", "RegistriIVA", "Tributi", "Anagrafiche", "Indirizzi", _
        "Banche", "Reparti", "ModelliContabili", "DistinteRiBa", "Produttori", _
        "Marche", "Articoli", "Componenti", "Listini", "Assegni", "Colori", _
        "ListiniArticoli", "SchedeClienti", "SchedeFornitori", "Preferenze", _
        "ListiniAgenti", "Giacenze", "Prestazioni", "Inventari", _
        "DettagliInventario", "Stampe", "Viste", "Statistiche", _
        "PrimaNota", "FattureElettroniche", "Pagamenti", "Conti", "ModelliContabiliDettagli", _
        "Documenti", "RegistrazioniContabili", "Movimenti", "GiornaleMagazzino", _
        "CastellettoIVA", "SpeseDocumenti", "Righe", "Scadenze", "RegistrazioniContabiliDettagli")


        m_LoadingForm.TableName = "Aggiornamento"
        ' Accessi rows with LastUpdate later than the mark set before loading cause those tables
        ' to be re-read incrementally.
        Me.Refetch(companyId)


        Me.EnableDataSetExpressions(Me.m_Companies(companyId), dtOriginalExpressions)
        ' The Try only rethrows, so a ConstraintException reaches the caller with the loading
        ' window still visible and CompanyTablesLoaded not raised.
        Try
            Me.m_Companies(companyId).EnforceConstraints = True
        Catch ex As Exception
            Throw
        End Try

        If m_LoadingForm.Visible Then
            m_LoadingForm.Hide()
        End If

        RaiseEvent CompanyTablesLoaded(Me, CEvent)
    End Sub

    ''' <summary>
    ''' Riporta in una DataTable le Expressions delle colonne della DataSet e le rimuove.
    ''' </summary>
    ''' <param name="companyDataSet"></param>
    ''' <returns>La DataTable in cui sono state riportate le Expressions</returns>
    ''' <remarks></remarks>
    Public Function DisableDataSetExpressions(ByVal companyDataSet As companyDataSet, _
                          Optional ByVal ExcludeDocumentoNumero As Boolean = False) As DataTable

        ' Rows record the table index, column ordinal and expression text. Restoring depends on
        ' the DataSet's tables and columns keeping the same positions until
        ' EnableDataSetExpressions runs.
        Dim dt As DataTable = New DataTable
        Dim dtTemp As DataTable = New DataTable
        Dim numTable As Integer
        Dim dr As DataRow

        dt.Columns.Add("Table", GetType(Integer))
        dt.Columns.Add("Column", GetType(Integer))
        dt.Columns.Add("Expression", GetType(String))
        For numTable = 0 To companyDataSet.Tables.Count - 1
            dtTemp = companyDataSet.Tables(numTable)
            For Each ThisCol As DataColumn In dtTemp.Columns
                If Not String.IsNullOrEmpty(ThisCol.Expression) _
                    AndAlso ThisCol.ColumnName <> "Partita" Then

                    ' Passes for every column except Numero when ExcludeDocumentoNumero is True,
                    ' so that column keeps its expression. Partita columns are never touched, by
                    ' the condition above.
                    If ThisCol.ColumnName <> "Numero" OrElse Not ExcludeDocumentoNumero Then
                        dr = dt.NewRow
                        dr("Table") = numTable
                        dr("Column") = ThisCol.Ordinal
                        dr("Expression") = ThisCol.Expression
                        dt.Rows.Add(dr)
                        ' Clearing the expression makes the column an ordinary stored column until
                        ' it is restored.
                        ThisCol.Expression = ""
                    End If

                End If
            Next
        Next
        Return dt

    End Function

    ''' <summary>
    '''Abilita le Expressions sulle colonne di una DataSet riportandole da una DataTable.
    ''' </summary>
    ''' <param name="companyDataSet"></param>
    ''' <remarks></remarks>
    Public Sub EnableDataSetExpressions(ByVal companyDataSet As companyDataSet, ByVal expressionsTable As DataTable)

        ' Restores by index and ordinal, so it must receive the exact table that
        ' DisableDataSetExpressions produced for this same DataSet.
        For Each dr As DataRow In expressionsTable.Rows
            ' Assigning the expression makes every row's value computed again from that point on.
            companyDataSet.Tables.Item(dr!Table).Columns(dr!Column).Expression = dr!Expression

        Next
        ' The expressions table is disposed here, so callers must not use it afterwards.
        expressionsTable.Dispose()

    End Sub

    ''' <summary>
    ''' A start date in 1900 makes the TimeStamp filter match every row, so an existing adapter
    ''' re-reads the whole table. On a first load the filter is not used at all.
    ''' </summary>
    Private Sub LoadCompanyTable(ByVal companyId As Integer, ByVal tableName As String)
        Me.LoadCompanyTable(companyId, tableName, New DateTime(1900, 1, 1, 0, 0, 0))
    End Sub

    ''' <summary>
    ''' Progress is computed before each table loads. With 62 tables, the first shows 1 and the last
    ''' shows 100.
    ''' </summary>
    Private Sub LoadCompanyTable(ByVal companyId As Integer, ByVal ParamArray tableName() As String)

        Dim progress As Integer = 1

        ' Tables load in argument order, and each one is either created or refreshed by the
        ' three-argument overload.
        For Each table As String In tableName
            If m_LoadingForm.Visible Then
                m_LoadingForm.Progress = (progress * 100) \ tableName.Length
            End If

            Me.LoadCompanyTable(companyId, table)
            progress += 1
        Next

    End Sub

    ''' <summary>
    ''' On first use it builds the adapter, fills with an unfiltered SELECT and generates write
    ''' commands. On later calls it reuses the adapter with a TimeStamp filter, so only rows newer
    ''' than lastDate are merged. Any failure is rethrown as DataLoadException naming the table.
    ''' </summary>
    Private Sub LoadCompanyTable(ByVal companyId As Integer, ByVal tableName As String, ByVal lastDate As DateTime)
        ' Accessi is refreshed on every refetch and save, so it gets no events and no TimeStamp
        ' filter.
        If tableName <> "Accessi" Then
            RaiseEvent LoadingTable(Me, New TableEventArgs(tableName))
        End If

        If m_LoadingForm.Visible Then
            m_LoadingForm.TableName = tableName
        End If

        Try
            Dim removeConstraints As Boolean = False
            Dim da As TurboDBDataAdapter

            ' The adapter's presence in the company's dictionary marks the table as loaded once.
            ' That decides between the full build and an incremental merge.
            If Not Me.m_CompaniesDataAdapters(companyId).Contains(tableName) Then

                Dim selC As TurboDBCommand
                ' Every table except Accessi must have a TimeStamp column, because its incremental
                ' select filters on it.
                If tableName <> "Accessi" Then
                    selC = New TurboDBCommand("SELECT * FROM [" & tableName & "] WHERE ([TimeStamp] > :TimeStamp)", Me.m_Connections(companyId))
                    Dim lastDateParam As New TurboDBParameter("TimeStamp", TurboDBType.TDateTime)
                    lastDateParam.SourceColumn = "TimeStamp"
                    lastDateParam.Value = lastDate
                    selC.Parameters.Add(lastDateParam)
                Else
                    selC = New TurboDBCommand("SELECT * FROM [" & tableName & "]", Me.m_Connections(companyId))
                End If


                selC.CommandTimeout = mc_CommandTimeout

                ' The first fill uses a plain SELECT so the whole table comes in, whatever
                ' lastDate holds.
                da = New TurboDBDataAdapter("SELECT * FROM [" & tableName & "]", Me.m_Connections(companyId))
                ' AddWithKey brings the primary key into the schema. Later fills merge rows by key
                ' instead of duplicating them, and Rows.Find in RemoveDeletedRows and UpdateTree
                ' depends on that key.
                da.MissingSchemaAction = MissingSchemaAction.AddWithKey

                ' The first failing row stops Update, unless OnRowUpdated changes that row's
                ' status to Continue.
                da.ContinueUpdateOnError = False

                ' Fills into the DataSet's typed table of the same name, using the adapter's
                ' default table mapping.
                da.Fill(Me.m_Companies(companyId), tableName)
                ' The filtered command replaces the plain one only after the first fill, so every
                ' later Fill on this adapter is incremental.
                da.SelectCommand = selC

                Me.InitializeDataAdapter(da, Me.m_Companies(companyId).Tables(tableName).Columns)
                Me.m_CompaniesDataAdapters(companyId).Add(tableName, da)
            Else
                ' Setting the parameter on the stored command decides which rows this Fill
                ' returns. Tables without the parameter, such as Accessi, are always re-read in
                ' full.
                da = Me.m_CompaniesDataAdapters(companyId).Item(tableName)
                If da.SelectCommand.Parameters.Contains("TimeStamp") Then
                    Dim TimeStampPar = da.SelectCommand.Parameters("TimeStamp")
                    TimeStampPar.Value = lastDate
                End If

                ' Constraints are dropped only when they were on, and restored afterwards, so
                ' calls made during LoadCompanyTables leave them off.
                If Me.m_Companies(companyId).EnforceConstraints Then
                    Me.m_Companies(companyId).EnforceConstraints = False
                    removeConstraints = True
                End If

                ' Rows deleted by others after lastDate, in this table and its related child
                ' tables, are removed locally before new rows arrive.
                RemoveDeletedRows(companyId, tableName, lastDate)
                ' Because the table has a primary key, rows already present are overwritten by
                ' their newer database version, and new rows are appended.
                da.Fill(Me.m_Companies(companyId), tableName)
                If removeConstraints Then
                    Me.m_Companies(companyId).EnforceConstraints = True
                End If
            End If
        Catch e As Exception
            ' Wrapping keeps the table name in the message, while the original error stays as
            ' InnerException.
            Throw New DataLoadException(tableName, e)
        End Try

        If tableName <> "Accessi" Then
            RaiseEvent TableLoaded(Me, New TableEventArgs(tableName))
        End If

    End Sub

    ''' <summary>
    ''' Config tables have no TimeStamp filter and no deletion log, so every later call re-reads the
    ''' full table into m_DSConfig.
    ''' </summary>
    Private Sub LoadConfigTable(ByVal tableName As String)
        Try
            Dim da As TurboDBDataAdapter

            ' Only the first load builds the INSERT, UPDATE and DELETE commands. Later calls reuse
            ' the adapter.
            If Not Me.m_ConfigDataAdapters.Contains(tableName) Then
                Dim sqlSelect As String = "SELECT * FROM [" & tableName & "]"
                da = New TurboDBDataAdapter(sqlSelect, Me.m_Connections(0))
                da.SelectCommand.CommandTimeout = mc_CommandTimeout

                da.MissingSchemaAction = MissingSchemaAction.AddWithKey

                da.Fill(Me.m_DSConfig, tableName)

                Me.InitializeDataAdapter(da, Me.m_DSConfig.Tables(tableName).Columns)
                Me.m_ConfigDataAdapters.Add(tableName, da)
            Else
                ' Reusing the adapter merges by the key brought in by AddWithKey, but rows deleted
                ' in the database stay in memory.
                da = Me.m_ConfigDataAdapters(tableName)
                da.Fill(Me.m_DSConfig, tableName)
            End If
        Catch e As Exception
            Throw New DataLoadException(tableName, e)
        End Try
    End Sub

#End Region

#Region "Database methods"

    ''' <summary>
    ''' Generates write commands from the DataTable's schema. Parameters are named p1, p2 and so on
    ''' in column order, and all commands share the select command's connection.
    ''' </summary>
    Private Sub InitializeDataAdapter(ByRef dataAdapter As TurboDBDataAdapter, ByVal cols As DataColumnCollection)

        ' The table name is the text between the first "[" and the first "]". For "SELECT * FROM
        ' [Righe] WHERE …" the "[" is at index 14, so initPos is 15 and len is 5, giving "Righe".
        Dim strTableName As String = dataAdapter.SelectCommand.CommandText
        Dim initPos As Integer = strTableName.IndexOf("[") + 1
        Dim len As Integer = strTableName.IndexOf("]") - initPos

        If initPos > 0 Then
            strTableName = strTableName.Substring(initPos, len)
        End If

        ' Accessi has no Id column and is keyed by TableName, so it gets no DELETE command.
        If strTableName <> "Accessi" Then
            dataAdapter.DeleteCommand = New TurboDBCommand("DELETE FROM [" & strTableName & "] WHERE ([Id] = :Id)", _
                                            dataAdapter.SelectCommand.Connection)
            Dim intDa As Integer = dataAdapter.DeleteCommand.Parameters.Add("Id", TurboDBType.TInt32)
            dataAdapter.DeleteCommand.Parameters(intDa).SourceColumn = "Id"
            dataAdapter.DeleteCommand.CommandTimeout = mc_CommandTimeout

        End If

        Dim strColumns As StringBuilder = New StringBuilder(200)
        Dim strValues As StringBuilder = New StringBuilder(200)
        Dim idxColumn As Integer = 0

        dataAdapter.InsertCommand = New TurboDBCommand
        dataAdapter.InsertCommand.CommandTimeout = mc_CommandTimeout

        ' Id is included in the INSERT, so the client chooses Ids. InsertConflict later rewrites
        ' p1 as the Id, which requires Id to be the first writable column.
        For Each c As DataColumn In cols
            ' Read-only columns and ProgressivoGiornale are left out, so those values come from
            ' the database or the DataSet and are never sent.
            If Not c.ReadOnly AndAlso c.ColumnName <> "ProgressivoGiornale" Then
                idxColumn += 1

                If strColumns.Length > 0 Then
                    strColumns.Append(", ")
                End If
                strColumns.Append("[")
                strColumns.Append(c.ColumnName)
                strColumns.Append("]")

                If strValues.Length > 0 Then
                    strValues.Append(", ")
                End If

                ' For columns Id, Nome and a read-only Totale, the result is "INSERT INTO [T]
                ' ([Id], [Nome]) VALUES (:p1, :p2)", with p1 bound to Id and p2 to Nome.
                Dim strParIdx As String = "p" & idxColumn
                strValues.Append(":" & strParIdx)
                Dim myId As Integer = dataAdapter.InsertCommand.Parameters.Add(strParIdx, Me.GetDBType(c.DataType))
                dataAdapter.InsertCommand.Parameters(myId).SourceColumn = c.ColumnName

            End If
        Next

        ' The connection is attached after the text is built, because the command was created
        ' empty.
        dataAdapter.InsertCommand.CommandText = "INSERT INTO [" & strTableName & "] (" & strColumns.ToString & ") VALUES (" & strValues.ToString & ")"
        dataAdapter.InsertCommand.Connection = dataAdapter.SelectCommand.Connection

        dataAdapter.UpdateCommand = New TurboDBCommand
        dataAdapter.UpdateCommand.CommandTimeout = mc_CommandTimeout

        ' The Accessi row is located by its TableName, and only its LastUpdate and Updates
        ' counters are written.
        If strTableName = "Accessi" Then
            Dim IdOriginal As Integer = dataAdapter.UpdateCommand.Parameters.Add("TableNameOriginal", TurboDBType.TString)
            dataAdapter.UpdateCommand.Parameters(IdOriginal).SourceColumn = "TableName"
            Dim intDa As Integer = dataAdapter.UpdateCommand.Parameters.Add("p1", TurboDBType.TDateTime)
            dataAdapter.UpdateCommand.Parameters(intDa).SourceColumn = "LastUpdate"
            intDa = dataAdapter.UpdateCommand.Parameters.Add("p2", TurboDBType.TInt32)
            dataAdapter.UpdateCommand.Parameters(intDa).SourceColumn = "Updates"
            dataAdapter.UpdateCommand.CommandText = "UPDATE [" & strTableName & "] SET [LastUpdate]=:p1, [Updates]=:p2 WHERE [TableName]=:TableNameOriginal"
        Else
            ' Numbering restarts at p1 and Id is skipped, so a given pN in the UPDATE can name a
            ' different column than the same pN in the INSERT.
            Dim strSet As StringBuilder = New StringBuilder(200)
            idxColumn = 0
            For Each c As DataColumn In cols
                ' Id is not updated; it serves only as the WHERE key. ProgressivoGiornale and
                ' read-only columns are excluded as in the INSERT.
                If c.ColumnName <> "Id" AndAlso c.ColumnName <> "ProgressivoGiornale" AndAlso Not c.ReadOnly Then

                    idxColumn += 1
                    If strSet.Length > 0 Then
                        strSet.Append(", ")
                    End If
                    Dim strParIdx As String = "p" & idxColumn
                    strSet.Append("[" & c.ColumnName & "]=:" & strParIdx)
                    Dim intDa As Integer = dataAdapter.UpdateCommand.Parameters.Add(strParIdx, Me.GetDBType(c.DataType))
                    dataAdapter.UpdateCommand.Parameters(intDa).SourceColumn = c.ColumnName
                End If
            Next
            'inserisco per ultimo perché è il where
            Dim IdOriginal As Integer = dataAdapter.UpdateCommand.Parameters.Add("IdOriginal", TurboDBType.TInt32)
            ' IdOriginal reads the row's current Id, so an Id changed in memory would target the
            ' new value in the WHERE clause.
            dataAdapter.UpdateCommand.Parameters(IdOriginal).SourceColumn = "Id"
            dataAdapter.UpdateCommand.CommandText = "UPDATE [" & strTableName & "] SET " & strSet.ToString & " WHERE [Id]=:IdOriginal"
        End If
        dataAdapter.UpdateCommand.Connection = dataAdapter.SelectCommand.Connection
    End Sub

    ''' <summary>
    ''' Returns the named table followed by its child tables, found through the DataSet's relations,
    ''' each child listed right after its parent and before the parent's later children. Tables
    ''' without a loaded adapter are walked through but not listed. For A with children B and C, and
    ''' B with child D, the result is A, B, D, C.
    ''' </summary>
    Private Function GetRelationsTree(ByVal companyId As Integer, ByRef dataSet As companyDataSet, ByVal tableName As String) As ArrayList
        ' Static, so the list is shared across the recursion and across calls. The same ArrayList
        ' instance is returned every time, so callers must use it before the next outer call
        ' clears it.
        Static tablesArray As ArrayList = New ArrayList
        Static recursionCount As Integer = 0
        Dim table As DataTable = dataSet.Tables(tableName)

        ' recursionCount is 0 only on an outer call, which is the only time the shared list is
        ' emptied.
        If recursionCount = 0 Then
            tablesArray.Clear()
        End If

        recursionCount += 1

        ' Contains prevents duplicates when a table is reachable through more than one relation.
        If Not tablesArray.Contains(table) AndAlso m_CompaniesDataAdapters(companyId).Contains(table.TableName) Then
            tablesArray.Add(table)
        End If

        Dim tb As DataTable
        ' A child is descended into only when it was not already listed, which also stops cycles
        ' between relations.
        For Each rel As DataRelation In table.ChildRelations
            tb = rel.ChildTable
            If Not tablesArray.Contains(tb) Then
                If m_CompaniesDataAdapters(companyId).Contains(tb.TableName) Then
                    tablesArray.Add(tb)
                End If
                ' Tables with no child relations are leaves, so no recursive call is made for
                ' them.
                If tb.ChildRelations.Count <> 0 Then
                    GetRelationsTree(companyId, dataSet, tb.TableName)
                End If
            End If
        Next

        recursionCount -= 1

        ' Returns the shared static list itself, not a copy.
        Return tablesArray
    End Function

    ''' <summary>
    ''' Runs after each row that m_Da sends. Failed inserts, other than concurrency failures, get a
    ''' new Id and are re-sent. Resolved rows are set to Continue, and every row still failing gets
    ''' an Italian RowError naming the kind of statement.
    ''' </summary>
    Private Sub OnRowUpdated(ByVal sender As Object, ByVal args As System.Data.Common.RowUpdatedEventArgs) Handles m_Da.RowUpdated
        Dim resolvedConflict As ConflictArgs

        ' Concurrency errors are left alone, because a new Id would not resolve them.
        If args.Status = UpdateStatus.ErrorsOccurred AndAlso Not TypeOf args.Errors Is DBConcurrencyException Then
            Select Case args.StatementType
                Case StatementType.Insert
                    Try
                        resolvedConflict = InsertConflict(args)
                    Catch ex As Exception
                        ' Only that pair of driver error codes leads to one more reassignment
                        ' attempt. Any other driver error is rethrown out of Update.
                        If TypeOf ex Is TurboDBException Then
                            Dim tex As TurboDBException = ex
                            ' A second failure with the same codes, or any other failure here,
                            ' propagates out of the handler.
                            If tex.ErrorCode = -60 AndAlso tex.ReasonCode = -30 Then
                                resolvedConflict = InsertConflict(args)
                            Else
                                Throw
                            End If
                        End If

                    End Try

                    ' A tablename of Nothing is the default ConflictArgs, returned when
                    ' InsertConflict found nothing to reassign.
                    If resolvedConflict.tablename IsNot Nothing Then
                        RaiseEvent UpdateConflictResolved(Me, New UpdateConflictEventArgs(resolvedConflict.tablename, resolvedConflict.conflictId, resolvedConflict.Id))

                        ' Continue makes the adapter treat the row as written, so Update goes on
                        ' to the next row despite ContinueUpdateOnError being False.
                        args.Status = UpdateStatus.Continue
                    End If
            End Select
        End If
        ' Also reached when the conflict could not be resolved. The error text is stored on the
        ' row so bound grids can show it.
        If args.Status = UpdateStatus.ErrorsOccurred Then
            Select Case args.StatementType
                Case StatementType.Insert
                    args.Row.RowError = "Errore di inserimento: " + args.Errors.Message
                    args.Status = UpdateStatus.ErrorsOccurred
                Case StatementType.Update
                    args.Row.RowError = "Errore di aggiornamento: " + args.Errors.Message
                    args.Status = UpdateStatus.ErrorsOccurred
                Case StatementType.Delete
                    args.Row.RowError = "Errore di cancellazione: " + args.Errors.Message
                    args.Status = UpdateStatus.ErrorsOccurred
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Reads the table name from the INSERT text and the highest Id in the database. When that is
    ''' not below the row's Id, it picks one more than the larger of the database and in-memory
    ''' maxima, re-executes the insert and logs the change. Otherwise it returns a default
    ''' ConflictArgs.
    ''' </summary>
    Private Function InsertConflict(ByRef args As System.Data.Common.RowUpdatedEventArgs) As ConflictArgs
        Dim tablename As String = args.Command.CommandText
        Dim initPos As Integer = tablename.IndexOf("[") + 1
        Dim len As Integer = tablename.IndexOf("]") - initPos

        If initPos > 0 Then
            tablename = tablename.Substring(initPos, len)
        End If

        ' Runs on the same connection as the failed INSERT, so it reads the same database file or
        ' server database.
        Dim selC As New TurboDBCommand("SELECT MAX(Id) AS NewId FROM [" & tablename & "]", args.Command.Connection)

        Dim newid As Object = selC.ExecuteScalar()

        ' With row Id 50 and database maximum 52 the branch runs. With a database maximum of 48
        ' the collision came from elsewhere, and the function returns without changes.
        If newid >= args.Row("Id") Then
            ' Takes the in-memory maximum as well, so the new Id does not collide with unsaved
            ' local rows either. For database 52 and local 55 the base becomes 55, and the new Id
            ' is 56.
            Dim alternateId As Integer = args.Row.Table.Compute("Max(Id)", "")
            If newid <= alternateId Then
                newid = alternateId
            End If
            Dim oldId As Integer = args.Row("Id")

            ' When the database MAX yields DBNull the Id starts at 1. Otherwise it is the base
            ' plus one.
            If newid Is System.DBNull.Value Then
                newid = 1
            Else
                newid = newid + 1
            End If
            ' The row receives the new Id before re-sending, so the re-executed INSERT and any
            ' related rows see the same value.
            args.Row("Id") = CInt(newid)
            ' m_Da is the adapter that raised this event, because UpdateTree assigns it before
            ' calling Update.
            If Me.m_Da.AcceptChangesDuringUpdate Then
                args.Row.AcceptChanges()
            End If

            ' Appends one line per reassignment to DuplicateKeysConflict.log in DatabasePath,
            ' giving the old Id, the new Id and the table.
            Dim sw As New StreamWriter(Path.Combine(DatabasePath, "DuplicateKeysConflict.log"), True)
            sw.WriteLine(Now.ToShortDateString & " " & Now.ToShortTimeString & _
                         ": duplicate key: {0}, alternate key: {1} - Table: {2}", _
                         oldId, args.Row("Id"), args.Row.Table.TableName)
            sw.Close()
            ' p1 is the parameter of the first writable column, which the INSERT built in
            ' InitializeDataAdapter takes to be Id.
            args.Command.Parameters("p1").Value = newid
            args.Command.ExecuteNonQuery()
            ' The new Id is converted implicitly to Integer for the ConflictArgs field.
            Return New ConflictArgs(tablename, oldId, newid)
        End If

    End Function

    Private Sub OnRowUpdating(ByVal sender As Object, ByVal args As System.Data.Common.RowUpdatingEventArgs) Handles m_Da.RowUpdating
    End Sub

    ''' <summary>
    ''' Maps a column's .NET type to the driver type used for generated parameters. Decimal is sent
    ''' as TDouble. A type not listed falls through and yields the enum's zero value.
    ''' </summary>
    Friend Function GetDBType(ByVal dataType As Type) As TurboDBType

        Select Case dataType.FullName
            Case "System.Int32" : Return TurboDBType.TInt32
            Case "System.Int16" : Return TurboDBType.TSmallInt
            Case "System.String" : Return TurboDBType.TString
            Case "System.Date" : Return TurboDBType.TDateTime
            Case "System.DateTime" : Return TurboDBType.TDateTime
            Case "System.Boolean" : Return TurboDBType.TBoolean
            Case "System.Double" : Return TurboDBType.TDouble
            Case "System.Decimal" : Return TurboDBType.TDouble
            Case "System.Byte[]" : Return TurboDBType.TBinary
        End Select
    End Function

    ''' <summary>
    ''' The DataTable name is the enum member's own name. Undefined values raise DataKeyException
    ''' instead of returning a name.
    ''' </summary>
    Private Function GetTableName(ByVal Key As DataKeys) As String

        If System.Enum.IsDefined(GetType(DataKeys), Key) Then
            Return System.Enum.GetName(GetType(DataKeys), Key)
        Else
            Throw New DataKeyException
        End If

    End Function

    ''' <summary>
    ''' Sends the listed tables in three passes: additions and modifications in list order,
    ''' deletions in reverse order. When anything was written to a company, the pending Accessi
    ''' counters are saved too. Any failure is rethrown as DataUpdateException.
    ''' </summary>
    Private Sub UpdateTables(ByVal companyId As Integer, ByRef tablesArray As ArrayList)

        Try
            ' The passes are combined with Or, not OrElse, so the modify and delete passes still
            ' run after an earlier pass has already written rows.
            Dim refetchRequest As Boolean = False

            ' First pass: records with "added" status are sent to database
            ' in order from father by son
            refetchRequest = UpdateTree(companyId, DataViewRowState.Added, tablesArray)

            ' Second pass: records with "modified" status are sent to database
            ' in order from father by son
            refetchRequest = refetchRequest Or UpdateTree(companyId, DataViewRowState.ModifiedCurrent, tablesArray)

            ' Third pass: records with "deleted" status are sent to database
            ' from sons to father
            refetchRequest = refetchRequest Or UpdateTree(companyId, DataViewRowState.Deleted, tablesArray)

            ' Accessi rows are changed by UpdateTree for each written table, so they are saved
            ' once here after all three passes. Config has no Accessi table.
            If refetchRequest Then
                If companyId <> 0 Then
                    'Aggiorno la tabella Accessi
                    Me.m_CompaniesDataAdapters(companyId).Item("Accessi").Update(Me.m_Companies(companyId).Tables("Accessi").GetChanges)
                End If
            End If
        Catch e As Exception
            Throw New DataUpdateException(e)
        End Try
    End Sub

    ''' <summary>
    ''' The list order is the parent-to-child order. Forward iteration inserts and modifies parents
    ''' before children, and backward iteration deletes children before parents. Returns True if any
    ''' table in the list had rows in the given state.
    ''' </summary>
    Private Function UpdateTree(ByVal companyId As Integer, ByVal rowState As DataViewRowState, ByRef tablesArray As ArrayList) As Boolean
        ' Result: true if one or more records are updated

        Dim startIndex As Integer
        Dim endIndex As Integer
        Dim increment As Integer
        Dim retValue As Boolean = False

        ' For a list A, B, C, additions go A then B then C, while deletions go C then B then A.
        If rowState <> DataViewRowState.Deleted Then
            startIndex = 0
            endIndex = tablesArray.Count - 1
            increment = 1
        ElseIf rowState = DataViewRowState.Deleted Then
            startIndex = tablesArray.Count - 1
            endIndex = 0
            increment = -1
        End If

        For i As Integer = startIndex To endIndex Step increment
            Dim table As DataTable = tablesArray(i)
            ' Only rows in the requested state are passed to Update, so each pass leaves other
            ' pending changes for the later passes.
            Dim rows() As DataRow = table.[Select]("", "", rowState)

            If rows.Length > 0 Then
                ' Company 0 selects the Config adapters. Any other id selects that company's
                ' adapters, which must already be loaded.
                If companyId = 0 Then
                    Me.m_Da = Me.m_ConfigDataAdapters(table.TableName)
                Else
                    Me.m_Da = Me.m_CompaniesDataAdapters(companyId).Item(table.TableName)
                End If

                RaiseEvent UpdatingTable(Me, New TableEventArgs(table.TableName))

                ' Deletions are logged to Cancellazioni before Update, while the rows still exist
                ' as Deleted. After an accepting Update they would be gone. Other clients use this
                ' log in RemoveDeletedRows.
                If rowState = DataViewRowState.Deleted AndAlso companyId <> 0 Then
                    ReportDeletedRows(table)
                End If

                ' When changes are not accepted, values generated by the database are not copied
                ' back into inserted rows either, so the rows keep their local values and remain
                ' pending.
                Me.m_Da.AcceptChangesDuringUpdate = Me.mAcceptChangesDuringUpdate
                If Not Me.m_Da.AcceptChangesDuringUpdate Then
                    Me.m_Da.InsertCommand.UpdatedRowSource = UpdateRowSource.None
                Else
                    Me.m_Da.InsertCommand.UpdatedRowSource = UpdateRowSource.Both
                End If

                ' Raises RowUpdated per row on m_Da, where OnRowUpdated may reassign colliding
                ' Ids.
                Me.m_Da.Update(rows)

                RaiseEvent TableUpdated(Me, New TableEventArgs(table.TableName))
                ' Each write bumps this table's Accessi row, setting LastUpdate to now and adding
                ' the row count. Other clients' Refetch compares this row against their last mark.
                If companyId <> 0 Then
                    Dim t As DataTable = Me.m_Companies(companyId).Tables("Accessi")
                    Dim r As DataRow = t.Rows.Find(table.TableName)

                    ' With no local Accessi row for the table, Accessi is re-read first, in case
                    ' another client already created the row in the database.
                    If r Is Nothing Then
                        'Refetch della tabella accessi
                        Dim daAccessi As TurboDBDataAdapter = Me.m_CompaniesDataAdapters(companyId).Item("Accessi")
                        ' PreserveChanges keeps local, unsaved Accessi edits while the re-read
                        ' brings in rows from the database. The option is reset right after.
                        daAccessi.FillLoadOption = LoadOption.PreserveChanges

                        Me.LoadCompanyTable(companyId, "Accessi")
                        daAccessi.ResetFillLoadOption()

                        'Verifica la presenza del record nella tabella accessi
                        r = t.Rows.Find(table.TableName)

                        If r Is Nothing Then
                            'Crea il relativo record in tabella accessi
                            r = t.NewRow

                            'Inizializza i valori del record
                            r("TableName") = table.TableName
                            ' Five rows written to a table whose counter is 120 leave Updates at
                            ' 125 and LastUpdate at the current time.
                            r("LastUpdate") = Now
                            r("Updates") += rows.Length
                            t.Rows.Add(r)
                        Else
                            r("LastUpdate") = Now
                            r("Updates") += rows.Length
                        End If
                    Else
                        r("LastUpdate") = Now
                        r("Updates") += rows.Length
                    End If
                End If

                ' Set only when this table had rows in the requested state.
                retValue = True

            End If
        Next

        Return retValue

    End Function

    ''' <summary>
    ''' Builds the Cancellazioni adapter once. Its select reads deletions for one table after a
    ''' given time, and its insert logs a table name and record Id. Later calls only re-point both
    ''' commands at the given connection and open it if it is closed.
    ''' </summary>
    Private Sub InitializeDeleteAdapter(ByRef connection As TurboDBConnection)

        Dim sqlSelect, sqlInsert As String

        ' A single adapter serves every database, so the connection must be set each time before
        ' use, which the Else branch does.
        If Me.mDa_Delete Is Nothing Then

            Dim param As TurboDBParameter
            'prepare the variables for the SelectCommand
            Me.mDa_Delete = New TurboDBDataAdapter

            'Initialize Select Command

            sqlSelect = "SELECT * FROM [Cancellazioni] WHERE [TableName] = :TableName AND [TimeStamp] > :TimeStamp"

            Me.mDa_Delete.SelectCommand = New TurboDBCommand(sqlSelect, connection)
            Me.mDa_Delete.SelectCommand.CommandTimeout = mc_CommandTimeout
            param = New TurboDBParameter("TableName", TurboDBType.TString)
            param.SourceColumn = "TableName"
            Me.mDa_Delete.SelectCommand.Parameters.Add(param)
            param = New TurboDBParameter("TimeStamp", TurboDBType.TDateTime)
            param.SourceColumn = "TimeStamp"
            Me.mDa_Delete.SelectCommand.Parameters.Add(param)


            'initialize Insert Command

            sqlInsert = "INSERT INTO [Cancellazioni] VALUES (:TableName, :IdRecord)"
            Me.mDa_Delete.InsertCommand = New TurboDBCommand(sqlInsert, connection)

            Me.mDa_Delete.InsertCommand.CommandTimeout = mc_CommandTimeout
            param = New TurboDBParameter("TableName", TurboDBType.TString)
            param.SourceColumn = "TableName"
            Me.mDa_Delete.InsertCommand.Parameters.Add(param)
            param = New TurboDBParameter("IdRecord", TurboDBType.TInt32)
            param.SourceColumn = "IdRecord"
            Me.mDa_Delete.InsertCommand.Parameters.Add(param)

        Else
            ' Switching connection lets one adapter read and write the Cancellazioni table of
            ' whichever company or config database is in use.
            Me.mDa_Delete.SelectCommand.Connection = connection
            Me.mDa_Delete.InsertCommand.Connection = connection
        End If

        'Apre la connessione se non è già aperta
        If connection.State = ConnectionState.Closed Then connection.Open()

    End Sub

    ''' <summary>
    ''' Reads Cancellazioni entries after lastDate for the table and its related child tables, and
    ''' removes the matching local rows without marking them for deletion. Later updates therefore
    ''' do not try to delete them again. Accessi, and companies without an open connection, are
    ''' skipped.
    ''' </summary>
    Private Sub RemoveDeletedRows(ByVal companyId As Integer, ByVal tableName As String, ByVal lastDate As Date)

        ' Requires the company's connection to exist, since the log is read from that company's
        ' database.
        If tableName <> "Accessi" AndAlso Me.m_Connections.Contains(companyId) Then
            Me.InitializeDeleteAdapter(Me.m_Connections(companyId))
            Dim tables As ArrayList = Me.GetRelationsTree(companyId, Me.m_Companies(companyId), tableName)

            ' Walks the relation tree from its end back to the root, so children are cleared
            ' before their parents.
            For t As Integer = tables.Count - 1 To 0 Step -1
                Dim currentTable As DataTable = tables(t)

                Me.mDa_Delete.SelectCommand.Parameters("TableName").Value = currentTable.TableName
                Me.mDa_Delete.SelectCommand.Parameters("TimeStamp").Value = lastDate
                Dim dr As System.Data.Common.DbDataReader = Me.mDa_Delete.SelectCommand.ExecuteReader

                Do While dr.Read

                    ' Rows.Find uses the primary key added by AddWithKey. An Id not present
                    ' locally is skipped.
                    Dim row As DataRow = currentTable.Rows.Find(dr("IdRecord"))

                    If Not row Is Nothing Then
                        ' Delete followed by AcceptChanges removes the row outright. An Added row
                        ' is removed by Delete alone, and a Modified row loses its local edits.
                        row.Delete()
                        row.AcceptChanges()
                    End If

                Loop

                dr.Close()

            Next
        End If
    End Sub

    ''' <summary>
    ''' Logs every Deleted row of the table into Cancellazioni on the same connection as the table's
    ''' own adapter. Inserts that fail, such as an entry already logged, are ignored.
    ''' </summary>
    Private Sub ReportDeletedRows(ByRef table As DataTable)

        ' m_Da must already point at this table's adapter, which UpdateTree ensures before
        ' calling.
        InitializeDeleteAdapter(Me.m_Da.SelectCommand.Connection)
        Me.mDa_Delete.InsertCommand.Parameters("TableName").Value = table.TableName

        ' A DataView filtered on Deleted rows exposes their original values, so the Id of each
        ' deleted row can still be read.
        Dim dvChanges As DataView = New DataView(table)
        dvChanges.RowStateFilter = DataViewRowState.Deleted
        For Each drv As DataRowView In dvChanges

            ' Only the row Id and table name are logged. Restoring such a row elsewhere is not
            ' possible from the log.
            Me.mDa_Delete.InsertCommand.Parameters("IdRecord").Value = drv("Id")

            Try
                Me.mDa_Delete.InsertCommand.ExecuteNonQuery()
            Catch ex As Exception
                'Se il record è già stato rimosso non lo segnala
            End Try
        Next
        dvChanges.Dispose()

    End Sub

    ''' <summary>
    ''' Adds an Aziende row, copies sourcePath into a folder named after the new Id, saves Aziende,
    ''' then sets the company name in the copy's Preferenze. If a later step fails, the copied
    ''' folder is deleted and the error rethrown.
    ''' </summary>
    Private Function NewCompanyEntry(ByVal companyName As String, ByVal sourcePath As String) As Integer
        ' Uses the active company's overload of GetData, but Aziende always resolves to the Config
        ' DataSet.
        Dim dr As DataRowView = Me.GetData(DataKeys.Aziende).AddNew

        ' The Id is read right after AddNew, so it is whatever value the new Aziende row already
        ' holds from its schema. The folder name depends on it.
        Dim companyId As Integer = dr("Id")

        dr.BeginEdit()
        dr("Nome") = companyName
        dr.EndEdit()

        'Crea la cartella dell'azienda clonando quella template
        Dim dbFullPath As String = Me.CompanyPath(companyId)

        ' With OnlyErrorDialogs, file-system error dialogs may appear during the copy, and a
        ' cancel choice there is ignored instead of thrown.
        My.Computer.FileSystem.CopyDirectory(sourcePath, dbFullPath, _
                                             Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                                             Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Try
            ' Saving Aziende writes the new company row through the config adapter, where a
            ' colliding Id may be reassigned by OnRowUpdated.
            Me.UpdateConfig(DataKeys.Aziende)

            ' The new database is opened directly, because it is not yet in m_Connections and does
            ' not need to be.
            Dim Con = New TurboDBConnection(Path.Combine(dbFullPath, "Company.tdbd"))
            AddHandler Con.PasswordNeeded, AddressOf PasswordNeeded
            Con.Open()

            'imposta la ragione sociale in Preferenze
            Dim ComC = New TurboDBCommand( _
                "UPDATE [Preferenze] SET RagioneSociale1 = :RagioneSociale1 WHERE RagioneSociale1 = 'Nuova Azienda'", Con)
            ' Only a Preferenze row still holding the template value 'Nuova Azienda' is renamed,
            ' so a clone whose source already had another name keeps it.
            Dim nameParam As New TurboDBParameter("RagioneSociale1", TurboDBType.TString)
            nameParam.Value = companyName
            ComC.Parameters.Add(nameParam)

            ComC.ExecuteNonQuery()

            Con.Close()
            ComC.Dispose()
            Con.Dispose()

            Return companyId

        Catch ex As Exception

            ' Deletes the copied folder recursively, so a failed creation leaves no company folder
            ' behind.
            Directory.Delete(dbFullPath, True)
            Throw ex

        End Try

    End Function

#End Region

#Region "Public methods"

    ''' <summary>
    ''' Returns the next refetch mark; the argument is not used. In Direct mode the result is five
    ''' minutes before now once that is later than the time of the first call on this instance, and
    ''' now otherwise. For example, with a first call at 10:00, a call at 10:03 returns 10:03 and a
    ''' call at 10:20 returns 10:15. This makes each refetch window overlap the last five minutes.
    ''' Server mode follows the same rule.
    ''' </summary>
    Private Function FixDate(ByVal [date] As Date) As Date
        ' Static, so its value is fixed at the first FixDate call on this instance and stays for
        ' the instance's lifetime.
        Static ecfEndDate As Date = Now

        Select Case ConnectionType
            Case DatabaseConnectionType.Direct, DatabaseConnectionType.Server
                Dim liveDate As Date = Now.Subtract(New TimeSpan(0, 5, 0))

                If liveDate > ecfEndDate Then
                    Return liveDate
                Else
                    Return Now
                End If

        End Select

    End Function

    ''' <summary>
    ''' Handlers are attached only while Execute runs, so progress is relayed for exactly one
    ''' maintenance run.
    ''' </summary>
    Private Sub ExecuteMaintenance(ByRef maint As Maintenance, Optional ByVal companyId As Integer = 0)

        AddHandler maint.RepairProgress, AddressOf RepairProgressHandler
        AddHandler maint.MaintenanceProgress, AddressOf MaintenanceProgressHandler

        maint.Execute(companyId)

        RemoveHandler maint.MaintenanceProgress, AddressOf MaintenanceProgressHandler
        RemoveHandler maint.RepairProgress, AddressOf RepairProgressHandler

    End Sub

    ''' <summary>
    ''' Runs maintenance through a separate DataProvider with the same mode and path, so this
    ''' instance's cached DataSets and connections are not used by it.
    ''' </summary>
    Public Sub DoMaintenance(ByVal ownerForm As System.Windows.Forms.Form)
        Dim maintProvider As DataProvider = New DataProvider()
        ' The mode is copied before the path, so in Server mode the path is not checked as a
        ' folder.
        maintProvider.ConnectionType = Me.ConnectionType
        maintProvider.DatabasePath = Me.DatabasePath
        ' The owner form is handed to Maintenance, which may use it for dialogs during the run.
        Dim maint As Maintenance = New Maintenance(maintProvider)
        maint.OwnerForm = ownerForm

        AddHandler maint.RepairProgress, AddressOf RepairProgressHandler
        AddHandler maint.MaintenanceProgress, AddressOf MaintenanceProgressHandler

        maint.Execute()

        RemoveHandler maint.MaintenanceProgress, AddressOf MaintenanceProgressHandler
        RemoveHandler maint.RepairProgress, AddressOf RepairProgressHandler

        maint.Dispose()
    End Sub

    ''' <summary>
    ''' Unlike DoMaintenance, this passes the current instance to Maintenance, so its cached
    ''' connections and DataSets take part in the run.
    ''' </summary>
    Public Sub DoMaintenanceComplete(ByVal companyId As Integer, Optional ByVal showDialog As Boolean = True)
        Dim maint As Maintenance = New Maintenance(Me)

        AddHandler maint.RepairProgress, AddressOf RepairProgressHandler
        AddHandler maint.MaintenanceProgress, AddressOf MaintenanceProgressHandler

        maint.ExecuteComplete(companyId, showDialog)

        RemoveHandler maint.MaintenanceProgress, AddressOf MaintenanceProgressHandler
        RemoveHandler maint.RepairProgress, AddressOf RepairProgressHandler

        maint.Dispose()
    End Sub

    ''' <summary>
    ''' Converts the Maintenance callback arguments into MaintenanceProgressEventArgs, keeping their
    ''' order and values.
    ''' </summary>
    Private Sub MaintenanceProgressHandler(ByVal OverallProgress As Integer, ByVal Update As Integer, ByVal Updates As Integer)
        RaiseEvent MaintenanceProgress(Me, _
            New MaintenanceProgressEventArgs(OverallProgress, Update, Updates))
    End Sub

    Private Sub RepairProgressHandler(ByVal OverallProgress As Integer, ByVal CurrentCompany As String)
        RaiseEvent RepairProgress(Me, _
            New RepairProgressEventArgs(OverallProgress, CurrentCompany))
    End Sub

    ''' <summary>
    ''' Gets an ADataView for a specific table
    ''' </summary>
    ''' <param name="companyId">Value 0 is used for Config database</param>
    ''' <param name="key">Symbolic name for the table - see DataKeys</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal companyId As Integer, ByVal key As DataKeys) As ADataView

        ' A new view is created on every call. Only its Table, which is shared, carries data.
        Dim dv As ADataView = New ADataView(Me, key)
        Dim tableName As String = Me.GetTableName(key)

        ' Utenti, Forms and Aziende always come from Config, whatever companyId is given.
        Select Case key
            Case DataKeys.Utenti, DataKeys.Forms, DataKeys.Aziende
                Me.InitializeConfigDataObjects()
                dv.Table = Me.m_DSConfig.Tables(tableName)
                Return dv
            Case Else
                ' The first request for a company loads all its tables, which may show the loading
                ' window and take a long time.
                Me.InitializeCompanyDataObjects(companyId)
                dv.Table = Me.m_Companies(companyId).Tables(tableName)
                Return dv
        End Select

    End Function

    ''' <summary>
    ''' Gets an ADataView of a specific table for the active company
    ''' </summary>
    ''' <param name="key">Symbolic name for the table - see DataKeys</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal key As DataKeys) As ADataView
        ' Uses m_ActiveCompanyId as it is. Set ActiveCompanyId before calling this for company
        ' tables.
        Return Me.GetData(m_ActiveCompanyId, key)
    End Function

    ''' <summary>
    ''' Fails fast with ActiveCompanyNotSetException instead of loading under id 0, which belongs to
    ''' Config.
    ''' </summary>
    Public Sub LoadCompanyData()
        If m_ActiveCompanyId > 0 Then
            Me.LoadCompanyData(Me.m_ActiveCompanyId)
        Else
            Throw New ActiveCompanyNotSetException
        End If
    End Sub

    ''' <summary>
    ''' Does nothing once the company is loaded. Use Refetch to pick up later changes.
    ''' </summary>
    Public Sub LoadCompanyData(ByVal companyId As Integer)
        Me.InitializeCompanyDataObjects(companyId)
    End Sub

    Public Sub LoadConfigData()
        Me.InitializeConfigDataObjects()
    End Sub

    Public Sub UpdateConfig(ByVal ParamArray key() As DataKeys)

        ' All keys are checked before anything is written, so one company key in the list means
        ' nothing is saved.
        For Each dataKey As DataProvider.DataKeys In key
            Select Case dataKey
                Case DataKeys.Aziende, DataKeys.Forms, DataKeys.Utenti
                Case Else
                    'Only config tables in key
                    Throw New NotAConfigTableException
            End Select
        Next

        ' Company id 0 makes Update use m_DSConfig and the config adapters.
        Me.Update(0, key)
    End Sub

    'It updates all tables in relation tree
    Public Sub UpdateCompany(ByVal key As DataKeys, Optional ByVal relationsIncluded As Boolean = False)

        ' Throws when no company is active. The setter already prevents negative ids.
        If Me.m_ActiveCompanyId <> 0 Then
            ' With relationsIncluded, the table and its loaded child tables are saved first,
            ' parents before children. When AcceptChangesDuringUpdate is True, the Update call
            ' below then finds those rows no longer pending.
            If relationsIncluded Then
                Dim tableName As String = GetTableName(key)
                Dim dataSet As DataSet = Me.m_Companies(Me.m_ActiveCompanyId)

                If tableName <> "" Then
                    Me.UpdateTables(Me.m_ActiveCompanyId, Me.GetRelationsTree(Me.m_ActiveCompanyId, dataSet, tableName))
                End If
            End If

            ' Always runs, so without relationsIncluded only the table for the key is saved.
            Me.Update(Me.m_ActiveCompanyId, key)
        Else
            Throw New ActiveCompanyNotSetException
        End If
    End Sub

    'It updates only tables in keys array
    Public Sub UpdateCompany(ByVal key() As DataKeys)

        ' Saves exactly the given tables in the given order. Callers list parents before children.
        If Me.m_ActiveCompanyId <> 0 Then
            Me.Update(Me.m_ActiveCompanyId, key)
        Else
            Throw New ActiveCompanyNotSetException
        End If
    End Sub

    ''' <summary>
    ''' Collects the DataTables for the keys in argument order and saves them. Argument order is the
    ''' parent-to-child order, reversed for deletions. A company id must already be loaded, since
    ''' its DataSet is read directly.
    ''' </summary>
    Public Sub Update(ByVal companyId As Integer, ByVal ParamArray key() As DataKeys)

        Dim tablesArray As ArrayList = New ArrayList
        Dim tableName As String
        Dim dataSet As DataSet

        ' 0 selects the Config DataSet. Any other id reads m_Companies, which holds Nothing for an
        ' unloaded company.
        If companyId = 0 Then
            dataSet = Me.m_DSConfig
        Else
            dataSet = Me.m_Companies(companyId)
        End If

        ' The same key listed twice adds the table twice, so its pending rows are offered to
        ' Update in both positions.
        For Each key1 As DataKeys In key
            tableName = GetTableName(key1)
            If tableName <> "" Then
                tablesArray.Add(dataSet.Tables(tableName))
            End If
        Next

        If tablesArray.Count > 0 Then
            Me.UpdateTables(companyId, tablesArray)
        End If

    End Sub

#Region "Add, Clone, Delete companies"

    Public Function NewCompany(ByVal companyName As String) As Integer
        ' Checks the stored path field directly. An unset path is Nothing, which VB's = compares
        ' as equal to "".
        If m_DataPath = "" Then Throw New ApplicationException(My.Resources.ApplicationPathMissing)

        ' New companies are copied from a "Templates" folder beside the application's executable.
        Dim sourcePath As String = Path.Combine(My.Application.Info.DirectoryPath, _
                                                "Templates")

        If Not My.Computer.FileSystem.DirectoryExists(sourcePath) Then
            Throw New FileNotFoundException(My.Resources.TemplateDatabaseNotFound, sourcePath)
        End If

        Return Me.NewCompanyEntry(companyName, sourcePath)
    End Function

    Public Function CloneCompany(ByVal company As DataRowView) As Integer
        If m_DataPath = "" Then Throw New ApplicationException(My.Resources.ApplicationPathMissing)

        ' Clones copy the existing company folder, so the new company starts with all of its
        ' source's data.
        Dim sourcePath As String = Me.CompanyPath(company("Id"))

        If Not My.Computer.FileSystem.DirectoryExists(sourcePath) Then
            Throw New FileNotFoundException(My.Resources.TemplateDatabaseNotFound, sourcePath)
        End If

        ' The clone is named "Copia di " followed by the source name. Its Preferenze keeps the
        ' source's name unless that was still 'Nuova Azienda'.
        Return Me.NewCompanyEntry("Copia di " & company("Nome"), sourcePath)
    End Function

    ''' <summary>
    ''' Same as the row-based clone, but the caller chooses the new name.
    ''' </summary>
    Public Function CloneCompany(ByVal companyId As Integer, ByVal cloneName As String) As Integer
        If m_DataPath = "" Then Throw New ApplicationException(My.Resources.ApplicationPathMissing)

        Dim sourcePath As String = Me.CompanyPath(companyId)

        If Not My.Computer.FileSystem.DirectoryExists(sourcePath) Then
            Throw New FileNotFoundException(My.Resources.TemplateDatabaseNotFound, sourcePath)
        End If

        Return Me.NewCompanyEntry(cloneName, sourcePath)
    End Function

    Public Sub DeleteCompany(ByVal companyId As Integer)
        If m_DataPath = "" Then Throw New ApplicationException(My.Resources.ApplicationPathMissing)

        'Recupera l'azienda dalla cancellare
        Dim dvCompanies As DataView = Me.GetData(DataKeys.Aziende)

        ' Sorting on Id lets Find locate the row by key. Find returns -1 when the id is absent.
        dvCompanies.Sort = "Id"

        Dim rowIndex As Integer = dvCompanies.Find(companyId)

        'Conferma la presenza dell'azienda
        If rowIndex <> -1 Then
            ' The folder is deleted before the Aziende row. If deletion fails,
            ' DeleteCompanyDirectoryFailedException is thrown and the row stays.
            Dim targetPath As String = Me.CompanyPath(companyId)

            'Rimuove la cartella dell'azienda
            If My.Computer.FileSystem.DirectoryExists(targetPath) Then
                Try
                    My.Computer.FileSystem.DeleteDirectory(targetPath, _
                        Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
                Catch e As Exception
                    Throw New DeleteCompanyDirectoryFailedException(e)
                End Try
            End If

            'Rimuove il record dell'azienda da configuration
            dvCompanies.Delete(rowIndex)

            ' Aziende is saved with the deleted row, then Utenti, so pending Utenti changes are
            ' written in the same call.
            Me.UpdateConfig(DataKeys.Aziende)
            Me.UpdateConfig(DataKeys.Utenti)
        Else
            Throw New DeleteCompanyNotFoundException
        End If
    End Sub
#End Region
#End Region

#Region "Non supported methods"

    ''' <summary>
    ''' Consider counts a row whose Id equals the given id as a match. Ignore, the default in Exist,
    ''' leaves such a row out.
    ''' </summary>
    Public Enum DuplicateId
        Consider = 0
        Ignore = 1
        ' Added for part 002 (additive): the names its files use for these values.
        Include = Consider
        Current = Consider
        Skip = Ignore
        Exclude = Ignore
        Other = Ignore
    End Enum

    ''' <summary>
    ''' Runs "SELECT Id FROM table WHERE condition" on the given database and reports whether any
    ''' row matches. A row whose Id equals id counts only with Consider. For result Ids 5 and 7 with
    ''' id 5 and Ignore the answer is True. For a single row with Id 5 it is False.
    ''' </summary>
    Public Function Exist(ByVal companyId As Integer, ByVal tableName As String, _
                          ByVal filterCondition As String, ByVal id As Integer, _
                              Optional ByVal duplicateId As DuplicateId = DuplicateId.Ignore) As Boolean
        Dim da As TurboDBDataAdapter = New TurboDBDataAdapter

        ' tableName and filterCondition go into the SQL as given, so callers must supply valid SQL
        ' text for this database.
        da.SelectCommand = New TurboDBCommand( _
            String.Format("SELECT Id FROM {0} WHERE {1}", tableName, filterCondition), _
            Me.m_Connections(companyId))

        Dim dt As DataTable = New DataTable

        Try
            da.Fill(dt)
        Catch e As Exception
            da.Dispose()
            Throw New CannotCompleteExistMethodException(e)
        End Try


        da.Dispose()

        ' No matching rows means False, whatever duplicateId says.
        If dt.Rows.Count = 0 Then

            Return False

        ElseIf dt.Rows.Count > 0 Then

            Dim found As Boolean = False
            ' The loop stops at the first row whose Id differs from id. Rows equal to id set found
            ' according to duplicateId.
            For Each r As DataRow In dt.Rows
                If r("Id") = id Then
                    If duplicateId = DuplicateId.Consider Then
                        found = True
                    Else 'Ignore
                        found = False
                    End If

                Else
                    found = True
                    Exit For
                End If
            Next

            If found Then
                Return True
            Else
                Return False
            End If

        End If

    End Function

    ''' <summary>
    ''' Runs one scalar query on the given database's connection, which must already exist. The
    ''' value is converted to Integer on return. Any failure, including a result that cannot be
    ''' converted, becomes ExecuteScalarMethodException.
    ''' </summary>
    Public Function ExecuteScalar( _
        ByVal companyId As Integer, _
        ByVal sqlScalarExpression As String) As Integer

        ' Looks the connection up by id without opening it, so the company or Config must already
        ' be initialised.
        Dim selC As TurboDBCommand = New TurboDBCommand(sqlScalarExpression, Me.m_Connections(companyId))

        Try
            ' The conversion to Integer happens inside the Try, so a DBNull result is also
            ' reported through the wrapped exception.
            Return selC.ExecuteScalar
        Catch e As Exception
            Throw New ExecuteScalarMethodException(e)
        End Try

    End Function

    ''' <summary>
    ''' Refreshes the active company, or throws ActiveCompanyNotSetException when none is set.
    ''' </summary>
    Public Sub Refetch()
        If ActiveCompanyId <> 0 Then Me.Refetch(ActiveCompanyId) Else Throw New ActiveCompanyNotSetException
    End Sub

    ''' <summary>
    ''' A simpler refresh than Refetch: each table whose Accessi LastUpdate is later than the mark
    ''' is re-read as soon as it is seen, with no burst handling. The mark advances only when at
    ''' least one table was reloaded.
    ''' </summary>
    Public Sub Refetch1(ByVal companyId As Integer)
        'Return those rows changed, created or deleted to central database after m_LastRefetchAll

        Dim dt, refetchAllDate As Date

        Dim dtMastro As DataTable, tableName As String
        Dim needsRefetchAll As Boolean

        If companyId <> 0 Then

            ' Accessi is always re-read in full before its counters are compared.
            Me.LoadCompanyTable(companyId, "Accessi")

            dtMastro = Me.m_Companies(companyId).Tables("Accessi")
            needsRefetchAll = False
            ' The new mark is computed before any table is read, so rows written during the reads
            ' fall inside the next window too.
            refetchAllDate = FixDate(refetchAllDate)
            Me.m_Companies(companyId).EnforceConstraints = False
            For Each dr As DataRow In dtMastro.Rows
                tableName = dr("TableName")
                dt = dr("LastUpdate")
                ' With a mark at 10:00 and LastUpdate 10:02, the table is re-read for rows stamped
                ' after 10:00.
                If m_LastRefetchAll < dt Then
                    needsRefetchAll = True
                    Me.LoadCompanyTable(companyId, tableName, Me.m_LastRefetchAll)
                End If
            Next

            Me.m_Companies(companyId).EnforceConstraints = True

            ' Without changes the mark stays put, so the next call compares against the same time.
            If needsRefetchAll Then Me.m_LastRefetchAll = refetchAllDate
        End If
    End Sub

    ''' <summary>
    ''' Re-reads Accessi and reloads only tables whose LastUpdate is after m_LastRefetchAll, merging
    ''' rows stamped since then. When Documenti and Righe have grown by more than 40 writes since
    ''' the last refresh, their computed columns are switched off during the reload. The mark
    ''' advances only when something was reloaded.
    ''' </summary>
    Public Sub Refetch(ByVal companyId As Integer)
        'Return those rows changed, created or deleted to central database after m_LastRefetchAll

        If companyId <> 0 Then

            Dim dt, refetchAllDate As Date

            ' Accessi is read in full each time, because its counters decide which tables to
            ' reload.
            Me.LoadCompanyTable(companyId, "Accessi")

            Dim dtMastro As DataTable = Me.m_Companies(companyId).Tables("Accessi")
            Dim dr As DataRow
            Dim tableName As String

            Dim tablesList As ArrayList = New ArrayList
            ' Only Documenti and Righe count toward burst detection and expression suspension.
            Dim tablesToCheck() As String = {"Documenti", "Righe"}
            Dim tablesUpdatesCount As Integer = 0

            For Each dr In dtMastro.Rows
                tableName = dr("TableName")
                dt = dr("LastUpdate")

                ' The Updates counters of the two tables are summed. With 80 on Documenti and 300
                ' on Righe, the total is 380.
                If Array.IndexOf(tablesToCheck, tableName) <> -1 Then
                    tablesUpdatesCount += DirectCast(dr("Updates"), Integer)
                End If

                ' A table's name is collected once per Accessi row whose LastUpdate is after the
                ' mark.
                If m_LastRefetchAll < dt Then
                    tablesList.Add(tableName)
                End If
            Next

            ' Nothing changes when no table is newer, including m_LastUpdatesCount and the mark.
            If tablesList.Count > 0 Then

                ' controlla se c'è stato un picco di aggiornamenti
                ' negli ultimi minuti che andrebbe a rallentare molto
                ' il refetch
                Dim laststDiff As Integer = tablesUpdatesCount - Me.m_LastUpdatesCount
                Dim isFirstRefetchAfterPeakUsers As Boolean

                ' A burst means the total grew by more than 40 since the last refresh. With 340
                ' before and 380 now the difference is exactly 40, which is not a burst, while 339
                ' before would be one. The first refresh after loading starts from 0, so any total
                ' above 40 counts.
                If Not Me.m_LastUpdatesCount = 0 OrElse Not tablesUpdatesCount = 0 Then
                    If laststDiff > 40 Then
                        isFirstRefetchAfterPeakUsers = True
                    Else
                        isFirstRefetchAfterPeakUsers = False
                    End If
                Else
                    isFirstRefetchAfterPeakUsers = False
                End If

                ' Updated even without a burst, so the next comparison measures growth from this
                ' refresh.
                Me.m_LastUpdatesCount = tablesUpdatesCount

                ' memorizza le Expressions di Documenti e Righe e le disabilita
                ' per una più rapida performance del refetch, poi le ripristina

                Dim dtChangedTables As DataTable = New DataTable
                Dim dtOriginalExpressions As DataTable

                ' Expressions are stored by table name and column ordinal, and only for those of
                ' the two tables that are about to be reloaded. Partita columns keep their
                ' expressions.
                If isFirstRefetchAfterPeakUsers Then

                    dtOriginalExpressions = New DataTable
                    dtOriginalExpressions.Columns.Add("Table", GetType(String))
                    dtOriginalExpressions.Columns.Add("Column", GetType(Integer))
                    dtOriginalExpressions.Columns.Add("Expression", GetType(String))
                    For Each t As String In tablesToCheck
                        If tablesList.Contains(t) Then

                            dtChangedTables = Me.m_Companies(companyId).Tables(t)

                            For Each thisCol As DataColumn In dtChangedTables.Columns
                                If Not String.IsNullOrEmpty(thisCol.Expression) _
                                    AndAlso thisCol.ColumnName <> "Partita" Then

                                    dr = dtOriginalExpressions.NewRow
                                    dr("Table") = dtChangedTables.TableName
                                    dr("Column") = thisCol.Ordinal
                                    dr("Expression") = thisCol.Expression
                                    dtOriginalExpressions.Rows.Add(dr)
                                    thisCol.Expression = ""
                                End If
                            Next
                        End If
                    Next

                End If


                ' The new mark is taken before loading, and FixDate moves it up to five minutes
                ' back, so the next window overlaps this one.
                refetchAllDate = FixDate(refetchAllDate)

                ' Constraints stay off while related tables are merged one by one, and are checked
                ' once at the end.
                Me.m_Companies(companyId).EnforceConstraints = False
                For Each t As String In tablesList
                    ' Every changed table uses the same old mark, so rows stamped after it are
                    ' merged and rows logged as deleted after it are removed.
                    Me.LoadCompanyTable(companyId, t, Me.m_LastRefetchAll)
                Next


                ' The AndAlso keeps dtOriginalExpressions from being read when no burst was
                ' detected, since it is assigned only in that case.
                If isFirstRefetchAfterPeakUsers AndAlso dtOriginalExpressions.Rows.Count > 0 Then
                    For Each dr In dtOriginalExpressions.Rows
                        CType(CType(Me.m_Companies(companyId).Tables.Item(dr!Table), DataTable).Columns.Item(dr!Column), DataColumn).Expression = dr!Expression
                    Next

                End If

                Me.m_Companies(companyId).EnforceConstraints = True


                ' The next refresh compares against the mark computed before this reload.
                Me.m_LastRefetchAll = refetchAllDate
            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the company's connection if it is not registered yet, and keeps it registered. Returns
    ''' the Password value of the first Preferenze row, or an empty string when the table has no
    ''' rows.
    ''' </summary>
    Public Function GetCompanyPassword(ByVal companyId As Integer) As String
        Dim cnt As TurboDBConnection

        If Me.m_Connections.Contains(companyId) Then
            cnt = Me.m_Connections(companyId)
        Else

            cnt = Me.InitializeConnection(companyId.ToString)
            Me.m_Connections.Add(companyId, cnt)
        End If

        ' TOP 1 limits the read to one row, so the loop below assigns at most once.
        Dim comm As New TurboDBCommand("SELECT TOP 1 [Password] FROM [Preferenze]", cnt)

        If cnt.State = ConnectionState.Closed Then cnt.Open()
        Dim r As TurboDBDataReader = comm.ExecuteReader()
        Dim tablePassword As String = String.Empty

        ' A DBNull Password would make GetString throw instead of returning an empty string.
        Do While r.Read()
            tablePassword = r.GetString(0)
        Loop

        r.Close()
        comm.Dispose()

        Return tablePassword

    End Function

    ''' <summary>
    ''' Resolves the parent account in Conti for a TipoConto. A given code is checked to exist under
    ''' that type. An empty code takes the first matching Conto in view order. No match throws an
    ''' ApplicationException.
    ''' </summary>
    Private Function PartitarioPadre(ByVal tipoPartitario As TipoConto, ByVal contoPartitario As String) As String

        Dim dv As DataView = Me.GetData(DataKeys.Conti)
        Dim filter As New StringBuilder(String.Format("TipoConto = {0}", CInt(tipoPartitario)))

        ' The account code is placed between quotes in the filter, so a code containing a quote
        ' changes the filter expression.
        If Not String.IsNullOrEmpty(contoPartitario) Then
            filter.Append(String.Format(" AND Conto = '{0}'", contoPartitario))
        End If

        dv.RowFilter = filter.ToString

        If dv.Count = 0 Then
            Throw New ApplicationException( _
                "Il piano dei conti non contiene partitari del tipo indicato" & _
                " oppure il contoPartitario non esiste.")
        End If

        ' Only the empty-code case reads a value from the view. A given code is returned unchanged
        ' once found.
        If String.IsNullOrEmpty(contoPartitario) Then
            contoPartitario = dv(0)("Conto")
        End If

        Return contoPartitario

    End Function

    ''' <summary>
    ''' Finds the highest existing sub-account code under a parent in SchedeClienti or
    ''' SchedeFornitori and returns its numeric suffix plus one, as text without padding. Returns
    ''' "1" when none exists. Only the client and supplier types are accepted.
    ''' </summary>
    Private Function NextContoPartitario(Optional ByVal tipoPartitario As TipoConto = TipoConto.PartitarioClienti, Optional ByVal contoPartitario As String = "") As String

        Dim dv As DataView

        Select Case tipoPartitario
            Case TipoConto.PartitarioClienti
                dv = GetData(DataKeys.SchedeClienti)

            Case TipoConto.PartitarioFornitori
                dv = GetData(DataKeys.SchedeFornitori)

            Case Else
                Throw New ApplicationException("Tipo conto non supportato. Deve essere PartitarioClienti o PartitarioFornitori.")
        End Select

        ' LIKE with a trailing * matches every code starting with the parent, and sorting by Conto
        ' puts the highest code, by text order, last.
        dv.RowFilter = String.Format("Conto LIKE '{0}*'", contoPartitario)
        dv.Sort = "Conto"

        Dim strConto As String

        If dv.Count > 0 Then
            ' The last code is split on spaces and its last piece is used. For "01   02       8",
            ' that piece is "8".
            Dim arrStrConto() As String = CStr(dv(dv.Count - 1).Item("Conto")).Split(" "c)
            Dim strCodice As String

            ' Pieces longer than five characters keep only their last five. For "0102000007" that
            ' is "00007", and Val then reads 7.
            If arrStrConto(arrStrConto.Length - 1).Length > 5 Then
                strCodice = arrStrConto(arrStrConto.Length - 1).Substring(arrStrConto(arrStrConto.Length - 1).Length - 5, 5)
            Else
                strCodice = arrStrConto(arrStrConto.Length - 1)
            End If
            ' Val reads the leading digits, and the sum is stored as text. From "00007" the result
            ' is "8".
            strConto = Val(strCodice) + 1
        Else
            ' The first sub-account under a parent gets number 1.
            strConto = 1
        End If

        Return strConto

    End Function

    ''' <summary>
    ''' Returns the display form: each five-character segment of the parent, trimmed, followed by a
    ''' dot, then the unpadded next number. Parent "01   02   " with next number 8 gives "01.02.8".
    ''' </summary>
    Public Function NewContoPartitario(Optional ByVal tipoPartitario As TipoConto = TipoConto.PartitarioClienti, _
             Optional ByVal contoPartitario As String = "") As String

        contoPartitario = Me.PartitarioPadre(tipoPartitario, contoPartitario)

        Dim strConto As String = Me.NextContoPartitario(tipoPartitario, contoPartitario)

        Dim contoFormattato As String = String.Empty

        ' The parent is read in five-character segments, so its length must be a multiple of five.
        ' Any other length makes Substring run past the end and throw.
        For idx As Integer = 0 To contoPartitario.Length Step 5
            If idx < contoPartitario.Length Then
                contoFormattato &= Trim(contoPartitario.Substring(idx, 5)) & "."
            End If
        Next

        Return contoFormattato & strConto

    End Function

    ''' <summary>
    ''' Returns the stored form: the parent code as it is, followed by the next number right-aligned
    ''' in five characters. Parent "01   02   " with next number 8 gives "01   02       8".
    ''' </summary>
    Public Function NewContoPartitarioRaw(Optional ByVal tipoPartitario As TipoConto = TipoConto.PartitarioClienti, Optional ByVal contoPartitario As String = "") As String

        contoPartitario = Me.PartitarioPadre(tipoPartitario, contoPartitario)
        Dim strConto As String = Me.NextContoPartitario(tipoPartitario, contoPartitario)

        ' Padding to five characters keeps the same layout that NextContoPartitario reads back
        ' through its last-piece split.
        Return contoPartitario & strConto.PadLeft(5, " "c)

    End Function

    ''' <summary>
    ''' Computes the next number for the current calendar year from documents without IdModello.
    ''' Each of Scontrino, OrdineCliente, FatturaProForma, OrdineFornitore, Preventivo, DDT and
    ''' ResoCliente has its own sequence. Every other type shares one sequence over Classe 1
    ''' documents whose type is none of Scontrino, ResoCliente, OrdineCliente, Preventivo,
    ''' OrdineFornitore and DDT.
    ''' </summary>
    Public Function NewDocumentNumber(ByVal documentType As Lanterex.Enums.Documenti.Tipo) As Object

        Dim params As String, docTypeFilter As String, classFilter As String
        Dim currentDate As Date = Now.Date
        Dim response As Integer

        ' The branch chosen decides both the type filter and whether the Classe filter applies.
        Select Case documentType

            Case Tipo.Scontrino, Tipo.OrdineCliente _
                 , Tipo.FatturaProForma, Tipo.OrdineFornitore, Tipo.Preventivo, Tipo.DDT, Tipo.ResoCliente

                ' Converting the enum with CType gives its numeric value as text, which is
                ' compared with the integer IdTipoDocumento column.
                docTypeFilter = String.Format("IdTipoDocumento = {0}", CType(documentType, String))
                classFilter = ""

            ' Shared sequence: all listed exclusions are combined with AND, so a document of any
            ' other type counts toward the next number.
            Case Else
                'Tipi documento fiscali
                docTypeFilter = String.Format( _
                    "IdTipoDocumento <> {0} AND IdTipoDocumento <> {1} AND IdTipoDocumento <> {2}" & _
                    " AND IdTipoDocumento <> {3} AND IdTipoDocumento <> {4} AND IdTipoDocumento <> {5}", _
                    CType(Tipo.Scontrino, String), CType(Tipo.ResoCliente, String), CType(Tipo.OrdineCliente, String), _
                    CType(Tipo.Preventivo, String), CType(Tipo.OrdineFornitore, String), CType(Tipo.DDT, String))

                'Filtro le classi (factoring)
                classFilter = "Classe = " & CStr(1)

        End Select

        ' params starts as Nothing. VB's &= treats that as empty, so types without a class filter
        ' get only the type filter.
        If Not String.IsNullOrEmpty(classFilter) Then
            params = classFilter & " AND "
        End If

        params &= docTypeFilter
        ' Documents that belong to a model are left out of numbering.
        params &= " AND IdModello Is Null"

        Try
            ' The year bounds are built as month/day literals, 1/1 and 12/31 of the current year.
            ' If the highest number this year is 41, the result is 42.
            response = ExecuteScalar(Me.ActiveCompanyId, "SELECT MAX(NumeroParteNumerica)+1 FROM Documenti WHERE " & params & _
                                     " AND " & _
                                     String.Format("(Data >= '1/1/{0:yyyy}' AND Data <= '12/31/{0:yyyy}", CType(currentDate, Date)) & "')")

            ' A zero result is moved up to 1, so numbering starts at 1.
            If response = 0 Then
                response = 1
            End If

        Catch ex As Exception
            ' Any failure of the database query, including an empty result that cannot be
            ' converted, falls back to the same count over the in-memory Documenti table, using #
            ' date literals as DataTable.Compute expects.
            Dim obj As Object
            obj = Me.CompanyDataSet.Tables("Documenti").Compute("Max(NumeroParteNumerica)+1", _
                                                             params.TrimStart("A"c) & _
                                                             " AND " & _
                                                             String.Format("(Data >= #1/1/{0:yyyy}# AND Data <= #12/31/{0:yyyy}", CType(currentDate, Date)) & "#)")
            If obj Is System.DBNull.Value Then
                obj = 1
            End If
            response = CInt(obj)
        End Try

        Return response

    End Function

#End Region

#Region "IDisposable Support"
    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Runs once. The flag set afterwards makes later calls do nothing.
        If Not Me.m_disposedValue Then

            ' Closes every connection opened by this instance, including Config under key 0, but
            ' leaves the cached DataSets and per-table adapters in place.
            If Me.m_Connections IsNot Nothing Then
                For Each con As TurboDBConnection In Me.m_Connections.Values
                    con.Close()
                Next
            End If

            If Me.m_Da IsNot Nothing Then Me.m_Da.Dispose()
            If Me.mDa_Delete IsNot Nothing Then Me.mDa_Delete.Dispose()
        End If
        ' Set even when the body was skipped, which keeps repeated Dispose calls harmless.
        Me.m_disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Questo codice è aggiunto da Visual Basic per implementare in modo corretto il modello Disposable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Non modificare questo codice. Inserire il codice di pulitura in Dispose(ByVal disposing As Boolean).
        Dispose(True)
        ' Suppressing finalisation has no effect on cleanup here, since the class declares no
        ' finalizer.
        GC.SuppressFinalize(Me)
    End Sub
#End Region
#End Region

#Region "Nested DictionaryBase"

    ''' <summary>
    ''' A typed wrapper over DictionaryBase's Hashtable. A missing key reads as Nothing, and Add
    ''' throws on a duplicate id.
    ''' </summary>
    Friend Class DataSetDictionary
        Inherits System.Collections.DictionaryBase

        Default Public Property Item(ByVal Key As Integer) As companyDataSet
            Get
                ' CType of Nothing stays Nothing, so CompanyDataSet can detect an unloaded company
                ' without an exception.
                Return CType(Me.Dictionary(Key), companyDataSet)
            End Get
            Set(ByVal Value As companyDataSet)
                Me.Dictionary(Key) = Value
            End Set
        End Property

        ''' <summary>
        ''' Duplicate ids raise an ArgumentException from the underlying Hashtable, which is why
        ''' callers test Contains first.
        ''' </summary>
        Public Overloads Sub Add(ByVal Key As Integer, ByVal Value As companyDataSet)
            Me.Dictionary.Add(Key, Value)
        End Sub

        Public ReadOnly Property Keys() As ICollection
            Get
                Return (Me.Dictionary.Keys)
            End Get
        End Property

        Public ReadOnly Property Values() As ICollection
            Get
                Return (Me.Dictionary.Values)
            End Get
        End Property

        Public Overloads Function Contains(ByVal Key As Integer) As Boolean
            Return (Me.Dictionary.Contains(Key))
        End Function

        Public Overloads Sub Remove(ByVal Key As Integer)
            Me.Dictionary.Remove(Key)
        End Sub

    End Class

    ''' <summary>
    ''' Table name to adapter. Keys are compared case-sensitively, so lookups must use the exact
    ''' DataKeys spelling.
    ''' </summary>
    Friend Class DataAdaptersDictionary
        Inherits System.Collections.DictionaryBase

        Default Public Property Item(ByVal Key As String) As TurboDBDataAdapter
            Get
                Return CType(Me.Dictionary(Key), TurboDBDataAdapter)
            End Get
            Set(ByVal Value As TurboDBDataAdapter)
                Me.Dictionary(Key) = Value
            End Set
        End Property

        Public Shadows Sub Add(ByVal Key As String, ByVal Value As TurboDBDataAdapter)
            Me.Dictionary.Add(Key, Value)
        End Sub

        Public ReadOnly Property Keys() As ICollection
            Get
                Return (Me.Dictionary.Keys)
            End Get
        End Property

        Public ReadOnly Property Values() As ICollection
            Get
                Return (Me.Dictionary.Values)
            End Get
        End Property

        Public Overloads Function Contains(ByVal Key As String) As Boolean
            Return (Me.Dictionary.Contains(Key))
        End Function

        Public Overloads Sub Remove(ByVal Key As String)
            Me.Dictionary.Remove(Key)
        End Sub

    End Class

    ''' <summary>
    ''' Company id to that company's table-name adapter map. An id's presence marks its tables as
    ''' loaded.
    ''' </summary>
    Friend Class DataAdaptersCollection
        Inherits System.Collections.DictionaryBase

        Default Public Property Item(ByVal Key As Integer) As DataAdaptersDictionary
            Get
                Return CType(Me.Dictionary(Key), DataAdaptersDictionary)
            End Get
            Set(ByVal Value As DataAdaptersDictionary)
                Me.Dictionary(Key) = Value
            End Set
        End Property
        Public Shadows Sub Add(ByVal Key As Integer, ByVal Value As DataAdaptersDictionary)
            Me.Dictionary.Add(Key, Value)
        End Sub

        Public ReadOnly Property Keys() As ICollection
            Get
                Return (Me.Dictionary.Keys)
            End Get
        End Property


        Public ReadOnly Property Values() As ICollection
            Get
                Return (Me.Dictionary.Values)
            End Get
        End Property

        Public Overloads Function Contains(ByVal Key As Integer) As Boolean
            Return (Me.Dictionary.Contains(Key))
        End Function

        Public Overloads Sub Remove(ByVal Key As Integer)
            Me.Dictionary.Remove(Key)
        End Sub

    End Class

    ''' <summary>
    ''' Id to open connection. 0 is Config and positive ids are companies. Dispose closes every
    ''' value stored here.
    ''' </summary>
    Friend Class ConnectionsDictionary
        Inherits System.Collections.DictionaryBase

        Default Public Property Item(ByVal Key As Integer) As TurboDBConnection
            Get
                Return CType(Me.Dictionary(Key), TurboDBConnection)
            End Get
            Set(ByVal Value As TurboDBConnection)
                Me.Dictionary(Key) = Value
            End Set
        End Property

        Public Shadows Sub Add(ByVal Key As Integer, ByVal Value As TurboDBConnection)
            Me.Dictionary.Add(Key, Value)
        End Sub

        Public ReadOnly Property Keys() As ICollection
            Get
                Return (Me.Dictionary.Keys)
            End Get
        End Property


        Public ReadOnly Property Values() As ICollection
            Get
                Return (Me.Dictionary.Values)
            End Get
        End Property

        Public Overloads Function Contains(ByVal Key As Integer) As Boolean
            Return (Me.Dictionary.Contains(Key))
        End Function

        Public Overloads Sub Remove(ByVal Key As Integer)

            Me.Dictionary.Remove(Key)
        End Sub
    End Class

#End Region

End Class
