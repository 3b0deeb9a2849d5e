Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>Tabelle > Spese: an expense with its VAT reason, added with its editor and read back.</summary>
<Collection("Company database")>
Public Class SpeseTests

    ''' <summary>
    ''' The company database shared by the collection.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub AnExpenseIsSavedWithTheVatReasonChosenInItsEditor()
        mDb.Open()
        Dim iva As Integer
        Ui.Run(Sub()
                   ' The VAT reason is added directly, without its editor.
                   Dim r = GenericTools.DataProvider.GetData(DataKeys.CausaliIVA).AddNew()
                   r("Codice") = "22S" : r("Nome") = "IVA 22% spese" : r("Aliquota") = 0.22
                   r.EndEdit()
                   GenericTools.UpdateCompany(DataKeys.CausaliIVA)
                   ' The Id is read only after the table is saved.
                   iva = CInt(r("Id"))
               End Sub)
        Using s As New Section(ExtendedList.Spese)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of SpesaDataControl)(f)
                          Ui.Field(Of EditBox)(c, "editNome").Text = "Spese di trasporto"
                          Ui.Field(Of MultiColumnDataBoundCombo)(c, "cboIVA").Value = iva
                          ' The price is given as a Decimal.
                          Ui.Field(Of NumericEditBox)(c, "editPrezzo").Value = 15D
                          Ui.Press(f, "cmdSave")
                          ' Refused: the user gives up.
                          If f.Visible Then Ui.Answers.Enqueue(DialogResult.No) : f.Close()
                      End Sub)
        End Using
        ' Single: exactly one expense with this name must have been saved.
        Dim spesa = mDb.ReadBack(DataKeys.Spese).Cast(Of DataRowView)().Single(Function(r) CStr(r("Nome")) = "Spese di trasporto")
        Assert.Equal(iva, CInt(spesa("IdCausaleIVA")))
        ' The editor's price field is saved in the Importo column.
        Assert.Equal(15.0, CDbl(spesa("Importo")))
    End Sub

End Class
