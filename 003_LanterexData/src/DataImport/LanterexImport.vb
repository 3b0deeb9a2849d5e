' Converts a Lanterex 3 database into the destination company data. ImportData checks
' preconditions and reads the XML mapping through DataReader. DoImport then takes the "Lanterex 3"
' application from that mapping, applies any connection settings held by this class, loads the
' source tables, and lets ImportEngine copy them through the DataProvider. After the copy,
' DoImport runs a fixed chain of fix-up methods that edit provider views using the source
' DataTables and their id hashtables, and only then writes the tables and the Accessi timestamp
' with UpdateCompany. Configuration properties must be set before ImportData, because the reader,
' engine and provider receive their values when the properties are assigned. Events from the
' reader, engine and application are logged and re-raised, so a caller that subscribes only to
' this class still sees progress.
Imports System.Text
Imports System.IO

Namespace DataImport

    Friend Class LanterexImport

        ''' <summary>
        ''' Logger behind LogEntry and LogException. It starts lazily on the first entry written
        ''' while LogEnabled is True, and EndLogging closes it at the end of DoImport.
        ''' </summary>
        Private Log As New Logging
        ''' <summary>
        ''' Declared WithEvents so that the m_Reader_* handlers below receive its XML and
        ''' read-progress events.
        ''' </summary>
        Private WithEvents m_Reader As New DataReader
        ''' <summary>
        ''' The provider whose views every fix-up method reads and edits. The constructor and
        ''' DoImport both assign it to Engine.DataProvider.
        ''' </summary>
        Private m_DataProvider As New DataProvider
        ''' <summary>
        ''' WithEvents hooks the m_Engine_* handlers, which log the engine's progress and relay it
        ''' to callers.
        ''' </summary>
        Private WithEvents m_Engine As New ImportEngine

        Private m_LogEnabled As Boolean
        ''' <summary>
        ''' Stays Nothing until the Lanterex3DatabasePath setter succeeds. DoImport replaces the XML
        ''' connection string only when this is not Nothing.
        ''' </summary>
        Private m_ConnectionString As String
        ''' <summary>
        ''' Left at its default unless ConnectionType is set. DoImport copies it onto the
        ''' application only when it differs from ConnectionDBType.None.
        ''' </summary>
        Private m_ConnectionType As Application.ConnectionDBType
        Private m_Lanterex3DatabasePath As String
        ''' <summary>
        ''' Assigned only in DoImport. At that moment WithEvents attaches the m_Application_*
        ''' handlers, so FillSourceTables' loading events are forwarded, but nothing is forwarded
        ''' before an import starts.
        ''' </summary>
        Private WithEvents m_Application As Application
        ''' <summary>
        ''' Copy of Engine.ImportPrints, kept in step by the ImportPrints setter.
        ''' </summary>
        Private m_ImportPrints As Boolean

        ''' <summary>
        ''' Read-phase events, re-raised from m_Reader with the reader kept as sender.
        ''' </summary>
        Public Event SourceTableReadComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs)

        Public Event TableReadComplete(ByVal sender As Object, ByVal e As TableEventArgs)
        Public Event ApplicationReadComplete(ByVal sender As Object, ByVal e As ApplicationEventArgs)
        Public Event PrintReadComplete(ByVal sender As Object, ByVal e As PrintEventArgs)
        Public Event XmlReadComplete(ByVal sender As Object, ByVal e As System.EventArgs)
        Public Event XmlReadStart(ByVal sender As Object, ByVal e As System.EventArgs)

        ''' <summary>
        ''' Import-phase events re-raised from m_Engine. DoImport also raises WritingData directly,
        ''' with Me as sender, when it persists each flagged table.
        ''' </summary>
        Public Event ImportingTable(ByVal sender As Object, ByVal e As TableEventArgs)
        Public Event TableSkipped(ByVal sender As Object, ByVal e As TableEventArgs)
        Public Event TableImportComplete(ByVal sender As Object, ByVal e As TableEventArgs)
        Public Event WritingData(ByVal sender As Object, ByVal e As TableEventArgs)
        ''' <summary>
        ''' Progress markers that DoImport raises around its fix-up steps. The second argument is an
        ''' Italian label naming the data being adjusted, not an EventArgs.
        ''' </summary>
        Public Event AdjustDataDocumenti(ByVal sender As Object, ByVal e As String)
        Public Event AdjustDataContabilità(ByVal sender As Object, ByVal e As String)
        Public Event AdjustDataRigheDettaglio(ByVal sender As Object, ByVal e As String)
        Public Event AdjustDataMovimenti(ByVal sender As Object, ByVal e As String)
        Public Event AdjustDataGiacenze(ByVal sender As Object, ByVal e As String)
        Public Event AdjustDataGiornaleMagazzino(ByVal sender As Object, ByVal e As String)

        ''' <summary>
        ''' Exposed under these names, but fed by the engine's MergingSourceTable and
        ''' SourceTableMergeComplete events.
        ''' </summary>
        Public Event ImportingSourceTable(ByVal sender As Object, ByVal e As SourceTableEventArgs)
        Public Event SourceTableImportComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs)
        Public Event ImportingPrint(ByVal sender As Object, ByVal e As PrintEventArgs)

        Public Event PrintImportComplete(ByVal sender As Object, ByVal e As PrintEventArgs)
        Public Event ImportComplete(ByVal sender As Object, ByVal e As System.EventArgs)

        ''' <summary>
        ''' Re-raised from m_Application with this object as sender. The reader and engine events
        ''' instead keep their original sender.
        ''' </summary>
        Public Event ReadingSourceTableData(ByVal sender As Object, ByVal e As SourceTableEventArgs)
        Public Event SourceTableDataReadComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs)
        Public Event ReadingSourceTables(ByVal sender As Object, ByVal e As ApplicationEventArgs)
        Public Event SourceTablesReadComplete(ByVal sender As Object, ByVal e As ApplicationEventArgs)

        ''' <summary>
        ''' Links the provider into the engine before any property can reach either, and sets a
        ''' default log file that ApplicationPath later replaces.
        ''' </summary>
        Public Sub New()
            m_Engine.DataProvider = m_DataProvider
            Log.LogFile = "c:\amicalog.txt"
        End Sub

        Friend ReadOnly Property Reader() As DataReader
            Get
                Return m_Reader
            End Get
        End Property

        Friend ReadOnly Property Engine() As ImportEngine
            Get
                Return m_Engine
            End Get
        End Property

        Friend ReadOnly Property DataProvider() As DataProvider
            Get
                Return m_DataProvider
            End Get
        End Property

        Friend ReadOnly Property ConnectionString() As String
            Get
                Return Me.m_ConnectionString
            End Get
        End Property

        Friend Property ImportPrints() As Boolean
            Get
                Return Me.m_ImportPrints
            End Get
            Set(ByVal Value As Boolean)
                Me.m_ImportPrints = Value
                ' The engine keeps its own copy of the flag, so the setter forwards the value at
                ' once.
                Me.Engine.ImportPrints = Value
            End Set
        End Property

        Friend Property LogEnabled() As Boolean
            Get
                Return Me.m_LogEnabled
            End Get
            Set(ByVal Value As Boolean)
                Me.m_LogEnabled = Value
            End Set
        End Property

        Friend Property Lanterex3DatabasePath() As String
            Get
                Return Me.m_Lanterex3DatabasePath
            End Get
            Set(ByVal Value As String)
                ' Fails fast on a missing file. The exception leaves both the stored path and the
                ' connection string as they were.
                If System.IO.File.Exists(Value) Then
                    Me.m_Lanterex3DatabasePath = Value
                    ' The validated path is spliced into a Jet OLE DB 4.0 connection string, which
                    ' DoImport later copies over the string read from the XML.
                    Dim constring As String = "Provider=Microsoft.Jet.OLEDB.4.0;User ID=Admin;Jet OLEDB:Database Password='<database-password>';Data Source=" & Me.m_Lanterex3DatabasePath & ";Persist Security Info=False"
                    Me.m_ConnectionString = constring
                Else
                    Throw New Lanterex3DatabasePathNotFoundException()
                End If
            End Set
        End Property

        Friend Property ConnectionType() As Application.ConnectionDBType
            Get
                Return Me.m_ConnectionType
            End Get
            Set(ByVal Value As Application.ConnectionDBType)
                Me.m_ConnectionType = Value
            End Set
        End Property

        Friend WriteOnly Property XmlPath() As String
            Set(ByVal Value As String)
                ' Write-only pass-through: the reader holds the path and uses it in ReadXml.
                Me.Reader.XmlPath = Value
            End Set
        End Property

        Friend WriteOnly Property ApplicationPath() As String
            Set(ByVal Value As String)
                ' The database path goes to the provider. The log file moves beside the running
                ' executable whatever Value is, replacing the constructor's default.
                Me.DataProvider.DatabasePath = Value
                Me.Log.LogFile = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "LanterexImport.log.txt")
            End Set
        End Property

        Friend WriteOnly Property DestinationCompanyId() As Integer
            Set(ByVal Value As Integer)
                ' Held only by the engine; ImportData rejects it while it is still 0.
                Me.Engine.DestinationCompanyId = Value
            End Set
        End Property

        ''' <summary>
        ''' Can be called ahead of ImportData to load the mapping early. ImportData calls it itself
        ''' only when Reader.XmlLoaded is False.
        ''' </summary>
        Friend Sub ReadXml()
            Me.Reader.ReadXml()
        End Sub

        ''' <summary>
        ''' Validates preconditions, logging and rethrowing any failure, then calls DoImport outside
        ''' the Try. Exceptions from the import itself are therefore left to DoImport and the
        ''' methods it calls.
        ''' </summary>
        Friend Sub ImportData()
            Try
                If Not Me.Reader.XmlLoaded Then Me.ReadXml()
                ' The name must match exactly, because DoImport looks the application up by the
                ' same key.
                If Not Me.Reader.Applications.Contains("Lanterex 3") Then
                    Throw New LanterexApplicationNotFoundException()
                End If
                If Me.DataProvider Is Nothing Then
                    Throw New DataProviderPropertyMissingException()
                End If
                ' The check reads the engine's value, since this class keeps no copy of
                ' DestinationCompanyId.
                If Me.Engine.DestinationCompanyId = 0 Then
                    Throw New DestinationCompanyIdPropertyMissingException()
                End If
            Catch ex As Exception
                LogException(ex)
                Throw
            End Try
            DoImport()
        End Sub

        ''' <summary>
        ''' Chooses which source tables UpdateRigheOrdini reads and which Tipo value it filters on:
        ''' 2 for Cliente, 50 for Fornitore.
        ''' </summary>
        Private Enum TipoOrdine As Integer
            Cliente = 1
            Fornitore = 2
        End Enum

        ''' <summary>
        ''' UpdateModelliDettagli rewrites source rows, so it runs before Engine.Import. The other
        ''' fix-ups edit views obtained from the provider and run after the import. Until the
        ''' UpdateCompany loop at the end, every change stays in the views.
        ''' </summary>
        Private Sub DoImport()
            ' ImportData has already verified that this key exists in Applications.
            m_Application = m_Reader.Applications("Lanterex 3")
            LogEntry("Application Import Process Started: " & m_Application.Name)
            If Me.ConnectionString IsNot Nothing Then
                LogEntry("Overwriting standard connection string.")
                m_Application.ConnectionString = Me.ConnectionString
            End If
            ' None (the default) keeps the XML setting, so only other connection types override the XML
            ' setting.
            If Me.ConnectionType <> Application.ConnectionDBType.None Then
                LogEntry("Overwriting standard connection type.")
                m_Application.ConnectionType = Me.ConnectionType
            End If
            ' Loads the source DataTables. The reading events raised here reach callers through
            ' the m_Application handlers, which were attached by the assignment above.
            m_Application.FillSourceTables()
            Me.Engine.Application = m_Application
            Me.Engine.DataProvider = Me.DataProvider
            ' Must run before the engine copies ModelliContabiliDettagli, because it rewrites
            ' Conto in the source DataTable.
            UpdateModelliDettagli(m_Application)
            Me.Engine.Import(False)
            ' Runs after the import, because it checks the imported rows against Conti through the
            ' provider's relation.
            UpdateModelliContabiliDettagli()
            RaiseEvent AdjustDataDocumenti(Me, "Documenti")
            UpdateDocumenti(m_Application)

            RaiseEvent AdjustDataContabilità(Me, "Contabilità")
            UpdateRegistrazioniDettagli(m_Application)

            RaiseEvent AdjustDataRigheDettaglio(Me, "Righe di registrazioni contabili")

            ' Client and supplier order rows are linked in two separate passes over the same
            ' destination Righe view.
            UpdateRigheOrdini(m_Application, TipoOrdine.Cliente)
            UpdateRigheOrdini(m_Application, TipoOrdine.Fornitore)

            ' Reassigns every GiornaleMagazzino row to a single movement. UpdateGiornaleMagazzino,
            ' called further down, then deletes the unwanted journal rows.
            UpdateMovimenti(m_Application)
            RaiseEvent AdjustDataMovimenti(Me, "Movimenti di magazzino (giacenza iniziale)")

            UpdateGiacenze(m_Application)
            RaiseEvent AdjustDataMovimenti(Me, "Giacenze di magazzino ")

            UpdateGiornaleMagazzino(m_Application)
            RaiseEvent AdjustDataGiornaleMagazzino(Me, "Giornale di magazzino ")

            ' Persists every table flagged ShouldImport through UpdateCompany, including all the
            ' edits the fix-ups made above.
            LogEntry("Starting table updates.")
            Dim t As Table
            For Each t In m_Application.Tables
                If t.ShouldImport Then
                    LogEntry(String.Format("Writing table to database: {0}", t.Key))
                    RaiseEvent WritingData(Me, New TableEventArgs(t))
                    Me.DataProvider.UpdateCompany(t.DataKey, False)
                End If
            Next
            LogEntry("Table updates done")
            LogEntry("Table Accessi updating")
            ' Accessi is saved apart from the ShouldImport loop. Every row gets the current time
            ' in LastUpdate before the table is written.
            Dim dv As DataView = Me.DataProvider.GetData(DataProvider.DataKeys.Accessi)
            Dim drv As DataRowView
            For Each drv In dv
                drv.BeginEdit()
                drv.Item("LastUpdate") = Now()
                drv.EndEdit()
            Next
            Me.DataProvider.UpdateCompany(DataProvider.DataKeys.Accessi, False)
            LogEntry("Table Accessi updated")
            ' Closes the log that LogEntry or LogException opened on first use.
            Log.EndLogging()
        End Sub

        ''' <summary>
        ''' Deletes the Giacenze rows whose stock, committed and ordered quantities are all zero.
        ''' </summary>
        Private Sub UpdateGiacenze(ByVal application As Application)
            ' CANCELLA LE RIGHE FITTIZIE
            Dim giacenzeView As DataView
            Dim giacenzeTable As DataView
            Try
                giacenzeView = Me.DataProvider.GetData(DataProvider.DataKeys.Giacenze)

                ' A second view of the same data, sorted by Id, locates rows by key for deletion
                ' while the first view holds the zero filter.
                giacenzeTable = Me.DataProvider.GetData(DataProvider.DataKeys.Giacenze)

                giacenzeView.RowFilter = "Giacenza = 0 AND QuantitàImpegnata = 0 AND QuantitàOrdinata = 0"
                giacenzeTable.Sort = "Id"

                ' When no row matches the filter, the method changes nothing and logs nothing.
                If giacenzeView.Count > 0 Then
                    LogEntry("Updating 'Giacenze'.")
                    ' Ids are copied out first, so deleting rows cannot alter the filtered view
                    ' while it is being enumerated. Example: zero rows with Id 4, 9 and 15 give
                    ' ids = {4, 9, 15}, and every one is then found in the Id-sorted view and
                    ' deleted.
                    Dim ids(giacenzeView.Count - 1) As Integer
                    Dim counter As Integer = 0
                    Dim giacenzeRow As DataRowView

                    For Each giacenzeRow In giacenzeView
                        ids(counter) = giacenzeRow("id")
                        counter += 1
                    Next
                    Dim myId As Integer
                    For Each myId In ids
                        Dim rowIndex As Integer = giacenzeTable.Find(myId)
                        ' Find returns the row's position in the Id-sorted view, and Delete is
                        ' applied at that position.
                        giacenzeTable(rowIndex).Delete()
                    Next
                    LogEntry("Updated 'Giacenze' done.")
                End If

            Catch ex As Exception
                LogException(ex)
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' Removes journal rows in two passes, using the same collect-then-delete pattern as
        ''' UpdateGiacenze: first the rows with Quantità 0, then the rows with no IdMagazzino.
        ''' </summary>
        Private Sub UpdateGiornaleMagazzino(ByVal application As Application)
            ' CANCELLA LE RIGHE FITTIZIE
            Dim gridgiornaleMagazzinoView As DataView
            Dim grigiornaleMagazzinoTable As DataView
            Try
                gridgiornaleMagazzinoView = Me.DataProvider.GetData(DataProvider.DataKeys.GiornaleMagazzino)
                grigiornaleMagazzinoTable = Me.DataProvider.GetData(DataProvider.DataKeys.GiornaleMagazzino)
                gridgiornaleMagazzinoView.RowFilter = "Quantità = 0"
                grigiornaleMagazzinoTable.Sort = "Id"

                If gridgiornaleMagazzinoView.Count > 0 Then
                    LogEntry("Updating 'GiornaleMagazzino'.")
                    Dim ids(gridgiornaleMagazzinoView.Count - 1) As Integer
                    Dim counter As Integer = 0
                    Dim giornaleMagazzinoRow As DataRowView

                    For Each giornaleMagazzinoRow In gridgiornaleMagazzinoView
                        ids(counter) = giornaleMagazzinoRow("id")
                        counter += 1
                    Next
                    Dim myId As Integer
                    For Each myId In ids
                        Dim rowIndex As Integer = grigiornaleMagazzinoTable.Find(myId)
                        grigiornaleMagazzinoTable(rowIndex).Delete()
                    Next
                End If

                ' The filtered view is reused with a new RowFilter, while the Id-sorted view still
                ' serves Find.
                gridgiornaleMagazzinoView.RowFilter = "IdMagazzino IS Null"
                If gridgiornaleMagazzinoView.Count > 0 Then
                    LogEntry("Updating 'GiornaleMagazzino'.")
                    Dim ids(gridgiornaleMagazzinoView.Count - 1) As Integer
                    Dim counter As Integer = 0
                    Dim giornaleMagazzinoRow As DataRowView

                    For Each giornaleMagazzinoRow In gridgiornaleMagazzinoView
                        ids(counter) = giornaleMagazzinoRow("id")
                        counter += 1
                    Next
                    Dim myId As Integer
                    For Each myId In ids
                        Dim rowIndex As Integer = grigiornaleMagazzinoTable.Find(myId)
                        grigiornaleMagazzinoTable(rowIndex).Delete()
                    Next
                End If
                LogEntry("Updated 'GiornaleMagazzino' done.")

            Catch ex As Exception
                LogException(ex)
                Throw
            End Try
        End Sub


        ''' <summary>
        ''' When Movimenti has rows, points every GiornaleMagazzino row at one movement Id and cuts
        ''' the Movimenti table down to a single row. With no movements, nothing changes.
        ''' </summary>
        Private Sub UpdateMovimenti(ByVal application As Application)
            Dim movView As DataView
            Dim giornaleMagazzinoTable As DataView
            Dim giornaleMagazzinoRow As DataRowView
            Dim movId As Integer
            Try
                movView = Me.DataProvider.GetData(DataProvider.DataKeys.Movimenti)

                If movView.Count > 0 Then
                    LogEntry("Updating 'GiornaleMagazzino'.")
                    ' movView(0) is the first row in the view's current order, and its Id is the
                    ' one every journal row receives.
                    movId = movView(0).Item("Id")

                    giornaleMagazzinoTable = Me.DataProvider.GetData(DataProvider.DataKeys.GiornaleMagazzino)
                    ' Every journal row is reassigned, not only those that belonged to the
                    ' movements removed below.
                    For Each giornaleMagazzinoRow In giornaleMagazzinoTable
                        giornaleMagazzinoRow.BeginEdit()
                        giornaleMagazzinoRow("IdMovimento") = movId
                        giornaleMagazzinoRow.EndEdit()
                    Next

                    LogEntry("Updated 'GiornaleMagazzino' done.")
                    LogEntry("Updating 'Movimenti'.")
                    ' Walks backwards so RemoveAt does not shift the indexes still to be visited,
                    ' and stops at 1 so Rows(0) survives. Example: with 4 rows it removes indexes
                    ' 3, 2 and 1, leaving one row.
                    For index As Integer = movView.Table.Rows.Count - 1 To 1 Step -1
                        movView.Table.Rows.RemoveAt(index)
                    Next
                    LogEntry("Updated 'Movimenti' done.")
                End If
            Catch ex As Exception
                LogException(ex)
                Throw
            End Try

        End Sub

        ''' <summary>
        ''' Clears Conto on imported model-detail rows that have no parent row in Conti through the
        ''' FK_Conti_ModelliContabiliDettagli relation, so no row points at an absent account. Rows
        ''' whose account exists are left alone.
        ''' </summary>
        Private Sub UpdateModelliContabiliDettagli()
            Dim dv As DataView
            Dim drv As DataRowView
            Try
                LogEntry("Updating 'ModelliContabiliDettagli'.")
                dv = Me.DataProvider.GetData(DataProvider.DataKeys.ModelliContabiliDettagli)
                For Each drv In dv
                    If drv.Row.GetParentRow("FK_Conti_ModelliContabiliDettagli") Is Nothing Then
                        drv.BeginEdit()
                        drv.Item("Conto") = DBNull.Value
                        drv.EndEdit()
                    End If
                Next
                LogEntry("Updated 'ModelliContabiliDettagli'. Done")
            Catch ex As Exception
                LogException(ex)
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' For every source order document, fetches the source rows carrying that DocumentoCodice
        ''' and the destination Righe whose IdOrdine is the document's mapped id. SetIdRigaOrdine
        ''' then writes the mapped Codice of matching source rows into IdRigaOrdine.
        ''' </summary>
        Private Sub UpdateRigheOrdini(ByVal application As Application, ByVal tipo As TipoOrdine)
            Try
                LogEntry("Updating 'RigheOrdini'.")
                Dim righeTableKey As String = "RigheClienti"
                ' The Table key that must exist for this order type. Without it the method throws.
                If tipo = TipoOrdine.Fornitore Then righeTableKey = "RigheFornitori"
                If application.Tables.Contains(righeTableKey) Then
                    Dim righeView As DataView
                    Dim documentiView As DataView
                    Dim righeOrdiniView As DataView
                    Dim ht As Hashtable
                    Dim htRighe As Hashtable
                    If tipo = TipoOrdine.Cliente Then
                        Dim documentiRighe As DataView = DirectCast(application.Tables("RigheClienti"), Table).SourceTables("Righe").DataTable.DefaultView
                        documentiRighe.Sort = "CodiceOrdine"
                        documentiRighe.RowFilter = "CodiceOrdine <> 0"
                        ' righeView is the same DefaultView object as documentiRighe, so the last
                        ' assignments win. The view ends up holding rows with Tipo = 2, sorted by
                        ' DocumentoCodice, the key FindRows searches below.
                        righeView = DirectCast(application.Tables("RigheClienti"), Table).SourceTables("Righe").DataTable.DefaultView
                        righeView.Sort = "Tipo"
                        righeView.RowFilter = "Tipo = 2"
                        righeView.Sort = "DocumentoCodice"
                        ' Order documents are filtered on the same Tipo and end up sorted by
                        ' IdCodice, because the second Sort assignment replaces the first.
                        documentiView = DirectCast(application.Tables("Documenti"), Table).SourceTables("DocumentiClienti").DataTable.DefaultView
                        documentiView.Sort = "Tipo"
                        documentiView.RowFilter = "Tipo = 2"
                        documentiView.Sort = "IdCodice"
                        ' Destination Righe are sorted by IdOrdine so that FindRows can return
                        ' every row of one document in a single call.
                        righeOrdiniView = Me.DataProvider.GetData(DataProvider.DataKeys.Righe)
                        righeOrdiniView.Sort = "IdOrdine"
                        ' ht turns a source document IdCodice into the IdOrdine searched in the
                        ' destination Righe. htRighe turns a source row Codice into the value
                        ' written to IdRigaOrdine.
                        ht = DirectCast(application.Tables("Documenti"), Table).SourceTables("DocumentiClienti").Hashtable
                        htRighe = DirectCast(application.Tables("RigheClienti"), Table).SourceTables("Righe").Hashtable
                    Else
                        Dim documentiRighe As DataView = DirectCast(application.Tables("RigheFornitori"), Table).SourceTables("RigheFornitori").DataTable.DefaultView
                        documentiRighe.Sort = "CodiceOrdine"
                        documentiRighe.RowFilter = "CodiceOrdine <> 0"
                        righeView = DirectCast(application.Tables("RigheFornitori"), Table).SourceTables("RigheFornitori").DataTable.DefaultView
                        righeView.Sort = "Tipo"
                        righeView.RowFilter = "Tipo = 50"
                        righeView.Sort = "DocumentoCodice"
                        documentiView = DirectCast(application.Tables("Documenti"), Table).SourceTables("DocumentiFornitori").DataTable.DefaultView
                        documentiView.Sort = "Tipo"
                        documentiView.RowFilter = "Tipo = 50"
                        documentiView.Sort = "IdCodice"
                        righeOrdiniView = Me.DataProvider.GetData(DataProvider.DataKeys.Righe)
                        righeOrdiniView.Sort = "IdOrdine"
                        ht = DirectCast(application.Tables("Documenti"), Table).SourceTables("DocumentiFornitori").Hashtable
                        htRighe = DirectCast(application.Tables("RigheFornitori"), Table).SourceTables("RigheFornitori").Hashtable
                    End If

                    Dim DocumentiRow As DataRowView
                    Dim RowindexView As Integer
                    For Each DocumentiRow In documentiView
                        RowindexView = DocumentiRow("IdCodice") 'prendo l'indice del dataview di origine
                        Dim DocumentiOrdiniRowView As DataRowView() = righeView.FindRows(RowindexView)
                        ' An IdCodice missing from ht gives CInt(Nothing) = 0, so the search is
                        ' then for IdOrdine 0.
                        Dim righeOrdiniRowsView As DataRowView() = righeOrdiniView.FindRows(CInt(ht(DocumentiRow("IdCodice"))))
                        ' Documents with no source rows or no destination rows are skipped.
                        If DocumentiOrdiniRowView.Length = 0 OrElse righeOrdiniRowsView.Length = 0 Then Continue For
                        SetIdRigaOrdine(DocumentiOrdiniRowView, righeOrdiniRowsView, ht, application, htRighe)
                    Next
                    LogEntry("Updated 'RigheOrdini'. Done")
                Else
                    Dim err As New ModelliContabiliDettagliTableMissingException
                    LogException(err)
                    Throw err
                End If
            Catch ex As Exception
                LogException(ex)
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' Matches source order rows against destination rows of the same document. The key is the
        ''' article code when ArticoloCodiceRiga is not empty, otherwise the description. When the
        ''' source row has a Taglia, size and colour must also match and the first match ends the
        ''' inner scan. Without a Taglia the scan continues, so every destination row with that key
        ''' is assigned, and a later source row with the same key overwrites earlier assignments.
        ''' </summary>
        Private Sub SetIdRigaOrdine(ByVal OldRigheOrdine() As DataRowView, ByVal NewRigheDocOrdine() As DataRowView, ByVal ht As Hashtable, ByVal application As Application, ByVal htRighe As Hashtable)
            'OldRigheOrdine è l'array delle righe ordine logico recuperate dal dataview V_Lanterex3_Righe_Clienti
            'NewRigheDocOrdine è l'array delle righe ordine di lanterex4 recuperate dalla select sul datatable RigheOrdine(valorizzata nell'if)
            Dim RigaOrdine As DataRowView
            Dim RigaDocOrdine As DataRowView
            For Each RigaOrdine In OldRigheOrdine
                Dim valCodiceRiga As Integer = CInt(RigaOrdine.Item("Codice"))
                For Each RigaDocOrdine In NewRigheDocOrdine
                    Dim CodArt, Desc As Object
                    'ho già dentro un rigadocordine con il documento giusto,quindi devo trovare la riga giusta
                    If RigaOrdine.Item("ArticoloCodiceRiga") <> "" Then
                        CodArt = RigaOrdine.Item("ArticoloCodiceRiga")
                        Desc = RigaDocOrdine.Item("CodiceArticolo")
                    Else
                        CodArt = RigaOrdine.Item("Descrizione")
                        Desc = RigaDocOrdine.Item("Descrizione")
                    End If
                    ' Size and colour take part only when the source Taglia is present and
                    ' non-empty. Otherwise all four values are DBNull and the match rests on the
                    ' article key alone.
                    Dim Tg, TagT As Object
                    Dim Col, ColC As Object
                    If RigaOrdine.Item("Taglia") IsNot DBNull.Value AndAlso RigaOrdine.Item("Taglia") <> "" Then
                        Tg = RigaOrdine.Item("Taglia")
                        TagT = RigaDocOrdine.Item("Tag")
                        Col = RigaOrdine.Item("Colore")
                        ColC = RigaDocOrdine.Item("Colore")
                    Else
                        Tg = DBNull.Value
                        TagT = DBNull.Value
                        Col = DBNull.Value
                        ColC = DBNull.Value
                    End If
                    'il confronto tra pezzo vecchio e nuovo
                    If Tg Is DBNull.Value Then
                        ' A destination key that is DBNull is never matched in the size-less
                        ' branch.
                        If Desc IsNot DBNull.Value Then
                            ' Example: a source row with Codice 15 and ArticoloCodiceRiga "X1",
                            ' against a destination row whose CodiceArticolo is "X1", sets
                            ' IdRigaOrdine to CInt(htRighe(15)).
                            If CodArt = Desc Then
                                With RigaDocOrdine
                                    .BeginEdit()
                                    .Item("IdRigaOrdine") = CInt(htRighe(valCodiceRiga))
                                    .EndEdit()
                                End With
                            End If
                        End If
                    Else
                        If CodArt = Desc AndAlso Tg = TagT AndAlso Col = ColC Then
                            With RigaDocOrdine
                                .BeginEdit()
                                .Item("IdRigaOrdine") = CInt(htRighe(RigaOrdine.Item("Codice")))
                                .EndEdit()
                            End With
                            ' Leaving the inner loop after the first full match means a sized
                            ' source row claims at most one destination row per call.
                            Exit For
                        End If
                    End If
                Next
            Next
        End Sub
        ''' <summary>
        ''' Rewrites Conto in the source rows into fixed-width form before import. The dotted code
        ''' is split on "." and every piece is left-padded to 5 characters. Example: "1.20.3"
        ''' becomes "    1   20    3", 15 characters long. PadLeft does not truncate, so a piece
        ''' longer than 5 characters stays whole and shifts the pieces after it. An empty Conto
        ''' becomes five spaces.
        ''' </summary>
        Private Sub UpdateModelliDettagli(ByVal application As Application)
            Try
                If application.Tables.Contains("ModelliContabiliDettagli") Then

                    ' This is the DefaultView of the source DataTable, so any RowFilter already
                    ' set on it limits which rows get rewritten.
                    Dim modelloDettagliView As DataView = DirectCast(application.Tables("ModelliContabiliDettagli"), Table).SourceTables("ModelliContabiliDettagli").DataTable.DefaultView
                    Dim codePiece(4) As String
                    Dim cpview As String
                    Dim cprow As DataRowView
                    Dim cps() As String
                    Dim cpstr As String
                    Dim sb As StringBuilder

                    For Each cprow In modelloDettagliView
                        cpview = cprow.Item("Conto")
                        sb = New StringBuilder
                        cps = cpview.Split(".")
                        For Each cpstr In cps
                            sb.Append(cpstr.PadLeft(5))
                        Next
                        cprow.BeginEdit()
                        cprow.Item("Conto") = sb.ToString
                        cprow.EndEdit()
                    Next
                Else
                    Dim err As New ModelliContabiliDettagliTableMissingException
                    LogException(err)
                    Throw err
                End If
            Catch ex As Exception
                LogException(ex)
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' Completes imported accounting detail rows from their source rows. For every source row
        ''' it finds the destination row through the CodiceDettaglio hashtable, then sets
        ''' IdRegistrazione, IdScadenza and SezioneConto. Source rows whose destination Find returns
        ''' -1 are skipped.
        ''' </summary>
        Private Sub UpdateRegistrazioniDettagli(ByVal application As Application)

            Try
                LogEntry("Updating 'Registrazioni dettagli'.")
                If application.Tables.Contains("RegistrazioniContabiliDettagli") Then
                    Dim registrazioniContabiliDettagliTable As DataView = Me.DataProvider.GetData(DataProvider.DataKeys.RegistrazioniContabiliDettagli)
                    registrazioniContabiliDettagliTable.Sort = "Id"
                    Dim registrazioniContabiliDettagliTableSource As Table = CType(application.Tables("RegistrazioniContabiliDettagli"), Table)
                    Dim scadenzeClientiHt As Hashtable, scadenzeFornitoriHt As Hashtable, registrazioniClientiHt As Hashtable, registrazioniFornitoriHt As Hashtable, registrazioniContabiliHt As Hashtable
                    ' Collects the id hashtables of the registration and due-date source tables
                    ' wherever they sit among the application's tables. If a key occurs more than
                    ' once, the last one found is kept. An absent key leaves its variable Nothing.
                    For Each t As Table In application.Tables
                        For Each st As SourceTable In t.SourceTables
                            If st.Key = "ScadenzeClienti" Then
                                scadenzeClientiHt = st.Hashtable
                            ElseIf st.Key = "ScadenzeFornitori" Then
                                scadenzeFornitoriHt = st.Hashtable
                            ElseIf st.Key = "RegistrazioniClienti" Then
                                registrazioniClientiHt = st.Hashtable
                            ElseIf st.Key = "RegistrazioniFornitori" Then
                                registrazioniFornitoriHt = st.Hashtable
                            ElseIf st.Key = "RegistrazioniContabili" Then
                                registrazioniContabiliHt = st.Hashtable
                            End If
                        Next
                    Next

                    Dim registrazioniContabiliDettagliSourceTable As SourceTable
                    Dim registrazioniContabiliDettagliRowIndex As Integer
                    Dim registrazioniContabiliDettagliRow As DataRowView
                    Dim piano_dei_conti As DataView
                    Dim conto_01 As String, conto_02 As String, conto_03 As String, conto_04 As String
                    Dim last_meaning As Integer
                    Dim countRow As Integer
                    For Each registrazioniContabiliDettagliSourceTable In registrazioniContabiliDettagliTableSource.SourceTables
                        Dim registrazioniContabiliDettagliHt As Hashtable = registrazioniContabiliDettagliSourceTable.Hashtable
                        Dim registrazioniContabiliDettagliView As DataView = registrazioniContabiliDettagliSourceTable.DataTable.DefaultView
                        ' Sorting by CodiceDettaglio only sets the order of the walk; lookups go
                        ' through the hashtable.
                        registrazioniContabiliDettagliView.Sort = "CodiceDettaglio"

                        For Each registrazioniContabiliDettagliRow In registrazioniContabiliDettagliView
                            ' The hashtable turns the source CodiceDettaglio into the destination
                            ' Id, which Find looks up in the Id-sorted view.
                            registrazioniContabiliDettagliRowIndex = registrazioniContabiliDettagliTable.Find(CInt(registrazioniContabiliDettagliHt(registrazioniContabiliDettagliRow.Item("CodiceDettaglio"))))

                            If registrazioniContabiliDettagliRowIndex <> -1 Then
                                registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).BeginEdit()
                                'IdRegistrazione e IdScadenza
                                If registrazioniContabiliDettagliRow.Item("RegTipoSoggetto") = 1 Then
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdRegistrazione") = CInt(registrazioniClientiHt(registrazioniContabiliDettagliRow.Item("CodiceRegistrazione")))
                                ElseIf registrazioniContabiliDettagliRow.Item("TipoSoggetto") = 2 Then
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdRegistrazione") = CInt(registrazioniFornitoriHt(registrazioniContabiliDettagliRow.Item("CodiceRegistrazione")))
                                ElseIf registrazioniContabiliDettagliRow.Item("TipoSoggetto") = 3 Then
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdRegistrazione") = CInt(registrazioniContabiliHt(registrazioniContabiliDettagliRow.Item("CodiceRegistrazione")))
                                End If

                                'qui la scadenza può essere zero, nel qual caso va messo null, oppure valorizzata con l'indice della scadenza in tabella,
                                'quindi la mia hashtable deve contenere l'indice che mi serve,
                                'quindi IdScadenza = hashtable(codicescadenza)
                                If registrazioniContabiliDettagliRow.Item("TipoConto") = 1 Then
                                    If registrazioniContabiliDettagliRow.Item("CodiceScadenza") = 0 Then
                                        registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdScadenza") = DBNull.Value
                                    Else
                                        ' A non-zero due-date code that is missing from the
                                        ' hashtable also becomes null rather than 0.
                                        If scadenzeClientiHt(registrazioniContabiliDettagliRow.Item("CodiceScadenza")) Is Nothing Then
                                            registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdScadenza") = DBNull.Value
                                        Else
                                            registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdScadenza") = CInt(scadenzeClientiHt(registrazioniContabiliDettagliRow.Item("CodiceScadenza")))
                                        End If

                                    End If
                                ElseIf registrazioniContabiliDettagliRow.Item("TipoConto") = 2 Then
                                    If registrazioniContabiliDettagliRow.Item("CodiceScadenza") = 0 Then
                                        registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdScadenza") = DBNull.Value
                                    Else
                                        If scadenzeFornitoriHt(registrazioniContabiliDettagliRow.Item("CodiceScadenza")) Is Nothing Then
                                            registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdScadenza") = DBNull.Value
                                        Else
                                            registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdScadenza") = _
                                                                            CInt(scadenzeFornitoriHt(registrazioniContabiliDettagliRow.Item("CodiceScadenza")))
                                        End If

                                    End If
                                Else
                                    ' Accounts with any other TipoConto carry no due date.
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("IdScadenza") = DBNull.Value
                                End If

                                ' The bounds depend only on Conti, not on the detail row
                                ' being edited.
                                piano_dei_conti = Me.DataProvider.GetData(DataProvider.DataKeys.Conti)
                                ' Sorting by Conto makes a change of Sezione mark the boundary
                                ' between two sections.
                                piano_dei_conti.Sort = "Conto"
                                last_meaning = 1
                                countRow = 0
                                Dim piano_dei_contiRow As DataRowView
                                ' Each time Sezione switches to 2, 3, 4 or 5, the Conto of the
                                ' preceding row becomes the upper bound of the section before.
                                ' Example: Conti "A"/1, "B"/1, "C"/2, "D"/3, "E"/4, "F"/5 give
                                ' conto_01 = "B", conto_02 = "C", conto_03 = "D" and conto_04 =
                                ' "E". The bounds are meaningful only when Sezione rises along the
                                ' Conto order.
                                For Each piano_dei_contiRow In piano_dei_conti
                                    If last_meaning <> piano_dei_contiRow.Item("Sezione") Then
                                        If piano_dei_contiRow.Item("Sezione") = 2 Then
                                            conto_01 = CType(piano_dei_conti(countRow - 1)("Conto"), String)
                                            last_meaning = 2
                                        ElseIf piano_dei_contiRow.Item("Sezione") = 3 Then
                                            conto_02 = CType(piano_dei_conti(countRow - 1)("Conto"), String)
                                            last_meaning = 3
                                        ElseIf piano_dei_contiRow.Item("Sezione") = 4 Then
                                            conto_03 = CType(piano_dei_conti(countRow - 1)("Conto"), String)
                                            last_meaning = 4
                                        ElseIf piano_dei_contiRow.Item("Sezione") = 5 Then
                                            conto_04 = CType(piano_dei_conti(countRow - 1)("Conto"), String)
                                            last_meaning = 5
                                        End If
                                    End If
                                    countRow += 1
                                Next

                                ' The detail's Conto string is placed by string comparison against
                                ' the four bounds: up to conto_01 is section 1, above conto_04 is
                                ' section 5. Example: with the bounds above, Conto "C" is above
                                ' "B" and not above "C", so SezioneConto becomes 2.
                                If registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("Conto").ToString <= CType(conto_01, String) Then
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("SezioneConto") = 1
                                ElseIf registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("Conto").ToString > CType(conto_01, String) AndAlso _
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("Conto").ToString <= CType(conto_02, String) Then
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("SezioneConto") = 2
                                ElseIf registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("Conto").ToString > CType(conto_02, String) AndAlso _
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("Conto").ToString <= CType(conto_03, String) Then
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("SezioneConto") = 3
                                ElseIf registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("Conto").ToString > CType(conto_03, String) AndAlso _
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("Conto").ToString <= CType(conto_04, String) Then
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("SezioneConto") = 4
                                ElseIf registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("Conto").ToString > CType(conto_04, String) Then
                                    registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).Item("SezioneConto") = 5
                                End If

                                registrazioniContabiliDettagliTable(registrazioniContabiliDettagliRowIndex).EndEdit()
                            End If
                        Next
                    Next
                    LogEntry("Updated 'Registrazioni dettagli' done.")
                Else
                    Dim err As New RegistrazioniContabiliDettagliTableMissingException
                    LogException(err)
                    Throw err
                End If
            Catch ex As Exception
                LogException(ex)
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' Resolves where imported documents are delivered. For every source document with
        ''' DestinazioneTipo 0 or more, it finds the destination document through the IdCodice
        ''' hashtable. Type 0 leaves the document as it is. Types 1 and 2 point it at an existing
        ''' Indirizzi row found by address and locality. Type 3 creates a new Indirizzi row from the
        ''' document's destination fields. Unresolved cases are logged as warnings.
        ''' </summary>
        Private Sub UpdateDocumenti(ByVal application As Application)
            Try
                LogEntry("Updating 'destinazioni dei documenti'.")
                If application.Tables.Contains("Documenti") Then
                    Dim documentiTable As DataView = Me.DataProvider.GetData(DataProvider.DataKeys.Documenti)
                    documentiTable.Sort = "Id"
                    Dim indirizziTable As DataView = Me.DataProvider.GetData(DataProvider.DataKeys.Indirizzi)
                    ' Sorting on both columns lets Find take a two-element array of address and
                    ' locality as its key.
                    indirizziTable.Sort = "Indirizzo, Località"
                    Dim documentiTableSource As Table = DirectCast(application.Tables("Documenti"), Table)

                    For Each docSourceTable As SourceTable In documentiTableSource.SourceTables
                        Dim docHt As Hashtable = docSourceTable.Hashtable
                        Dim docView As DataView = docSourceTable.DataTable.DefaultView
                        docView.Sort = "IdCodice"
                        Dim docRow As DataRowView
                        For Each docRow In docView
                            Dim destinazione As Integer = CInt(docRow("DestinazioneTipo"))
                            ' Negative DestinazioneTipo values are skipped entirely.
                            If destinazione >= 0 Then
                                'destinazione = 0 -> sede amministrativa
                                'destinazione = 1 -> sede operativa
                                'destinazione = 2 -> sede di magazzino
                                'destinazione = 3 -> altro
                                Dim codiceDocumento As Integer = CInt(docHt(docRow("IdCodice")))
                                Dim rowIndex As Integer = documentiTable.Find(codiceDocumento)
                                If rowIndex <> -1 Then
                                    Dim documentiRow As DataRowView = documentiTable(rowIndex)
                                    Dim address(1) As String
                                    ' indexdestview carries several meanings. -1 means not found
                                    ' and -2 means nothing to set. For types 1 and 2 it is a row
                                    ' position in indirizziTable, and for type 3 it is the Id of
                                    ' the new row.
                                    Dim indexdestview As Integer = -1
                                    Select Case destinazione
                                        Case 0
                                            indexdestview = -2
                                        Case 1
                                            address(0) = CType(docRow.Item("SedeOperativaIndirizzo"), String)
                                            address(1) = CType(docRow.Item("SedeOperativaLocalità"), String)
                                            indexdestview = indirizziTable.Find(address)

                                        Case 2
                                            address(0) = CType(docRow.Item("SedeAltraIndirizzo"), String)
                                            address(1) = CType(docRow.Item("SedeAltraLocalità"), String)
                                            indexdestview = indirizziTable.Find(address)

                                        Case 3
                                            Dim newDest As DataRowView
                                            ' The new address belongs to the same IdAnagrafica as
                                            ' the destination document, and its Id is read before
                                            ' EndEdit completes the row.
                                            newDest = indirizziTable.AddNew()
                                            newDest.BeginEdit()

                                            newDest.Item("IdAnagrafica") = documentiRow("IdAnagrafica")
                                            newDest.Item("Indirizzo") = docRow.Item("DestinazioneIndirizzo")
                                            newDest.Item("Località") = docRow.Item("DestinazioneLocalità")
                                            newDest.Item("CAP") = docRow.Item("DestinazioneCAP")
                                            newDest.Item("Provincia") = docRow.Item("DestinazioneProvincia")
                                            newDest.Item("Telefono1") = docRow.Item("DestinazioneTelefono1")
                                            newDest.Item("Telefono2") = docRow.Item("DestinazioneTelefono2")
                                            newDest.Item("Fax") = docRow.Item("DestinazioneFax")
                                            newDest.Item("RagioneSociale1") = docRow.Item("DestinazioneRagioneSociale1")
                                            newDest.Item("RagioneSociale2") = docRow.Item("DestinazioneRagioneSociale2")
                                            indexdestview = newDest.Item("Id")
                                            newDest.EndEdit()
                                    End Select

                                    ' Only a real target marks the document as
                                    ' IsDestinazioneDiversa. Type 3 stores the new Id directly,
                                    ' while types 1 and 2 read Id from the address row that was
                                    ' found.
                                    If indexdestview <> -1 AndAlso indexdestview <> -2 Then
                                        documentiRow.BeginEdit()
                                        documentiRow.Item("IsDestinazioneDiversa") = True
                                        If destinazione = 3 Then
                                            documentiRow.Item("IdDestinazione") = indexdestview
                                        Else
                                            documentiRow.Item("IdDestinazione") = indirizziTable(indexdestview).Item("Id")
                                        End If
                                        documentiRow.EndEdit()
                                    ElseIf indexdestview <> -2 Then
                                        LogEntry(String.Format("UpdateDocumenti: indirizzo destinazione non trovato per doc. n. {0} del {1} e VALS {2}", _
                                                 documentiRow.Item("Numero"), Format(documentiRow.Item("Data"), "d"), address(0).ToString + " " + address(1).ToString), True)
                                    End If
                                Else
                                    ' No imported document has the Id the hashtable gave; an
                                    ' unmapped IdCodice yields 0 here.
                                    LogEntry(String.Format("UpdateDocumenti: riferimento non trovato per Lanterex3 doc. n. {0} del {1}", _
                                                            docRow("NumeroDocumentoParteNumerica"), Format(docRow("Data"), "d")), True)
                                End If
                            End If
                        Next
                    Next
                    LogEntry("Update 'destinazioni dei documenti' done.")
                Else
                    Dim err As New DocumentiTableMissingException
                    LogException(err)
                    Throw err
                End If
            Catch ex As Exception
                LogException(ex)
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' Writes nothing when LogEnabled is False; otherwise it opens the log on first use and
        ''' forwards the warning flag to WriteEntry.
        ''' </summary>
        Private Sub LogEntry(ByVal entry As String, Optional ByVal warning As Boolean = False)
            If Me.LogEnabled Then
                If Not Log.IsLogging Then Log.Start()
                Log.WriteEntry(entry, warning)
            End If
        End Sub

        ''' <summary>
        ''' Uses the same LogEnabled gating and lazy start as LogEntry.
        ''' </summary>
        Private Sub LogException(ByVal ex As Exception)
            If Me.LogEnabled Then
                If Not Log.IsLogging Then Log.Start()
                Log.WriteException(ex)
            End If
        End Sub

        ''' <summary>
        ''' Reader handlers log the event and pass it on with the reader's own sender.
        ''' </summary>
        Private Sub m_Reader_ApplicationReadComplete(ByVal sender As Object, ByVal e As ApplicationEventArgs) Handles m_Reader.ApplicationReadComplete
            LogEntry(String.Format("Application read complete: {0}", e.Application.Name))
            RaiseEvent ApplicationReadComplete(sender, e)
        End Sub

        Private Sub m_Reader_PrintReadComplete(ByVal sender As Object, ByVal e As PrintEventArgs) Handles m_Reader.PrintReadComplete
            LogEntry(String.Format("Print read complete: {0}", e.Print.Name))
            RaiseEvent PrintReadComplete(sender, e)
        End Sub

        Private Sub m_Reader_SourceTableReadComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs) Handles m_Reader.SourceTableReadComplete
            LogEntry(String.Format("SourceTable read complete: {0}", e.SourceTable.Key))
            RaiseEvent SourceTableReadComplete(sender, e)
        End Sub

        Private Sub m_Reader_TableReadComplete(ByVal sender As Object, ByVal e As TableEventArgs) Handles m_Reader.TableReadComplete
            LogEntry(String.Format("Table read complete: {0}", e.Table.Key))
            RaiseEvent TableReadComplete(sender, e)
        End Sub

        ''' <summary>
        ''' The XmlReadEventArgs travels through an event typed as System.EventArgs, so subscribers
        ''' must cast to read XmlPath.
        ''' </summary>
        Private Sub m_Reader_XmlReadComplete(ByVal sender As Object, ByVal e As XmlReadEventArgs) Handles m_Reader.XmlReadComplete
            LogEntry("Xml read complete.")
            RaiseEvent XmlReadComplete(sender, e)
        End Sub

        Private Sub m_Reader_XmlReadStarte(ByVal sender As Object, ByVal e As XmlReadEventArgs) Handles m_Reader.XmlReadStart
            LogEntry(String.Format("Xml read started: {0}", e.XmlPath))
            RaiseEvent XmlReadStart(sender, e)
        End Sub

        Private Sub m_Engine_ImportComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Engine.ImportComplete
            LogEntry("Import complete.")
            RaiseEvent ImportComplete(sender, e)
        End Sub

        ''' <summary>
        ''' Application handlers replace the sender with this object before re-raising.
        ''' </summary>
        Private Sub m_Application_ReadingSourceTableData(ByVal sender As Object, ByVal e As SourceTableEventArgs) Handles m_Application.ReadingSourceTableData
            LogEntry(String.Format("Importing SourceTable data: {0}", e.SourceTable.Key))
            RaiseEvent ReadingSourceTableData(Me, e)
        End Sub

        Private Sub m_Application_SourceTableDataReadComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs) Handles m_Application.SourceTableDataReadComplete
            LogEntry(String.Format("SourceTable data import complete: {0}", e.SourceTable.Key))
            RaiseEvent SourceTableDataReadComplete(Me, e)
        End Sub

        Private Sub m_Application_ReadingSourceTables(ByVal sender As Object, ByVal e As ApplicationEventArgs) Handles m_Application.ReadingSourceTables
            LogEntry(String.Format("Importing application SourceTables: {0}", e.Application.Name))
            RaiseEvent ReadingSourceTables(Me, e)
        End Sub

        Private Sub m_Application_SourceTablesReadComplete(ByVal sender As Object, ByVal e As ApplicationEventArgs) Handles m_Application.SourceTablesReadComplete
            LogEntry(String.Format("Application SourceTables import complete: {0}", e.Application.Name))
            RaiseEvent SourceTablesReadComplete(Me, e)
        End Sub

        Private Sub m_Engine_ImportingPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles m_Engine.ImportingPrint
            LogEntry(String.Format("Importing print: {0}", e.Print.Name))
            RaiseEvent ImportingPrint(sender, e)
        End Sub

        ''' <summary>
        ''' The engine's merge event is exposed to callers as ImportingSourceTable.
        ''' </summary>
        Private Sub m_Engine_MergingSourceTable(ByVal sender As Object, ByVal e As SourceTableEventArgs) Handles m_Engine.MergingSourceTable
            LogEntry(String.Format("Merging SourceTable: {0}", e.SourceTable.Key))
            RaiseEvent ImportingSourceTable(sender, e)
        End Sub

        Private Sub m_Engine_ImportingTable(ByVal sender As Object, ByVal e As TableEventArgs) Handles m_Engine.ImportingTable
            LogEntry(String.Format("Importing table: {0}", e.Table.Key))
            RaiseEvent ImportingTable(sender, e)
        End Sub

        Private Sub m_Engine_PrintImportComplete(ByVal sender As Object, ByVal e As PrintEventArgs) Handles m_Engine.PrintImportComplete
            LogEntry(String.Format("Print import complete: {0}", e.Print.Name))
            RaiseEvent PrintImportComplete(sender, e)
        End Sub

        ''' <summary>
        ''' The merge-complete event is exposed to callers as SourceTableImportComplete.
        ''' </summary>
        Private Sub m_Engine_SourceTableMergeComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs) Handles m_Engine.SourceTableMergeComplete
            LogEntry(String.Format("SourceTable merge complete: {0}", e.SourceTable.Key))
            RaiseEvent SourceTableImportComplete(sender, e)
        End Sub

        Private Sub m_Engine_TableImportComplete(ByVal sender As Object, ByVal e As TableEventArgs) Handles m_Engine.TableImportComplete
            LogEntry(String.Format("Table import complete: {0}", e.Table.Key))
            RaiseEvent TableImportComplete(sender, e)
        End Sub

        Private Sub m_Engine_TableSkipped(ByVal sender As Object, ByVal e As TableEventArgs) Handles m_Engine.TableSkipped
            LogEntry(String.Format("Table skipped: {0}", e.Table.Key))
            RaiseEvent TableSkipped(sender, e)
        End Sub

        ''' <summary>
        ''' Both the engine and the loop in DoImport raise WritingData, so subscribers receive it
        ''' from either source.
        ''' </summary>
        Private Sub m_Engine_WritingData(ByVal sender As Object, ByVal e As TableEventArgs) Handles m_Engine.WritingData
            LogEntry(String.Format("Writing table to database: {0}", e.Table.Key))
            RaiseEvent WritingData(sender, e)
        End Sub

        ''' <summary>
        ''' Thrown by ImportData when the XML has no application named "Lanterex 3". Like the other
        ''' exception classes here, it takes its message from the project resources.
        ''' </summary>
        Friend Class LanterexApplicationNotFoundException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New(My.Resources.Resources.LanterexApplicationNotFound)
            End Sub
        End Class

        ''' <summary>
        ''' Thrown by ImportData when DataProvider is Nothing.
        ''' </summary>
        Friend Class DataProviderPropertyMissingException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New(My.Resources.Resources.DataProviderPropertyMissing)
            End Sub
        End Class

        Friend Class ApplicationPathMissingException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New(My.Resources.Resources.ApplicationPathPropertyMissing)
            End Sub
        End Class

        ''' <summary>
        ''' Thrown by ImportData while Engine.DestinationCompanyId is still 0.
        ''' </summary>
        Friend Class DestinationCompanyIdPropertyMissingException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New(My.Resources.Resources.DestinationCompanyIdPropertyMissing)
            End Sub
        End Class

        ''' <summary>
        ''' Thrown by UpdateDocumenti when the application has no Documenti table.
        ''' </summary>
        Friend Class DocumentiTableMissingException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New(My.Resources.Resources.DocumentiTableMissing)
            End Sub
        End Class

        ''' <summary>
        ''' Thrown by UpdateRegistrazioniDettagli when the RegistrazioniContabiliDettagli table is
        ''' absent.
        ''' </summary>
        Friend Class RegistrazioniContabiliDettagliTableMissingException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New(My.Resources.Resources.RegistrazioniContabiliDettagliTableMissing)
            End Sub
        End Class

        ''' <summary>
        ''' Thrown by UpdateModelliDettagli when ModelliContabiliDettagli is absent.
        ''' UpdateRigheOrdini also throws it when the order-row table for the chosen TipoOrdine is
        ''' absent.
        ''' </summary>
        Friend Class ModelliContabiliDettagliTableMissingException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New(My.Resources.Resources.ModelliContabiliDettagliTableMissing)
            End Sub
        End Class

        ''' <summary>
        ''' Thrown by the Lanterex3DatabasePath setter when the given file does not exist.
        ''' </summary>
        Friend Class Lanterex3DatabasePathNotFoundException
            Inherits ApplicationException
            Public Sub New()
                MyBase.New(My.Resources.Resources.Lanterex3DatabasePathNotFound)
            End Sub
        End Class
    End Class
End Namespace
