' Runs the data import on shared, process-wide state. ShowWizard stores the data provider and user
' and opens the wizard. DoImport requires Mapping and SourceTable to be set, chooses a Factory
' subclass from the source type in Settings, runs it, and re-raises its Progress and Done events
' as this class's shared events. Pending rows in the provider's company dataset are then either
' written by UpdateChanges or discarded by RejectChanges, table group by table group. Settings and
' mapping persist between sessions as binary files in the database folder and are read back
' through a binder that limits which types may be created.
Imports Lanterex.Data
Imports System.IO
Imports System.Text
Imports Lanterex.Licensing
Imports System.Data

Public Class ImportEngine

#Region " Variables and Events "

    Private Shared m_wizard As ImportWizard
    ''' <summary>
    ''' Assigned only in RetrieveSettings, so Settings returns Nothing until that method has run
    ''' once.
    ''' </summary>
    Private Shared m_settings As ImportSettings
    ''' <summary>
    ''' Both shared events are raised with Nothing as sender, because the relays from the factory
    ''' have no ImportEngine instance to pass.
    ''' </summary>
    Public Shared Event Progress(ByVal sender As ImportEngine, ByVal e As ImportProgressEventArgs)
    Public Shared Event Done(ByVal sender As ImportEngine, ByVal e As ImportDoneEventArgs)
    Private Shared m_dp As DataProvider
    Private Shared m_user As String
    Private Shared m_mapping As MappingSchemaCollection
    Private Shared m_sourceTable As DataTable

#End Region

#Region " Subclasses "

    Public Class ImportProgressEventArgs
        Inherits EventArgs
        Public Progress As Integer

        Friend Sub New(ByVal Progress As Integer)
            Me.Progress = Progress
        End Sub
    End Class

    ''' <summary>
    ''' Final counts and message of one factory run, passed unchanged from Factory.ReportDone
    ''' through to ImportEngine.Done.
    ''' </summary>
    Public Class ImportDoneEventArgs
        Inherits EventArgs
        Public Imported As Integer
        Public Added As Integer
        Public Updated As Integer
        Public Skipped As Integer
        Public Message As String

        Friend Sub New(ByVal importedRows As Integer, addedRows As Integer, updatedRows As Integer, skippedRows As Integer, ByVal message As String)
            Imported = importedRows
            Added = addedRows
            Updated = updatedRows
            Skipped = skippedRows
            Me.Message = message
        End Sub
    End Class

    ''' <summary>
    ''' Resolves types for BinaryFormatter from only three places: the assembly holding
    ''' ImportSettings, the assembly holding MappingSchemaCollection, or ArrayList itself. Any other
    ''' type stops deserialization with a SerializationException, which the Retrieve methods catch.
    ''' </summary>
    Private Class RestrictedBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            Dim ownAssembly As System.Reflection.Assembly = GetType(ImportSettings).Assembly
            Dim mappingAssembly As System.Reflection.Assembly = GetType(MappingSchemaCollection).Assembly
            ' Only the simple assembly name is compared, so the version and culture written in the
            ' stream do not affect the match.
            Dim shortName As String = New System.Reflection.AssemblyName(assemblyName).Name

            If shortName = ownAssembly.GetName().Name Then
                ' Passing True makes GetType throw when the type is not in that assembly, instead
                ' of returning Nothing.
                Return ownAssembly.GetType(typeName, True)
            ElseIf shortName = mappingAssembly.GetName().Name Then
                Return mappingAssembly.GetType(typeName, True)
            ElseIf typeName = "System.Collections.ArrayList" Then
                Return GetType(ArrayList)
            End If

            Throw New System.Runtime.Serialization.SerializationException("Tipo non consentito: " & typeName)
        End Function
    End Class

#End Region

#Region " Methods "

    ''' <summary>
    ''' Provider and user are stored in shared fields before the modal wizard opens, so code run
    ''' from the wizard reads them through the DataProvider and User properties.
    ''' </summary>
    Public Shared Sub ShowWizard(owner As System.Windows.Forms.IWin32Window, ByRef DataProvider As DataProvider,
                                User As String)
        Lanterex.ImportEngine.m_dp = DataProvider
        Lanterex.ImportEngine.m_user = User

        Using wzrView As New ImportWizard

            wzrView.ShowDialog(owner)
        End Using
    End Sub

    ''' <summary>
    ''' Any failure, including a failed ValidateImport, is caught here. The user sees the whole
    ''' chain of exception messages, and the pending rows for the current source type are rolled
    ''' back.
    ''' </summary>
    Friend Shared Sub DoImport()
        Try
            ValidateImport()

            Dim factory As Factory = Nothing

            ' Articoli and both price-list types all use ListinoFactory. Only the price-list types
            ' also receive the list name, the new-list flag and the two ids from Settings. A value
            ' outside these five leaves factory as Nothing, so the AddHandler below throws into
            ' the Catch.
            Select Case Settings.SourceType
                Case ImportSettings.SourceTypes.Articoli
                    factory = New ListinoFactory
                Case ImportSettings.SourceTypes.Clienti,
                     ImportSettings.SourceTypes.Fornitori
                    factory = New AnagraficaFactory
                Case ImportSettings.SourceTypes.ListinoClienti,
                     ImportSettings.SourceTypes.ListinoFornitori
                    factory = New ListinoFactory
                    CType(factory, ListinoFactory).ListinoNome = Settings.ListinoNome
                    CType(factory, ListinoFactory).ListinoNuovo = Settings.ListinoNuovo
                    CType(factory, ListinoFactory).ListinoId = Settings.ListinoId
                    CType(factory, ListinoFactory).FornitoreId = Settings.FornitoreId
            End Select

            ' Handlers are attached before DoWork because the factory raises its events while
            ' DoWork runs.
            AddHandler factory.Done, AddressOf ReportFactoryDone
            AddHandler factory.Progress, AddressOf ReportFactoryProgress

            factory.DoWork()

            RemoveHandler factory.Done, AddressOf ReportFactoryDone
            RemoveHandler factory.Progress, AddressOf ReportFactoryProgress

        Catch ex As Exception
            Dim sb As New StringBuilder
            Dim exp As Exception = ex
            ' The Do...Loop While form handles ex itself before testing. Messages are written
            ' outermost first, one per line.
            Do
                sb.AppendLine(exp.Message)
                exp = exp.InnerException
            Loop While exp IsNot Nothing
            MessageBox.Show("Si è verificato un problema durante il processo di importazione dei dati." &
                            vbCrLf & vbCrLf & sb.ToString, "Problema", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            ' No wizard is available here, so RejectChanges skips the status label and only rolls
            ' back the dataset tables.
            RejectChanges(Nothing)
        End Try
    End Sub

    Private Shared Sub ReportFactoryDone(sender As Factory, e As ImportDoneEventArgs)
        ' The factory sender is dropped, so listeners get only the event arguments.
        RaiseEvent Done(Nothing, e)
    End Sub

    Private Shared Sub ReportFactoryProgress(sender As Factory, e As ImportProgressEventArgs)
        RaiseEvent Progress(Nothing, e)
    End Sub

    ''' <summary>
    ''' Checks are made in a fixed order, and the first missing value throws: DataProvider, then
    ''' User (Nothing or empty), then Mapping, then SourceTable.
    ''' </summary>
    Private Shared Sub ValidateImport()
        If Lanterex.ImportEngine.DataProvider Is Nothing Then
            Throw New ApplicationException("Proprietà DataProvider non impostata.")
        Else
            If String.IsNullOrEmpty(Lanterex.ImportEngine.User) Then
                Throw New ApplicationException("Proprietà User non impostata.")
            ElseIf Lanterex.ImportEngine.Mapping Is Nothing Then
                Throw New ApplicationException("Proprietà Mapping non impostata.")
            ElseIf Lanterex.ImportEngine.SourceTable Is Nothing Then
                Throw New ApplicationException("Proprietà SourceTable non impostata.")
            End If
        End If
    End Sub

    Friend Shared Sub SaveMapping()
        Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' FileMode.Create replaces any earlier ImportMapping.bin in the provider's database
        ' folder.
        Dim fs As New FileStream(Path.Combine(Lanterex.ImportEngine.DataProvider.DatabasePath, "ImportMapping.bin"), FileMode.Create, FileAccess.Write, FileShare.None)
        bf.Serialize(fs, m_mapping)
        fs.Close()
    End Sub

    Friend Shared Sub RetrieveMapping()
        Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' The binder confines which types the stored file can make the formatter create.
        bf.Binder = New RestrictedBinder()
        Try
            Using fs As New FileStream(Path.Combine(Lanterex.ImportEngine.DataProvider.DatabasePath, "ImportMapping.bin"), FileMode.Open, FileAccess.Read, FileShare.Read)
                m_mapping = DirectCast(bf.Deserialize(fs), MappingSchemaCollection)
            End Using
        Catch ex As Exception
            m_mapping = Nothing
        End Try
    End Sub

    Friend Shared Sub SaveSettings()
        Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' FileMode.Create overwrites any earlier ImportSettings.bin. The whole ImportSettings
        ' object, with its private fields, is written.
        Dim fs As New FileStream(Path.Combine(Lanterex.ImportEngine.DataProvider.DatabasePath, "ImportSettings.bin"), FileMode.Create, FileAccess.Write, FileShare.None)
        bf.Serialize(fs, m_settings)
        fs.Close()
    End Sub

    Friend Shared Sub RetrieveSettings()
        Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        bf.Binder = New RestrictedBinder()

        ' Defaults are set first so that a missing or unreadable file still leaves usable
        ' settings: Excel 97 format, add and update both allowed, Clienti as source,
        ' comma-delimited CSV with a header row, a new price list, and empty names and selection.
        m_settings = New ImportSettings()

        With m_settings
            .FileFormat = ImportSettings.SupportedFileFormats.Excel97
            .FileName = String.Empty
            .OperationType = ImportSettings.OperationTypes.Both
            .SourceType = ImportSettings.SourceTypes.Clienti
            .CSVDelimiter = ","
            .CSVSkipFirstRow = True
            .ListinoNome = String.Empty
            .ListinoNuovo = True
            .ExcelSelection = String.Empty
            .ExcelWorkSheet = String.Empty
        End With

        ' Any exception, including one from the binder, is swallowed here, and the defaults above
        ' stay in place.
        Try
            Using fs As New FileStream(Path.Combine(Lanterex.ImportEngine.DataProvider.DatabasePath, "ImportSettings.bin"), FileMode.Open, FileAccess.Read, FileShare.Read)
                ' On success the stored object replaces the defaults entirely. Nothing from the
                ' defaults is merged in.
                m_settings = DirectCast(bf.Deserialize(fs), ImportSettings)
            End Using
        Catch ex As Exception

        End Try
    End Sub

#Region "Import Engine Transaction Management"

    ''' <summary>
    ''' Returns True only when the LanterexImporta module is active and the user answers Yes. The demo
    ''' path never writes and returns False, even after opening the purchase page.
    ''' </summary>
    Friend Shared Function UpdateChanges(wizard As ImportWizard) As Boolean
        If License.Modules(ApplicationModulesList.ImportazioneDati).Active Then
            If MessageBox.Show("Confermi salvataggio in Lanterex dei dati importati?", "Conferma salvataggio",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The wait cursor and the forced label repaint give feedback before the
                ' synchronous writes below hold the UI thread.
                Cursor.Current = Cursors.WaitCursor
                wizard.lblSaveUndo.Text = "Salvataggio in corso..."
                wizard.lblSaveUndo.Refresh()

                ' Writes only the tables this source type changes. Price-list and article sources
                ' write Valute, then Articoli, then Listini.
                Select Case Settings.SourceType
                    Case ImportSettings.SourceTypes.Clienti,
                         ImportSettings.SourceTypes.Fornitori
                        DataProvider.UpdateCompany(DataProvider.DataKeys.Anagrafiche, False)
                    Case ImportSettings.SourceTypes.Articoli,
                         ImportSettings.SourceTypes.ListinoClienti,
                         ImportSettings.SourceTypes.ListinoFornitori
                        DataProvider.UpdateCompany(DataProvider.DataKeys.Valute, False)
                        DataProvider.UpdateCompany(DataProvider.DataKeys.Articoli, False)
                        DataProvider.UpdateCompany(DataProvider.DataKeys.Listini, False)
                End Select

                Cursor.Current = Cursors.Default
                Return True
            Else
                Return False
            End If
        Else
            If MessageBox.Show("La versione dimostrativa di LANTEREX IMPORTA non consente di salvare i dati importati." &
                               " Per salvare i dati in LANTEREX è necessario disporre di una licenza valida di LANTEREX IMPORTA." &
                               vbCrLf & vbCrLf & "Vuoi visitare il sito LANTEREX per cercare un rivenditore nella tua zona o" &
                               " acquistare LANTEREX IMPORTA direttamente?", "VERSIONE DIMOSTRATIVA",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' Opens the purchase address stored in the project resources with the system's
                ' default handler.
                System.Diagnostics.Process.Start(My.Resources.AcquistaUrl)
            End If
            Return False
        End If
    End Function

    ''' <summary>
    ''' Calls DataTable.RejectChanges on the company dataset tables for the current source type,
    ''' returning their rows to the last accepted state. It reads Settings.SourceType, so
    ''' RetrieveSettings must have run. The wizard may be Nothing, as it is when called from
    ''' DoImport, and then no label is touched.
    ''' </summary>
    Friend Shared Sub RejectChanges(wizard As ImportWizard)
        Cursor.Current = Cursors.WaitCursor

        If wizard IsNot Nothing Then
            wizard.lblSaveUndo.Text = "Annullamento in corso..."
            wizard.lblSaveUndo.Refresh()
        End If

        Select Case Settings.SourceType
            Case ImportSettings.SourceTypes.Clienti,
                 ImportSettings.SourceTypes.Fornitori
                DataProvider.CompanyDataSet.Anagrafiche.RejectChanges()
            Case ImportSettings.SourceTypes.Articoli,
                 ImportSettings.SourceTypes.ListinoClienti,
                 ImportSettings.SourceTypes.ListinoFornitori
                DataProvider.CompanyDataSet.ListiniArticoli.RejectChanges()
                DataProvider.CompanyDataSet.Listini.RejectChanges()
                DataProvider.CompanyDataSet.Articoli.RejectChanges()
        End Select

        Cursor.Current = Cursors.Default
    End Sub

#End Region

#End Region

#Region " Properties "

    ''' <summary>
    ''' Read-only. Set only by ShowWizard.
    ''' </summary>
    Public Shared ReadOnly Property DataProvider() As DataProvider
        Get
            Return m_dp
        End Get
    End Property

    Public Shared ReadOnly Property User() As String
        Get
            Return m_user
        End Get
    End Property

    Friend Shared Property Mapping() As MappingSchemaCollection
        Get
            Return m_mapping
        End Get
        Set(ByVal value As MappingSchemaCollection)
            m_mapping = value
        End Set
    End Property

    Friend Shared Property SourceTable() As DataTable
        Get
            Return m_sourceTable
        End Get
        Set(ByVal value As DataTable)
            m_sourceTable = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until RetrieveSettings has run, yet DoImport, UpdateChanges and RejectChanges all
    ''' read SourceType from it.
    ''' </summary>
    Friend Shared ReadOnly Property Settings() As ImportSettings
        Get
            Return m_settings
        End Get
    End Property

    ''' <summary>
    ''' Reports the ACE 12.0 OLE DB provider as installed when its ProgID key exists under
    ''' HKEY_CLASSES_ROOT. The key is opened read-only and released by the Using block.
    ''' </summary>
    Public Shared ReadOnly Property IsProviderInstalled() As Boolean
        Get
            Using key As Microsoft.Win32.RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("Microsoft.ACE.OLEDB.12.0", False)
                If key IsNot Nothing Then
                    Return True
                Else
                    Return False
                End If
            End Using
        End Get
    End Property

#End Region

#Region " Subclasses "

    ''' <summary>
    ''' Stored whole by SaveSettings through BinaryFormatter, which records private field names.
    ''' Renaming or retyping a field makes existing ImportSettings.bin files fail to load, and
    ''' RetrieveSettings then falls back to its defaults.
    ''' </summary>
    <Serializable(), DoNotObfuscate()> Friend Class ImportSettings

#Region "Variables"

        Private m_fileFormat As SupportedFileFormats
        Private m_sourceType As SourceTypes
        Private m_operationType As OperationTypes
        Private m_fileName As String
        Private m_csvDelimiter As String
        Private m_skipFirstRow As Boolean
        Private m_listinoNuovo As Boolean
        Private m_listinoNome As String
        Private m_ExcelWorkSheet As String
        Private m_ExcelSelection As String
        Private m_fornitoreId As Integer
        Private m_listinoId As Integer

#End Region

#Region "Properties"

        Public Property FileFormat() As SupportedFileFormats
            Get
                Return m_fileFormat
            End Get
            Set(ByVal value As SupportedFileFormats)
                m_fileFormat = value
            End Set
        End Property

        Public Property SourceType() As SourceTypes
            Get
                Return m_sourceType
            End Get
            Set(ByVal value As SourceTypes)
                m_sourceType = value
            End Set
        End Property

        Public Property OperationType() As OperationTypes
            Get
                Return m_operationType
            End Get
            Set(ByVal value As OperationTypes)
                m_operationType = value
            End Set
        End Property

        Public Property FileName() As String
            Get
                Return m_fileName
            End Get
            Set(ByVal value As String)
                m_fileName = value
            End Set
        End Property

        Public Property CSVDelimiter() As String
            Get
                Return m_csvDelimiter
            End Get
            Set(ByVal value As String)
                m_csvDelimiter = value
            End Set
        End Property

        Public Property CSVSkipFirstRow() As Boolean
            Get
                Return m_skipFirstRow
            End Get
            Set(ByVal value As Boolean)
                m_skipFirstRow = value
            End Set
        End Property

        Public Property ListinoNuovo() As Boolean
            Get
                Return m_listinoNuovo
            End Get
            Set(value As Boolean)
                m_listinoNuovo = value
            End Set
        End Property

        Public Property ListinoNome() As String
            Get
                Return m_listinoNome
            End Get
            Set(value As String)
                m_listinoNome = value
            End Set
        End Property

        Public Property ExcelWorkSheet() As String
            Get
                Return m_ExcelWorkSheet
            End Get
            Set(ByVal value As String)
                m_ExcelWorkSheet = value
            End Set
        End Property

        Public Property ExcelSelection() As String
            Get
                Return m_ExcelSelection
            End Get
            Set(ByVal value As String)
                m_ExcelSelection = value
            End Set
        End Property

        Public Property FornitoreId() As Integer
            Get
                Return m_fornitoreId
            End Get
            Set(value As Integer)
                m_fornitoreId = value
            End Set
        End Property

        Public Property ListinoId() As Integer
            Get
                Return m_listinoId
            End Get
            Set(value As Integer)
                m_listinoId = value
            End Set
        End Property

#End Region

#Region "Enums"

        ''' <summary>
        ''' These numbers are what a saved settings file holds, so renumbering an existing member
        ''' changes the meaning of files already on disk.
        ''' </summary>
        Public Enum SourceTypes
            Clienti = 1
            Fornitori = 2
            Articoli = 3
            ListinoClienti = 4
            ListinoFornitori = 5
        End Enum

        Public Enum OperationTypes
            Both = 1
            Add = 2
            Update = 3
        End Enum

        ''' <summary>
        ''' The numbering has a gap at 3. As with SourceTypes, saved files rely on these numbers.
        ''' </summary>
        Public Enum SupportedFileFormats
            Excel97 = 1
            Excel2007 = 2
            Metel = 4
            Csv = 5
        End Enum

#End Region

    End Class

#End Region

#Region " LogException "

    ''' <summary>
    ''' Appends to Exceptions.log, resolved against the process's current directory. Each entry is a
    ''' --- separator, the local short date and time, every message of the exception chain numbered
    ''' from 1, and a blank line.
    ''' </summary>
    Public Class LogException
        Private Const logFileName As String = "Exceptions.log"

        Public Shared Sub Log(ByVal ex As Exception)
            ' Passing True opens the file for appending and creates it if absent.
            Dim w As New StreamWriter(logFileName, True)

            w.WriteLine("---")
            w.WriteLine(Now.ToShortDateString() & " " & Now.ToShortTimeString())

            Dim e As Exception = ex
            Dim l As Integer = 1

            Do
                w.WriteLine(l.ToString & ": " & e.Message)
                e = e.InnerException
                l += 1
            Loop While Not e Is Nothing

            w.WriteLine()
            w.Close()
        End Sub

    End Class

#End Region

End Class
