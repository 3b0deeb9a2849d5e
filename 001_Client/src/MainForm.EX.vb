Option Strict On
Option Explicit On
Imports Lanterex.Data
Imports Lanterex.Forms
Imports Lanterex.Features
Imports Lanterex.Licensing
Imports Lanterex.Tools
Imports ApplicationIdle.Controls
Imports Syndication = Argotic.Syndication
Imports Janus.Windows.GridEX
Imports Lanterex.Tools.FatturaElettronica
Imports Janus.Windows.UI
Imports Janus.Windows.UI.CommandBars
Imports ApplicationIdle.Controls.AppIdle
Imports BrameVan

Partial Friend Class MainFormEx
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


#Region " Membri "

#End Region

#Region "Stampa Fattura Elettronica verso il server"

    ''' <summary>
    ''' Starts a download through the interchange service only when an API key is stored. Otherwise
    ''' ServizioSdiIsConfigured shows its activation prompt and returns False, so nothing is
    ''' downloaded.
    ''' </summary>
    Private Sub ScaricaFatturaElettronica()

        If ServizioSdiIsConfigured() Then
            Lanterex.Tools.FatturaElettronica.FatturaElettronica.Download()
        End If

    End Sub

    ''' <summary>
    ''' Manual import path. Unlike download and upload, it calls Importa without checking the
    ''' service key, so it works with no subscription.
    ''' </summary>
    Private Sub ImportFatturaElettronica()

        Lanterex.Tools.FatturaElettronica.FatturaElettronica.Importa()

    End Sub

    ''' <summary>
    ''' Upload path. The selected grid rows must pass both checks before Upload runs: every row has
    ''' Stato 3, and every row has a null StatoSdi or StatoSdi 7. One failing row cancels the whole
    ''' batch. The default print layout id goes along with the rows and can be -1 when the feature
    ''' has no layout.
    ''' </summary>
    Private Sub InviaFatturaElettronica()

        If ServizioSdiIsConfigured() Then
            Dim docs As companyDataSet.DocumentiRow() = PrepareDocumentsForFatturaElettronicaExport()
            If ValidateSoloEmessiForFatturaElettronicaExport(docs) AndAlso ValidateSoloNonInviatiForFatturaElettronicaExport(docs) Then
                Lanterex.Tools.FatturaElettronica.FatturaElettronica.Upload(docs, StampaPredefinitaPerExport())
            End If
        End If

    End Sub

    ''' <summary>
    ''' Manual export applies only the Stato check, not the StatoSdi one, so documents already sent
    ''' can still be written out again. No service key is needed.
    ''' </summary>
    Private Sub ExportFatturaElettronica()

        Dim docs As companyDataSet.DocumentiRow() = PrepareDocumentsForFatturaElettronicaExport()
        If ValidateSoloEmessiForFatturaElettronicaExport(docs) Then
            Lanterex.Tools.FatturaElettronica.FatturaElettronica.Esporta(docs, StampaPredefinitaPerExport())
        End If

    End Sub

    ''' <summary>
    ''' Returns False on Nothing, which is what PrepareDocumentsForFatturaElettronicaExport returns
    ''' after beeping on an empty selection, so callers stop without a second message. An empty
    ''' array passes.
    ''' </summary>
    Private Function ValidateSoloEmessiForFatturaElettronicaExport(docs As companyDataSet.DocumentiRow()) As Boolean

        If docs Is Nothing Then
            Return False
        End If

        ' Stops at the first row whose Stato is not 3 and warns once for the batch, not once per
        ' row.
        For Each doc As companyDataSet.DocumentiRow In docs
            If doc.Stato <> 3 Then
                MessageBox.Show("Solo i documenti con stato 'Emesso' possono essere inviati al servizio di interscambio. Esportazione annullata.", "Esportazione abortita", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Shares the Nothing and first-failure behaviour of the Stato check.
    ''' </summary>
    Private Function ValidateSoloNonInviatiForFatturaElettronicaExport(docs As companyDataSet.DocumentiRow()) As Boolean

        If docs Is Nothing Then
            Return False
        End If

        For Each doc As companyDataSet.DocumentiRow In docs
            ' A null StatoSdi passes, and so does exactly 7. For example, StatoSdi 7 passes, while
            ' StatoSdi 2 blocks the whole selection.
            If Not doc.IsStatoSdiNull() AndAlso doc.StatoSdi <> 7 Then
                MessageBox.Show("Uno o piu' documenti selezionati sono gia' stato inviati al servizio di interscambio. Esportazione annullata.", "Esportazione annullata", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Looks up which print layout goes with an export.
    ''' </summary>
    Private Function StampaPredefinitaPerExport() As Integer

        ' Sets shared print-manager state to this form and the current feature's features before
        ' the lookup, so later printing by the service uses this context.
        Lanterex.Print.PrintManager.Form = Me
        Lanterex.Print.PrintManager.Features = mCurrentFeature.Features

        ' Keeps Stampe rows with Tipo 1 and the current feature's tag, sorted by Predefinita
        ' descending so a layout marked as default comes first. Example: tag 12 with two layouts,
        ' one marked default, returns the default one's Id. With no match the method returns -1.
        Dim rows As DataRow() = GenericTools.DataProvider.CompanyDataSet.Stampe.Select(String.Format("Tipo = {0} AND FeatureTag = {1}", Int(1), CInt(mCurrentFeature.Tag)), "Predefinita DESC")
        If rows.Count() <> 0 Then
            Return CInt(rows(0)("Id"))
        Else
            Return -1
        End If

    End Function

    ''' <summary>
    ''' Turns the grid selection into typed document rows.
    ''' </summary>
    Private Function PrepareDocumentsForFatturaElettronicaExport() As companyDataSet.DocumentiRow()

        ' Returns Nothing, not an empty array, so the validators' Nothing check ends every calling
        ' flow.
        If GridEX.SelectedDataRows().Length = 0 Then
            Beep()
            Return Nothing
        End If

        Dim rows As New ArrayList()
        For i As Integer = 0 To GridEX.SelectedDataRows().Length - 1
            Dim row As DataRow = GridEX.SelectedDataRows()(i)
            ' Null entries in the selection are skipped.
            If row IsNot Nothing Then
                rows.Add(row)
            End If
        Next

        ' Cast throws if a selected row is not a DocumentiRow. The grid must therefore be bound to
        ' the Documenti table when these commands run.
        Return rows.Cast(Of companyDataSet.DocumentiRow)().ToArray()

    End Function

    ''' <summary>
    ''' Decides whether the interchange service can be used.
    ''' </summary>
    Public Function ServizioSdiIsConfigured() As Boolean

        ' The key counts only when the column is not null and its text is not empty.
        If Not GenericTools.Preferenze().IsSdiApiKeyNull() AndAlso Not String.IsNullOrEmpty(GenericTools.Preferenze().SdiApiKey) Then
            Return True
        Else
            Dim msg As New System.Text.StringBuilder()
            msg.AppendLine("Desideri attivare il Servizio di Interscambio fatture (Sdi)?")
            msg.AppendLine()
            msg.AppendLine("Il servizio Sdi consente di scaricare fatture fornitori e inviare fatture clienti in maniera automatica, usando Software House Esempio (software-house.example) come intermediario.")
            msg.AppendLine()
            msg.AppendLine("Sdi e' un servizio premium che richiede una carta di credito. Una volta acquistato riceverai il codice di attivazione via mail. Dovrai inserire questo codice nelle Preferenze aziendali. Da quel momento potrai usare il servizio.")
            msg.AppendLine()
            msg.AppendLine("Se non desideri attivare il servizio di interscambio Sdi, puoi sempre usare le opzioni manuali di importa/esporta fattura elettronica.")
            ' Answering Yes opens the purchase page in the default browser. Either answer returns
            ' False, so the calling operation is dropped and must be repeated after the key is
            ' entered in the preferences.
            If MessageBox.Show(Me, msg.ToString(), "Attivazione servizio interscambio fatture", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Process.Start("https://software-house.example/Software/ServizioInterscambioFatture")
            End If
            Return False
        End If

    End Function

#End Region

    ''' <summary>
    ''' Reloads data only when forced or when the AutoRefetch preference is set.
    ''' </summary>
    Private Sub RefetchAllData(forceRefetch As Boolean)

        If forceRefetch OrElse GenericTools.Preferenze().AutoRefetch Then
            Cursor.Current = Cursors.WaitCursor
            ' LoadingTable is detached for the bulk reload so OnLoadingTable does not react to
            ' each table, then reattached once loading ends.
            RemoveHandler GenericTools.DataProvider.LoadingTable, AddressOf OnLoadingTable
            GenericTools.ShowMessage(My.Resources.LoadingData, GenericTools.MessageType.Information)
            ' A Partite feature reloads through its own Refetch. Every other feature reloads the
            ' whole data provider, and errors there are shown to the user instead of being thrown.
            If TypeOf mCurrentFeature Is Partite Then
                mCurrentFeature.Refetch()
            Else
                Try
                    GenericTools.DataProvider.Refetch()
                Catch ex As Exception
                    GenericTools.ShowMessage(ex)
                End Try
            End If
            GenericTools.ShowMessage(My.Resources.LoadingDataDone, GenericTools.MessageType.Information)
            AddHandler GenericTools.DataProvider.LoadingTable, AddressOf OnLoadingTable
            Cursor.Current = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Disposes the ECR manager first, if one exists, and then the form. The End statement then
    ''' ends the process at once, so no further form events such as FormClosing run.
    ''' </summary>
    Private Sub EndProgram()

        If GenericTools.ECRManager IsNot Nothing Then
            GenericTools.ECRManager.Dispose()
        End If
        MyBase.Dispose()
        End

    End Sub

    ''' <summary>
    ''' Initialization waits for Shown so the window is already on screen while it runs.
    ''' </summary>
    Private Sub MainForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Initialize()

    End Sub

    Private Sub MainForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops idle tracking so IdleTimeReached cannot start a reload while the form closes.
        mIdle.Stop()
    End Sub

    ''' <summary>
    ''' Changing the grid grouping changes which edit commands apply, so they are set up again.
    ''' </summary>
    Private Sub OnGridGroupsChanged(sender As Object, e As Janus.Windows.GridEX.GroupsChangedEventArgs)

        SetupEditCommands()

    End Sub

    ''' <summary>
    ''' Maps the update agent's network status to the status-bar icon. Offline and Unknown both use
    ''' the closed icon and Online uses the open one. Unavailable leaves the current icon as it is,
    ''' while the tooltip is always refreshed.
    ''' </summary>
    Private Sub NetworkStatusChanged()

        Select Case UpdateService.Agent.NetworkStatus
            Case BrameVan.UpdateService.Agent.AgentNetworkStatus.Offline
                sbStandard.Panels("Agent").Image = My.Resources.fix_close_16

            Case BrameVan.UpdateService.Agent.AgentNetworkStatus.Online
                sbStandard.Panels("Agent").Image = My.Resources.fix_16

            Case BrameVan.UpdateService.Agent.AgentNetworkStatus.Unknown
                sbStandard.Panels("Agent").Image = My.Resources.fix_close_16

            Case BrameVan.UpdateService.Agent.AgentNetworkStatus.Unavailable
        End Select

        sbStandard.Panels("Agent").ToolTipText = UpdateService.Agent.NetworkStatusMessage

    End Sub

    ''' <summary>
    ''' Only active, non-demo licences check for updates. Otherwise the user sees a warning and the
    ''' online store page opens.
    ''' </summary>
    Private Sub UpdatesCheck()

        If Not License.IsDemoOnly AndAlso License.Active Then
            ' Controllo in automatico degli aggiornamenti
            Try

                ' Configures the agent for check mode, without waiting on exit, identified by the
                ' installation serial, before ShowNotifications starts the check.
                UpdateService.Agent.WaitOnExit = False
                UpdateService.Agent.Mode = UpdateService.Agent.AgentMode.Check
                UpdateService.Agent.User = License.InstallationSerial
                UpdateService.Agent.CommandLine = String.Empty
                UpdateService.Agent.ShowNotifications("Lanterex2007")

            Catch ex As Exception
                ' To expose exception for debug purpose only
                Dim msg As String = "Non è stato possibile verificare la disponibilità di aggiornamenti del programma. Verrà fatto un nuovo tentativo al prossimo avvio."

                MessageBox.Show(Me, msg, "Controllo aggiornamenti fallito", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End Try

            ' A separate try block, so a failed program update check does not stop the bank-branch
            ' archive check. Each failure shows only an information box and is retried at the next
            ' start.
            Try

                ' The archive path is built under the database folder and must be set before
                ' CheckUpdates runs.
                ABIControl.DatabasePath = IO.Path.Combine(GenericTools.DataProvider.DatabasePath, ABIControl.DefaultDatabasePath)
                ABIControl.CheckUpdates(UpdateService.Agent.AgentMode.Check, License.InstallationSerial, GenericTools.DataProvider.DatabasePath)

            Catch ex As Exception
                ' To expose exception for debug purpose only
                Dim msg As String = "Non è stato possibile verificare la disponibilità di aggiornamenti dell'Archivio Sportelli ABI. Verrà fatto un nuovo tentativo al prossimo avvio."

                MessageBox.Show(Me, msg, "Controllo aggiornamenti ABI fallito", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End Try
        Else
            MessageBox.Show(
                "Download e installazione automatica degli aggiornamenti non consentita in modalità demo o a licenza scaduta.",
                "Lanterex - Ricerca aggiornamenti", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Process.Start("http://software-house.example/NegozioOnline")
        End If

    End Sub

    ''' <summary>
    ''' On idle, refreshes the date panel in case the day changed while the program sat unused. It
    ''' then reloads data and restarts idle tracking for the next period.
    ''' </summary>
    Private Sub mIdle_IdleTimeReached(sender As Object, e As EventArgs) Handles mIdle.IdleTimeReached

        sbStandard.Panels("Data").Text = Today.ToString("d")
        sbStandard.Refresh()
        RefetchAllData()
        IdleStart()

    End Sub


#Region "Toolbar fastLaunch"


    ''' <summary>
    ''' Rebuilds the toolbar folders from the feature table. It runs again on later calls, so it
    ''' both creates commands and updates existing ones.
    ''' </summary>
    Private Sub InitializeToolbar()

        Dim hiddenCommands As Boolean = False
        Dim featureId As ExtendedList

        ' Every favourite starts unchecked.
        For Each favorite As UICommand In cmdPreferiti.Commands
            favorite.Checked = Janus.Windows.UI.InheritableBoolean.False
        Next

        ' Enum names are sorted alphabetically, so new commands are added to their folder in
        ' enum-name order, not display-name order.
        Dim featureNames As String() = [Enum].GetNames(GetType(ExtendedList))
        Array.Sort(featureNames)
        For Each featureName As String In featureNames
            featureId = CType([Enum].Parse(GetType(ExtendedList), featureName), ExtendedList)
            ' A feature id with no entry in mFeatures is skipped.
            Dim feature As Feature = mFeatures(featureId)
            If feature IsNot Nothing Then
                Dim folder As UICommand
                ' Features whose folder is not one of the six listed get Nothing and are left off
                ' the toolbar.
                Select Case feature.ApplicationFolder
                    Case ApplicationFolders.Tabelle
                        folder = cmdTabelle
                    Case ApplicationFolders.Vendite
                        folder = cmdVendite
                    Case ApplicationFolders.Acquisti
                        folder = cmdAcquisti
                    Case ApplicationFolders.Contabilità
                        folder = cmdContabilità
                    Case ApplicationFolders.Magazzino
                        folder = cmdMagazzino
                    Case ApplicationFolders.Servizi
                        folder = cmdServizi
                    Case Else
                        folder = Nothing
                End Select

                If folder IsNot Nothing Then
                    ' A command is shown only if all three gates pass. The licence must support
                    ' the tag. The user's level must match the feature's level, or the user must
                    ' be an administrator. The authorization string must hold "1" at index Tag:
                    ' Tag 5 reads the sixth character, so the string must be at least Tag+1
                    ' characters long.
                    If License.Supports(feature.Tag) Then
                        If GenericTools.ActiveUser IsNot Nothing AndAlso (feature.UserLevel = GenericTools.ActiveUser.Level OrElse GenericTools.ActiveUser.Level = Lanterex.Enums.Utenti.Livello.Amministratore) Then
                            If CStr(GenericTools.ActiveUser.DataRow("Autorizzazioni")).Substring(CInt(feature.Tag), 1) = "1" Then
                                Dim command As UICommand
                                ' On first sight the command is also registered in cmdManager,
                                ' which is where PreferitiAdd later finds it by tag. On later runs
                                ' the existing command is shown again and unchecked.
                                If Not folder.Commands.Contains(feature.Tag.ToString()) Then
                                    command = New UICommand(feature.Tag.ToString(), feature.Name, feature.ImageIndex)
                                    cmdManager.Commands.Add(command)
                                    command.FrequencyMode = feature.Frequency
                                    command.Shortcut = feature.Shortcut
                                    command.Image = feature.Image
                                    ' With an image, the command is drawn image-only and its text
                                    ' moves to the tooltip. Without one it uses text and image
                                    ' with no tooltip.
                                    If feature.Image IsNot Nothing Then
                                        command.CommandStyle = CommandStyle.Image
                                        command.ToolTipText = command.Text
                                    Else
                                        command.CommandStyle = CommandStyle.TextImage
                                        command.ToolTipText = String.Empty
                                    End If
                                    command.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
                                    command.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.MiddleCenter
                                    folder.Commands.Add(command)
                                Else
                                    command = folder.Commands(feature.Tag.ToString())
                                    command.Visible = Janus.Windows.UI.InheritableBoolean.True
                                    command.BaseCommand.Checked = Janus.Windows.UI.InheritableBoolean.False
                                    ' A BottomLeft alignment found on an existing command is reset
                                    ' to the centred layout used for new ones.
                                    If command.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomLeft Then
                                        command.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.MiddleCenter
                                    End If
                                End If
                            Else
                                ' Failing a user gate hides the command but keeps it, so a later
                                ' run with another user can show it again.
                                If folder.Commands.Contains(feature.Tag.ToString()) Then
                                    folder.Commands(feature.Tag.ToString()).Visible = Janus.Windows.UI.InheritableBoolean.False
                                End If
                            End If
                        Else
                            If folder.Commands.Contains(feature.Tag.ToString()) Then
                                folder.Commands(feature.Tag.ToString()).Visible = Janus.Windows.UI.InheritableBoolean.False
                            End If
                        End If
                    ElseIf License.Active Then
                        If folder.Commands.Contains(feature.Tag.ToString()) Then
                            If folder.Commands(feature.Tag.ToString()).Visible = Janus.Windows.UI.InheritableBoolean.True Then
                                hiddenCommands = True
                            End If
                            folder.Commands(feature.Tag.ToString()).Visible = Janus.Windows.UI.InheritableBoolean.False
                        End If
                    End If
                End If
            End If
        Next

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Shows exactly one of the Add and Remove favourite commands, depending on whether the current
    ''' feature's tag is already a favourite. With no current feature, nothing changes.
    ''' </summary>
    Private Sub PreferitiManageAddRemoveButtons()

        If mCurrentFeature IsNot Nothing Then
            If cmdPreferiti.Commands.Contains(mCurrentFeature.Tag.ToString()) Then
                cmdPreferitiRemove.Text = String.Format("Rimuovi '{0}' dai preferiti", mCurrentFeature.Name)
                cmdPreferitiRemove.ToolTipText = cmdPreferitiRemove.Text
                cmdPreferitiAdd.Visible = Janus.Windows.UI.InheritableBoolean.False
                cmdPreferitiRemove.Visible = Janus.Windows.UI.InheritableBoolean.True
            Else
                cmdPreferitiAdd.Text = String.Format("Aggiungi '{0}' ai preferiti", mCurrentFeature.Name)
                cmdPreferitiAdd.ToolTipText = cmdPreferitiAdd.Text
                cmdPreferitiAdd.Visible = Janus.Windows.UI.InheritableBoolean.True
                cmdPreferitiRemove.Visible = Janus.Windows.UI.InheritableBoolean.False
            End If
        End If

    End Sub

    Private Sub PreferitiAdd()

        ' Takes the command that InitializeToolbar registered in cmdManager under the feature's
        ' tag.
        If Not cmdPreferiti.Commands.Contains(mCurrentFeature.Tag.ToString()) Then
            Dim command As UICommand = cmdManager.Commands(mCurrentFeature.Tag.ToString())
            Dim i As Integer
            ' Entries before index 3 are never compared. The new entry goes before the first later
            ' entry with greater text. Example: with "Articoli" and "Clienti" from index 3,
            ' "Banche" is inserted at 4. After an insert, Count grows past i, so the append below
            ' is skipped.
            For i = 3 To cmdPreferiti.Commands.Count - 1
                If cmdPreferiti.Commands(i).Text > command.Text Then
                    cmdPreferiti.Commands.Insert(i, command)
                    Exit For
                End If
            Next
            ' If no greater text was found, the loop leaves i equal to Count and the command is
            ' appended at the end.
            If i = cmdPreferiti.Commands.Count Then
                cmdPreferiti.Commands.Add(command)
            End If
            ' Resets the frequency mode that InitializeToolbar copied from the feature, for the
            ' entry inside the favourites menu.
            cmdPreferiti.Commands(mCurrentFeature.Tag.ToString()).FrequencyMode = FrequencyMode.Default
            PreferitiManageAddRemoveButtons()
            MessageBox.Show("'" & mCurrentFeature.Name.ToString() & "' è stato aggiunto al menu dei Preferiti.", "Nuova voce preferita", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Removes by tag, then refreshes the Add and Remove commands so they match the new state.
    ''' </summary>
    Private Sub PreferitiRemove()

        If cmdPreferiti.Commands.Contains(mCurrentFeature.Tag.ToString()) Then
            cmdPreferiti.Commands.Remove(cmdPreferiti.Commands(mCurrentFeature.Tag.ToString()))
            PreferitiManageAddRemoveButtons()
            MessageBox.Show("'" & mCurrentFeature.Name.ToString() & "' è stato rimosso dal menu dei Preferiti.", "Rimozione dai preferiti", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

#End Region

#Region "Quick reading Pane"

    Private Sub advancedGrid_PreviewClosedChanged() Handles advancedGrid.PreviewClosedChanged

        ' Keeps the toolbar toggle matching whether the preview pane is open.
        cmdQuickReadingPane.IsChecked = Not advancedGrid.PreviewClosed

    End Sub

#End Region

    Private Function GetBaseFormCaption() As String

        Dim caption As String = String.Empty
        If License.Modules(ApplicationModulesList.Personalizzazione).Active Then
            caption = License.Modules(ApplicationModulesList.Personalizzazione).Name
        Else
            caption = My.Application.Info.ProductName
        End If
        Return caption & " v" & GenericTools.LanterexVersion & " - " & My.Application.Info.Copyright

    End Function

    Private Sub ProdigyStatus()

        ' The only check is whether this file exists in the system folder. Its presence alone
        ' picks the installed icon and tooltip.
        If IO.File.Exists(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.System), "winsys50.lst")) Then
            sbStandard.Panels("Backup").Image = My.Resources.Backup_Check
            sbStandard.Panels("Backup").ToolTipText = "Lanterex Prodigy Backup è installato." & vbLf & "Verificare che i salvataggi automatici siano programmati."
        Else
            sbStandard.Panels("Backup").Image = My.Resources.Backup_Restricted
            Dim msg As String = "Lanterex 'Prodigy' Backup non installato o non rilevato." & vbLf
            msg &= "Prodigy Backup elimina il rischio di perdita dei dati contabili." & vbLf & "Per saperne di più fai doppio click sull'icona."
            sbStandard.Panels("Backup").ToolTipText = msg
        End If
        sbStandard.Refresh()

    End Sub

    ''' <summary>
    ''' Builds the blog news pane from a feed update.
    ''' </summary>
    Private Sub Syndication_FeedUpdate(sender As Object, e As Syndication.SyndicationEventArgs)

        Dim html As New System.Text.StringBuilder()
        Dim browser As WebBrowser = Nothing
        ' The Static counter keeps its value across calls and counts blog updates only.
        Static counter As Short = 0

        ' Feed types other than Blog leave browser as Nothing and return before the notification
        ' logic, so they never touch the counter or the icon.
        If e.Type = Syndication.Feeds.Blog Then
            counter += 1S
            For Each item As Argotic.Syndication.RssItem In e.RssFeed.Channel.Items
                html.Append("<p>")
                ' Links and titles are HTML-encoded before they go into the page. The description
                ' is appended as received.
                Dim link As String = System.Net.WebUtility.HtmlEncode(item.Link.ToString())
                html.Append("<b><a href='" & link & "' target=""_blank"">" & System.Net.WebUtility.HtmlEncode(item.Title) & "</a></b><br>")
                html.Append(item.Description & " - ")
                html.Append("<i>" & GetRssDate(item.PublicationDate) & " via Blog</i> <a href='" & link & "' target=""_blank"">[leggi tutto]</a><br>")
                html.Append("</p>")
            Next
            html.Append("<p> <i>Stai leggendo le <b>ultime dieci notizie</b> pubblicate sul nostro Blog. Puoi leggerle, assieme alle precedenti, direttamente dal <a href='http://blog.software-house.example' target=""_blank"">Blog</a>.</i></p>")
            browser = browserBlog
        End If

        If browser Is Nothing Then Return
        browser.DocumentText = GetHtmlDocumentText(html).ToString()

        ' The first blog update only sets up the notify icon's texts and does not show it. From
        ' the second update on, the balloon appears if the NotificaNews preference is on;
        ' otherwise the icon is hidden.
        If counter > 1 Then
            If GenericTools.Preferenze().NotificaNews Then
                With syndicationNotifyIcon
                    .Visible = True
                    .ShowBalloonTip(10)
                End With
            Else
                syndicationNotifyIcon.Visible = False
            End If
        Else
            With syndicationNotifyIcon
                .Icon = My.Resources.BSW_Lanterex_icona32x32
                .BalloonTipText = "Ci sono novità sul Gestionale Lanterex. Consulta la scheda Live News di Lanterex per saperne di più."
                .Text = "Ci sono novità sul Gestionale Lanterex"
                .BalloonTipTitle = "Lanterex News"
            End With
        End If

    End Sub

    ''' <summary>
    ''' Formats a post's publication time as a relative label.
    ''' </summary>
    Private Function GetRssDate(publicationDate As DateTime) As String

        Dim prefix As String
        ' A days value of 0 can still mean yesterday, which the DayOfYear test below catches.
        ' Example: published at 23:00, read at 08:00 the next morning, gives days 0 but different
        ' days of year, so the label is "Ieri alle 23:00". Two or more days show the full date.
        Dim days As Long = DateDiff(DateInterval.Day, publicationDate, Now)
        If days = 0 Then
            If Now.DayOfYear = publicationDate.DayOfYear Then
                prefix = String.Empty
            Else
                prefix = "Ieri alle "
            End If
        ElseIf days = 1 Then
            prefix = "Ieri alle "
        Else
            prefix = publicationDate.ToString("dd MMMM yyyy") & " alle "
        End If
        Return prefix & publicationDate.ToShortTimeString()

    End Function

    ''' <summary>
    ''' On any feed failure, both news panes show an offline notice stamped with the current date
    ''' and time. The exception itself is not used.
    ''' </summary>
    Private Sub Syndication_Failure(ex As Exception)

        Dim html As New System.Text.StringBuilder()
        html.Append("<p>" & Now.ToShortDateString() & ", " & Now.ToShortTimeString() & " - <i>Al momento è impossibile accedere alle notizie 'ultim'ora' via <a href='http://www.twitter.com/SoftwareHouseNews' target=""_blank"">Twitter</a>. Verificare che una connessione internet sia presente e attiva.</i></p>")
        browserTwitter.DocumentText = GetHtmlDocumentText(html).ToString()

        html = New System.Text.StringBuilder()
        html.Append("<p>" & Now.ToShortDateString() & ", " & Now.ToShortTimeString() & " - <i>Al momento è impossibile accedere al <a href='http://blog.software-house.example' target=""_blank"">Blog</a> via internet. Verificare che una connessione internet sia presente e attiva.</i></p>")
        browserBlog.DocumentText = GetHtmlDocumentText(html).ToString()

    End Sub

    ''' <summary>
    ''' Wraps a body fragment in a minimal page with font and link styles. The body text is inserted
    ''' verbatim.
    ''' </summary>
    Private Function GetHtmlDocumentText(body As System.Text.StringBuilder) As System.Text.StringBuilder

        Dim html As New System.Text.StringBuilder()
        html.Append("<html>")
        html.Append("<head>")
        html.Append("<STYLE TYPE=""text/css"">BODY{font-family:Verdana;font-size:11;}</STYLE>")
        html.Append("<STYLE TYPE=""text/css"">a{text-decoration:none;}</STYLE>")
        html.Append("</head>")
        html.Append("<body>")
        html.Append(body.ToString())
        html.Append("</body></html>")
        Return html

    End Function

    ''' <summary>
    ''' Clicking the balloon opens the news panel, brings the form forward and hides the icon until
    ''' the next update.
    ''' </summary>
    Private Sub syndicationNotifyIcon_BalloonTipClicked(sender As Object, e As EventArgs) Handles syndicationNotifyIcon.BalloonTipClicked

        panelNews.Activate()
        Me.BringToFront()
        syndicationNotifyIcon.Visible = False

    End Sub

    ''' <summary>
    ''' Same handling as the balloon click.
    ''' </summary>
    Private Sub syndicationNotifyIcon_Click(sender As Object, e As EventArgs) Handles syndicationNotifyIcon.Click

        panelNews.Activate()
        Me.BringToFront()
        syndicationNotifyIcon.Visible = False

    End Sub

    ''' <summary>
    ''' MouseClick repeats the Click handling. Both can fire for one click, which is harmless
    ''' because the steps give the same result when repeated.
    ''' </summary>
    Private Sub syndicationNotifyIcon_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles syndicationNotifyIcon.MouseClick

        panelNews.Activate()
        Me.BringToFront()
        syndicationNotifyIcon.Visible = False

    End Sub


End Class
