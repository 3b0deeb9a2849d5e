Imports Janus.Windows.GridEX
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataForms
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools
Imports Stato = Lanterex.Enums.Documenti.Stato

''' <summary>
''' Sales and purchase documents through their features as the main window makes them (FeaturesCollection, the
''' window's binding context) and their editor, DocumentoDataForm with DocumentoDataControl. The main window lets
''' the user into an editor only past its licence check (ValidateLicenseOnEdit), so these tests start at the
''' feature's Edit it then calls.
''' </summary>
<Collection("Company database")>
Public Class DocumentiTests

    ''' <summary>
    ''' The company database fixture shared by every test of the "Company database" collection; each
    ''' mDb.Open() gives GenericTools a new data provider, which is how a test reads back what the
    ''' editor saved rather than what it still holds in memory.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    ''' <summary>
    ''' xUnit hands in the collection's one fixture, and it does not run tests of the same
    ''' collection in parallel, so they take turns on one database and on the module-level Dialogs,
    ''' Messages and Answer of Ui.
    ''' </summary>
    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>
    ''' A new FeaturesCollection on each call, so a second Open for the same tag gives a separate
    ''' feature with its own data.
    ''' </summary>
    Private Function Open(tag As ExtendedList, host As Form) As Feature
        ' The database is opened before Ensure because Ensure reads and writes through
        ' GenericTools.DataProvider; on a database that already has the tables, Ensure only reads
        ' their Ids.
        mDb.Open()
        DocumentData.Ensure()
        Dim features As New FeaturesCollection()
        Dim feature = features(tag)
        ' The feature binds its data through the host form's BindingContext, as it would through
        ' the main window's.
        feature.BindingContext = host.BindingContext
        Return feature
    End Function

    ''' <summary>
    ''' Enters a line as the user does: types the article code in the new row, then the quantity and the price. The
    ''' licence stand-in refuses the articles list (License.Supports(ManageArticlesList) is False), so the program
    ''' leaves a typed code unlinked; past that check it fills the line from the article with ShowArticle, which the
    ''' test calls for it.
    ''' </summary>
    Private Shared Sub AddLine(dc As DocumentoDataControl, codice As String, quantita As Double, prezzo As Decimal)
        ' grdRighe is a wrapper whose GridEX member is the grid itself; Member looks for a
        ' property before a field at each level of the type chain.
        Dim grid = Member(Of GridEX)(Member(Of Object)(dc, "grdRighe"), "GridEX")
        ' Puts the grid on its new-row placeholder, so the values set next start a new line
        ' instead of changing an existing one.
        grid.MoveToNewRecord()
        grid.SetValue("CodiceArticolo", codice)
        Dim articoli = GenericTools.DataProvider.GetData(DataKeys.Articoli)
        ' The view is narrowed to the typed code so that articoli(0) is that article; a code not
        ' among the articles leaves the view empty and the index throws, failing the test.
        articoli.RowFilter = "Codice = '" & codice & "'"
        CallPrivate(dc, "ShowArticle", articoli(0))
        ' Cleared so later reads of the articles view are not narrowed to this code.
        articoli.RowFilter = ""
        grid.SetValue("Quantità", quantita)
        grid.SetValue("Prezzo", prezzo)
        ' Commits the new row to the lines' data source, as leaving the row in the grid would.
        grid.UpdateData()
    End Sub

    ''' <summary>The stock of an article in the database, 0 before its first movement.</summary>
    Private Shared Function Giacenza(articolo As Integer) As Double
        ' Single() fails the test if an article has more than one stock row, so one row per
        ' article is what this reads.
        Dim rows = GenericTools.DataProvider.GetData(DataKeys.Giacenze).Table.Select("IdArticolo = " & articolo)
        Return If(rows.Length = 0, 0.0, CDbl(rows.Single()("Giacenza")))
    End Function

    ''' <summary>
    ''' Worked totals: A1 2 x 100 = 200 at 22% gives 44, B2 3 x 10 = 30 at 10% gives 3; taxable 230,
    ''' tax 47, invoice 277.
    ''' </summary>
    <Fact>
    Public Sub ASalesInvoiceWithTwoVatRatesIsSavedWithItsTotalsAndItsStockMovement()
        ' The host form gives the feature its BindingContext; disposing it at the end closes
        ' anything it hosts.
        Using host As New Form()
            Dim feature = Open(ExtendedList.FattureAccompagnatorie, host)
            ' Read before the sale, since the database is shared and earlier tests may already
            ' have moved A1.
            Dim stock = Giacenza(DocumentData.ArticoloA)
            ' Emissione (Alt+F12): saves the invoice and makes its stock movement.
            Dim id = NewDocument(feature, DocumentData.Cliente, "cmdEmetti", "A1", 2, 100D, "B2", 3, 10D)

            ' Read back by a new provider, as after a restart.
            mDb.Open()
            ' Read through the provider just opened, so these rows are what was written to the
            ' database.
            Dim saved = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Select("Id = " & id)
            Assert.Single(saved)
            Assert.Equal(DocumentData.Cliente, CInt(saved(0)("IdAnagrafica")))
            ' The last argument of Assert.Equal is the number of decimal places compared.
            Assert.Equal(230.0, CDbl(saved(0)("TotaleImponibile")), 2)
            Assert.Equal(47.0, CDbl(saved(0)("TotaleImposta")), 2)
            Assert.Equal(277.0, CDbl(saved(0)("TotaleFattura")), 2)
            ' The VAT summary: one slot a rate, in the order the lines give them.
            Assert.Equal(DocumentData.Iva22, CInt(saved(0)("IdIVA1")))
            Assert.Equal(200.0, CDbl(saved(0)("IVA1Imponibile")), 2)
            Assert.Equal(44.0, CDbl(saved(0)("IVA1Imposta")), 2)
            Assert.Equal(DocumentData.Iva10, CInt(saved(0)("IdIVA2")))
            Assert.Equal(30.0, CDbl(saved(0)("IVA2Imponibile")), 2)
            Assert.Equal(3.0, CDbl(saved(0)("IVA2Imposta")), 2)
            Assert.Equal(CInt(Lanterex.Enums.Documenti.Stato.Emesso), CInt(saved(0)("Stato")))
            ' Sorted by net amount, descending, so the 200 line of A1 comes first and the 30 line
            ' of B2 second.
            Dim righe = GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & id, "ImportoNetto DESC")
            Assert.Equal(2, righe.Length)
            Assert.Equal(200.0, CDbl(righe(0)("ImportoNetto")), 2)
            Assert.Equal(DocumentData.Iva22, CInt(righe(0)("IdCausaleIVA")))
            Assert.Equal(30.0, CDbl(righe(1)("ImportoNetto")), 2)
            Assert.Equal(DocumentData.Iva10, CInt(righe(1)("IdCausaleIVA")))

            ' One due date for the whole 277, since the payment set by Ensure has a single
            ' instalment.
            Dim scadenze = GenericTools.DataProvider.GetData(DataKeys.Scadenze).Table.Select("IdDocumento = " & id)
            Assert.Single(scadenze)
            Assert.Equal(277.0, CDbl(scadenze(0)("Importo")), 2)
            Assert.Equal(CInt(Lanterex.Enums.Scadenze.Tipo.IncassoCliente), CInt(scadenze(0)("TipoScadenza")))

            ' Issuing makes exactly one movement for the document, under the sales reason from the
            ' preferences.
            Dim mov = GenericTools.DataProvider.GetData(DataKeys.Movimenti).Table.Select("IdDocumento = " & id)
            Assert.Single(mov)
            Assert.Equal(DocumentData.CausaleVendita, CInt(mov(0)("IdCausaleMagazzino")))
            ' Journal rows sorted by quantity: A1 with 2 comes before B2 with 3.
            Dim giornale = GenericTools.DataProvider.GetData(DataKeys.GiornaleMagazzino).Table.Select("IdMovimento = " & CInt(mov(0)("Id")), "Quantità")
            Assert.Equal(2, giornale.Length)
            Assert.Equal(DocumentData.ArticoloA, CInt(giornale(0)("IdArticolo")))
            Assert.Equal(2.0, CDbl(giornale(0)("Quantità")))
            Assert.Equal(DocumentData.ArticoloB, CInt(giornale(1)("IdArticolo")))
            ' The sales reason is not a load (IsCarico False), so A1's stock falls by the 2 sold.
            Assert.Equal(stock - 2.0, Giacenza(DocumentData.ArticoloA))
        End Using
    End Sub

    ''' <summary>
    ''' Opens a new document of the feature in its editor, enters the party, the payment and the lines, and gives the
    ''' command (Emissione, Salva); returns the document's Id.
    ''' </summary>
    Private Function NewDocument(feature As Feature, party As Integer, command As String, ParamArray lines() As Object) As Integer
        ' No extra step; lines are flat triples of code, quantity and price.
        Return NewDocumentWith(feature, party, Nothing, command, lines)
    End Function

    ''' <summary>As NewDocument, with a further step of the user (e.g. an import button) after the lines.</summary>
    Private Function NewDocumentWith(feature As Feature, party As Integer, extra As Action(Of DocumentoDataControl), command As String, ParamArray lines() As Object) As Integer
        ' Set inside the steps and read after WithEditor returns, when the editor has closed.
        Dim doc As DataRow = Nothing
        ' The open action returns only when the modal editor closes; WithEditor runs the steps
        ' once the editor is visible and throws here what they threw.
        WithEditor(Sub() feature.Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True),
            Sub(form)
                ' myDataControl is the DocumentoDataControl the editor form shows.
                Dim dc = Member(Of DocumentoDataControl)(form, "myDataControl")
                ' Party 0 skips the choice, leaving the document without a customer or supplier;
                ' the outer cboAnagrafica is a wrapper holding a combo of the same name, whose
                ' Value is set late-bound.
                If party <> 0 Then Member(Of Object)(Member(Of Object)(dc, "cboAnagrafica"), "cboAnagrafica").Value = party
                ' The payment is always set, so the one-instalment payment of Ensure gives each
                ' document its due dates.
                Member(Of Object)(dc, "cboPagamento").Value = DocumentData.Pagamento
                ' Step 3 over the triples: {"A1", 2, 100D, "B2", 3, 10D} enters A1 2 at 100, then
                ' B2 3 at 10.
                For i = 0 To lines.Length - 1 Step 3
                    AddLine(dc, CStr(lines(i)), CDbl(lines(i + 1)), CDec(lines(i + 2)))
                Next
                ' After the lines, so an import or a check sees the lines already entered.
                If extra IsNot Nothing Then extra(dc)
                ' Taken before the command: the row the editor works on, which gets its Id when
                ' saved and may be left detached or deleted when the save is refused or abandoned.
                doc = feature.CurrentRow.Row
                ' With no command the editor is left open, and WithEditor closes it answering No
                ' to saving, so nothing is stored.
                If command IsNot Nothing Then Member(Of Janus.Windows.UI.CommandBars.UICommand)(form, command).PerformClick()
            End Sub)
        ' The Id the database gave the document when it was saved; 0 when it was not.
        Return If(doc.RowState = DataRowState.Detached OrElse doc.RowState = DataRowState.Deleted, 0, CInt(doc("Id")))
    End Function

    ''' <summary>
    ''' Worked total: the first note has A1 1 x 100 = 100, the second B2 2 x 10 = 20, so the
    ''' invoice's amounts add up to 120.
    ''' </summary>
    <Fact>
    Public Sub DeliveryNotesOfACustomerAreInvoicedIntoOneDeferredInvoice()
        Using host As New Form()
            ' Both delivery notes come from the same feature, one after the other.
            Dim ddt = Open(ExtendedList.DdtCliente, host)
            Dim ddt1 = NewDocument(ddt, DocumentData.Cliente, "cmdEmetti", "A1", 1, 100D)
            Dim ddt2 = NewDocument(ddt, DocumentData.Cliente, "cmdEmetti", "B2", 2, 10D)
            ' Each delivery note issued moved its goods out of the warehouse.
            Assert.Equal(2, GenericTools.DataProvider.GetData(DataKeys.Movimenti).Table.Select("IdDocumento IN (" & ddt1 & "," & ddt2 & ")").Length)

            ' "Genera fatture da DDT": the screen is its edit control; the period is the current month.
            Dim fatturazione = ddt.Features(ExtendedList.GeneraFattureDDT)
            ' The invoicing screen binds through the same host context as the delivery-note
            ' feature.
            fatturazione.BindingContext = host.BindingContext
            ' The edit control is placed in the host and the host shown, as the main window shows
            ' the screen.
            Dim control = fatturazione.EditControl
            host.Controls.Add(control)
            host.Show()
            ' Counted before and after with the same filter, so documents already in the shared
            ' database do not count.
            Dim before = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Select("IdTipoDocumento = 4").Length
            ' Under WithAnswers, so the confirmations the processing asks are answered Yes.
            WithAnswers(Sub() Member(Of Janus.Windows.EditControls.UIButton)(control, "elabora").PerformClick())

            mDb.Open()
            Dim documenti = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table
            Dim fatture = documenti.Select("IdTipoDocumento = 4")
            Assert.Equal(before + 1, fatture.Length)
            ' The highest Id among them is taken as the invoice just made.
            Dim fattura = fatture.OrderBy(Function(r) CInt(r("Id"))).Last()
            Assert.Equal(DocumentData.Cliente, CInt(fattura("IdAnagrafica")))
            ' A reference line and the article line of each delivery note.
            Dim righe = GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & CInt(fattura("Id")))
            ' Two delivery notes, each giving one reference line and one article line: 4.
            Assert.Equal(4, righe.Length)
            Assert.Equal(2, righe.Count(Function(r) r("Descrizione").ToString().StartsWith("Rif. ns. DDT")))
            ' Reference lines carry no amount (DBNull counts 0), so the sum is 100 + 20 = 120.
            Assert.Equal(120.0, righe.Sum(Function(r) If(r("ImportoNetto") Is DBNull.Value, 0.0, CDbl(r("ImportoNetto")))), 2)
            ' Each delivery note is marked invoiced, so a later run does not invoice it again.
            For Each d In {ddt1, ddt2}
                Assert.Equal(CInt(Lanterex.Enums.Documenti.Stato.Fatturato), CInt(documenti.Select("Id = " & d)(0)("Stato")))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ALineInsertedAboveInADeliveryNoteKeepsItsPlaceInTheDeferredInvoice()
        Using host As New Form()
            Dim ddt = Open(ExtendedList.DdtCliente, host)
            ' The article line, then Ins on it: a note line goes in above it.
            NewDocumentWith(ddt, DocumentData.Cliente,
                Sub(dc)
                    Dim grid = Member(Of GridEX)(Member(Of Object)(dc, "grdRighe"), "GridEX")
                    ' Row 0 is the only line, the A1 article line just entered.
                    grid.Row = 0
                    ' A key-down message (&H100) for Insert, handed to the grid's
                    ' PreProcessMessage as the key press would reach it, so the grid inserts a row
                    ' above the current one.
                    Dim ins = Message.Create(grid.Handle, &H100, New IntPtr(Keys.Insert), IntPtr.Zero)
                    grid.PreProcessMessage(ins)
                    ' The description goes on the inserted row, which is now current.
                    grid.SetValue("Descrizione", "Consegna al piano")
                    grid.UpdateData()
                End Sub, "cmdEmetti", "A1", 1, 100D)

            Dim fatturazione = ddt.Features(ExtendedList.GeneraFattureDDT)
            fatturazione.BindingContext = host.BindingContext
            Dim control = fatturazione.EditControl
            host.Controls.Add(control)
            host.Show()
            WithAnswers(Sub() Member(Of Janus.Windows.EditControls.UIButton)(control, "elabora").PerformClick())

            mDb.Open()
            Dim fattura = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Select("IdTipoDocumento = 4").OrderBy(Function(r) CInt(r("Id"))).Last()
            ' Sorted by Posizione, the order the lines have in the invoice.
            Dim righe = GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & CInt(fattura("Id")), "Posizione")
            ' The reference line, the note and the article line: 3.
            Assert.Equal(3, righe.Length)
            Assert.StartsWith("Rif. ns. DDT", righe(0)("Descrizione").ToString())
            Assert.Equal("Consegna al piano", righe(1)("Descrizione").ToString())
            ' The article line keeps its place after the note it was below.
            Assert.Equal(100.0, CDbl(righe(2)("ImportoNetto")), 2)
        End Using
    End Sub

    ''' <summary>
    ''' Worked total: A1 5 x 40 = 200 at 22% gives 44, invoice 244.
    ''' </summary>
    <Fact>
    Public Sub APurchaseInvoiceIsSavedWithItsLinesAndDeleted()
        Using host As New Form()
            Dim feature = Open(ExtendedList.FattureAccompagnatorieFornitori, host)
            ' Saved with cmdSave, not issued.
            Dim id = NewDocument(feature, DocumentData.Fornitore, "cmdSave", "A1", 5, 40D)

            mDb.Open()
            Dim doc = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Select("Id = " & id)
            Assert.Single(doc)
            Assert.Equal(DocumentData.Fornitore, CInt(doc(0)("IdAnagrafica")))
            ' A purchase feature makes a purchase document, with the purchase reason Ensure set in
            ' the preferences.
            Assert.Equal(CInt(Lanterex.Enums.Documenti.Classe.Acquisti), CInt(doc(0)("Classe")))
            Assert.Equal(DocumentData.CausaleAcquisto, CInt(doc(0)("IdCausaleMagazzino")))
            Assert.Equal(244.0, CDbl(doc(0)("TotaleFattura")), 2)
            Assert.Single(GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & id))

            ' Deleted from the list as the main window does (the feature's Delete, then the save).
            Dim feature2 = Open(ExtendedList.FattureAccompagnatorieFornitori, host)
            ' The feature's list of documents, as the main window shows it.
            Dim view = CType(feature2.DataSource, DataView)
            ' First throws, failing the test, if the saved document is not in the list.
            Dim row = view.Cast(Of DataRowView)().First(Function(r) CInt(r("Id")) = id)
            Assert.Equal(Lanterex.DeleteResult.Deleted, feature2.Delete(row))
            ' Delete alone changes only the in-memory data; this writes it to the database, and
            ' the checks after reopening show the lines went with the document.
            GenericTools.UpdateCompanyTree(DataKeys.Documenti)
            mDb.Open()
            Assert.Empty(GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Select("Id = " & id))
            Assert.Empty(GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & id))
        End Using
    End Sub

    <Fact>
    Public Sub ADocumentWithoutCustomerIsRefused()
        Using host As New Form()
            Dim feature = Open(ExtendedList.FattureAccompagnatorie, host)
            ' Counted before, to compare after the refused save.
            Dim count = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Rows.Count
            ' Messages is shared by all tests of the module, so it is emptied to hold only this
            ' test's boxes.
            Messages.Clear()
            ' Party 0: no customer. The save is refused with a message box, the editor stays open
            ' and WithEditor closes it answering No.
            NewDocument(feature, 0, "cmdSave", "A1", 1, 10D)
            Assert.Contains("E' necessario indicare un'anagrafica.", Messages)
            mDb.Open()
            ' The refused document was not written: the count read back is unchanged.
            Assert.Equal(count, GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Rows.Count)
        End Using
    End Sub

    ''' <summary>Presses a button of the editor's lines page, as the user does once the page is shown.</summary>
    Private Shared Sub Press(dc As DocumentoDataControl, button As String)
        ' The buttons are on the lines page, so it is selected first, as the user would reach
        ' them.
        Dim tab = Member(Of Janus.Windows.UI.Tab.UITab)(dc, "tabDocumento")
        tab.SelectedTab = Member(Of Janus.Windows.UI.Tab.UITabPage)(dc, "tabDettagli")
        Member(Of Janus.Windows.EditControls.UIButton)(dc, button).PerformClick()
    End Sub

    ''' <summary>
    ''' A purchase document carries the supplier's own number, which the user types (the program proposes the next
    ''' sales number, and refuses a number the supplier already used); then the user's next step.
    ''' </summary>
    Private Shared Function Numbered(numero As Integer, Optional [then] As Action(Of DocumentoDataControl) = Nothing) As Action(Of DocumentoDataControl)
        ' Returns the step rather than doing it, so it can be passed as the extra step and chained
        ' with another.
        Return Sub(dc)
                   Dim box = Member(Of Control)(dc, "editNumDoc_Numero")
                   ' Focused, set, then left for the next box, so the number is entered as by
                   ' typing and moving on rather than only assigned.
                   box.Focus()
                   ' Value is set late-bound through Object, as the box's type is reached only as
                   ' Control.
                   CType(box, Object).Value = numero
                   Member(Of Control)(dc, "editNumDoc_Testo").Focus()
                   ' The further step, e.g. an import button, runs once the number is in.
                   If [then] IsNot Nothing Then [then](dc)
               End Sub
    End Function

    ''' <summary>In the list of documents to import (ElencoDocumenti), checks the document and presses Importa.</summary>
    Private Shared Sub Pick(dialog As Form, id As Integer)
        ' grdDocs is a wrapper whose GridEX member is the list grid.
        Dim grid = Member(Of GridEX)(Member(Of Object)(dialog, "grdDocs"), "GridEX")
        For Each r In grid.GetRows()
            ' Only the row of the given document is checked; the others are left as they are.
            If CInt(r.DataRow("Id")) = id Then r.IsChecked = True
        Next
        ' Importa closes the list and brings the checked documents into the editor.
        Member(Of Janus.Windows.EditControls.UIButton)(dialog, "btnImporta").PerformClick()
    End Sub

    <Fact>
    Public Sub ACreditNoteLinksAnIssuedInvoiceOfItsCustomer()
        Using host As New Form()
            ' An issued invoice of A1 1 x 50, which the note will deduct.
            Dim fattura = NewDocument(Open(ExtendedList.FattureAccompagnatorie, host), DocumentData.Cliente, "cmdEmetti", "A1", 1, 50D)
            ' "Collega fatture" lists the customer's issued invoices; the one checked is deducted on the note.
            Dialogs("ElencoDocumenti") = Sub(d) Pick(d, fattura)
            ' No lines typed: the note's only line comes from the linked invoice.
            Dim nota = NewDocumentWith(Open(ExtendedList.NoteCreditoClienti, host), DocumentData.Cliente, Sub(dc) Press(dc, "btnCollegaFatture"), "cmdSave")
            ' Cleared so that list dialogs in later tests are answered as boxes, not picked with
            ' this invoice.
            Dialogs.Clear()

            mDb.Open()
            Dim documenti = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table
            Assert.Equal(CInt(Lanterex.Enums.Documenti.Tipo.NotaCredito), CInt(documenti.Select("Id = " & nota)(0)("IdTipoDocumento")))
            ' One line only, the deduction of the whole invoice: -50 at A1's 22% rate.
            Dim riga = Assert.Single(GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & nota))
            Assert.StartsWith("a dedurre fattura n°", CStr(riga("Descrizione")))
            Assert.Equal(-50.0, CDbl(riga("ImportoNetto")), 2)
            Assert.Equal(DocumentData.Iva22, CInt(riga("IdCausaleIVA")))
            ' The invoice linked is not offered again.
            Assert.Equal(CInt(Lanterex.Enums.Documenti.Stato.Evaso), CInt(documenti.Select("Id = " & fattura)(0)("Stato")))
        End Using
    End Sub

    <Fact>
    Public Sub LinkingInvoicesWithoutCustomerIsRefused()
        Using host As New Form()
            ' Set by the dialog's steps, if the list is ever shown.
            Dim opened = False
            Dialogs("ElencoDocumenti") = Sub(d)
                                             opened = True
                                             d.Close()
                                         End Sub
            Messages.Clear()
            ' Party 0 and no command: the button is pressed with no customer, and the editor is
            ' closed unsaved.
            NewDocumentWith(Open(ExtendedList.NoteCreditoClienti, host), 0, Sub(dc) Press(dc, "btnCollegaFatture"), Nothing)
            Dialogs.Clear()
            ' The refusal comes as a message box before any list.
            Assert.Contains(Messages, Function(m) m.StartsWith("E' necessario selezionare un destinatario del documento"))
            ' The list dialog was never opened.
            Assert.False(opened)
        End Using
    End Sub

    <Fact>
    Public Sub APurchaseInvoiceRecordsTheInvoiceItIsLinkedTo()
        Using host As New Form()
            ' Purchase side: "Collega fatture" asks the number and date of the supplier's invoice (CollegaFattura).
            Dim data = New Date(2026, 3, 2)
            ' The supplier's invoice number and date are typed and the dialog closed with
            ' btnChiudi.
            Dialogs("CollegaFattura") = Sub(d)
                                            Member(Of Control)(d, "Numero").Text = "F-77"
                                            Member(Of DateTimePicker)(d, "Data").Value = data
                                            Member(Of Janus.Windows.EditControls.UIButton)(d, "btnChiudi").PerformClick()
                                        End Sub
            ' Number 9077 is entered first, since a purchase document needs the supplier's number,
            ' then the link button is pressed.
            Dim id = NewDocumentWith(Open(ExtendedList.FattureAccompagnatorieFornitori, host), DocumentData.Fornitore, Numbered(9077, Sub(dc) Press(dc, "btnCollegaFatture")), "cmdSave", "A1", 1, 10D)
            Dialogs.Clear()

            mDb.Open()
            Dim righe = GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & id)
            ' The article line and the reference line the link adds: 2.
            Assert.Equal(2, righe.Length)
            Assert.Equal(9077, CInt(GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Select("Id = " & id)(0)("NumeroParteNumerica")))
            ' The reference line is the one without an article.
            Dim rif = righe.Single(Function(r) r("IdArticolo") Is DBNull.Value)
            ' {0:d} formats the date as the short date of the current culture.
            Assert.Equal(String.Format("Rif. fattura collegata n°F-77 del {0:d}", data), CStr(rif("Descrizione")))
            ' Taxable 10 is A1 1 x 10 alone: the reference line adds no amount.
            Assert.Equal(10.0, CDbl(GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Select("Id = " & id)(0)("TotaleImponibile")), 2)
        End Using
    End Sub

    <Fact>
    Public Sub ASupplierDeliveryNoteIsMadeFromAnOrder()
        Using host As New Form()
            ' An issued supplier order of A1 4 x 20, numbered 9101; each supplier document here
            ' gets its own number.
            Dim ordine = NewDocumentWith(Open(ExtendedList.OrdiniFornitori, host), DocumentData.Fornitore, Numbered(9101), "cmdEmetti", "A1", 4, 20D)
            ' "Ordini" in the supplier's delivery note lists his open orders; the checked one gives its lines.
            Dialogs("ElencoDocumenti") = Sub(d) Pick(d, ordine)
            ' The delivery note has no lines typed; its only line comes from the order.
            Dim ddt = NewDocumentWith(Open(ExtendedList.DDTFornitori, host), DocumentData.Fornitore, Numbered(9102, Sub(dc) Press(dc, "btnOrdini")), "cmdEmetti")
            Dialogs.Clear()

            mDb.Open()
            Dim righe = GenericTools.DataProvider.GetData(DataKeys.Righe).Table
            ' The one line copied from the order.
            Dim riga = Assert.Single(righe.Select("IdDocumento = " & ddt))
            Assert.Equal(DocumentData.ArticoloA, CInt(riga("IdArticolo")))
            Assert.Equal(4.0, CDbl(riga("Quantità")))
            ' IdOrdine links the copied line back to the order.
            Assert.Equal(ordine, CInt(riga("IdOrdine")))
            ' The order line's fulfilled quantity is the whole 4 delivered.
            Assert.Equal(4.0, CDbl(righe.Select("IdDocumento = " & ordine)(0)("QuantitàEvasa")))
            Dim documenti = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table
            ' With all of its quantity delivered, the order is marked Evaso.
            Assert.Equal(CInt(Lanterex.Enums.Documenti.Stato.Evaso), CInt(documenti.Select("Id = " & ordine)(0)("Stato")))
        End Using
    End Sub

    <Fact>
    Public Sub ADeliveryNoteFromTwoCompleteOrdersTakesTheExpensesOfBoth()
        Using host As New Form()
            Dim ordini = Open(ExtendedList.OrdiniClienti, host)
            ' An expense is added to the expenses table and saved first, so orders can refer to it
            ' by Id.
            Dim spese = GenericTools.DataProvider.GetData(DataKeys.Spese)
            Dim nuova = spese.AddNew()
            nuova("Nome") = "Trasporto ordini"
            nuova("IdCausaleIVA") = DocumentData.Iva22
            nuova.EndEdit()
            GenericTools.UpdateCompany(DataKeys.Spese)
            ' The Id is read after the save, when the database has given it.
            Dim idSpesa = CInt(spese.Table.Select("Nome = 'Trasporto ordini'")(0)("Id"))
            ' Each order carries a transport expense of 5, entered on its Spese page.
            Dim trasporto = Sub(dc As DocumentoDataControl)
                                Member(Of Janus.Windows.UI.Tab.UITab)(dc, "tabDocumento").SelectedTab = Member(Of Janus.Windows.UI.Tab.UITabPage)(dc, "tabSpese")
                                Dim grid = Member(Of GridEX)(Member(Of Object)(dc, "grdSpese"), "GridEX")
                                grid.MoveToNewRecord()
                                grid.SetValue("IdSpesa", idSpesa)
                                grid.SetValue("IdCausaleIVA", DocumentData.Iva22)
                                grid.SetValue("ImportoNetto", 5.0)
                                grid.UpdateData()
                            End Sub
            ' The first order uses the feature opened above; the second opens a new one.
            Dim ordine1 = NewDocumentWith(ordini, DocumentData.Cliente, trasporto, "cmdEmetti", "A1", 1, 10D)
            Dim ordine2 = NewDocumentWith(Open(ExtendedList.OrdiniClienti, host), DocumentData.Cliente, trasporto, "cmdEmetti", "B2", 1, 10D)
            ' Both orders are checked with "richiama tutti i dettagli dell'ordine".
            Dialogs("ElencoDocumenti") = Sub(d)
                                             ' The full-order option is checked before the rows,
                                             ' so both orders are imported whole, with their
                                             ' expenses.
                                             Member(Of Janus.Windows.EditControls.UICheckBox)(d, "chkOrdineCompleto").Checked = True
                                             For Each r In Member(Of GridEX)(Member(Of Object)(d, "grdDocs"), "GridEX").GetRows()
                                                 ' The first order is checked here; Pick then checks
                                                 ' the second and presses Importa.
                                                 If CInt(r.DataRow("Id")) = ordine1 Then r.IsChecked = True
                                             Next
                                             Pick(d, ordine2)
                                         End Sub
            Dim ddt = NewDocumentWith(Open(ExtendedList.DDTClienti, host), DocumentData.Cliente, Sub(dc) Press(dc, "btnOrdini"), "cmdEmetti")
            Dialogs.Clear()

            mDb.Open()
            ' One expense row, not one per order: the same expense of 5 from each, 5 + 5 = 10.
            Dim spesa = Assert.Single(GenericTools.DataProvider.GetData(DataKeys.SpeseDocumenti).Table.Select("IdDocumento = " & ddt))
            Assert.Equal(10.0, CDbl(spesa("ImportoNetto")), 2)
        End Using
    End Sub

    <Fact>
    Public Sub ACustomerOrderIsMadeFromAQuote()
        Using host As New Form()
            ' Worked total: A1 3 x 15 = 45 and B2 1 x 8 = 8, taxable 53.
            Dim preventivo = NewDocument(Open(ExtendedList.PreventiviClienti, host), DocumentData.Cliente, "cmdEmetti", "A1", 3, 15D, "B2", 1, 8D)
            ' "Preventivi" in the order lists the customer's open quotes; the checked one gives its lines.
            Dialogs("ElencoDocumenti") = Sub(d) Pick(d, preventivo)
            ' The order has no lines typed; all of them come from the quote.
            Dim ordine = NewDocumentWith(Open(ExtendedList.OrdiniClienti, host), DocumentData.Cliente, Sub(dc) Press(dc, "btnPreventivi"), "cmdSave")
            Dialogs.Clear()

            mDb.Open()
            Dim righe = GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & ordine, "Posizione")
            ' Sorted by Posizione, the order keeps the quote's lines in their order, A1 then B2.
            Assert.Equal({DocumentData.ArticoloA, DocumentData.ArticoloB}, righe.Select(Function(r) CInt(r("IdArticolo"))).ToArray())
            Assert.Equal(3.0, CDbl(righe(0)("Quantità")))
            Assert.Equal(53.0, CDbl(GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Select("Id = " & ordine)(0)("TotaleImponibile")), 2)
        End Using
    End Sub

    <Fact>
    Public Sub ADeferredPurchaseInvoiceOffersItsOwnStatusesAndImports()
        Using host As New Form()
            ' The editor sets itself up by the feature's tag (SetupEditControls): a supplier's deferred invoice is
            ' drafted or issued and is made from DDTs, orders and advances, or linked to the supplier's invoice.
            NewDocumentWith(Open(ExtendedList.FattureDifferiteFornitori, host), DocumentData.Fornitore,
                Sub(dc)
                    ' A control's Visible is False while its parent is hidden, so the lines page
                    ' is shown before the buttons on it are checked.
                    Member(Of Janus.Windows.UI.Tab.UITab)(dc, "tabDocumento").SelectedTab = Member(Of Janus.Windows.UI.Tab.UITabPage)(dc, "tabDettagli")
                    Dim stati = Member(Of Janus.Windows.EditControls.UIComboBox)(dc, "cboStato").Items.Cast(Of Janus.Windows.EditControls.UIComboBoxItem)()
                    ' Exactly Bozza then Emesso, in this order.
                    Assert.Equal({CInt(Lanterex.Enums.Documenti.Stato.Bozza), CInt(Lanterex.Enums.Documenti.Stato.Emesso)}, stati.Select(Function(i) CInt(i.Value)).ToArray())
                    For Each shown In {"btnDDT", "btnOrdini", "btnAcconti", "btnCollegaFatture"}
                        Assert.True(Member(Of Control)(dc, shown).Visible, shown)
                    Next
                    For Each hidden In {"btnPreventivi", "btnResi", "btnProForma"}
                        Assert.False(Member(Of Control)(dc, hidden).Visible, hidden)
                    Next
                End Sub, Nothing)
        End Using
    End Sub

    <Fact>
    Public Sub DeliveryNoteOrderAndReturnEditorsOfferTheirOwnStatusesAndImports()
        Using host As New Form()
            ' Each kind gets its own branch of SetupEditControls: the statuses its documents pass through and only
            ' the import buttons it uses (the list shows the statuses sorted by name); an order's editor also offers manual
            ' fulfilment and cancellation.
            Dim check = Sub(tag As ExtendedList, party As Integer, stati As Stato(), shown As String(), hidden As String(), orderCommands As Boolean)
                            ' One editor per kind, with its own feature; nothing is saved, as no
                            ' command is given.
                            NewDocumentWith(Open(tag, host), party,
                                Sub(dc)
                                    Member(Of Janus.Windows.UI.Tab.UITab)(dc, "tabDocumento").SelectedTab = Member(Of Janus.Windows.UI.Tab.UITabPage)(dc, "tabDettagli")
                                    Dim items = Member(Of Janus.Windows.EditControls.UIComboBox)(dc, "cboStato").Items.Cast(Of Janus.Windows.EditControls.UIComboBoxItem)()
                                    ' Both sides are sorted by value, since the list is sorted by
                                    ' name.
                                    Assert.Equal(stati.Select(Function(x) CInt(x)).OrderBy(Function(x) x), items.Select(Function(i) CInt(i.Value)).OrderBy(Function(x) x))
                                    For Each b In shown
                                        Assert.True(Member(Of Control)(dc, b).Visible, tag.ToString() & " " & b)
                                    Next
                                    For Each b In hidden
                                        Assert.False(Member(Of Control)(dc, b).Visible, tag.ToString() & " " & b)
                                    Next
                                    ' The order commands are reached through the form's print
                                    ' command, whose sub-commands hold cmdEvadi only when the kind
                                    ' has them.
                                    Dim print = Member(Of Janus.Windows.UI.CommandBars.UICommand)(dc.ParentForm, "cmdPrint")
                                    Dim evadi = Member(Of Janus.Windows.UI.CommandBars.UICommand)(dc.ParentForm, "cmdEvadi")
                                    ' Matched by Key, so the same command is found whatever object
                                    ' holds it.
                                    Assert.Equal(orderCommands, print.Commands.Cast(Of Janus.Windows.UI.CommandBars.UICommand)().Any(Function(c) c.Key = evadi.Key))
                                End Sub, Nothing)
                        End Sub
            ' Customer delivery notes import from orders and quotes only.
            check(ExtendedList.DDTClienti, DocumentData.Cliente, {Stato.Bozza, Stato.Emesso, Stato.Fatturato, Stato.DDTNonFatturare},
                  {"btnOrdini", "btnPreventivi"}, {"btnDDT", "btnAcconti", "btnProForma", "btnResi", "btnCollegaFatture"}, False)
            check(ExtendedList.OrdiniClienti, DocumentData.Cliente, {Stato.Bozza, Stato.OrdineParzialmenteEvaso, Stato.OrdineEvaso, Stato.OrdineAnnullato},
                  {"btnPreventivi"}, {"btnDDT", "btnOrdini", "btnAcconti", "btnProForma", "btnResi", "btnCollegaFatture"}, True)
            check(ExtendedList.OrdiniFornitori, DocumentData.Fornitore, {Stato.Bozza, Stato.OrdineParzialmenteEvaso, Stato.OrdineEvaso, Stato.OrdineAnnullato},
                  {"btnPreventivi"}, {"btnDDT", "btnOrdini", "btnAcconti", "btnProForma", "btnResi", "btnCollegaFatture"}, True)
            ' A return imports from nothing: every import button is hidden.
            check(ExtendedList.ResoCliente, DocumentData.Cliente, {Stato.Bozza, Stato.Emesso, Stato.ResoAccreditato},
                  New String() {}, {"btnDDT", "btnOrdini", "btnPreventivi", "btnAcconti", "btnProForma", "btnResi", "btnCollegaFatture"}, False)
        End Using
    End Sub

    <Fact>
    Public Sub ACreditNoteCreditsACustomerReturn()
        Using host As New Form()
            ' An issued return of A1 2 x 30 = 60.
            Dim reso = NewDocument(Open(ExtendedList.ResiCliente, host), DocumentData.Cliente, "cmdEmetti", "A1", 2, 30D)
            ' "Resi cliente" lists the customer's issued returns; the checked one gives its lines to the note.
            Dialogs("ElencoDocumenti") = Sub(d) Pick(d, reso)
            ' The note has no lines typed; they come from the return.
            Dim nota = NewDocumentWith(Open(ExtendedList.NoteCreditoClienti, host), DocumentData.Cliente, Sub(dc) Press(dc, "btnResi"), "cmdSave")
            Dialogs.Clear()

            mDb.Open()
            Dim righe = GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & nota, "Posizione")
            Assert.Equal(2, righe.Length)
            ' First the reference to the return, then its article line at 60.
            Assert.StartsWith("Rif. vs. doc n°", CStr(righe(0)("Descrizione")))
            Assert.Equal(DocumentData.ArticoloA, CInt(righe(1)("IdArticolo")))
            Assert.Equal(60.0, CDbl(righe(1)("ImportoNetto")), 2)
            ' The return credited is not offered again.
            Dim documenti = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table
            ' Marked as credited, which keeps it out of the next list of returns.
            Assert.Equal(CInt(Lanterex.Enums.Documenti.Stato.ResoAccreditato), CInt(documenti.Select("Id = " & reso)(0)("Stato")))
        End Using
    End Sub

    <Fact>
    Public Sub AnInvoiceDeductsAnAdvanceInvoiceOfItsCustomer()
        Using host As New Form()
            ' An issued advance invoice of A1 1 x 100.
            Dim acconto = NewDocument(Open(ExtendedList.FattureCorrispettivi, host), DocumentData.Cliente, "cmdEmetti", "A1", 1, 100D)
            ' "Acconti" lists the customer's issued advance invoices; the checked one is deducted.
            Dialogs("ElencoDocumenti") = Sub(d) Pick(d, acconto)
            ' Worked total: A1 3 x 100 = 300, less the advance of 100 deducted, gives taxable 200.
            Dim fattura = NewDocumentWith(Open(ExtendedList.FattureAccompagnatorie, host), DocumentData.Cliente, Sub(dc) Press(dc, "btnAcconti"), "cmdSave", "A1", 3, 100D)
            Dialogs.Clear()

            mDb.Open()
            Dim documenti = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table
            Assert.Equal(200.0, CDbl(documenti.Select("Id = " & fattura)(0)("TotaleImponibile")), 2)
            ' The deduction is the invoice's only line with a negative amount.
            Dim dedotta = GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & fattura & " AND ImportoNetto < 0")
            Assert.StartsWith("a dedurre fattura n°", CStr(Assert.Single(dedotta)("Descrizione")))
            ' The advance deducted is marked Evaso.
            Assert.Equal(CInt(Lanterex.Enums.Documenti.Stato.Evaso), CInt(documenti.Select("Id = " & acconto)(0)("Stato")))
        End Using
    End Sub

    <Fact>
    Public Sub AnEditorOpensAgainAtTheSizeItWasLeftAt()
        ' Each list window makes its own editor, which restores the size saved when the last one closed.
        Dim widths As New List(Of Integer)
        ' Two rounds, each with a new host, feature and editor.
        For i = 1 To 2
            Using host As New Form()
                ' Party 0 and no command: the editor's width is recorded, then it is closed
                ' unsaved, which saves its size.
                NewDocumentWith(Open(ExtendedList.FattureAccompagnatorie, host), 0, Sub(dc) widths.Add(dc.FindForm().Width), Nothing)
            End Using
        Next
        ' The second editor opened at the width the first was left at.
        Assert.Equal(widths(0), widths(1))
    End Sub

End Class
