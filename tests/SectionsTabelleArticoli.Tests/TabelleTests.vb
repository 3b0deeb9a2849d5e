Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

<Collection("Company database")>
Public Class TabelleTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub ACurrencyIsAddedWithItsEditorAndDeleted()
        mDb.Open()
        Using s As New Section(ExtendedList.Valuta)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of Lanterex.Forms.DataControls.ValutaDataControl)(f)
                          Ui.Field(Of EditBox)(c, "editNome").Text = "Dollaro USA"
                          Ui.Field(Of EditBox)(c, "editSigla").Text = "USD"
                          Ui.Field(Of NumericEditBox)(c, "editCambio").Value = 1.1D
                          Ui.Press(f, "cmdSave")
                      End Sub)
            Dim saved = mDb.ReadBack(DataKeys.Valute).Cast(Of DataRowView).Single(Function(r) r("Nome").ToString = "Dollaro USA")
            Assert.Equal("USD", saved("Sigla"))
            Assert.Equal(1.1, CDbl(saved("Cambio")), 6)

            Ui.Answers.Enqueue(DialogResult.Yes)
            s.EditItem("Nome", "Dollaro USA", Sub(f) Ui.Press(f, "cmdDelete"))
            Assert.DoesNotContain(mDb.ReadBack(DataKeys.Valute).Cast(Of DataRowView), Function(r) r("Nome").ToString = "Dollaro USA")
        End Using
    End Sub

End Class
