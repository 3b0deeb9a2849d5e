Imports System.Windows.Forms
Imports Lanterex
Imports Lanterex.Data

' The import engine keeps one import state per process: run one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A company database as the program has it (DataConnection.xml beside the program names the data
''' folder, DataProvider.DoMaintenance builds it, NewCompany adds the company), and the import
''' engine opened on it the way the Importa dati command does: ImportEngine.ShowWizard.
''' </summary>
Friend Module ImportTestSupport

    Friend ReadOnly Property ProgramFolder As String
        Get
            Return Path.GetDirectoryName(GetType(DataProvider).Assembly.Location)
        End Get
    End Property

    Friend Function DataFile(name As String) As String
        Return Path.Combine(Path.GetDirectoryName(GetType(ImportTestSupport).Assembly.Location), "Data", name)
    End Function

    ''' <summary>A maintained data folder with one new company and its currency, active in the returned provider.</summary>
    Friend Function NewCompanyProvider() As DataProvider
        Dim folder = Path.Combine(Path.GetTempPath(), "lanterex-wizard-" & Guid.NewGuid().ToString("N"))
        File.WriteAllText(Path.Combine(ProgramFolder, "DataConnection.xml"),
                          "<?xml version=""1.0""?><DataConnection><DataPath>" & folder & "</DataPath></DataConnection>")
        Dim conn As New Connection()
        conn.EnableConnection()
        Using maintenance As New DataProvider(folder)
            AnsweringDialogs(Sub() maintenance.DoMaintenance(Nothing))
        End Using
        Dim dp As New DataProvider(folder)
        dp.ActiveCompanyId = dp.NewCompany("Azienda di prova")
        dp.ShouldShowLoadingDialog = False
        dp.LoadCompanyData()
        ' The company's currency, which new price lists take (IdValuta 1).
        Dim euro = dp.CompanyDataSet.Valute.NewValuteRow()
        euro.Nome = "Euro"
        euro.Sigla = "EUR"
        euro.Cambio = 1
        euro.IsPredefinita = True
        dp.CompanyDataSet.Valute.AddValuteRow(euro)
        dp.UpdateCompany(DataProvider.DataKeys.Valute)
        Return dp
    End Function

    ''' <summary>
    ''' Opens the wizard on the provider as the main window's Importa dati command does and closes it
    ''' again, leaving the engine with its provider, user and saved settings.
    ''' </summary>
    Friend Sub OpenEngine(dp As DataProvider)
        AnsweringDialogs(Sub() ImportEngine.ShowWizard(Nothing, dp, "Amministratore"))
    End Sub

    ''' <summary>Runs an action while closing the modal windows it opens, as a user pressing Esc.</summary>
    Friend Sub AnsweringDialogs(action As Action)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.Modal Then f.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
            timer.Stop()
        End Using
    End Sub

    ''' <summary>The mapping the user builds in the preview by dropping source columns on fields.</summary>
    Friend Sub Map(mapping As MappingSchemaCollection, source As DataTable, field As String, column As String)
        For Each m As MappingSchemaCollection.MappingSchema In mapping
            If m.DestinationColumn = field Then m.SourceColumnIndex = source.Columns.IndexOf(column) : Return
        Next
        Throw New ArgumentException(field)
    End Sub

    ''' <summary>
    ''' Imports the source as clients (new and existing) through ImportEngine.DoImport, as the wizard's last step
    ''' does, and returns what its Done event reports.
    ''' </summary>
    Friend Function ImportClients(source As DataTable, mapping As MappingSchemaCollection) As ImportEngine.ImportDoneEventArgs
        ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.Clienti
        ImportEngine.Settings.OperationType = ImportEngine.ImportSettings.OperationTypes.Both
        ImportEngine.SourceTable = source
        ImportEngine.Mapping = mapping
        Dim done As ImportEngine.ImportDoneEventArgs = Nothing
        Dim handler As ImportEngine.DoneEventHandler = Sub(s, e) done = e
        AddHandler ImportEngine.Done, handler
        AnsweringDialogs(Sub() ImportEngine.DoImport())
        RemoveHandler ImportEngine.Done, handler
        Return done
    End Function

End Module
