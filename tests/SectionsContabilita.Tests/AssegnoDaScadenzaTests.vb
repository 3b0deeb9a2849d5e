Imports Lanterex
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>The due-date editor's "Assegno": a cheque made from a due date, named after its contact (shown by the editor) and written in the company's own town.</summary>
<Collection("Company database")>
Public Class AssegnoDaScadenzaTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub ACheckMadeFromADueDateIsNamedAfterItsContactAndWrittenInTheCompanysTown()
        ' A company of its own, so the only cheque read back at the end is the one this test
        ' makes.
        mDb.Fresh()
        Dim dp = GenericTools.DataProvider
        Dim preferenze = dp.GetData(DataKeys.Preferenze)(0)
        ' The company's registered town, which the cheque must carry as its Località.
        preferenze("SedeLegaleLocalità") = "Bologna"
        preferenze.EndEdit()
        ' Saved before the editors run, so they read the town from the database.
        dp.UpdateCompany({DataKeys.Preferenze})
        ' A supplier contact whose name the due-date editor must show and the cheque must be made
        ' out to.
        Dim idFornitore = Ledger.Add(DataKeys.Anagrafiche, "Codice", "F1", "RagioneSociale1", "Bianchi Spa", "IsFornitore", True, "IsAttivo", True)
        ' A supplier-payment due date pointing at that contact, with a document number and an
        ' amount.
        Dim idScadenza = Ledger.Add(DataKeys.Scadenze, "IdAnagrafica", idFornitore, "TipoScadenza", CInt(Enums.Scadenze.Tipo.PagamentoFornitore),
                                    "DocumentoNumeroParteNumerica", 7, "DocumentoData", Today, "DataScadenza", Today, "Importo", 80.0)

        ' Scadenze > Modifica on the due date; in its editor Pagamento > Assegno, then the cheque's editor saved.
        Dim scadenze = RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.Scadenze)
        ' Moves the list to the due date by its index in the section's DataView, so Edit opens on
        ' that row.
        scadenze.CurrencyManager.Position = CType(scadenze.DataSource, DataView).Cast(Of DataRowView)().ToList().FindIndex(Function(r) CInt(r("Id")) = idScadenza)
        Dim ui As New UiDriver()
        ' The cheque's editor opens from the due-date editor's command and is saved first. The
        ' due-date editor is saved only after the cheque's editor has closed.
        ui.WhileShowing(Of Form)(
            Sub() scadenze.Edit(scadenze.CurrentRow, TemplateEditMode.Edit, True, True),
            Sub(editor)
                Assert.Equal("Bianchi Spa", editor.Controls.Find("cboAnagrafica", True).OfType(Of Forms.AnagraficaMultiColumnCombo)().Single().Text)
                ui.WhileShowing(Of Forms.DataForms.AssegnoDataForm)(
                    Sub() UiDriver.ClickCommand(editor, "cmdAssegno"),
                    Sub(assegno)
                        assegno.Controls.Find("editNome", True).Single().Text = "Pagamento fattura 7"
                        UiDriver.ClickCommand(assegno, "cmdSave")
                    End Sub)
                UiDriver.ClickCommand(editor, "cmdSave")
            End Sub, "ScadenzaDataForm")

        ' A new provider reads back what the editors saved.
        mDb.Open()
        ' Single holds only because this fresh company has exactly one cheque.
        Dim cheque = GenericTools.DataProvider.GetData(DataKeys.Assegni).Cast(Of DataRowView)().Single()
        Assert.Equal("Bologna", cheque("Località"))
        Assert.Equal("Bianchi Spa", cheque("IntestatoA"))
    End Sub

End Class
