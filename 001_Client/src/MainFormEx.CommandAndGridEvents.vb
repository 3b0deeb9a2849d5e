' Dispatches the main form's toolbar and menu commands, grid and status-bar events, and print
' requests onto the current feature held in mCurrentFeature. cmdManager_CommandClick chooses a
' branch by command key: it expands submenus, starts external programs or folders, switches
' company, or runs editing actions that share the Edit, DeleteRows and UpdateChanges helpers with
' the grid event handlers. Command keys that match an ExtendedList name switch the current
' feature, and a static variable keeps a single feature command checked. For printing, the Popup
' and Click handlers first set the Tag flags on cmdPrint and cmdPreview, and Print later reads
' cmdPreview.Tag to choose preview or print after loading PrintManager with the rows to use.
Option Explicit On

Imports System.Threading
Imports System.Drawing.Printing
Imports Janus.Windows.UI
Imports Janus.Windows.GridEX
Imports Lanterex.Features
Imports Lanterex.Tools
Imports Lanterex.Data
Imports Lanterex.Controls
Imports Lanterex.Print
Imports Lanterex.ECRManager
Imports Lanterex.Forms.DataControls
Imports Janus.Windows.UI.Tab
Imports Lanterex.Extensions
Imports Lanterex.Licensing

Partial Friend Class MainFormEx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Central command router: each Case matches one command key, and the Case Else branch handles
    ''' keys built at runtime (template entries and feature names). Most editing branches first
    ''' activate panelClientArea and beep when no feature is current.
    ''' </summary>
    Private Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdManager.CommandClick

        cmdManager.Tag = True

        Select Case e.Command.Key

            ' Top-level group commands open their own submenu by looking up the same key in the
            ' "Comandi" bar.
            Case cmdVendite.Key, cmdTabelle.Key, cmdMagazzino.Key, cmdAcquisti.Key, cmdServizi.Key, cmdInformazioni.Key, cmdContabilità.Key, cmdPreferiti.Key
                cmdManager.CommandBars("Comandi").Commands(e.Command.Key).Expand()

            Case cmdCheckUpdates.Key
                UpdatesCheck()

            Case cmdLicense.Key
                License.ShowStatusDialog()

            Case cmdDBPath.Key

                Dim dataConnection As New Connection
                Dim state As Connection.ConnectionStates
                ' The connection dialog starts from the current database path, and the restart
                ' prompt appears only when the returned state is Ready.
                state = dataConnection.ChangeConnection(GenericTools.DataProvider.DatabasePath)

                If state = Connection.ConnectionStates.Ready Then
                    Dim risp As DialogResult = MessageBox.Show(Me, "Le eventuali modifiche apportate al percorso dei dati saranno operative solo dal prossimo avvio del programma. Si desidera chiudere il programma adesso?", "Percorso dati", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                    If risp = Windows.Forms.DialogResult.Yes Then
                        EndProgram()
                    End If
                End If

            Case cmdDBPathOpen.Key

                Dim path As String = GenericTools.DataProvider.DatabasePath
                ' Opens the data folder with the shell's default handler.
                System.Diagnostics.Process.Start(path)

            Case cmdMaintenance.Key

                ' Helper executables are looked up in the application's own folder and started
                ' only if the file exists, so a missing file does nothing.
                Dim path As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "Lanterex.Maintenance.exe")
                If IO.File.Exists(path) Then
                    Process.Start(path)
                End If

            Case RemoteSupport.Key

                Dim path As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "SupportoRemotoSupremo.exe")
                If IO.File.Exists(path) Then
                    Process.Start(path)
                End If

            Case cmdHelp.Key
                Help.ShowHelp(Me, "Lanterex 2007.chm")

            Case cmdSupport.Key
                ' The support, FAQ, video and social commands open fixed web pages in the default
                ' browser.
                Process.Start("http://www.software.example/Supporto/")

            Case cmdFaq.Key
                Process.Start("http://www.software.example/Supporto/Faq/afmmain.aspx?home=cat")

            Case cmdVideo.Key
                Process.Start("http://www.youtube.com/user/examplechannel#g/u")
            Case Facebook.Key
                Process.Start("http://www.facebook.com/pages/ExamplePage/1234567890?ref=share")
            Case Twitter.Key
                Process.Start("http://www.twitter.com/ExampleAccount")

            Case cmdSincronizza.Key
                ' Calls the overload with True; the parameterless RefetchAllData at the end of the
                ' file passes False.
                RefetchAllData(True)

            Case cmdAziende.Key
                ' The company id is read before the dialog so features are rebuilt only when it
                ' changes: for example 3 before and 5 after calls InitializeFeatures, while 3 and
                ' 3 keeps the loaded features.
                Dim azienda As Integer = GenericTools.DataProvider.ActiveCompanyId
                AziendeForm.ShowDialog()
                If azienda <> GenericTools.DataProvider.ActiveCompanyId Then
                    InitializeFeatures()
                End If

            Case cmdPreferenze.Key

                ' Controlla le autorizzazioni dell'utente per accedere alle Preferenze dell'azienda
                If GenericTools.ActiveUser.DataRow("Autorizzazioni").ToString.Substring(57, 1) = "1" Then
                    ' The preferences feature is opened only if a command with its enum name is
                    ' registered, and it borrows the grid's BindingContext when it has none of its
                    ' own.
                    If cmdManager.Commands.Contains(ExtendedList.Preferenze.ToString) Then
                        Dim currentFeature As Feature = Me.mFeatures(ExtendedList.Preferenze)
                        If currentFeature.BindingContext Is Nothing Then currentFeature.BindingContext = Me.GridEX.BindingContext
                        currentFeature.Edit(currentFeature.CurrentRow, TemplateEditMode.Normal, False, False)
                    End If
                Else
                    MessageBox.Show(String.Format("L'utente '{0}' non ha accesso alle Preferenze dell'azienda. Contattare l'amministratore del gestionale per chiedere l'accesso alle Preferenze aziendali.", GenericTools.ActiveUser.Name), "Accesso negato", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Case cmdPreferitiAdd.Key
                PreferitiAdd()

            Case cmdPreferitiRemove.Key
                PreferitiRemove()

            Case cmdEdit.Key
                ' Aggiorna il pannello attivo
                panelClientArea.Activate()

                If mCurrentFeature IsNot Nothing Then
                    If mCurrentFeature.Supports(SupportedCommands.NewItem) Then
                        ' AndAlso binds tighter than OrElse, so this reads as Conti OrElse (a
                        ' current row that is a Record). Conti rows come from the account tree,
                        ' not the grid, so the grid row check does not apply to it.
                        If TypeOf mCurrentFeature Is Conti OrElse Me.GridEX.CurrentRow IsNot Nothing AndAlso Me.GridEX.CurrentRow.RowType = RowType.Record Then
                            Edit()
                        Else
                            Beep()
                        End If
                    Else
                        ' Features that do not support NewItem are edited directly, with no check
                        ' on the grid row.
                        Edit()
                    End If
                Else
                    Beep()
                End If

            Case cmdNewItem.Key

                ' Aggiorna il pannello attivo
                panelClientArea.Activate()

                If mCurrentFeature IsNot Nothing Then

                    ' When the license check fails the command does nothing, not even a beep. The
                    ' idle timer is stopped for the length of the edit and restarted after it.
                    If ValidateLicenseOnEdit() Then
                        ' Blocca il timer dell'inatività utente
                        IdleStop()

                        If TypeOf mCurrentFeature Is Conti Then
                            ' A new account needs an active tree node; its section and id are
                            ' passed to the feature so the new item is placed under that node.
                            If PianoContiControl.ActiveNodeTag IsNot Nothing Then
                                DirectCast(mCurrentFeature, Conti).Section = PianoContiControl.ActiveSection
                                DirectCast(mCurrentFeature, Conti).ActiveId = PianoContiControl.ActiveNodeTag
                                mCurrentFeature.Edit(Nothing, TemplateEditMode.Normal, True, True)
                            Else
                                Beep()
                            End If
                        Else
                            mCurrentFeature.Edit(Nothing, TemplateEditMode.Normal, True, True)
                        End If

                        ' Riavvia il timer dell'inatività utente
                        IdleStart()

                    End If
                Else
                    Beep()
                End If


            Case cmdNewTemplate.Key
                ' Aggiorna il pannello attivo
                panelClientArea.Activate()

                If mCurrentFeature IsNot Nothing Then
                    mCurrentFeature.Edit(Nothing, TemplateEditMode.Template, True, True)
                    ' Templates are reloaded after a template is edited so the new template shows
                    ' up in the template commands.
                    SetupTemplates()
                Else
                    Beep()
                End If

            Case cmdDelete.Key
                ' Aggiorna il pannello attivo
                panelClientArea.Activate()

                If mCurrentFeature IsNot Nothing Then
                    DeleteRows()
                Else
                    Beep()
                End If

            Case cmdFilter.Key
                ' Aggiorna il pannello attivo
                panelClientArea.Activate()

                If mCurrentFeature IsNot Nothing Then
                    advancedGrid.ShowFiltersDialog()
                Else
                    Beep()
                End If

            Case cmdFind.Key
                ' Aggiorna il pannello attivo
                panelClientArea.Activate()

                If mCurrentFeature IsNot Nothing Then
                    advancedGrid.ShowFindDialog()
                    ' BUG: La barra degli header nasconde on massimo al dialogo, per eliminare il bug richiama esplicitamente il riquadro all'evidenza! ;)
                    Me.BringToFront()
                Else
                    Beep()
                End If

            Case cmdQuickReadingPane.Key
                ' Aggiorna il pannello attivo
                panelClientArea.Activate()

                If mCurrentFeature IsNot Nothing Then
                    cmdQuickReadingPane.IsChecked = Not cmdQuickReadingPane.IsChecked
                    ' PreviewClosed is the inverse of the check state: unchecked becomes checked,
                    ' so PreviewClosed becomes False and the reading pane shows.
                    advancedGrid.PreviewClosed = cmdQuickReadingPane.IsChecked = False
                    SetupReadingPane()
                Else
                    Beep()
                End If


            Case cmdClone.Key
                ' Aggiorna il pannello attivo
                panelClientArea.Activate()

                If mCurrentFeature IsNot Nothing AndAlso mCurrentFeature.CurrentRow IsNot Nothing Then

                    mCurrentFeature.Clona(mCurrentFeature.CurrentRow)
                    ' After cloning, the company data for the feature's DataKey is updated so the
                    ' copy is stored.
                    GenericTools.DataProvider.UpdateCompany(mCurrentFeature.DataKey, False)

                Else
                    Beep()
                End If


            Case cmdExport.Key
                ' Apre il sottomenu
                cmdManager.CommandBars(Operazioni.Key).Commands(e.Command.Key).Expand()

            Case cmdExportToExcel.Key
                ' Aggiorna il pannello attivo
                panelClientArea.Activate()

                ' Esportazione dati verso Excel
                advancedGrid.ExportExcel(panelClientArea.Text)

            Case cmdExportFatturaElettronica.Key

                ExportFatturaElettronica()

            Case cmdImportFatturaElettronica.Key

                ImportFatturaElettronica()

            Case cmdInviaFatturaElettronica.Key

                InviaFatturaElettronica()

            Case cmdScaricaFatturaElettronica.Key

                ScaricaFatturaElettronica()

            Case cmdApriFattureElettroniche.Key

                Dim path As String = IO.Path.Combine(GenericTools.DataProvider.ActiveCompanyPath, "FattureElettroniche")

                ' Assicura l'esistenza della cartella
                IO.Directory.CreateDirectory(path)

                Process.Start(path)

            Case Else

                ' Template commands carry the "cmdAdd_" prefix and keep their template in Tag;
                ' this branch relies on mCurrentFeature being set.
                If e.Command.Key.StartsWith("cmdAdd_") Then

                    mCurrentFeature.EditFromTemplate(e.Command.Tag)

                ElseIf Array.IndexOf([Enum].GetNames(GetType(ExtendedList)), e.Command.Key) <> -1 Then

                    ' A key equal to an ExtendedList member name is parsed back to the enum value
                    ' to fetch the feature from mFeatures.
                    Dim selectedFeature As Feature = Me.mFeatures(CType([Enum].Parse(GetType(ExtendedList), e.Command.Key), ExtendedList))

                    If selectedFeature IsNot Nothing Then

                        If TypeOf selectedFeature Is ImportaDati Then

                            ' The grid is hidden during the import only when the current feature
                            ' is Aziende, Utenti or Tutte, and it is shown again once the wizard
                            ' returns.
                            If Me.mCurrentFeature IsNot Nothing AndAlso (Me.mCurrentFeature.DataKey = DataProvider.DataKeys.Aziende Or Me.mCurrentFeature.DataKey = DataProvider.DataKeys.Utenti Or Me.mCurrentFeature.DataKey = DataProvider.DataKeys.Tutte) Then
                                ' L'avvio dell'importazione, può avvenire senza alcun dato caricato o preventivamente selezionato...
                                Me.GridEX.Visible = False
                            End If

                            Dim wizard As New Lanterex.ImportEngine
                            ' The shared ShowWizard call receives the data provider and the
                            ' installation serial; the wizard runs modally before the grid is
                            ' shown again.
                            Lanterex.ImportEngine.ShowWizard(Me, GenericTools.DataProvider, License.InstallationSerial)

                            ' Ritorna alla vista della tabella
                            Me.GridEX.Visible = True

                        Else

                            ' Cambio della feature corrente ed aggiornamento del controllo accessorio (se presente)
                            Static Checked As Janus.Windows.UI.CommandBars.UICommand = Nothing
                            ' Checked is Static, so it keeps the last feature command between
                            ' calls. The previous one is unchecked before the new one is checked,
                            ' which leaves a single checked command; on the first call there is
                            ' nothing to uncheck.
                            If Checked IsNot Nothing Then Checked.Checked = Janus.Windows.UI.InheritableBoolean.False
                            e.Command.Checked = Janus.Windows.UI.InheritableBoolean.True
                            Checked = e.Command

                            ' After the switch, the year box is loaded from the journal feature,
                            ' and cmdYear_ValueChanged copies later changes back to it.
                            Me.OnCurrentFeatureChanged(selectedFeature)
                            ' The year box shows the year of the journal in view.
                            If TypeOf selectedFeature Is LibroGiornale Then cmdYear.Value = CType(selectedFeature, LibroGiornale).Year

                        End If

                    End If

                End If

        End Select

    End Sub

    Private Sub GridEX_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridEX.KeyDown
        ' F2 in the grid is forwarded to the edit command only while F2 is still that command's
        ' shortcut.
        If e.KeyCode = Keys.F2 AndAlso cmdEdit.Shortcut = Shortcut.F2 Then
            cmdEdit.InvokeOnClick()
        End If
    End Sub

    Private Sub GridEX_LayoutLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX.LayoutLoad

        ' Qualora l'origine dati fosse stata trasformato in RegistrazioniContabili.DefaultView, dopo l'equiparazione
        ' con le RegistrazioniContabiliDettagli, i controlli del layout non vedrebbero le modifiche a RegistrazioniContabiliDettagli.Table
        ' quindi all'upload dell'origine dati, confermo le modifiche alla tabella.

        Dim dv As DataView

        ' Calling AcceptChanges resets every detail row to Unchanged, which lets GridEX_LoadingRow
        ' number the rows again.
        If Me.GridEX.DataSource IsNot Nothing Then

            If TypeOf Me.GridEX.DataSource Is DataView OrElse TypeOf Me.GridEX.DataSource Is DataProvider.ADataView Then
                dv = CType(Me.GridEX.DataSource, DataView)

                If dv.Table.TableName = "RegistrazioniContabiliDettagli" Then
                    dv.Table.AcceptChanges()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Adding, updating or deleting records in the grid all go through UpdateChanges.
    ''' </summary>
    Private Sub GridEX_RecordAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX.RecordAdded
        UpdateChanges()
    End Sub

    Private Sub GridEX_RecordUpdated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX.RecordUpdated
        UpdateChanges()
    End Sub

    Private Sub GridEX_RecordsDeleted(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX.RecordsDeleted
        UpdateChanges()
    End Sub

    Private Sub GridEX_CurrentLayoutChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX.CurrentLayoutChanged
        ' With no current feature there is no data source to rebind, so the grid is left as it is.
        If mCurrentFeature IsNot Nothing Then GridEX.DataSource = mCurrentFeature.DataSource
    End Sub

    Private Sub GridEX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX.DoubleClick
        ' Double-clicks open the editor only on cells, row selectors or preview rows; headers and
        ' other areas are ignored.
        Select Case Me.GridEX.HitTest
            Case GridArea.Cell, GridArea.RowSelector, GridArea.PreviewRow
                Edit()
        End Select
    End Sub

    Private Sub GridEX_DeletingRecords(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GridEX.DeletingRecords
        ' DeleteRows takes over the grid's own delete with confirmation and feature-level
        ' deletion, and Cancel stops the grid from also removing the rows.
        DeleteRows()
        e.Cancel = True
    End Sub

    Private Sub sbStandard_PanelDoubleClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.StatusBar.StatusBarEventArgs) Handles sbStandard.PanelDoubleClick
        ' Invoca la schermata dei controlli
        Select Case e.Panel.Key
            ' The "Agent" panel checks for updates, "Backup" opens the address stored in
            ' resources, and every other panel shows the license status.
            Case "Agent"
                ' Check for updates
                UpdatesCheck()

            Case "Backup"
                Process.Start(My.Resources.ProdigyUrl)

            Case Else
                License.ShowStatusDialog()
        End Select
    End Sub

    Private Sub UiPanelManager_CurrentLayoutChanging(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles UiPanelManager.CurrentLayoutChanging
        ' The current panel layout saves its state through Update before the layout manager
        ' switches to another one.
        If UiPanelManager.CurrentLayout IsNot Nothing Then
            UiPanelManager.CurrentLayout.Update()
        End If
    End Sub

    ''' <summary>
    ''' Deletes for the current feature after a license check: a single tree node for Conti,
    ''' otherwise every selected grid record. The confirmation dialogs default to No.
    ''' </summary>
    Private Sub DeleteRows()

        If ValidateLicenseOnEdit() Then

            If TypeOf mCurrentFeature Is Conti Then

                ' DeleteAllowed decides between deleting the node and explaining why it can't.
                ' Errors raised by Delete or UpdateCompany are shown, not rethrown.
                If PianoContiControl.DeleteAllowed Then

                    If MessageBox.Show("Confermi la eliminazione definitiva del conto " & PianoContiControl.SelectedNode.Text & "?", "Elimina", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                        Try
                            mCurrentFeature.Delete(mCurrentFeature.CurrentRow)
                            GenericTools.DataProvider.UpdateCompany(mCurrentFeature.DataKey, False)
                        Catch ex As Exception
                            GenericTools.ShowMessage(ex.Message, GenericTools.MessageType.Error, True)
                        End Try
                    End If

                Else
                    ' Without a selected node there is nothing to name, so only a beep is given;
                    ' otherwise the message names the node that holds sub-accounts.
                    If PianoContiControl.SelectedNode Is Nothing Then
                        Beep()
                    Else
                        MessageBox.Show("Il conto " & PianoContiControl.SelectedNode.Text & " non può essere cancellato perchè contiene dei sottoconti.", "Impossibile proseguire", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End If

            ElseIf Me.GridEX.SelectedItems.Count > 0 Then
                If MessageBox.Show("Confermi la eliminazione definitiva di " & Me.GridEX.SelectedItems.Count.ToString & " elementi selezionati?", "Elimina", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                    Dim deleteArray As New ArrayList
                    Dim i As Integer
                    Dim j As Integer

                    ' Cancella gli articoli dall'ultimo al primo e rende disponibile le scadenze DistinteRiba eliminate
                    Me.GridEX.SelectedItems.Sort()
                    ' The selection is sorted and walked from last to first; only Record rows add
                    ' their Id, so group and total rows are skipped.
                    For j = Me.GridEX.SelectedItems.Count - 1 To 0 Step -1
                        If Me.GridEX.SelectedItems(j).GetRow.RowType = RowType.Record Then
                            deleteArray.Add(DirectCast(Me.GridEX.SelectedItems(j).GetRow.DataRow, DataRowView)("Id"))

                            ' For distinte the question is asked once for each selected record. A
                            ' Yes clears IdDistinta on every due-date row that points at that
                            ' distinta.
                            If TypeOf mCurrentFeature Is DistinteRiBa Then
                                Dim risp As DialogResult = MessageBox.Show("Vuoi rendere disponibile ancora le scadenze per un prossimo richiamo in una nuova distinta?", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                                If risp = Windows.Forms.DialogResult.Yes Then

                                    Dim rows() As DataRowView
                                    Dim dv As DataView = CType(GenericTools.DataProvider.GetData(DataProvider.DataKeys.Scadenze), DataView)
                                    ' FindRows searches on the view's sort key, so the sort must
                                    ' be IdDistinta before the search by the distinta's Id.
                                    dv.Sort = "IdDistinta"

                                    rows = dv.FindRows(DirectCast(Me.GridEX.SelectedItems(j).GetRow.DataRow, DataRowView)("Id"))
                                    For n As Integer = 0 To rows.Length - 1
                                        Dim dr As DataRowView = rows(n)
                                        dr.BeginEdit()
                                        dr("IdDistinta") = DBNull.Value
                                        dr.EndEdit()
                                    Next

                                End If

                            End If

                        End If
                    Next

                    ' Refetch runs only when the AutoRefetch preference is on; it runs after the
                    ' ids are collected and before any row is deleted.
                    If GenericTools.Preferenze.AutoRefetch Then GenericTools.DataProvider.Refetch()

                    ' Ordina la live-view
                    Dim defaultSort As String = CType(mCurrentFeature.DataSource, DataView).Sort
                    ' Sorting by id lets Find locate each collected key. Find returns -1 for keys
                    ' no longer in the view, and those are skipped: with ids {12, 7}, each key is
                    ' found and deleted on its own, so index shifts after a delete do not matter.
                    CType(mCurrentFeature.DataSource, DataView).Sort = "id"
                    For Each key As Integer In deleteArray
                        Try
                            i = CType(mCurrentFeature.DataSource, DataView).Find(key)
                            If i <> -1 Then
                                mCurrentFeature.Delete(CType(mCurrentFeature.DataSource, DataView)(i))
                            End If
                        Catch ex As Exception
                            ' A failed delete is reported and the loop goes on with the next key;
                            ' the original sort is restored afterwards.
                            GenericTools.ShowMessage(ex.Message, GenericTools.MessageType.Error, True)
                        End Try
                    Next
                    CType(mCurrentFeature.DataSource, DataView).Sort = defaultSort

                    ' I dati aziendali sono alterati, quindi vengono aggiornati, mainform provvede ad interpellare il dataProvider.UpdateCompanyTree...Relationships
                    If TypeOf mCurrentFeature Is Utenti = False Then GenericTools.UpdateCompanyTree(mCurrentFeature.DataKey)
                    If TypeOf mCurrentFeature Is Utenti Then GenericTools.DataProvider.UpdateConfig(DataProvider.DataKeys.Utenti)

                End If


            End If
        End If

    End Sub

    Private Sub PianoContiControl_TreeviewDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PianoContiControl.TreeviewDoubleClick
        ' A tree double-click opens the editor only when the sender is a TreeView and the account
        ' feature is current.
        If TypeOf sender Is TreeView AndAlso TypeOf mCurrentFeature Is Conti Then
            Edit()
        End If
    End Sub

    Private Sub GridEX_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles GridEX.LoadingRow
        ' Rows with RowIndex -1 are skipped. Each other row gets RowIndex + 1, so the first row
        ' gets 1.
        If e.Row.Table.Key = "RegistrazioniContabiliDettagli" AndAlso e.Row.RowIndex <> -1 Then
            Dim r As DataRow = CType(e.Row.DataRow, DataRowView).Row
            ' Only Unchanged rows are numbered. Writing the value makes the row Modified, so it is
            ' not renumbered until GridEX_LayoutLoad calls AcceptChanges again.
            If r.Table.Columns.Contains("ProgressivoGiornale") AndAlso r.RowState = DataRowState.Unchanged Then
                r("ProgressivoGiornale") = e.Row.RowIndex + 1
            End If
        End If
    End Sub

    Private Sub cmdYear_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdYear.ValueChanged
        If TypeOf mCurrentFeature Is LibroGiornale Then
            CType(mCurrentFeature, LibroGiornale).Year = cmdYear.Value
        End If
    End Sub

    Private Sub cmdPrintRequest(sender As Object, e As CommandBars.CommandEventArgs)
        ' The command key holds the numeric print id as text and is converted to the id passed to
        ' Print.
        Print(CInt(e.Command.Key))
    End Sub

    Private Sub Print(ByVal id As Integer)
        panelClientArea.Activate()

        ' PrintManager.Features is set only while it is Nothing, so the first current feature to
        ' print supplies it.
        If PrintManager.Features Is Nothing Then
            PrintManager.Features = mCurrentFeature.Features
        End If

        ' Single-record features, which do not support NewItem, print their one row directly when
        ' the view holds exactly one row.
        If Not mCurrentFeature.Supports(SupportedCommands.NewItem) AndAlso CType(mCurrentFeature.DataSource, DataView).Count = 1 Then
            ' Utilizzo delle operazioni non multiple in assenza del layout tabellare Grid (Features.Spedizioni)
            PrintManager.DataRow = CType(mCurrentFeature.DataSource, DataView)(0).Row

        ElseIf mCurrentFeature.DataKey = DataProvider.DataKeys.Mastrini Then
            ' Stampa del Mastrino via elenco
            PrintManager.DataRow = Nothing
            ' The ledger prints from the selection and rows of its own edit control's grid, not
            ' the main grid.
            PrintManager.GridSelectedItems = CType(mCurrentFeature.EditControl, MastrinoDataControl).GetGridex.SelectedItems
            PrintManager.GridRows = CType(mCurrentFeature.EditControl, MastrinoDataControl).GetGridexListRows

        Else
            ' Utilizzo delle operazioni multiple (ad eccezione dei documenti ZIP)
            PrintManager.DataRow = Nothing
            PrintManager.GridSelectedItems = Me.GridEX.SelectedItems
            PrintManager.GridRows = Me.GridEX.GetRows

        End If

        ' cmdPreview.Tag, set by the Popup and Click handlers, chooses between preview and print.
        If cmdPreview.Tag = True Then
            PrintManager.Preview(id, Me)
            Exit Sub
        End If

        PrintManager.Print(id, Me)

    End Sub

    Private Sub cmdPrint_Popup(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdPrint.Popup
        ' Opening the print popup marks print mode, so a print request chosen from that submenu
        ' prints.
        cmdPrint.Tag = True
        cmdPreview.Tag = False
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdPrint.Click, cmdPreview.Click
        If mCurrentFeature IsNot Nothing Then

            ' Records which of the two buttons was clicked so a later Print call knows whether to
            ' preview or print.
            If e.Command.Key = cmdPrint.Key Then
                cmdPrint.Tag = True
                cmdPreview.Tag = False
            Else
                cmdPreview.Tag = True
                cmdPrint.Tag = False
            End If

            ' Stampa adesso la scheda, l'elenco o le etichette in base al Tag impostando dinamicamente il popup in base alle esigenze
            If mCurrentFeature.Supports(SupportedCommands.CardPrint) Then
                Dim printCommand As Janus.Windows.UI.CommandBars.UICommand = cmdPrintSchede

            ElseIf mCurrentFeature.Supports(SupportedCommands.ListsPrint) Then
                Dim printCommand As Janus.Windows.UI.CommandBars.UICommand = cmdPrintElenchi

            ElseIf mCurrentFeature.Supports(SupportedCommands.LabelsPrint) Then
                Dim printCommand As Janus.Windows.UI.CommandBars.UICommand = cmdPrintLabels

            End If

        End If
    End Sub


    Private Sub cmdPreview_Popup(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdPreview.Popup
        ' Opening the preview popup marks preview mode, the mirror of cmdPrint_Popup.
        cmdPreview.Tag = True
        cmdPrint.Tag = False
    End Sub

    Private Sub RefetchAllData()
        ' Parameterless overload that passes False, unlike the sync command, which passes True.
        RefetchAllData(False)
    End Sub

End Class
