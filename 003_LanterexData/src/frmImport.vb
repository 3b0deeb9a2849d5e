' A Windows Forms front end that picks one company from a source Aziende.mdb and drives a
' DataImport.LanterexImport (field ai) to copy its data into a newly created destination company.
' The load handler reads DataConnection.xml to set the destination data path and build the
' DataProvider. Browsing fills the checklist from the source database. The import button rewrites
' imports.xml, has ai read it, creates the destination company folder, then runs ImportData. The
' ai event handlers report each phase in the two labels. Any failure during import shows the
' exception and ends the process with End.
Imports System.Xml
Imports System.IO
Public Class frmImport

    Private mAziende As DataView
    Private mAziende7 As DataView

    Public Sub New()
        InitializeComponent()
        ' The field initializer on ai runs before this body, so ai already exists here. These
        ' handlers are wired by hand rather than through Handles clauses.
        AddHandler ai.SourceTableReadComplete, AddressOf SourceTableReaderEvent
        AddHandler ai.TableReadComplete, AddressOf TableReaderEvent
        AddHandler ai.PrintReadComplete, AddressOf PrintReaderEvent
        AddHandler ai.ApplicationReadComplete, AddressOf AppReaderEvent
        AddHandler ai.ReadingSourceTableData, AddressOf ReadingSTD
        AddHandler ai.SourceTableDataReadComplete, AddressOf SourceTableDRC
        AddHandler ai.SourceTablesReadComplete, AddressOf SourceTablesRC
        AddHandler ai.ImportingTable, AddressOf ImportingT
        AddHandler ai.TableImportComplete, AddressOf TableIC
        AddHandler ai.ImportComplete, AddressOf ImportC
        ' All four Adjust events share one handler, which receives the table name as a plain
        ' string.
        AddHandler ai.AdjustDataContabilità, AddressOf Adjust
        AddHandler ai.AdjustDataDocumenti, AddressOf Adjust
        AddHandler ai.AdjustDataRigheDettaglio, AddressOf Adjust
        AddHandler ai.AdjustDataMovimenti, AddressOf Adjust
        AddHandler ai.WritingData, AddressOf Wrinting
    End Sub

    ''' <summary>
    ''' Starts the message loop on the default My.Forms instance, so the form's Load handler runs
    ''' before any button can be clicked.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(My.Forms.frmImport)
    End Sub


    Private Sub btnSfoglia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click

        If dlgFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The folder is accepted only if it holds Aziende.mdb. If it does not, the path box
            ' shows a message instead of a path, and the list is emptied so no stale company can
            ' be chosen.
            If File.Exists(Path.Combine(dlgFolder.SelectedPath, "Aziende.mdb")) Then
                edtSourcePath.Text = dlgFolder.SelectedPath
                GetSourceConnection(Path.Combine(edtSourcePath.Text, "aziende.mdb"))
            Else
                Beep()
                edtSourcePath.Text = "<file aziende.mdb non trovato>"
                chklstAziende.Items.Clear()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills mAziende and the checklist from the source database's Aziende table (Codice,
    ''' RagioneSociale1).
    ''' </summary>
    Private Sub GetSourceConnection(ByVal aziendepath As String)

        Dim tbAziende As New DataTable("Aziende")
        Dim cnConnection As New OleDb.OleDbConnection
        Dim adpAzienda As New OleDb.OleDbDataAdapter
        Dim cmAdapter As New OleDb.OleDbCommand

        cmAdapter.Connection = cnConnection
        adpAzienda.SelectCommand = cmAdapter

        ' If opening or querying fails, the error is shown and execution continues with the
        ' still-empty table, so the list simply ends up cleared.
        Try

            cnConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;User ID=Admin;Jet OLEDB:Database Password='YOUR_DB_PASSWORD';Data Source=" & aziendepath & ";Persist Security Info=False"
            cnConnection.Open()
            cmAdapter.CommandText = "Select Codice, RagioneSociale1 FROM Aziende"
            adpAzienda.Fill(tbAziende)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        chklstAziende.Items.Clear()

        ' Sorting on RagioneSociale1 is what makes mAziende.Find in GetAzienda search by company
        ' name.
        mAziende = tbAziende.DefaultView
        mAziende.Sort = "RagioneSociale1"

        ' Items are added in the table's row order, not the view's sorted order. Only the name is
        ' shown, and Codice is looked up again later through Find.
        For Each dr As DataRow In tbAziende.Rows

            chklstAziende.Items.Add(dr.Item("RagioneSociale1"), False)

        Next

        ' Disposing the connection also closes it, because the adapter has already filled the
        ' table.
        cmAdapter.Dispose()
        adpAzienda.Dispose()
        cnConnection.Dispose()

    End Sub

    Private Sub frmImport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Defaults to the executable folder. The DataPath node below overrides it when present.
        mApplicationPath = My.Application.Info.DirectoryPath

        ' Only loads if the designer-set path text already points at a valid source folder.
        If File.Exists(Path.Combine(edtSourcePath.Text, "aziende.mdb")) Then
            GetSourceConnection(Path.Combine(edtSourcePath.Text, "aziende.mdb"))
        End If

        Dim mXmlPath As String = Path.Combine(My.Application.Info.DirectoryPath, "DataConnection.xml")

        If File.Exists(mXmlPath) Then
            Dim mDoc As New XmlDocument()

            mDoc.Load(mXmlPath)
            Dim mRootElement As XmlElement = mDoc.DocumentElement

            For Each mNode As XmlNode In mRootElement.ChildNodes

                ' Only DataPath is used. The ConnectionType and ServerAddress cases are matched
                ' but do nothing.
                Select Case mNode.Name
                    Case "ConnectionType"

                    Case "DataPath"
                        mApplicationPath = mNode.InnerText
                    Case "ServerAddress"

                End Select

            Next
        Else
            ' Without DataConnection.xml the application ends here, before dp is created.
            MessageBox.Show("Attenzione: file DataConnection assente. Aprire Lanterex per la sua creazione/manutenzione", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If

        ' dp must point at mApplicationPath before CreateDB adds a row to its Aziende data.
        dp = New DataProvider
        dp.DatabasePath = mApplicationPath
        dp.ShouldShowLoadingDialog = False

    End Sub

    ''' <summary>
    ''' True when at least one company is checked. The ItemCheck handler keeps the count at no more
    ''' than one.
    ''' </summary>
    Private Function ValidateData() As Boolean

        Dim mValid As Boolean

        If chklstAziende.CheckedItems.Count > 0 Then
            mValid = True
        Else
            mValid = False
        End If

        Return mValid

    End Function

    ''' <summary>
    ''' Runs the whole import on the click: imports.xml is rewritten and read, the destination is
    ''' created, and the data is imported. Each failure shows the exception and terminates.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImport.Click

        If Not ValidateData() Then
            Beep()
            Return
        End If

        Me.Cursor = Cursors.WaitCursor

        lblStatus.Visible = True
        Application.DoEvents()

        ai.XmlPath = Path.Combine(My.Application.Info.DirectoryPath, "imports.xml")
        ' SetXml must run before ReadXml, so that ai reads the connection string and prints path
        ' for the chosen company rather than the values left from a previous run.
        SetXml(Path.Combine(My.Application.Info.DirectoryPath, "imports.xml"), CStr(GetAzienda()))

        Try
            lblPassaggio.Text = "Passaggio 1 di 5...lettura file XML"
            lblPassaggio.Refresh()

            ai.ReadXml()

        Catch ex As Exception

            Beep()
            MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageBox.Show("Il programma verrà terminato", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End

        End Try

        ai.LogEnabled = True
        ' The source company database is named after its Codice. For example, Codice 12 gives
        ' "12.mdb" in the chosen source folder.
        ai.Lanterex3DatabasePath = Path.Combine(edtSourcePath.Text, CStr(GetAzienda()) & ".mdb")
        ai.ApplicationPath = mApplicationPath

        Try

            ' Creates the destination company and folder before ImportData. The returned Id tells
            ' ai where to write.
            ai.DestinationCompanyId = CreateDB()

        Catch ex As Exception

            Beep()
            MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageBox.Show("Il programma verrà terminato", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End

        End Try

        If chkStampe.Checked Then
            ai.ImportPrints = True
        Else
            ai.ImportPrints = False
        End If

        Try
            lblPassaggio.Text = "Passaggio 2 di 5...lettura dati da Lanterex 3"
            lblPassaggio.Refresh()
            ' Phases 3 to 5 are announced by the event handlers below, not here.
            ai.ImportData()
            lblPassaggio.Text = "Importazione dati in Lanterex completata"
            lblPassaggio.Refresh()
            lblStatus.Visible = False
            ' Reads the log file that the import produced now that logging is enabled.
            ShowLog()

        Catch ex As Exception

            Beep()
            MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageBox.Show("Il programma verrà terminato", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End

        End Try

        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Adds a company row named "Azienda Importata" through dp, then copies the ImportDB template
    ''' folder into a new folder named after that row's Id. Without ImportDB, it reports an error
    ''' and ends the application.
    ''' </summary>
    Private Function CreateDB() As Integer

        If My.Computer.FileSystem.DirectoryExists(Path.Combine(mApplicationPath, "ImportDB")) Then

            Dim drowv As DataRowView = CType(dp.GetData(DataProvider.DataKeys.Aziende), DataView).AddNew
            drowv.BeginEdit()
            drowv.Item("Nome") = "Azienda Importata"
            drowv.EndEdit()
            ' The Id is read from the new row after EndEdit and before UpdateConfig, so the value
            ' already present on the edited row becomes the folder name.
            Dim mNewId As Integer = CInt(drowv.Item("Id"))
            dp.UpdateConfig(DataProvider.DataKeys.Aziende)

            My.Computer.FileSystem.CreateDirectory(Path.Combine(mApplicationPath, mNewId.ToString))
            ' The overwrite flag is True, so any files left in a same-named folder are replaced by
            ' the template files.
            My.Computer.FileSystem.CopyDirectory(Path.Combine(mApplicationPath, "ImportDB"), Path.Combine(mApplicationPath, mNewId.ToString), True)
            Return mNewId

        Else

            Beep()
            MessageBox.Show("Impossibile creare il database Lanterex07. Impossibile continuare.", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End

        End If

    End Function

    ''' <summary>
    ''' Reads LanterexImport.log.txt from the executable folder into the log box.
    ''' </summary>
    Private Sub ShowLog()
        Dim mReader As New System.IO.StreamReader(Path.Combine(My.Application.Info.DirectoryPath, "LanterexImport.log.txt"))
        edtLog.Text = mReader.ReadToEnd
        mReader.Close()
    End Sub

    ''' <summary>
    ''' Returns the Codice of the first checked company. ValidateData guarantees that
    ''' CheckedItems(0) exists.
    ''' </summary>
    Private Function GetAzienda() As Integer

        Dim mAziendaId As Integer

        ' Find matches on the sort key, RagioneSociale1. If two companies share a name, one of
        ' their rows is returned.
        Dim mIndex As Integer = mAziende.Find(chklstAziende.CheckedItems(0))

        ' When no row matches, the Integer keeps its default of 0.
        If mIndex <> -1 Then
            mAziendaId = CInt(mAziende.Item(mIndex).Item("Codice"))
        End If

        Return mAziendaId

    End Function

    ''' <summary>
    ''' Rewrites imports.xml in place for the chosen company: the connection string, the prints
    ''' folder and, depending on cboCosto, which cost field is used as the source.
    ''' </summary>
    Private Sub SetXml(ByVal xmlpath As String, ByVal apath As String)

        Dim doc As XmlDocument = New XmlDocument

        ' For apath "12", the database is <source>\12.mdb and the prints folder is <source>\12.
        Dim mConnPath As String = Path.Combine(edtSourcePath.Text, apath & ".mdb")
        Dim mPrintPath As String = Path.Combine(edtSourcePath.Text, apath)

        Try
            doc.Load(xmlpath)

            doc.SelectSingleNode("//ConnectionString").InnerText = "Provider=Microsoft.Jet.OLEDB.4.0;User ID=Admin;Jet OLEDB:Database Password='YOUR_DB_PASSWORD';Data Source=" & mConnPath & ";Persist Security Info=False"
            doc.SelectSingleNode("//PrintsPath").InnerText = mPrintPath
            ' With "Ultimo", every Mapping whose SourceField is CostoMedio is switched to
            ' CostoUltimo. "Medio" does the reverse. Any other selection leaves the mappings as
            ' they are.
            If cboCosto.SelectedValue = "Ultimo" Then
                Dim xpath As String = "//Mapping[SourceField = 'CostoMedio']"
                Dim nodes As XmlNodeList = doc.SelectNodes(xpath)

                For Each node As XmlNode In nodes
                    For Each chnode As XmlNode In node.ChildNodes
                        ' Only the first child whose text matches is changed in each Mapping,
                        ' because Exit For leaves the inner loop.
                        If chnode.InnerText = "CostoMedio" Then
                            chnode.InnerText = "CostoUltimo"
                            Exit For
                        End If
                    Next
                Next
            ElseIf cboCosto.SelectedValue = "Medio" Then
                Dim xpath As String = "//Mapping[SourceField = 'CostoUltimo']"
                Dim nodes As XmlNodeList = doc.SelectNodes(xpath)

                For Each node As XmlNode In nodes
                    For Each chnode As XmlNode In node.ChildNodes
                        If chnode.InnerText = "CostoUltimo" Then
                            chnode.InnerText = "CostoMedio"
                            Exit For
                        End If
                    Next
                Next
            End If

            ' Saved even when no cost mapping changed, so the connection string and prints path
            ' always persist.
            doc.Save(xmlpath)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#Region " Event handlers "

    Private Sub AppReaderEvent(ByVal sender As Object, ByVal e As DataImport.ApplicationEventArgs)

        lblStatus.Text = "File di import letto"
        ' Refresh repaints at once rather than waiting for the message loop, so the status text is
        ' visible while the import is still running.
        Me.Refresh()
    End Sub

    Private Sub TableReaderEvent(ByVal sender As Object, ByVal e As DataImport.TableEventArgs)

        lblStatus.Text = String.Format("Tabella '{0}' letta", e.Table.Key)
        Me.Refresh()

    End Sub

    Private Sub SourceTableReaderEvent(ByVal sender As Object, ByVal e As DataImport.SourceTableEventArgs)

        lblStatus.Text = String.Format("Tabella sorgente '{0}' letta", e.SourceTable.Key)
        Me.Refresh()

    End Sub

    Private Sub PrintReaderEvent(ByVal sender As Object, ByVal e As DataImport.PrintEventArgs)

        lblStatus.Text = String.Format("Stampa '{0}' completata", e.Print.A3File)
        Me.Refresh()

    End Sub
    Private Sub ReadingSTD(ByVal sender As Object, ByVal e As DataImport.SourceTableEventArgs)

        lblStatus.Text = String.Format("Lettura '{0}' da Lanterex3 ", e.SourceTable.Key)
        Me.Refresh()

    End Sub
    Private Sub SourceTableDRC(ByVal sender As Object, ByVal e As DataImport.SourceTableEventArgs)

        lblStatus.Text = String.Format("Lettura '{0}' da Lanterex3 completata", e.SourceTable.Key)
        Me.Refresh()

    End Sub
    Private Sub SourceTablesRC(ByVal sender As Object, ByVal e As DataImport.ApplicationEventArgs)

        lblStatus.Text = String.Format("Lettura dati da Lanterex 3 completata")
        Me.Refresh()

    End Sub
    Private Sub ImportingT(ByVal sender As Object, ByVal e As DataImport.TableEventArgs)

        lblPassaggio.Text = "Passaggio 3 di 5...importazione dati in Lanterex"
        Me.Refresh()
        lblStatus.Text = String.Format("Importazione tabella {0} in Lanterex", e.Table.Key)
        Me.Refresh()

    End Sub
    Private Sub TableIC(ByVal sender As Object, ByVal e As DataImport.TableEventArgs)

        lblStatus.Text = String.Format("Tabella {0} importata.", e.Table.Key)
        Me.Refresh()

    End Sub
    Private Sub ImportC(ByVal sender As Object, ByVal e As System.EventArgs)

        lblStatus.Text = String.Format("Importazione dati completata")
        Me.Refresh()

    End Sub
    ''' <summary>
    ''' The table name arrives directly as the event's string argument, with no args object.
    ''' </summary>
    Private Sub Adjust(ByVal sender As Object, ByVal e As String)

        lblPassaggio.Text = "Passaggio 4 di 5...Finalizzazione dati importati"
        Me.Refresh()

        lblStatus.Text = String.Format("Elaborazione dati per la tabella {0}", e)
        Me.Refresh()

    End Sub
    Private Sub Wrinting(ByVal sender As Object, ByVal e As DataImport.TableEventArgs)

        lblPassaggio.Text = "Passaggio 5 di 5...scrittura dati"
        Me.Refresh()
        lblStatus.Text = String.Format("Salvataggio sul database della tabella {0}", e.Table.Key)
        Me.Refresh()

    End Sub

#End Region

    Private dp As DataProvider
    ''' <summary>
    ''' Keeps the checklist single-choice. ItemCheck fires before the clicked item changes, so any
    ''' item that is already checked is cleared first. Then the click's new state applies.
    ''' </summary>
    Private Sub chklstAziende_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles chklstAziende.ItemCheck
        For i As Int32 = 0 To chklstAziende.Items.Count - 1
            If chklstAziende.GetItemChecked(i) Then
                ' The handler is detached around SetItemChecked so that unchecking an item does
                ' not re-enter this method.
                RemoveHandler chklstAziende.ItemCheck, AddressOf chklstAziende_ItemCheck
                chklstAziende.SetItemChecked(i, False)
                AddHandler chklstAziende.ItemCheck, AddressOf chklstAziende_ItemCheck
            End If
        Next
    End Sub

#Region "Variables"


    ''' <summary>
    ''' Destination data folder: the executable folder, or DataPath from DataConnection.xml. It is
    ''' the parent of ImportDB and of each new company folder.
    ''' </summary>
    Private mApplicationPath As String
    Private WithEvents ai As New DataImport.LanterexImport

#End Region


End Class
