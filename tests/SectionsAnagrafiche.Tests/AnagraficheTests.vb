Imports Lanterex
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>
''' The Anagrafiche sections as the main window runs them: the FeaturesCollection's features, their list in the
''' program's grid (AdvancedGridEx with its views) and their editor, opened by the Feature's Edit — the call behind
''' the main window's licence check, which the refusing licence stand-in does not pass.
''' </summary>
<Collection("Company database")>
Public Class AnagraficheTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>The main window's list: a feature shown in the program's grid, sharing its binding context.</summary>
    Friend Shared Function ShowList(feature As Feature, host As Form) As Lanterex.Forms.AdvancedGridEx
        Dim grid As New Lanterex.Forms.AdvancedGridEx() With {.Dock = DockStyle.Fill}
        host.Controls.Add(grid)
        host.Show()
        grid.Feature = feature
        feature.BindingContext = grid.GridEX.BindingContext
        grid.GridOpen()
        Return grid
    End Function

    ''' <summary>A section as the main window takes it from a new FeaturesCollection.</summary>
    Private Shared Function SectionOf(tag As ExtendedList) As Feature
        Dim features As New FeaturesCollection()
        Return features(tag)
    End Function

    Private Shared Function Parties() As List(Of DataRowView)
        Return GenericTools.DataProvider.GetData(DataKeys.Anagrafiche).Cast(Of DataRowView)().ToList()
    End Function

    Private Shared Sub DeleteAllParties()
        For Each r In Parties()
            r.Delete()
        Next
        GenericTools.UpdateCompanyTree(DataKeys.Anagrafiche)
    End Sub

    ''' <summary>The editor's New: the user types code, name and VAT number and saves.</summary>
    Private Shared Function NewParty(codice As String, nome As String, partitaIva As String) As Action(Of Form)
        Return Sub(editor)
                   UserAtTheEditor.Type(editor, "editCodice", codice)
                   UserAtTheEditor.Type(editor, "editRagione1", nome)
                   UserAtTheEditor.Type(editor, "editPartitaIVA", partitaIva)
                   UserAtTheEditor.Type(editor, "editIndirizzo", "Via Roma 1")
                   UserAtTheEditor.Type(editor, "editLocalità", "Milano")
                   UserAtTheEditor.Click(editor, "cmdSave")
               End Sub
    End Function

    <Fact>
    Public Sub AClientAddedWithItsEditorIsSavedReadBackClonedAndDeleted()
        mDb.Open()
        DeleteAllParties()
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim clienti = SectionOf(ExtendedList.Clienti)
            Dim grid = ShowList(clienti, host)
            Dim user As New UserAtTheEditor(NewParty("C001", "Rossi Forniture Srl", "01234567897"))
            user.Run(Sub() clienti.Edit(Nothing, TemplateEditMode.Normal, True, True))
            Assert.Empty(user.Messages)
            Assert.Equal(1, grid.GridEX.RecordCount)
            ' The list's Export to Excel (a sheet with the list's columns).
            Dim sheet = IO.Path.GetTempFileName()
            grid.ExportExcel(sheet)
            Dim lines = IO.File.ReadAllLines(sheet)
            IO.File.Delete(sheet)
            Assert.Equal(2, lines.Length)
            Assert.Equal(CStr(lines(1).Split(ControlChars.Tab)(Array.IndexOf(lines(0).Split(ControlChars.Tab), "RagioneSociale1"))), "Rossi Forniture Srl")
        End Using

        ' Read back by a new provider, as after a restart.
        mDb.Open()
        Dim saved = Parties().Single()
        Assert.Equal({"C001", "Rossi Forniture Srl", "01234567897", "Via Roma 1", "Milano"},
                     {saved("Codice"), saved("RagioneSociale1"), saved("PartitaIVA"), saved("Indirizzo"), saved("Località")})
        Assert.True(CBool(saved("IsCliente")))

        ' Clone (the main window's Clona, then its save of the section): the copy's code is refused as a
        ' duplicate until changed; the same VAT number is only a warning the user accepts.
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim clienti = SectionOf(ExtendedList.Clienti)
            ShowList(clienti, host)
            Dim user As New UserAtTheEditor(
                Sub(editor) UserAtTheEditor.Click(editor, "cmdSave"),
                Sub(editor)
                    UserAtTheEditor.Type(editor, "editCodice", "C002")
                    UserAtTheEditor.Click(editor, "cmdSave")
                End Sub) With {.Answer = DialogResult.Yes}
            user.Run(Sub()
                         clienti.Clona(clienti.CurrentRow)
                         GenericTools.DataProvider.UpdateCompany(clienti.DataKey, False)
                     End Sub)
            Assert.Equal(2, user.Messages.Count)
            Assert.StartsWith("Codice non univoco", user.Messages(0))
            Assert.StartsWith("Partita IVA non univoca", user.Messages(1))
        End Using
        mDb.Open()
        Dim copia = Parties().Single(Function(r) CStr(r("Codice")) = "C002")
        Assert.Equal("Rossi Forniture Srl", copia("RagioneSociale1"))
        Assert.Equal("Milano", copia("Località"))

        ' Delete from the editor of the copy, confirming.
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim clienti = SectionOf(ExtendedList.Clienti)
            Dim grid = ShowList(clienti, host)
            clienti.CurrencyManager.Position = Enumerable.Range(0, clienti.DataSource.Count).Single(Function(i) CStr(clienti.DataSource(i)("Codice")) = "C002")
            Dim user As New UserAtTheEditor(Sub(editor) UserAtTheEditor.Click(editor, "cmdDelete")) With {.Answer = DialogResult.Yes}
            user.Run(Sub() clienti.Edit(clienti.CurrentRow, TemplateEditMode.Edit, True, True))
            Assert.StartsWith("Confermi l'eliminazione", user.Messages.Single())
        End Using
        mDb.Open()
        Assert.Equal({"C001"}, Parties().Select(Function(r) CStr(r("Codice"))).ToArray())
    End Sub

    <Fact>
    Public Sub TheEditorRefusesAnEmptyNameAnInvalidVatNumberAndTaxCode()
        mDb.Open()
        DeleteAllParties()
        Using host As New Form()
            Dim fornitori = SectionOf(ExtendedList.Fornitori)
            ShowList(fornitori, host)
            ' Saved without a name; then with a VAT number of 10 digits, not going on at the warning.
            Dim user As New UserAtTheEditor(
                Sub(editor)
                    UserAtTheEditor.Type(editor, "editCodice", "F001")
                    UserAtTheEditor.Click(editor, "cmdSave")
                End Sub,
                Sub(editor)
                    UserAtTheEditor.Type(editor, "editRagione1", "Bianchi Spa")
                    UserAtTheEditor.Type(editor, "editPartitaIVA", "0123456789")
                    UserAtTheEditor.Click(editor, "cmdSave")
                End Sub,
                Sub(editor)
                    ' A right VAT number, a tax code with a wrong check letter.
                    UserAtTheEditor.Type(editor, "editPartitaIVA", "01234567897")
                    UserAtTheEditor.Type(editor, "editCodFisc", "RSSMRA80A01H501A")
                    UserAtTheEditor.Click(editor, "cmdSave")
                End Sub)
            user.Run(Sub() fornitori.Edit(Nothing, TemplateEditMode.Normal, True, True))
            Assert.Equal(4, user.Messages.Count)
            Assert.StartsWith("E' necessario indicare un nome", user.Messages(0))
            Assert.StartsWith("Partita IVA non corretta", user.Messages(1))
            Assert.StartsWith("Codice Fiscale non corretto", user.Messages(2))
            ' Closed at the end: asked whether to save, answered No.
            Assert.StartsWith("Si desidera salvare", user.Messages(3))
        End Using
        mDb.Open()
        Assert.Empty(Parties())
    End Sub

    <Fact>
    Public Sub EachPartySectionListsItsOwnKind()
        mDb.Open()
        DeleteAllParties()
        ' A supplier and a carrier, each added with the editor of its section.
        For Each added In {New With {.Tag = ExtendedList.Fornitori, .Codice = "F010"}, New With {.Tag = ExtendedList.Vettori, .Codice = "V010"}}
            Using host As New Form()
                Dim feature = SectionOf(added.Tag)
                ShowList(feature, host)
                Dim user As New UserAtTheEditor(NewParty(added.Codice, "Ditta " & added.Codice, ""))
                user.Run(Sub() feature.Edit(Nothing, TemplateEditMode.Normal, True, True))
                Assert.Empty(user.Messages)
            End Using
        Next

        mDb.Open()
        Dim features As New FeaturesCollection()
        Dim codes = Function(tag As ExtendedList) features(tag).DataSource.Cast(Of DataRowView)().Select(Function(r) CStr(r("Codice"))).OrderBy(Function(c) c).ToArray()
        Assert.Equal({"F010"}, codes(ExtendedList.Fornitori))
        Assert.Equal({"V010"}, codes(ExtendedList.Vettori))
        Assert.Empty(codes(ExtendedList.Clienti))
        Assert.Empty(codes(ExtendedList.Agenti))
        Assert.Equal({"F010", "V010"}, codes(ExtendedList.Anagrafiche))
    End Sub

    <Fact>
    Public Sub AViewSavedFromTheListIsRestoredWhenTheListOpensAgain()
        mDb.Open()
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim clienti = SectionOf(ExtendedList.Clienti)
            Dim grid = ShowList(clienti, host)
            ' The user groups the list by town and saves the layout as a new personal view.
            Dim table = grid.GridEX.RootTable
            table.Groups.Add(New Janus.Windows.GridEX.GridEXGroup(table.Columns("Località")))
            Dim views = grid.Controls.Find("tvwViews", True).OfType(Of TreeView)().Single()
            Dim bar = grid.Controls.Find("tlbViste", True).OfType(Of Janus.Windows.UI.CommandBars.UICommandBar)().Single()
            bar.CommandManager.Commands("cmdNuova").InvokeOnClick()
            views.SelectedNode.EndEdit(False)
        End Using

        mDb.Open()
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim clienti = SectionOf(ExtendedList.Clienti)
            Dim grid = ShowList(clienti, host)
            Assert.Equal("nuova vista personale", grid.CurrentView)
            Assert.Equal("Località", grid.GridEX.RootTable.Groups.Cast(Of Janus.Windows.GridEX.GridEXGroup)().Single().Column.Key)
        End Using
    End Sub

End Class
