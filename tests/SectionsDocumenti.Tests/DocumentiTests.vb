Imports Janus.Windows.GridEX
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataForms
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>
''' Sales and purchase documents through their features as the main window makes them (FeaturesCollection, the
''' window's binding context) and their editor, DocumentoDataForm with DocumentoDataControl. The main window lets
''' the user into an editor only past its licence check (ValidateLicenseOnEdit), so these tests start at the
''' feature's Edit it then calls.
''' </summary>
<Collection("Company database")>
Public Class DocumentiTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    Private Function Open(tag As ExtendedList, host As Form) As Feature
        mDb.Open()
        DocumentData.Ensure()
        Dim features As New FeaturesCollection()
        Dim feature = features(tag)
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
        Dim grid = Member(Of GridEX)(Member(Of Object)(dc, "grdRighe"), "GridEX")
        grid.MoveToNewRecord()
        grid.SetValue("CodiceArticolo", codice)
        Dim articoli = GenericTools.DataProvider.GetData(DataKeys.Articoli)
        articoli.RowFilter = "Codice = '" & codice & "'"
        CallPrivate(dc, "ShowArticle", articoli(0))
        articoli.RowFilter = ""
        grid.SetValue("Quantità", quantita)
        grid.SetValue("Prezzo", prezzo)
        grid.UpdateData()
    End Sub

    <Fact>
    Public Sub ASalesInvoiceWithTwoVatRatesIsSavedWithItsTotalsAndItsStockMovement()
        Using host As New Form()
            Dim feature = Open(ExtendedList.FattureAccompagnatorie, host)
            Dim id As Integer
            WithEditor(Sub() feature.Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True),
                Sub(form)
                    Dim dc = Member(Of DocumentoDataControl)(form, "myDataControl")
                    Dim cliente = Member(Of Object)(Member(Of Object)(dc, "cboAnagrafica"), "cboAnagrafica")
                    cliente.Value = DocumentData.Cliente
                    AddLine(dc, "A1", 2, 100D)
                    AddLine(dc, "B2", 3, 10D)
                    id = CInt(feature.CurrentRow("Id"))
                    ' Emissione (Alt+F12): saves the invoice and makes its stock movement.
                    Member(Of Janus.Windows.UI.CommandBars.UICommand)(form, "cmdEmetti").PerformClick()
                End Sub)

            ' Read back by a new provider, as after a restart.
            mDb.Open()
            Dim doc = GenericTools.DataProvider.GetData(DataKeys.Documenti).Table.Select("Id = " & id)
            Assert.Single(doc)
            Assert.Equal(DocumentData.Cliente, CInt(doc(0)("IdAnagrafica")))
            Assert.Equal(230.0, CDbl(doc(0)("TotaleImponibile")), 2)
            Assert.Equal(47.0, CDbl(doc(0)("TotaleImposta")), 2)
            Assert.Equal(277.0, CDbl(doc(0)("TotaleFattura")), 2)
            Dim righe = GenericTools.DataProvider.GetData(DataKeys.Righe).Table.Select("IdDocumento = " & id, "ImportoNetto DESC")
            Assert.Equal(2, righe.Length)
            Assert.Equal(200.0, CDbl(righe(0)("ImportoNetto")), 2)
            Assert.Equal(DocumentData.Iva22, CInt(righe(0)("IdCausaleIVA")))
            Assert.Equal(30.0, CDbl(righe(1)("ImportoNetto")), 2)
            Assert.Equal(DocumentData.Iva10, CInt(righe(1)("IdCausaleIVA")))

            Dim mov = GenericTools.DataProvider.GetData(DataKeys.Movimenti).Table.Select("IdDocumento = " & id)
            Assert.Single(mov)
            Assert.Equal(DocumentData.CausaleVendita, CInt(mov(0)("IdCausaleMagazzino")))
            Dim giornale = GenericTools.DataProvider.GetData(DataKeys.GiornaleMagazzino).Table.Select("IdMovimento = " & CInt(mov(0)("Id")), "Quantità")
            Assert.Equal(2, giornale.Length)
            Assert.Equal(DocumentData.ArticoloA, CInt(giornale(0)("IdArticolo")))
            Assert.Equal(2.0, CDbl(giornale(0)("Quantità")))
            Assert.Equal(DocumentData.ArticoloB, CInt(giornale(1)("IdArticolo")))
        End Using
    End Sub

End Class
