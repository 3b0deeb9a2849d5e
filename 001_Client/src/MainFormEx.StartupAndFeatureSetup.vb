' Drives the main window from load to a working company session. MainForm_Load wires the status
' bar, license panel, feed, network and grid events. Initialize then loads configuration, signs in
' the user, restores saved panel, command and grid layouts, and opens a company. With a company
' open, InitializeFeatures builds a new feature collection and invokes the command of the start
' section. OnCurrentFeatureChanged shows that section in the account tree or the grid and rebuilds
' command state. SetupEditCommands, SetupReadingPane and SetupTemplates read the shared
' mCurrentFeature and return early when it is Nothing, while SetupPrintCommands assumes it is set.
Imports Lanterex
Imports Lanterex.Forms.DataControls
Imports Lanterex.Features
Imports Lanterex.Tools
Imports Lanterex.Print
Imports Lanterex.Environment.FileFolders
Imports Lanterex.Data
Imports Lanterex.Forms
Imports Lanterex.Preferences
Imports Lanterex.Licensing
Imports Client.My.Resources
Imports Janus.Windows.UI
Imports Janus.Windows.UI.Dock
Imports Janus.Windows.UI.CommandBars
Imports BrameVan.FatturaElettronica

Partial Friend Class MainFormEx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs before Initialize's sign-in work and only wires things up: messages go to sbStandard
    ''' from here on, and the license object reports through the "License" panel and cmdLicense.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.GridEX = Me.advancedGrid.GridEX
        GenericTools.MessageDevice = sbStandard
        GenericTools.ShowMessage("Benvenuti in " & My.Application.Info.ProductName)

        ShowUserData()

        License.InfoPanel = sbStandard.Panels("License")
        License.UICommand = cmdLicense

        AddHandler Syndication.FeedUpdate, AddressOf Syndication_FeedUpdate
        AddHandler Syndication.FeedUpdateFailure, AddressOf Syndication_Failure

        AddHandler BrameVan.UpdateService.Agent.NeworkStatusChanged, AddressOf NetworkStatusChanged

        AddHandler advancedGrid.ViewsLoaded, AddressOf OnViewLoaded
        AddHandler Me.GridEX.GroupsChanged, AddressOf OnGridGroupsChanged

        ' Called once directly so the network indicator reflects the current state before the
        ' first NetworkStatusChanged event arrives.
        NetworkStatusChanged()

        sbStandard.Panels("Data").Text = Today.ToString("d")
        ' Sets a five-minute idle threshold; the timer itself is only started by
        ' InitializeFeatures and IdleStart.
        mIdle.IdleTime = New TimeSpan(0, 5, 0)

    End Sub

    Private Sub Initialize()
        Focus()

        ' A failure to load configuration is only reported in the status bar; startup carries on
        ' with feeds and user sign-in.
        Try
            GenericTools.DataProvider.LoadConfigData()
        Catch ex As Exception
            GenericTools.ShowMessage(ex)
        End Try
        Syndication.UpdateFeedsAsync()
        Syndication.Enabled = True

        ' Created before sign-in but only shown when the user must pick a company.
        Dim frm As New AziendeForm
        GestioneAziende.ActivateUser()

        ' ActiveUser stays Nothing when the login is cancelled, which ends the program in the Else
        ' branch.
        If ActiveUser IsNot Nothing Then
            'carica impostazioni form
            mPersistForm = New PersistForm(Me)
            mPersistForm.LoadFormSettings()
            'assegna layout pannelli
            If Not String.IsNullOrEmpty(mPersistForm.PanelsLayout) Then
                ' The saved panel layout is applied by adding it and making the first layout in
                ' the collection current.
                UiPanelManager.Layouts.Add(UIPanelLayout.FromXMLString(mPersistForm.PanelsLayout))
                UiPanelManager.CurrentLayout = UiPanelManager.Layouts(0)
                panelClientArea.Text = ""
                panelNews.Activate()
            End If

            'assegna layout comandi
            If Not String.IsNullOrEmpty(mPersistForm.CommandsLayout) Then
                ' The current command layout is kept so it can be put back if the saved one yields
                ' no command bars; without this an unusable saved layout would leave the window
                ' with no toolbars.
                Dim oldCmdLayout As UICommandBarsLayout = cmdManager.GetLayout
                cmdManager.Layouts.Add(UICommandBarsLayout.FromXMLString(mPersistForm.CommandsLayout))
                cmdManager.CurrentLayout = cmdManager.Layouts(0)
                If cmdManager.CommandBars.Count = 0 Then
                    cmdManager.Layouts.Clear()
                    cmdManager.Layouts.Add(oldCmdLayout)
                    cmdManager.CurrentLayout = cmdManager.Layouts(0)
                End If
            End If

            'assegna layout griglia
            If Not String.IsNullOrEmpty(mPersistForm.GridLayout) Then
                Me.advancedGrid.PanelManager.Layouts.Add(UIPanelLayout.FromXMLString(mPersistForm.GridLayout))
                Me.advancedGrid.PanelManager.CurrentLayout = advancedGrid.PanelManager.Layouts(0)
            End If

            'make all dropdownbuttonstyle normal, a menu button is not allowed
            For Each c As UICommandBar In cmdManager.CommandBars
                For Each cmd As UICommand In c.Commands
                    cmd.DropDownButtonStyle = DropDownButtonStyle.NoDropDown
                Next
            Next

            ' The operations panel is made non-closable before opening, so the commands that
            ' SetupEditCommands toggles stay reachable.
            Operazioni.AllowClose = InheritableBoolean.False
            Operazioni.Open()

            Refresh()
            WelcomeForm()
            ' The company dialog is shown when no last company is stored or the user chose not to
            ' remember it. Otherwise the last company opens directly, but only after its password
            ' is validated.
            If ActiveUser.UltimaAzienda Is Nothing OrElse Not ActiveUser.RicordaAzienda Then
                frm.ShowDialog()
            Else
                BringToFront()
                If GestioneAziende.ValidateCompanyPassword Then
                    GestioneAziende.OpenCompany()
                End If
            End If

            ' A non-zero ActiveCompany means a company was opened. Only then are features built;
            ' otherwise every company command is disabled.
            If GestioneAziende.ActiveCompany <> 0 Then
                InitializeFeatures()
            Else
                EnableCompanyToolbar(InheritableBoolean.False)
            End If
        Else
            MessageBox.Show("Login utente annullato. Il programma verrà terminato.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            EndProgram()
        End If
    End Sub

    Private Sub WelcomeForm()
        Dim frm As New WelcomeForm
        frm.Initialize()
    End Sub

    ''' <summary>
    ''' Called with the default True once a company is open (InitializeFeatures) and with False when
    ''' none is (Initialize).
    ''' </summary>
    Private Sub EnableCompanyToolbar(Optional ByVal yes As InheritableBoolean = InheritableBoolean.True)
        cmdPreferiti.Enabled = yes
        cmdVendite.Enabled = yes
        cmdAcquisti.Enabled = yes
        cmdContabilità.Enabled = yes
        cmdTabelle.Enabled = yes
        cmdMagazzino.Enabled = yes
        cmdPreferenze.Enabled = yes
        cmdSincronizza.Enabled = yes
        cmdServizi.Enabled = yes

        cmdNewItem.Enabled = yes
        cmdEdit.Enabled = yes
        cmdDelete.Enabled = yes

        cmdPrint.Enabled = yes
        cmdPreview.Enabled = yes
        cmdFilter.Enabled = yes
        cmdFind.Enabled = yes
        cmdExportToExcel.Enabled = yes
        cmdQuickReadingPane.Enabled = yes

        ' The favorites bar's own commands are toggled too, but only when exactly three bars exist
        ' and the third is the favorites bar; any other arrangement leaves them untouched.
        If cmdManager.CommandBars.Count = 3 AndAlso cmdManager.CommandBars(2).Key = cmdPreferiti.Key Then
            For Each cmd As UICommand In cmdManager.CommandBars(2).Commands
                cmd.Enabled = yes
            Next
        End If
    End Sub

    Private Sub InitializeFeatures()
        Cursor.Current = Cursors.WaitCursor
        GenericTools.ShowMessage(Resources.Initializing, MessageType.Info)
        ' The title becomes " [<company name>] " followed by the base caption, e.g. " [Rossi Srl]
        ' Caption".
        Text = " [" & GenericTools.ActiveCompany("RagioneSociale1").ToString & "] " & GetBaseFormCaption()
        EnableCompanyToolbar()

        Dim created As Boolean
        ' created records whether this is the first call, before mFeatures is replaced; a repeat
        ' call discards the old collection but can keep the shown section.
        If mFeatures Is Nothing Then
            created = True
        Else
            created = False
        End If
        mFeatures = New FeaturesCollection()
        ' The year box starts at the year a new journal shows (LibroGiornale: the current year).
        cmdYear.Value = Now.Year
        ' The reading-pane toggle mirrors whether the grid preview is currently open.
        cmdQuickReadingPane.IsChecked = Not advancedGrid.PreviewClosed

        InitializeToolbar()

        '--------------------------------------
        'Per prima funzione selezionata 
        'carica la pagina iniziale 
        'che legge l'ultima feature usata dopo la login
        '--------------------------------------------------
        Dim initCommand As String = String.Empty

        ' On a first call, or with no section shown, the start section depends on preferences.
        ' With RicordaPosizione on and a stored last feature, that feature is reused. Preferenze
        ' is swapped for Clienti, and every other case starts on Clienti.
        If created OrElse mCurrentFeature Is Nothing Then
            If (GenericTools.Preferenze.RicordaPosizione) Then
                If Not String.IsNullOrEmpty(ActiveUser.UltimaFeature) Then
                    initCommand = ActiveUser.UltimaFeature
                    If initCommand = ExtendedList.Preferenze.ToString Then
                        initCommand = ExtendedList.Clienti.ToString
                    End If
                Else
                    initCommand = ExtendedList.Clienti.ToString
                End If
            Else
                initCommand = ExtendedList.Clienti.ToString
            End If
        Else
            ' On a repeat call with a section shown (mCurrentFeature, set by OnCurrentFeatureChanged);
            ' with none shown yet the start section is chosen as on the first call.
            initCommand = mCurrentFeature.Tag.ToString
        End If

        ' Invoking the command's click opens the section as if the user chose it. If no command
        ' has that key, every operations command is disabled so nothing acts on a missing section.
        If cmdManager.Commands.Contains(initCommand) Then
            cmdManager.Commands(initCommand).InvokeOnClick()
        Else
            For Each cmd As UICommand In Operazioni.Commands
                cmd.Enabled = InheritableBoolean.False
            Next
        End If

        Dim aut As String = CStr(ActiveUser.DataRow("Autorizzazioni"))
        ' Autorizzazioni holds one character per section, indexed by the section's enum value, and
        ' "1" grants access. Substring throws if the string is shorter than that index plus one.
        ' The preferences section is opened when the VAT number is still empty and the user may
        ' access preferences.
        If String.IsNullOrEmpty(GenericTools.Preferenze.PartitaIVA) AndAlso (aut.Substring(ExtendedList.Preferenze, 1) = "1") Then
            If cmdManager.Commands.Contains(ExtendedList.Preferenze.ToString) Then
                GenericTools.ShowMessage("Alcuni dati importanti relativi all'azienda (per esempio la Partita IVA) devono ancora essere impostati.", MessageType.Warning)
                cmdManager.Commands(cmdPreferenze.Key).InvokeOnClick()
            End If
        End If

        ' The idle timer starts only after a section has been opened, so idle handling never runs
        ' before a company is ready.
        GenericTools.ShowMessage(Resources.Ready)
        sbStandard.Refresh()
        mIdle.Start()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Layout is suspended while the section swaps controls, and resumed at the end after all
    ''' command and pane setup has run.
    ''' </summary>
    Private Sub OnCurrentFeatureChanged(ByRef feature As Feature)
        Cursor.Current = Cursors.WaitCursor
        SuspendLayout()
        mCurrentFeature = feature
        If mCurrentFeature IsNot Nothing Then
            ' Account sections (Conti) are shown in the tree control rather than the grid.
            If TypeOf mCurrentFeature Is Conti Then
                PianoContiControl.Feature = mCurrentFeature
                PianoContiControl.Fill()
                UpdateCurrentFeatureName()

                PianoContiControl.BringToFront()
            Else
                If TypeOf mCurrentFeature Is Partite Then
                    'IMPORTANTE PER FETCH UNConfermate
                    mCurrentFeature.Refetch()
                End If

                'fill grid if any
                If mCurrentFeature.DataSource IsNot Nothing AndAlso mCurrentFeature.Supports(SupportedCommands.Grid) Then
                    advancedGrid.Feature = mCurrentFeature

                    If advancedGrid.GridEX.RootTable.Columns.Contains("PrezzoNetto") Then
                        ' The net price column uses the company's decimals preference, e.g.
                        ' Decimali = 3 gives format "n3", so 12.5 displays with three decimals.
                        advancedGrid.GridEX.RootTable.Columns("PrezzoNetto").FormatString = String.Format("n{0}", GenericTools.DataProvider.CompanyDataSet.Preferenze(0).Decimali)
                    End If
                    advancedGrid.GridOpen()

                    advancedGrid.BringToFront()
                    UpdateCurrentFeatureName()
                Else
                    advancedGrid.GridClose()
                    advancedGrid.BringToFront()
                    UpdateCurrentFeatureName()
                End If
            End If
        End If

        ' These run after the grid is set up because SetupEditCommands reads the grid's groups and
        ' SetupReadingPane takes the grid's BindingContext.
        PreferitiManageAddRemoveButtons()
        SetupEditCommands()
        SetupReadingPane()
        SetupTemplates()

        GenericTools.ShowMessage(Resources.Ready, MessageType.Info)

        panelClientArea.Activate()
        ResumeLayout()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub OnLoadingTable(ByVal sender As Object, ByVal e As DataProvider.TableEventArgs)
    End Sub

    Private Sub OnCompanyTablesLoaded(ByVal sender As Object, ByVal e As DataProvider.CompanyEventArgs)
    End Sub

    ''' <summary>
    ''' The caption is updated first so the export file name takes the new "section - view" text.
    ''' </summary>
    Private Sub OnViewLoaded(ByVal ViewName As String)
        UpdateCurrentFeatureName()
        GridEX.ExportFile = panelClientArea.Text
        SetupEditCommands()
    End Sub

    ''' <summary>
    ''' Needs mCurrentFeature set. With section name "Clienti" and view "Attivi" the caption becomes
    ''' "Clienti - Attivi"; without a grid or a view it is just the name.
    ''' </summary>
    Private Sub UpdateCurrentFeatureName()
        If mCurrentFeature.Supports(SupportedCommands.Grid) AndAlso Not String.IsNullOrEmpty(advancedGrid.CurrentView) Then
            panelClientArea.Text = mCurrentFeature.Name & " - " & advancedGrid.CurrentView
        Else
            panelClientArea.Text = mCurrentFeature.Name
        End If
    End Sub

    ''' <summary>
    ''' Points every given views manager at the main grid; with no arguments the loop does nothing.
    ''' </summary>
    Private Sub InitViewsManagers(ByVal ParamArray viewsManagers() As ViewsManager)
        For Each vm As ViewsManager In viewsManagers
            vm.Grid = GridEX
        Next
    End Sub

#Region " Protected Methods "
    ''' <summary>
    ''' Saves the company data under the current section's DataKey; needs mCurrentFeature set.
    ''' </summary>
    Private Sub UpdateChanges()
        GenericTools.DataProvider.UpdateCompany(mCurrentFeature.DataKey, False)
    End Sub

    Private Sub IdleStart()
        mIdle.Start()
    End Sub

    Private Sub IdleStop()
        mIdle.Stop()
    End Sub

#End Region 'Methods
#Region " Friend Methods "
    ''' <summary>
    ''' The Italian-named capabilities switch toolbar and menu commands, while Insert, Modify and
    ''' Delete switch the grid's own in-place add, edit and delete.
    ''' </summary>
    Private Sub SetupEditCommands()
        If mCurrentFeature Is Nothing Then Exit Sub

        With mCurrentFeature
            If .Supports(SupportedCommands.StampaElenchi) Then
                ' List printing is disabled while the grid is grouped. When the section lacks
                ' StampaElenchi the command keeps whatever state it had.
                If GridEX.RootTable IsNot Nothing AndAlso GridEX.RootTable.Groups.Count > 0 Then
                    cmdPrintElenchi.Enabled = InheritableBoolean.False
                Else
                    cmdPrintElenchi.Enabled = InheritableBoolean.True
                End If
            End If

            If .Supports(SupportedCommands.Inserimento) Then
                Operazioni.Commands(cmdNewItem.Key).Enabled = InheritableBoolean.True
            Else
                Operazioni.Commands(cmdNewItem.Key).Enabled = InheritableBoolean.False
            End If
            If .Supports(SupportedCommands.Modifica) Then
                Operazioni.Commands(cmdEdit.Key).Enabled = InheritableBoolean.True
            Else
                Operazioni.Commands(cmdEdit.Key).Enabled = InheritableBoolean.False
            End If
            If .Supports(SupportedCommands.Cancellazione) Then
                Operazioni.Commands(cmdDelete.Key).Enabled = InheritableBoolean.True
            Else
                Operazioni.Commands(cmdDelete.Key).Enabled = InheritableBoolean.False
            End If

            ' Esporta/Importa, disabled by a start on a section without command, is offered in every section.
            Operazioni.Commands(cmdExport.Key).Enabled = InheritableBoolean.True
            If .Supports(SupportedCommands.ExportToExcel) Then
                Operazioni.Commands(cmdExport.Key).Commands(cmdExportToExcel.Key).Enabled = InheritableBoolean.True
            Else
                Operazioni.Commands(cmdExport.Key).Commands(cmdExportToExcel.Key).Enabled = InheritableBoolean.False
            End If

            If .Supports(SupportedCommands.ExportFatturaElettronica) And Not License.Modules(ApplicationModulesList.FatturaElettronica).Active Then
                Operazioni.Commands(cmdExport.Key).Commands(cmdExportFatturaElettronica.Key).Enabled = InheritableBoolean.True
                Operazioni.Commands(cmdExport.Key).Commands(cmdInviaFatturaElettronica.Key).Enabled = InheritableBoolean.True
            Else
                Operazioni.Commands(cmdExport.Key).Commands(cmdExportFatturaElettronica.Key).Enabled = InheritableBoolean.False
                Operazioni.Commands(cmdExport.Key).Commands(cmdInviaFatturaElettronica.Key).Enabled = InheritableBoolean.False
            End If

            If .Supports(SupportedCommands.ImportFatturaElettronica) And Not License.Modules(ApplicationModulesList.FatturaElettronica).Active Then
                Operazioni.Commands(cmdExport.Key).Commands(cmdImportFatturaElettronica.Key).Enabled = InheritableBoolean.True
                Operazioni.Commands(cmdExport.Key).Commands(cmdScaricaFatturaElettronica.Key).Enabled = InheritableBoolean.True
            Else
                Operazioni.Commands(cmdExport.Key).Commands(cmdImportFatturaElettronica.Key).Enabled = InheritableBoolean.False
                Operazioni.Commands(cmdExport.Key).Commands(cmdScaricaFatturaElettronica.Key).Enabled = InheritableBoolean.False
            End If

            If .Supports(SupportedCommands.Insert) Then
                GridEX.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
            Else
                GridEX.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.False
            End If

            If .Supports(SupportedCommands.Modify) Then
                GridEX.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
            Else
                GridEX.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
            End If

            If .Supports(SupportedCommands.Delete) Then
                GridEX.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
            Else
                GridEX.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.False
            End If

            If .Supports(SupportedCommands.Filtri) Then
                Operazioni.Commands(cmdFilter.Key).Enabled = InheritableBoolean.True
                ' The filter command and the grid's views panel are switched together.
                advancedGrid.ViewsOpen()
            Else
                Operazioni.Commands(cmdFilter.Key).Enabled = InheritableBoolean.False
                advancedGrid.ViewsClose()
            End If

            If .Supports(SupportedCommands.Searching) Then
                Operazioni.Commands(cmdFind.Key).Enabled = InheritableBoolean.True
            Else
                Operazioni.Commands(cmdFind.Key).Enabled = InheritableBoolean.False
            End If

            If .Supports(SupportedCommands.Printing) Then
                Operazioni.Commands(cmdPrint.Key).Enabled = InheritableBoolean.True
                Operazioni.Commands(cmdPreview.Key).Enabled = InheritableBoolean.True
                ' Print menus are rebuilt only for printable sections; for others the menus keep
                ' their last contents but the commands are disabled.
                SetupPrintCommands()
            Else
                Operazioni.Commands(cmdPrint.Key).Enabled = InheritableBoolean.False
                Operazioni.Commands(cmdPreview.Key).Enabled = InheritableBoolean.False
            End If

            If .Supports(SupportedCommands.Clone) Then
                cmdClone.Enabled = InheritableBoolean.True
            Else
                cmdClone.Enabled = InheritableBoolean.False
            End If

        End With
    End Sub

    ''' <summary>
    ''' cmdPrint and cmdPreview receive the same four submenus, each cleared and rebuilt from the
    ''' current section for its print mode, so both menus always list identical entries.
    ''' </summary>
    Friend Sub SetupPrintCommands()
        cmdPrint.Commands.Clear()
        cmdPreview.Commands.Clear()

        If mCurrentFeature.Supports(SupportedCommands.Printing) Then
            cmdPrintSchede.Commands.Clear()
            If mCurrentFeature.Supports(SupportedCommands.StampaSchede) Then
                GenericTools.BuildPrintMenu(cmdPrintSchede, PrintMode.SingleSheet, mCurrentFeature)
                AddHandlersToPrintCommands(cmdPrintSchede)
                cmdPrint.Commands.Add(cmdPrintSchede)
                cmdPreview.Commands.Add(cmdPrintSchede)
            End If

            cmdPrintElenchi.Commands.Clear()
            If mCurrentFeature.Supports(SupportedCommands.StampaElenchi) Then
                GenericTools.BuildPrintMenu(cmdPrintElenchi, PrintMode.List, mCurrentFeature)
                AddHandlersToPrintCommands(cmdPrintElenchi)
                cmdPrint.Commands.Add(cmdPrintElenchi)
                cmdPreview.Commands.Add(cmdPrintElenchi)
            End If

            cmdPrintLabels.Commands.Clear()
            If mCurrentFeature.Supports(SupportedCommands.StampaEtichette) Then
                GenericTools.BuildPrintMenu(cmdPrintLabels, PrintMode.Labels, mCurrentFeature)
                AddHandlersToPrintCommands(cmdPrintLabels)
                cmdPrint.Commands.Add(cmdPrintLabels)
                cmdPreview.Commands.Add(cmdPrintLabels)
            End If

            cmdPrintMerge.Commands.Clear()
            If mCurrentFeature.Supports(SupportedCommands.StampaUnione) Then
                GenericTools.BuildPrintMenu(cmdPrintMerge, PrintMode.MergedDocument, mCurrentFeature)
                AddHandlersToPrintCommands(cmdPrintMerge)
                cmdPrint.Commands.Add(cmdPrintMerge)
                cmdPreview.Commands.Add(cmdPrintMerge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every entry of a built print menu is routed to cmdPrintRequest.
    ''' </summary>
    Private Sub AddHandlersToPrintCommands(ByVal printCommand As UICommand)
        For Each cmd As UICommand In printCommand.Commands
            AddHandler cmd.Click, AddressOf cmdPrintRequest
        Next
    End Sub

    Friend Sub SetupReadingPane()
        If mCurrentFeature Is Nothing Then Exit Sub

        With mCurrentFeature
            ' The section takes the grid's BindingContext so controls bound through it share the
            ' grid's current position.
            .BindingContext = GridEX.BindingContext

            If .Supports(SupportedCommands.ReadingPane) Then
                ' The preview opens when the user ticked the reading pane or the section has no
                ' grid, since then the pane is the only view of the data.
                If cmdQuickReadingPane.IsChecked OrElse Not mCurrentFeature.Supports(SupportedCommands.Grid) Then
                    advancedGrid.PreviewOpen()
                    Dim c As DataControl = .EditControl
                    If c IsNot Nothing Then
                        'abilita controllo ad editing solo in visualizzazione
                        cmdQuickReadingPane.Enabled = InheritableBoolean.True
                        'NOTA: la dimensione della checkBoxList è impostata per controllare
                        'le dimensioni del formConteiner 
                        'mentre la dimensione di visualizzazione dipende
                        'dal manager
                        'quindi la dimensione minima preferita 
                        'sarà usata per impostare la dimensione minima invece di preferita nel manager

                        advancedGrid.PreviewPager.MinSize = c.PreferredSize
                        c.AllowEdit = False

                        advancedGrid.PreviewPager.ChildControl = c
                        advancedGrid.PreviewPager.ChildControl.Visible = True
                    End If
                Else
                    advancedGrid.PreviewClose()
                End If
            Else
                advancedGrid.PreviewClose()
            End If
        End With
    End Sub

    Private Sub SetupTemplates()
        If mCurrentFeature Is Nothing Then Exit Sub
        ' Template commands are disabled first so a section without template support never
        ' inherits them from the previous section.
        cmdNewTemplate.Enabled = InheritableBoolean.False

        ' Removes entries from the end down to index 2, keeping the first two. Going backwards
        ' keeps the remaining indexes valid, e.g. Count = 5 removes 4, 3, 2. With two or fewer
        ' entries nothing is removed.
        For i As Integer = cmdNewItem.Commands.Count - 1 To 2 Step -1
            cmdNewItem.Commands.RemoveAt(i)
        Next

        With mCurrentFeature
            If .Supports(SupportedCommands.UtilizzoModelli) Then
                cmdNewTemplate.Enabled = InheritableBoolean.True
                ' With template support but no template rows, the new-template command stays
                ' enabled and no separator or entries are added.
                If .Templates Is Nothing Then Exit Sub

                cmdNewItem.Commands.AddSeparator()

                For Each row As DataRowView In .Templates
                    ' Each template becomes a command keyed "cmdAdd_" plus the row Id; the Id is
                    ' kept in Tag for NewItemFromTemplate.
                    Dim cmd As New UICommand("cmdAdd_" & CStr(row("Id")))
                    cmd.Text = CStr(row("Nome"))
                    cmd.ToolTipText = "Nuovo elemento basato su modello utente"
                    cmd.ImageIndex = cmdNewItem.ImageIndex
                    cmd.Tag = row("Id")
                    cmdNewItem.Commands.Add(cmd)
                Next
            End If
        End With
    End Sub

    Private Sub Edit()
        ' The license check runs first because of AndAlso, so its message and order prompt appear
        ' even for sections that cannot be edited.
        If ValidateLicenseOnEdit() AndAlso mCurrentFeature.Supports(SupportedCommands.Modifica) Then
            Cursor.Current = Cursors.WaitCursor
            ' The idle timer is paused while editing and restarted afterwards.
            IdleStop()
            If TypeOf mCurrentFeature Is Conti Then
                ' Accounts need a selected tree node, other sections a current row; otherwise the
                ' edit just beeps.
                If PianoContiControl.SelectedNode IsNot Nothing Then
                    mCurrentFeature.Edit(mCurrentFeature.CurrentRow, TemplateEditMode.Edit, True, False)
                Else
                    Beep()
                End If
            Else
                If mCurrentFeature.CurrentRow IsNot Nothing Then
                    mCurrentFeature.Edit(mCurrentFeature.CurrentRow, TemplateEditMode.Edit, True, True)
                Else
                    Beep()
                End If
            End If
            IdleStart()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when no message was built. An expired license is checked before the
    ''' per-section license, and with no current section an active license passes.
    ''' </summary>
    Friend Function ValidateLicenseOnEdit() As Boolean
        Dim msg As String = String.Empty
        If Not License.Active Then
            msg = "Non è possibile modificare, cancellare o inserire dati poichè la licenza d'uso del programma è scaduta e non è stata rinnovata."
        ElseIf mCurrentFeature IsNot Nothing AndAlso Not License.Supports(mCurrentFeature.Tag) Then
            msg = String.Format("La licenza attuale non supporta inserimento, modifica e cancellazione degli elementi di {0}", mCurrentFeature.Name)
        End If

        If Not String.IsNullOrEmpty(msg) Then
            GenericTools.ShowMessage(msg, MessageType.Win, True)
            ' The order prompt is offered on any refusal, and the method returns False whatever
            ' the answer; Yes opens the after-demo order page for demo licenses and the normal
            ' order page otherwise.
            If MessageBox.Show(My.Application.SplashScreen, OrderOnline, OrderOnlineCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If License.IsDemoOnly Then
                    Process.Start(OrderAferDemoUrl)
                Else
                    Process.Start(OrderOnlineUrl)
                End If
            End If

            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' With no user signed in only the user panel is cleared; the company panel keeps its previous
    ''' text.
    ''' </summary>
    Friend Sub ShowUserData()
        If ActiveUser IsNot Nothing Then
            sbStandard.Panels("User").Text = ActiveUser.Name

            If ActiveUser.UltimaAzienda IsNot Nothing Then
                sbStandard.Panels("Azienda").Text = CStr(ActiveUser.UltimaAzienda("Nome"))
            Else
                sbStandard.Panels("Azienda").Text = String.Empty
            End If
        Else
            sbStandard.Panels("User").Text = String.Empty
        End If
    End Sub

    Private Sub NewItemFromTemplate(ByVal sender As Object, ByVal e As CommandEventArgs)
        ' The command's Tag holds the template row Id stored by SetupTemplates, converted back to
        ' Integer.
        mCurrentFeature.EditFromTemplate(CInt(e.Command.Tag))
    End Sub

    Private Sub cmdManager_CommandCloseUp(sender As Object, e As CommandEventArgs) Handles cmdManager.CommandCloseUp
    End Sub

    Private Sub cmdManager_CommandMouseHover(sender As Object, e As CommandEventArgs) Handles cmdManager.CommandMouseHover
    End Sub

#End Region
End Class
