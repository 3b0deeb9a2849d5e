Imports System.IO
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>The list of clients and suppliers: the year's issued invoices summed by customer and exported to its file.</summary>
<Collection("Company database")>
Public Class ElencoClientiFornitoriTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>The section as the main window shows a feature without a grid: its control in the list's reading pane (SetupReadingPane).</summary>
    Friend Shared Function Apri(window As Form) As ElencoClientiFornitoriDataControl
        ' Rebuilds what the main window does for a feature without a grid. An AdvancedGridEx bound
        ' to the feature opens its preview pane, and the feature's edit control is placed there
        ' read-only.
        Dim features As New FeaturesCollection()
        Dim f = features(ExtendedList.ElencoClientiFornitori)
        Dim list As New AdvancedGridEx With {.Dock = DockStyle.Fill}
        window.Controls.Add(list)
        window.Show()
        list.Feature = f
        ' The feature shares the grid's BindingContext, so both see the same currency managers.
        f.BindingContext = list.GridEX.BindingContext
        list.PreviewOpen()
        Dim c = f.EditControl
        ' The pane's minimum size is the control's preferred size, so the control is not squeezed
        ' below the size it asks for.
        list.PreviewPager.MinSize = c.PreferredSize
        c.AllowEdit = False
        list.PreviewPager.ChildControl = c
        list.PreviewPager.ChildControl.Visible = True
        Return DirectCast(c, ElencoClientiFornitoriDataControl)
    End Function

    <Fact>
    Public Sub TheYearsInvoicesAreListedByCustomerAndExported()
        mDb.Open()
        Dim dp = GenericTools.DataProvider
        Dim cliente = Dati.Anagrafiche()
        ' Only parties flagged IsElencoClientiFornitori are expected in the list, so both the
        ' customer and the supplier set it.
        cliente("IsElencoClientiFornitori") = True
        Dim iva = Aggiungi(DataKeys.CausaliIVA, "Codice", "22", "Nome", "Iva 22%", "Aliquota", 22.0)
        Dim fornitore = Aggiungi(DataKeys.Anagrafiche, "RagioneSociale1", "Cartiera Romagnola Srl", "IsPersonaGiuridica", True, "IsFornitore", True,
                                 "IsAttivo", True, "PartitaIVA", "02468135799", "CodiceFiscale", "02468135799", "IsElencoClientiFornitori", True)
        ' The parties and the VAT reason are saved before any document that points to them by Id.
        dp.UpdateCompany(New DataKeys() {DataKeys.Anagrafiche, DataKeys.CausaliIVA})
        ' A purchase invoice of the supplier (type 13, class 2).
        Aggiungi(DataKeys.Documenti, "IdTipoDocumento", 13, "Classe", 2, "Stato", 3, "Data", New Date(2025, 6, 1), "IdAnagrafica", fornitore("Id"),
                 "RagioneSociale", "Cartiera Romagnola Srl", "NumeroParteNumerica", 1, "IdValuta", 1, "IdIVA1", iva("Id"), "IVA1Imponibile", 200.0, "TotaleImposta", 44.0)
        ' Two sales invoices (type 2, class 1) for n = 1 and 2 have taxable 500.4 and 1000.8 and
        ' tax 110.09 and 220.18. They sum to 1501.2 and 330.27, which the asserts below read as
        ' 1501 and 330.
        For Each n In {1, 2}
            Aggiungi(DataKeys.Documenti, "IdTipoDocumento", 2, "Classe", 1, "Stato", 3, "Data", New Date(2025, 3, n), "IdAnagrafica", cliente("Id"),
                     "RagioneSociale", "Costruzioni Bianchi Spa", "NumeroParteNumerica", n, "IdValuta", 1,
                     "IdIVA1", iva("Id"), "IVA1Imponibile", 500.4 * n, "TotaleImposta", 110.09 * n)
        Next
        dp.UpdateCompany(DataKeys.Documenti)
        mDb.Open()

        Dim file = Path.Combine(mDb.Folder, "elenco.ecf")
        Dim salvato = Path.Combine(mDb.Folder, "elenco.ecfa")
        Using window As New Form With {.Size = New Drawing.Size(1000, 700)}
            Dim c = Apri(window)
            Ui.Field(Of Control)(c, "editAnno").Text = "2025"
            Ui.Field(Of UICommand)(c, "cmdElabora").PerformClick()
            Dim righe = DirectCast(Ui.Field(Of GridEX)(c, "grdClienti").DataSource, DataTable).Rows
            ' The two invoices of the same customer collapse into one row, and the name comes back
            ' in upper case.
            Assert.Equal(1, righe.Count)
            Assert.Equal("COSTRUZIONI BIANCHI SPA", righe(0)("RagioneSociale"))
            Assert.Equal(1501, CInt(righe(0)("Imponibile")))
            Assert.Equal(330, CInt(righe(0)("Imposta")))
            Dim fornitori = DirectCast(Ui.Field(Of GridEX)(c, "gridFornitori").DataSource, DataTable).Rows
            ' The supplier grid holds only the purchase invoice, with its 200 taxable.
            Assert.Equal(200, CInt(fornitori.Cast(Of DataRow)().Single()("Imponibile")))
            ' ChooseFile answers the file dialog that the export opens with this path.
            Using u As New Ui(Ui.ChooseFile(file))
                Ui.Field(Of UICommand)(c, "cmdEsporta").PerformClick()
                If u.Error IsNot Nothing Then Throw u.Error
            End Using
            ' Salva keeps the list in the program's own file; Apri in a new session brings it back.
            Using u As New Ui(Ui.ChooseFile(salvato))
                Ui.Field(Of UICommand)(c, "cmdSalva").PerformClick()
                If u.Error IsNot Nothing Then Throw u.Error
            End Using
        End Using
        ' A fresh window and control stand in for a new session. Opening the saved .ecfa brings
        ' back both the year and the customer totals.
        Using window As New Form
            Dim c = Apri(window)
            Using u As New Ui(Ui.ChooseFile(salvato))
                Ui.Field(Of UICommand)(c, "cmdApri").PerformClick()
                If u.Error IsNot Nothing Then Throw u.Error
            End Using
            Assert.Equal("2025", Ui.Field(Of Control)(c, "editAnno").Text)
            Dim riaperto = DirectCast(Ui.Field(Of GridEX)(c, "grdClienti").DataSource, DataTable).Rows
            Assert.Equal(1501, CInt(riaperto.Cast(Of DataRow)().Single()("Imponibile")))
        End Using

        ' The file: heading, one customer record, one supplier record, summary, closing record.
        Dim lines = IO.File.ReadAllLines(file)
        ' Each record is identified by its first eight characters. The summary record is matched
        ' only on its type, 3, because the characters that follow are checked on their own below.
        Assert.Equal({"0ECF0038", "1CL00100", "2FR00100", "3", "9ECF0038"}, lines.Select(Function(l) l.Substring(0, Math.Min(8, l.Length))).Select(Function(s, i) If(i = 3, s.Substring(0, 1), s)).ToArray())
        ' Fields are written as an eight-character code followed by a 16-character value. Amounts
        ' are right-aligned, as in the supplier's 200 and the customer's 1501 and 330, while the
        ' tax code is left-aligned.
        Assert.Contains("FR004001" & "200".PadLeft(16), lines(2))
        Assert.Contains("CL003001" & "09876543217".PadRight(16), lines(1))
        Assert.Contains("CL004001" & "1501".PadLeft(16), lines(1))
        Assert.Contains("CL004002" & "330".PadLeft(16), lines(1))
        ' After the type come two eight-digit fields equal to 1, then the taxable and tax totals,
        ' each right-aligned in 20 characters.
        Assert.StartsWith("30000000100000001" & "1501".PadLeft(20) & "330".PadLeft(20), lines(3))
    End Sub

    <Fact>
    Public Sub AShortCAFNumberIsPaddedWithZerosOnTheLeft()
        mDb.Open()
        Dati.Anagrafiche()
        Dim file = Path.Combine(mDb.Folder, "caf.ecf")
        Using window As New Form
            Dim c = Apri(window)
            Ui.Field(Of Control)(c, "editAnno").Text = "2025"
            ' A two-digit CAF number is entered so that the export has to pad it.
            Ui.Field(Of Control)(c, "editCAF").Text = "12"
            Ui.Field(Of UICommand)(c, "cmdElabora").PerformClick()
            Using u As New Ui(Ui.ChooseFile(file))
                Ui.Field(Of UICommand)(c, "cmdEsporta").PerformClick()
                If u.Error IsNot Nothing Then Throw u.Error
            End Using
        End Using
        ' The CAF number follows 293 characters of the heading record.
        Assert.Equal("00012", IO.File.ReadAllLines(file)(0).Substring(293, 5))
    End Sub

    <Fact>
    Public Sub AYearBefore2006IsRefused()
        mDb.Open()
        Dati.Anagrafiche()
        Using window As New Form
            Dim c = Apri(window)
            Ui.Field(Of Control)(c, "editAnno").Text = "2005"
            Using u As New Ui(Ui.Answer("OK"))
                ' A year below 2006 is refused before anything is processed, and the only message
                ' is answered OK.
                Ui.Field(Of UICommand)(c, "cmdElabora").PerformClick()
                If u.Error IsNot Nothing Then Throw u.Error
                Assert.Equal({"L'anno deve essere uguale o superiore al 2006."}, u.Seen)
            End Using
            ' After the refusal the customers tab stays disabled and the grid is left without a
            ' data source.
            Assert.False(Ui.Field(Of Control)(c, "tabClienti").Enabled)
            Assert.Null(Ui.Field(Of GridEX)(c, "grdClienti").DataSource)
        End Using
    End Sub

End Class
