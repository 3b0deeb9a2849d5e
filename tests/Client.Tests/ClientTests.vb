Imports Client
Imports Janus.Windows.UI
Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Data
Imports Lanterex.Tools

' One main window and the program's shared state for the whole run: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The start of the program behind the licence check (the licence stand-in refuses).</summary>
Public Class StartupTests

    ''' <summary>
    ''' The first test to touch ClientSession.Current pays for the whole startup. This one checks
    ''' what that startup left: the data path, the config database in it, the maintenance progress
    ''' and the main window on the remembered company.
    ''' </summary>
    <Fact>
    Public Sub AfterLicence_DataPathMaintenanceOnSplashAndMainWindowOnLastCompany()
        Dim s = ClientSession.Current

        Assert.Equal(s.Folder, Connection.DatabasePath)
        Assert.True(File.Exists(Path.Combine(s.Folder, "Config", "Config.tdbd")))
        ' SplashStatuses records every status text the splash showed, so any entry reporting 100%
        ' passes, whatever came after it.
        Assert.Contains(s.SplashStatuses, Function(t) t.StartsWith("Manutenzione in corso... 100% ("))
        ' The checks go through Ui.Run, the same runner that started the program in ClientSession.
        Ui.Run(Sub()
                   Assert.Equal(s.CompanyId, GestioneAziende.ActiveCompany)
                   ' The title begins with the company name in brackets between spaces, and the
                   ' status bar names the administrator user and the company.
                   Assert.StartsWith(" [Azienda di prova] ", s.Main.Text)
                   Assert.Equal("Amministratore", s.Main.sbStandard.Panels("User").Text)
                   Assert.Equal("Azienda di prova", s.Main.sbStandard.Panels("Azienda").Text)
                   ' Separators are skipped and the & access-key markers stripped before the
                   ' folder names are compared.
                   Dim folders = s.Main.Comandi.Commands.Cast(Of UICommand)().Where(Function(c) c.CommandType <> CommandType.Separator).Select(Function(c) c.Text.Replace("&", "")).ToList()
                   For Each folder In {"Preferiti", "Vendite", "Acquisti", "Magazzino", "Contabilità", "Tabelle", "Servizi", "Informazioni"}
                       Assert.Contains(folder, folders)
                   Next
                   ' The sales folder is enabled even though, as the next test shows, it offers no
                   ' section.
                   Assert.Equal(InheritableBoolean.True, s.Main.cmdVendite.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithoutLicence_FoldersOfferNoSection()
        Dim s = ClientSession.Current

        Ui.Run(Sub()
                   ' Without a licence, each of these six folders has no commands; Preferiti and
                   ' Informazioni are left out of the check.
                   For Each folder In {s.Main.cmdVendite, s.Main.cmdAcquisti, s.Main.cmdMagazzino, s.Main.cmdContabilità, s.Main.cmdTabelle, s.Main.cmdServizi}
                       Assert.Equal(0, folder.Commands.Count)
                   Next
               End Sub)
    End Sub

End Class

''' <summary>A section of the main window chosen through its command, as a licensed folder offers it.</summary>
Public Class SectionTests

    ''' <summary>The key the main window gives a section's command (InitializeToolbar: the feature's Tag as text).</summary>
    Friend Shared ReadOnly ValuteKey As String = Lanterex.Features.ExtendedList.Valute.ToString()

    Friend Shared Sub ChooseValute(ByVal s As ClientSession)
        Choose(s, Lanterex.Features.ExtendedList.Valute)
    End Sub

    ''' <summary>
    ''' The key is the section's enum name. A command with that key is added to cmdManager only when
    ''' missing, so repeated calls reuse it, and clicking it opens the section even though the
    ''' unlicensed folders list none.
    ''' </summary>
    Friend Shared Sub Choose(ByVal s As ClientSession, ByVal section As Lanterex.Features.ExtendedList)
        Dim key = section.ToString()
        If Not s.Main.cmdManager.Commands.Contains(key) Then s.Main.cmdManager.Commands.Add(New UICommand(key, key))
        s.Main.cmdManager.Commands(key).InvokeOnClick()
    End Sub

    <Fact>
    Public Sub ValuteChosen_GridShowsTheCompanyCurrencies()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   ' The new currency is saved with UpdateCompany before the section is chosen, so
                   ' the grid is expected to load it beside Euro, which the company already holds.
                   Dim valute As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Valute)
                   Dim row As DataRowView = valute.AddNew()
                   row("Nome") = "Franco svizzero"
                   row("Sigla") = "CHF"
                   row("Cambio") = 0.95
                   row.EndEdit()
                   GenericTools.DataProvider.UpdateCompany(DataProvider.DataKeys.Valute)

                   ChooseValute(s)

                   Dim shown = s.Main.GridEX.GetRows().Select(Function(r) CStr(CType(r.DataRow, DataRowView)("Nome"))).ToList()
                   ' Sorting the names makes the check ignore the grid's order; any further
                   ' currency in the company would make it fail.
                   Assert.Equal({"Euro", "Franco svizzero"}, shown.OrderBy(Function(n) n))
                   Assert.StartsWith("Valute", s.Main.panelClientArea.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintAndPreviewAreOfferedWhereTheSectionPrints()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   ' Assegni prints, so Print and Preview are enabled and Print has the schede
                   ' entry. Choosing Valute next must turn Print off again, so the enabled state
                   ' follows the section in view, not the previous one.
                   Choose(s, Lanterex.Features.ExtendedList.Assegni)
                   Assert.Equal(InheritableBoolean.True, s.Main.Operazioni.Commands(s.Main.cmdPrint.Key).Enabled)
                   Assert.Equal(InheritableBoolean.True, s.Main.Operazioni.Commands(s.Main.cmdPreview.Key).Enabled)
                   Assert.True(s.Main.cmdPrint.Commands.Contains(s.Main.cmdPrintSchede.Key))
                   ' Valute prints nothing.
                   ChooseValute(s)
                   Assert.Equal(InheritableBoolean.False, s.Main.Operazioni.Commands(s.Main.cmdPrint.Key).Enabled)
               End Sub)
    End Sub

End Class

''' <summary>The Preferiti folder: the section in view added and removed.</summary>
Public Class FavouritesTests

    <Fact>
    Public Sub SectionAddedToFavouritesThenRemoved()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   ' Choosing Valute first makes it the section in view, which the add and remove
                   ' commands act on.
                   SectionTests.ChooseValute(s)
                   Assert.Equal(InheritableBoolean.True, s.Main.cmdPreferitiAdd.Visible)

                   ' Adding puts a command keyed by the enum name into Preferiti, shows Remove
                   ' titled with the section name, and records a confirmation as the last message;
                   ' removing undoes each of these.
                   s.Main.cmdPreferitiAdd.InvokeOnClick()
                   Assert.True(s.Main.cmdPreferiti.Commands.Contains(SectionTests.ValuteKey))
                   Assert.Equal(InheritableBoolean.True, s.Main.cmdPreferitiRemove.Visible)
                   Assert.Equal("Rimuovi 'Valute' dai preferiti", s.Main.cmdPreferitiRemove.Text)
                   Assert.Equal("'Valute' è stato aggiunto al menu dei Preferiti.", Ui.Messages.Last())

                   s.Main.cmdPreferitiRemove.InvokeOnClick()
                   Assert.False(s.Main.cmdPreferiti.Commands.Contains(SectionTests.ValuteKey))
                   Assert.Equal(InheritableBoolean.True, s.Main.cmdPreferitiAdd.Visible)
                   Assert.Equal("'Valute' è stato rimosso dal menu dei Preferiti.", Ui.Messages.Last())
               End Sub)
    End Sub

End Class

''' <summary>The company list (AziendeForm) and the company steps its commands run.</summary>
Public Class CompanyTests

    ''' <summary>
    ''' The Aziende view is read again on each call, so counts taken before and after an action can
    ''' be compared.
    ''' </summary>
    Private Shared Function CompanyNames() As List(Of String)
        Return GenericTools.DataProvider.GetData(DataProvider.DataKeys.Aziende).Cast(Of DataRowView)().Select(Function(r) CStr(r("Nome"))).ToList()
    End Function

    <Fact>
    Public Sub NewCompanyThenClone_EachGetsItsDatabaseAndShowsInTheList()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   ' The name is queued before NewCompany, which takes it as the new company's
                   ' name when it asks.
                   Ui.Inputs.Enqueue("Beta Spa")
                   GestioneAziende.NewCompany()
                   Dim beta As DataRowView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Aziende).Cast(Of DataRowView)().Single(Function(r) CStr(r("Nome")) = "Beta Spa")
                   ' Each company's database sits in a folder named by its Id under the data path;
                   ' Single requires exactly one company with each name.
                   Assert.True(File.Exists(Path.Combine(s.Folder, CStr(beta("Id")), "Company.tdbd")))

                   GestioneAziende.CloneCompany(beta)
                   Dim copy As DataRowView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Aziende).Cast(Of DataRowView)().Single(Function(r) CStr(r("Nome")) = "Copia di Beta Spa")
                   Assert.True(File.Exists(Path.Combine(s.Folder, CStr(copy("Id")), "Company.tdbd")))

                   Using list As New AziendeForm()
                       list.Show()
                       Dim shown = list.GridEX.GetRows().Select(Function(r) CStr(CType(r.DataRow, DataRowView)("Nome"))).ToList()
                       Assert.Contains("Beta Spa", shown)
                       Assert.Contains("Copia di Beta Spa", shown)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub NewInTheList_RefusedWithoutLicence()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   Dim before = CompanyNames().Count
                   Using list As New AziendeForm()
                       list.Show()
                       ' The name is queued as if the command would ask for it. The refusal leaves
                       ' it unread, so it is cleared to keep it from answering a later prompt.
                       Ui.Inputs.Enqueue("Gamma Srl")
                       list.cmdNew.InvokeOnClick()
                   End Using
                   Ui.Inputs.Clear()
                   Assert.Equal(before, CompanyNames().Count)
                   ' The company count stays the same and a message says the licence has expired.
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("la licenza d'uso del programma è scaduta"))
               End Sub)
    End Sub

End Class

''' <summary>The news feed read at the start and announced in the notification area.</summary>
Public Class FeedTests

    <Fact>
    Public Sub FeedRead_NewsBalloonPrepared()
        Dim s = ClientSession.Current
        ' The test polls until the balloon text is filled, then checks it together with the
        ' collected titles.
        Ui.WaitFor(Function() Not String.IsNullOrEmpty(s.Main.syndicationNotifyIcon.BalloonTipText))
        Ui.Run(Sub()
                   ' FeedTitles is filled by the FeedUpdate handler that ClientSession added, and
                   ' the feed file holds one item.
                   Assert.Equal({"Nuova versione"}, s.FeedTitles)
                   Assert.Equal("Lanterex News", s.Main.syndicationNotifyIcon.BalloonTipTitle)
                   Assert.StartsWith("Ci sono novità sul Gestionale Lanterex.", s.Main.syndicationNotifyIcon.BalloonTipText)
                   Assert.NotNull(s.Main.syndicationNotifyIcon.Icon)
               End Sub)
    End Sub

End Class
