Imports System.IO
Imports System.Windows.Forms
Imports combit.ListLabel22
Imports Lanterex.Print

''' <summary>
''' The print job: a report of a company's list previewed and exported to PDF through the engine
''' and the renderer stand-in, and a mail merge through the Word stand-in.
''' </summary>
<Collection("Company")>
Public Class PrintEngineTests

    ''' <summary>
    ''' One Company is shared by every test in the collection, so all project files land in one
    ''' folder; that is why each test uses its own file name.
    ''' </summary>
    Private ReadOnly mCompany As Company

    Public Sub New(company As Company)
        mCompany = company
    End Sub

    ''' <summary>
    ''' A new table is built on each call; its name "Clienti" is the prefix of the field names in
    ''' the output, as in Clienti.Nome.
    ''' </summary>
    Private Shared Function Clienti() As DataTable
        Dim table As New DataTable("Clienti")
        table.Columns.Add("Id", GetType(Integer))
        table.Columns.Add("Nome", GetType(String))
        table.Columns.Add("Città", GetType(String))
        table.Rows.Add(1, "Bianchi Mario", "Forlì")
        table.Rows.Add(2, "Verdi Anna", "Cesena")
        Return table
    End Function

    ''' <summary>
    ''' ProjectFile is a bare name looked up in the company's Print Projects folder; the provider's
    ''' company name comes back in the PDF as Preferenze.RagioneSociale1.
    ''' </summary>
    Private Function NewEngine(projectFile As String, mode As PrintMode, form As Form) As PrintEngine
        Return New PrintEngine With {.DP = mCompany.Provider(), .DataSource = Clienti().DefaultView,
                                     .ProjectFile = projectFile, .PrintMode = mode, .Form = form}
    End Function

    <Fact>
    Public Sub ReportIsPreviewedAndExportedToPdfWithBothRows()
        ' The project must exist before Preview, since a missing file stops the print with
        ' NoProjectFileException.
        File.WriteAllText(Path.Combine(mCompany.ProjectsFolder, "1.lst"), "Elenco clienti")
        Using form As New Form, preview As New ListLabelPreviewControl
            Dim list = NewEngine("1.lst", PrintMode.List, form)
            list.PreviewControl = preview
            ' In List mode the preview file has a header of field names, then one line per row,
            ' with values joined by " | ".
            list.Preview()

            Dim previewText = File.ReadAllText(preview.FileName)
            Assert.Contains("Clienti.Nome | Clienti.Città", previewText)
            Assert.Contains("Bianchi Mario | Forlì", previewText)
            Assert.Contains("Verdi Anna | Cesena", previewText)

            Dim exportFolder = Path.Combine(mCompany.Folder, "pdf")
            ' A second engine in Forms mode exports the same project; the export folder sits under
            ' the company folder, so Dispose removes it.
            Dim sheet = NewEngine("1.lst", PrintMode.Forms, form)
            sheet.PdfExportPath = exportFolder
            sheet.PdfFileName = "clienti.pdf"
            sheet.Print(pdfExport:=True)

            Dim pdf = File.ReadAllText(Path.Combine(exportFolder, "clienti.pdf"))
            Assert.StartsWith("%PDF-1.4", pdf)
            Assert.Contains("(Preferenze.RagioneSociale1: Rossi Forniture Srl)", pdf)
            Assert.Contains("(Clienti.Nome: Bianchi Mario)", pdf)
            Assert.Contains("(Clienti.Nome: Verdi Anna)", pdf)
        End Using
    End Sub

    <Fact>
    Public Sub FormPreviewWithoutRowsPrintsEachRecordsChildRows()
        File.WriteAllText(Path.Combine(mCompany.ProjectsFolder, "3.lst"), "Scheda cliente")
        Dim customers = Clienti()
        Dim contatti As New DataTable("Contatti")
        contatti.Columns.Add("IdCliente", GetType(Integer))
        contatti.Columns.Add("Telefono", GetType(String))
        contatti.Rows.Add(2, "0547 123456")
        Dim data As New DataSet
        data.Tables.AddRange({customers, contatti})
        ' Only customer 2 has a contact, so the phone number must appear on Verdi Anna's record.
        data.Relations.Add("ClientiContatti", customers.Columns("Id"), contatti.Columns("IdCliente"))
        Using form As New Form, preview As New ListLabelPreviewControl
            Dim sheet = NewEngine("3.lst", PrintMode.Forms, form)
            ' This replaces the table NewEngine gave, which is outside the DataSet and has no
            ' ClientiContatti relation.
            sheet.DataSource = customers.DefaultView
            sheet.ChildRelation1 = "ClientiContatti"
            sheet.PreviewControl = preview
            sheet.Preview()

            Assert.Contains("0547 123456 | Verdi Anna", File.ReadAllText(preview.FileName))
        End Using
    End Sub

    <Fact>
    Public Sub LabelPreviewWithoutRowsCarriesEachRecordsParentFields()
        File.WriteAllText(Path.Combine(mCompany.ProjectsFolder, "4.lbl"), "Etichette clienti")
        Dim customers = Clienti()
        Dim towns As New DataTable("Città")
        towns.Columns.Add("Nome", GetType(String))
        towns.Columns.Add("Cap", GetType(String))
        towns.Rows.Add("Forlì", "47121")
        towns.Rows.Add("Cesena", "47521")
        Dim data As New DataSet
        data.Tables.AddRange({customers, towns})
        ' The unnamed relation makes each town the parent of its customers; labels show its fields
        ' through the child column, as Clienti.Città.Cap, so Forlì gives 47121 and Cesena 47521.
        data.Relations.Add(towns.Columns("Nome"), customers.Columns("Città"))
        Using form As New Form, preview As New ListLabelPreviewControl
            Dim labels = NewEngine("4.lbl", PrintMode.Labels, form)
            ' As above, only this customers table carries the relation.
            labels.DataSource = customers.DefaultView
            labels.PreviewControl = preview
            labels.Preview()

            Dim previewText = File.ReadAllText(preview.FileName)
            Assert.Contains("Clienti.Città.Cap: 47121", previewText)
            Assert.Contains("Clienti.Città.Cap: 47521", previewText)
        End Using
    End Sub

    <Theory>
    <InlineData(PrintMode.Forms, "5.lst")>
    <InlineData(PrintMode.List, "6.lst")>
    <InlineData(PrintMode.Labels, "7.lbl")>
    Public Sub APrintCancelledInItsOptionsLeavesTheEngineFreeForTheNextPrint(mode As PrintMode, projectFile As String)
        File.WriteAllText(Path.Combine(mCompany.ProjectsFolder, projectFile), "Clienti")
        Using form As New Form, preview As New ListLabelPreviewControl
            Dim engine = NewEngine(projectFile, mode, form)
            engine.PreviewControl = preview
            ' ThrowsAny runs inside AnsweringDialogs, so the timer ticks while Print waits on the
            ' modal options box; closing that box makes Print throw, and the box leaves only its
            ' caption.
            Assert.Equal({"Opzioni di stampa: "}, AnsweringDialogs(Sub() Assert.ThrowsAny(Of Exception)(Sub() engine.Print())))

            ' A Preview that succeeds and shows the rows proves the cancelled Print left the
            ' engine usable.
            engine.Preview()
            Assert.Contains("Verdi Anna", File.ReadAllText(preview.FileName))
        End Using
    End Sub

    <Fact>
    Public Sub MissingProjectFileStopsThePrint()
        Using form As New Form
            ' No 99.lst is ever written, so Preview must fail before anything is shown.
            Dim engine = NewEngine("99.lst", PrintMode.List, form)
            Dim ex = Assert.Throws(Of NoProjectFileException)(Sub() engine.Preview())
            Assert.Equal("Il file di progetto della stampa non è impostato o non esiste.", ex.Message)
        End Using
    End Sub

    <Fact>
    Public Sub MailMergeFillsOneLetterPerRecord()
        ' The MERGEFIELD names match the Nome and Città columns of Clienti.
        File.WriteAllText(Path.Combine(mCompany.ProjectsFolder, "2.doc"),
                          "Gentile {MERGEFIELD Nome}," & vbLf & "la aspettiamo a {MERGEFIELD Città}." & vbLf)
        Using form As New Form
            Dim engine = NewEngine("2.doc", PrintMode.Merge, form)
            ' Select with no filter passes every row, one letter per record.
            engine.Preview(Clienti().Select())

            ' The merged letters appear in an open form whose caption starts with "Lettere"; it is
            ' closed before the asserts so it does not stay open for later tests.
            Dim word = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text.StartsWith("Lettere"))
            Dim letters = word.Controls.OfType(Of TextBox)().Single().Text.Replace(vbCrLf, vbLf)
            word.Close()
            ' The two letters are separated by a line holding \f, and the last letter has no
            ' separator after it.
            Assert.Equal("Gentile Bianchi Mario," & vbLf & "la aspettiamo a Forlì." & vbLf & "\f" & vbLf &
                         "Gentile Verdi Anna," & vbLf & "la aspettiamo a Cesena." & vbLf, letters)
        End Using
    End Sub

End Class
