Imports System.Globalization
Imports System.Resources
Imports Client
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>The main window behind the licence: its section images, caption, company switch and year box.</summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Every ExtendedList member is looked up in the window's private mFeatures collection; members
    ''' with no feature or no image are skipped, and each image found must have a positive width,
    ''' with the member's name as the failure message.
    ''' </summary>
    <Fact>
    Public Sub SectionImagesAndTheLibraryImagesLoad()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   ' Each section's image, as InitializeToolbar reads it for the section's command.
                   Dim features = Ui.Field(Of FeaturesCollection)(s.Main, "mFeatures")
                   For Each name In [Enum].GetNames(GetType(ExtendedList))
                       Dim feature = features(CType([Enum].Parse(GetType(ExtendedList), name), ExtendedList))
                       If feature IsNot Nothing AndAlso feature.Image IsNot Nothing Then Assert.True(feature.Image.Width > 0, name)
                   Next
                   ' Every image of the library's resources (My.Resources).
                   Dim images = New ResourceManager("Lanterex.Resources", GetType(Feature).Assembly).GetResourceSet(CultureInfo.InvariantCulture, True, True).
                       Cast(Of DictionaryEntry)().Where(Function(e) TypeOf e.Value Is Drawing.Image).ToList()
                   ' The resource set above is read for the invariant culture with
                   ' createIfNotExists and tryParents both True; only Image entries are kept, and
                   ' the one keyed "Valute" must be among them.
                   Assert.Contains(images, Function(e) CStr(e.Key) = "Valute")
               End Sub)
    End Sub

    <Fact>
    Public Sub CaptionShowsTheProgramVersion()
        Dim s = ClientSession.Current
        Ui.Run(Sub() Assert.Contains("Lanterex v" & GetType(MainFormEx).Assembly.GetName().Version.ToString(3) & " - ", s.Main.Text))
    End Sub

    ''' <summary>The Aziende command with the company of the given name chosen and opened in its list.</summary>
    Private Shared Sub SwitchTo(ByVal s As ClientSession, ByVal name As String)
        ' Setting the My.Forms property to Nothing disposes the previous instance, so the next
        ' read builds a new form with no Load handler attached yet.
        Global.Client.My.MyProject.Forms.AziendeForm = Nothing
        Dim list = Global.Client.My.MyProject.Forms.AziendeForm
        ' On Load, the list's current row moves to the single row whose Nome equals the name
        ' (Single fails on none or duplicates), and the open command is clicked.
        AddHandler list.Load, Sub()
                                  list.GridEX.Row = Enumerable.Range(0, list.GridEX.RowCount).Single(Function(i) CStr(CType(list.GridEX.GetRow(i).DataRow, DataRowView)("Nome")) = name)
                                  list.cmdOpen.InvokeOnClick()
                              End Sub
        ' Clicking cmdAziende shows the list, which raises Load and so runs the handler above.
        s.Main.cmdAziende.InvokeOnClick()
    End Sub

    ''' <summary>
    ''' mCurrentFeature is cleared to reproduce the window before any section is chosen; switching
    ''' must still activate the other company and update the caption and the Azienda status panel.
    ''' </summary>
    <Fact>
    Public Sub AziendeCommand_OpensAnotherCompanyBeforeAnySectionWasChosen()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   ' NewCompany returns the new company's id, which is compared below with
                   ' GestioneAziende.ActiveCompany.
                   Dim other = GenericTools.DataProvider.NewCompany("Delta Srl")
                   ' The active company's name is kept so that Finally can switch back to it by
                   ' name, even after a failed assertion.
                   Dim first = CStr(GenericTools.ActiveCompany("RagioneSociale1"))
                   ' As at the start: the start section (Clienti) has no command, so no section is current.
                   s.Main.GetType().GetField("mCurrentFeature", Ui.Flags).SetValue(s.Main, Nothing)
                   Try
                       SwitchTo(s, "Delta Srl")
                       Assert.Equal(other, GestioneAziende.ActiveCompany)
                       Assert.StartsWith(" [Delta Srl] ", s.Main.Text)
                       Assert.Equal("Delta Srl", s.Main.sbStandard.Panels("Azienda").Text)
                   Finally
                       SwitchTo(s, first)
                   End Try
                   ' After the switch back, the session's own company must be active again for the
                   ' tests that follow.
                   Assert.Equal(s.CompanyId, GestioneAziende.ActiveCompany)
               End Sub)
    End Sub

    ''' <summary>
    ''' With no current section, a layout change must leave the grid's data source as it was; the
    ''' saved field is restored in Finally so later tests keep their section.
    ''' </summary>
    <Fact>
    Public Sub GridLayoutChangedWithNoSectionCurrent_TheGridKeepsItsData()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   Dim current = Ui.Field(Of Feature)(s.Main, "mCurrentFeature")
                   Dim shown = s.Main.GridEX.DataSource
                   s.Main.GetType().GetField("mCurrentFeature", Ui.Flags).SetValue(s.Main, Nothing)
                   Try
                       ' This self-assignment is the layout change under test; Assert.Same then
                       ' requires the very same data source object, not an equal one.
                       s.Main.GridEX.CurrentLayout = s.Main.GridEX.CurrentLayout
                       Assert.Same(shown, s.Main.GridEX.DataSource)
                   Finally
                       s.Main.GetType().GetField("mCurrentFeature", Ui.Flags).SetValue(s.Main, current)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub YearBox_InTheWindowAtTheJournalsYear_ChangedFiltersTheJournal()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   For Each y In {2023, 2024}
                       ' Two journal entries are added, dated 10 May 2023 and 10 May 2024, each
                       ' with one detail row whose Dare equals its year, so the Dare values shown
                       ' tell which year's entries pass the filter.
                       Dim reg = GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili).AddNew()
                       reg("Data") = New Date(y, 5, 10) : reg("Nome") = "Giroconto " & y
                       reg.EndEdit()
                       ' The detail row is created through the relation's child view, which sets
                       ' its key to the parent entry.
                       Dim riga = reg.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli").AddNew()
                       riga("Conto") = "0101" : riga("Dare") = CDbl(y)
                       riga.EndEdit()
                   Next
                   GenericTools.UpdateCompanyTree(DataKeys.RegistrazioniContabili)

                   SectionTests.Choose(s, ExtendedList.TAG_LibroGiornale)
                   Dim journal = Ui.Field(Of LibroGiornale)(s.Main, "mCurrentFeature")
                   ' The year box must sit in the main window itself, be visible and start at the
                   ' journal's Year.
                   Assert.Same(s.Main, s.Main.cmdYear.FindForm())
                   Assert.True(s.Main.cmdYear.Visible)
                   Assert.Equal(journal.Year, s.Main.cmdYear.Value)

                   For Each y In {2023, 2024}
                       ' Each year set must leave only that year's entry in the grid: for 2023 the
                       ' shown Dare values must be exactly {2023.0}.
                       s.Main.cmdYear.Value = y
                       Dim shown = s.Main.GridEX.GetRows().Select(Function(r) CDbl(CType(r.DataRow, DataRowView)("Dare"))).ToList()
                       Assert.Equal({CDbl(y)}, shown)
                   Next
               End Sub)
    End Sub

End Class
