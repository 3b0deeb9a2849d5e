Imports Lanterex
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>
''' A contact saved with its editor keeps what its other tabs hold: the addresses typed in the addresses grid and
''' its sales card with its contact category.
''' </summary>
<Collection("Company database")>
Public Class IndirizziSchedeTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub AClientIsSavedWithItsSecondAddressAndItsSalesCard()
        mDb.Fresh()
        Dim categoria = GenericTools.DataProvider.GetData(DataKeys.CategorieAnagrafiche).AddNew()
        categoria("Nome") = "Grossisti"
        categoria.EndEdit()
        GenericTools.UpdateCompany(DataKeys.CategorieAnagrafiche)
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim clienti = (New FeaturesCollection())(ExtendedList.Clienti)
            AnagraficheTests.ShowList(clienti, host)
            Dim user As New UserAtTheEditor(
                Sub(editor)
                    UserAtTheEditor.Type(editor, "editCodice", "C100")
                    UserAtTheEditor.Type(editor, "editRagione1", "Neri Trasporti Srl")
                    ' The addresses tab: a delivery address typed in the grid's new row.
                    Dim grid = editor.Controls.Find("grdIndirizzi", True).Single().Controls.Find("GridEX", True).OfType(Of Janus.Windows.GridEX.GridEX)().Single()
                    grid.MoveToNewRecord()
                    grid.SetValue("Indirizzo", "Via Po 7")
                    grid.SetValue("Località", "Torino")
                    grid.UpdateData()
                    ' The sales tab: the client's discount and category, each left for the next field.
                    CType(editor.Controls.Find("tabAnagrafica", True).Single(), Janus.Windows.UI.Tab.UITab).SelectedTab = CType(editor.Controls.Find("tabVendita", True).Single(), Janus.Windows.UI.Tab.UITabPage)
                    UserAtTheEditor.Type(editor, "editSconto", "5")
                    Dim cboCategoria = editor.Controls.Find("cboCategoria", True).Single()
                    cboCategoria.Focus()
                    CType(cboCategoria, Object).SelectedValue = categoria("Id")
                    editor.Controls.Find("editFido", True).Single().Focus()
                    UserAtTheEditor.Click(editor, "cmdSave")
                End Sub)
            user.Run(Sub() clienti.Edit(Nothing, TemplateEditMode.Normal, True, True))
            Assert.Empty(user.Messages)
        End Using

        ' Read back by a new provider.
        mDb.Open()
        Dim id = CInt(GenericTools.DataProvider.GetData(DataKeys.Anagrafiche).Cast(Of DataRowView)().Single(Function(r) CStr(r("Codice")) = "C100")("Id"))
        Dim indirizzo = GenericTools.DataProvider.CompanyDataSet.Tables("Indirizzi").Select("IdAnagrafica = " & id).Single()
        Assert.Equal({"Via Po 7", "Torino"}, {indirizzo("Indirizzo"), indirizzo("Località")})
        Dim scheda = GenericTools.DataProvider.CompanyDataSet.Tables("SchedeClienti").Select("IdAnagrafica = " & id).Single()
        Assert.Equal(5.0, CDbl(scheda("Sconto")))
        Assert.Equal(CInt(categoria("Id")), CInt(scheda("IdCategoria")))
    End Sub

End Class
