Imports System.IO
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Print
Imports Lanterex.Tools

''' <summary>
''' The commands the main window runs on a section's list (MainFormEx: Filtri, Trova, Esporta in Excel, Stampa and
''' Anteprima), each through the same call on the list's AdvancedGridEx / PrintManager, on three clients.
''' </summary>
<Collection("Company database")>
Public Class ListCommandsTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>Three clients in the company, then the Clienti list shown as the main window shows it.</summary>
    Private Function ClientsList(host As Form, ByRef clienti As Feature) As Lanterex.Forms.AdvancedGridEx
        mDb.Open()
        For Each r In GenericTools.DataProvider.GetData(DataKeys.Anagrafiche).Cast(Of DataRowView)().ToList()
            r.Delete()
        Next
        Dim features As New FeaturesCollection()
        clienti = features(ExtendedList.Clienti)
        For Each c In {({"C001", "Rossi Forniture Srl"}), ({"C002", "Verdi Snc"}), ({"C003", "Rossini Mario"})}
            Dim row = clienti.NewRow()
            row("Codice") = c(0)
            row("RagioneSociale1") = c(1)
            row.EndEdit()
        Next
        GenericTools.UpdateCompanyTree(DataKeys.Anagrafiche)
        Dim grid As New Lanterex.Forms.AdvancedGridEx() With {.Dock = DockStyle.Fill}
        host.Controls.Add(grid)
        host.Show()
        grid.Feature = clienti
        clienti.BindingContext = grid.GridEX.BindingContext
        grid.GridOpen()
        Return grid
    End Function

    Private Shared Function Names(grid As Lanterex.Forms.AdvancedGridEx) As String()
        Return grid.GridEX.GetRows().Select(Function(r) CStr(r.Cells("RagioneSociale1").Value)).ToArray()
    End Function

    Private Shared Function WindowTitled(title As String) As Func(Of Form, Boolean)
        Return Function(f) f.Text = title
    End Function

    Private Shared Function Field(Of T As Control)(form As Form, name As String) As T
        Return form.Controls.Find(name, True).OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub TheFilterDialogLeavesTheMatchingClientsAndTheExportHoldsThem()
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim clienti As Feature = Nothing
            Dim grid = ClientsList(host, clienti)
            Assert.Equal(3, grid.GridEX.RecordCount)
            ' Filtri: name begins with "Ross" (the text column's first offer), added, applied.
            Dim user As New UserAtTheEditor(
                Sub(dialog)
                    Field(Of Janus.Windows.EditControls.UIComboBox)(dialog, "cboColumn").SelectedValue = grid.GridEX.RootTable.Columns("RagioneSociale1")
                    Field(Of Control)(dialog, "txtValue1").Text = "Ross"
                    Field(Of Button)(dialog, "btnAdd").PerformClick()
                    ' The condition shows its name, and Modifica/Rimuovi are offered as soon as there is one.
                    Assert.Equal("comincia con", Field(Of Janus.Windows.GridEX.GridEX)(dialog, "GridEX").GetRow(0).Cells("Operator").Text)
                    Assert.True(Field(Of Button)(dialog, "btnProperty").Enabled And Field(Of Button)(dialog, "btnRemove").Enabled)
                    Field(Of Button)(dialog, "btnOK").PerformClick()
                End Sub) With {.Window = WindowTitled("Filtri")}
            Dim result As DialogResult
            user.Run(Sub() result = grid.ShowFiltersDialog())
            Assert.Empty(user.Messages)
            Assert.Equal(DialogResult.OK, result)
            Assert.Equal({"Rossi Forniture Srl", "Rossini Mario"}, Names(grid).OrderBy(Function(n) n).ToArray())

            ' Esporta in Excel (the main window names the file after the list): the sheet holds the rows the list shows.
            Dim sheet = Path.Combine(mDb.Folder, "Clienti.xls")
            grid.ExportExcel(sheet)
            Dim lines = File.ReadAllLines(sheet)
            Dim column = Array.IndexOf(lines(0).Split(ControlChars.Tab), "RagioneSociale1")
            Assert.Equal({"Rossi Forniture Srl", "Rossini Mario"}, lines.Skip(1).Select(Function(l) l.Split(ControlChars.Tab)(column)).OrderBy(Function(n) n).ToArray())

            ' The dialog opens again on the filter in force; Modifica changes its condition and the list follows.
            user = New UserAtTheEditor(
                Sub(dialog)
                    Field(Of Control)(dialog, "txtValue1").Text = "Rossin"
                    Field(Of Button)(dialog, "btnProperty").PerformClick()
                    Field(Of Button)(dialog, "btnOK").PerformClick()
                End Sub) With {.Window = WindowTitled("Filtri")}
            user.Run(Sub() grid.ShowFiltersDialog())
            Assert.Equal({"Rossini Mario"}, Names(grid))

            ' Removing the condition shows every client.
            user = New UserAtTheEditor(
                Sub(dialog)
                    Assert.Equal(1, Field(Of Janus.Windows.GridEX.GridEX)(dialog, "GridEX").RecordCount)
                    Field(Of Button)(dialog, "btnRemove").PerformClick()
                    Field(Of Button)(dialog, "btnOK").PerformClick()
                End Sub) With {.Window = WindowTitled("Filtri")}
            user.Run(Sub() grid.ShowFiltersDialog())
            Assert.Equal(3, grid.GridEX.RecordCount)
        End Using
    End Sub

    <Fact>
    Public Sub FindMovesTheListToTheMatchingClient()
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim clienti As Feature = Nothing
            Dim grid = ClientsList(host, clienti)
            Dim user As New UserAtTheEditor(
                Sub(dialog)
                    Field(Of Janus.Windows.EditControls.UIComboBox)(dialog, "cboColumn").SelectedValue = grid.GridEX.RootTable.Columns("RagioneSociale1")
                    Field(Of Control)(dialog, "txtValue1").Text = "Verdi"
                    Field(Of Button)(dialog, "btnFind").PerformClick()
                End Sub) With {.Window = WindowTitled("Trova elemento")}
            user.Run(Sub() grid.ShowFindDialog())
            Assert.Empty(user.Messages)
            Assert.Equal("Verdi Snc", grid.GridEX.GetRow().Cells("RagioneSociale1").Value)
            ' The section follows the list: its current client is the one found.
            Assert.Equal("C002", clienti.CurrentRow("Codice"))
        End Using
    End Sub

    <Fact>
    Public Sub AListReportIsPreviewedAndPrintedToPdfFromTheList()
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim clienti As Feature = Nothing
            Dim grid = ClientsList(host, clienti)
            ' A list report of the clients: its layout prints code and name of each row.
            Dim stampe = GenericTools.DataProvider.GetData(DataKeys.Stampe)
            Dim stampa = stampe.AddNew()
            stampa("Nome") = "Elenco clienti"
            stampa("FeatureTag") = CInt(ExtendedList.Clienti)
            stampa("Tipo") = CInt(PrintMode.List)
            stampa.EndEdit()
            GenericTools.UpdateCompany(DataKeys.Stampe)
            Dim progetti = Path.Combine(mDb.Folder, mDb.CompanyId.ToString(), "Print Projects")
            Directory.CreateDirectory(progetti)
            File.WriteAllLines(Path.Combine(progetti, stampa("Id") & ".lst"), {"Elenco clienti", "Anagrafiche.Codice", "Anagrafiche.RagioneSociale1"})

            ' The Print/Preview menu of the list offers it (its key is the print's id).
            Dim menu As New Janus.Windows.UI.CommandBars.UICommand("cmdPrintElenchi", "Elenchi")
            GenericTools.BuildPrintMenu(menu, PrintMode.List, clienti)
            Dim id = CInt(menu.Commands.Cast(Of Janus.Windows.UI.CommandBars.UICommand)().Single().Key)
            ' What the main window's Print(id) hands the print manager for a list.
            PrintManager.Features = clienti.Features
            PrintManager.DataRow = Nothing
            PrintManager.GridSelectedItems = grid.GridEX.SelectedItems
            PrintManager.GridRows = grid.GridEX.GetRows()

            ' Anteprima: the preview window shows one row per client.
            Dim shown As String = Nothing
            Dim user As New UserAtTheEditor(
                Sub(preview)
                    shown = AllControls(preview).OfType(Of TextBox)().First().Text
                    preview.Close()
                End Sub) With {.Window = WindowTitled("Anteprima")}
            user.Run(Sub() PrintManager.Preview(id, host))
            Assert.Empty(user.Messages)
            Assert.Contains("C001 | Rossi Forniture Srl", shown)
            Assert.Contains("C003 | Rossini Mario", shown)

            ' Stampa: the print options offer printer, PDF file or preview; the user picks the PDF file.
            Dim pdf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), id & ".pdf")
            File.Delete(pdf)
            user = New UserAtTheEditor(
                Sub(options)
                    AllControls(options).OfType(Of ComboBox)().Single().SelectedIndex = 1
                    options.AcceptButton.PerformClick()
                End Sub) With {.Window = Function(f) f IsNot host AndAlso f.Modal}
            user.Run(Sub() PrintManager.Print(id, host))
            Assert.Empty(user.Messages)
            Dim text = File.ReadAllText(pdf)
            File.Delete(pdf)
            Assert.StartsWith("%PDF", text)
            Assert.Contains("C002 | Verdi Snc", text)
        End Using
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

End Class
