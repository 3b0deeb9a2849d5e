Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>Preferences: the entry model (modello contabile) a sales invoice is posted with, chosen in their editor and saved.</summary>
<Collection("Company database")>
Public Class PreferenzeModelliTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub TheEntryModelOfTheAccompanyingInvoicesIsChosenAmongTheEntryModels()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        mDb.Fresh()
        Dim modello = GenericTools.DataProvider.GetData(DataKeys.ModelliContabili).AddNew()
        modello("Codice") = "FV" : modello("Nome") = "Fattura di vendita" : modello("IsAttivo") = True
        modello.EndEdit()
        GenericTools.UpdateCompany(DataKeys.ModelliContabili)
        Dim f = PagamentiTests.Sezione(ExtendedList.Preferenze)
        Using u As New Ui(
            Ui.On("PreferenzeDataForm", Sub(form)
                                            Dim c = Ui.Field(Of Control)(form, "PreferenzeDataControl1")
                                            For Each campo In {"editDataSpeciale1", "editDataSpeciale2"}
                                                Dim data = Ui.Field(Of Control)(c, campo)
                                                data.Focus()
                                                data.Text = If(campo.EndsWith("1"), "31/08", "31/12")
                                            Next
                                            Ui.Field(Of Object)(c, "cboVenditeAccompagnatorie").Value = modello("Id")
                                            Ui.Field(Of Control)(c, "editSedeLegaleTel1").Focus()
                                            Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
                                        End Sub),
            Ui.Answer("Yes"))
            Try
                f.Edit(f.CurrentRow, Lanterex.TemplateEditMode.Normal, False, False)
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
            If u.Error IsNot Nothing Then Throw u.Error
        End Using
        mDb.Open()
        Assert.Equal(CInt(modello("Id")), CInt(GenericTools.DataProvider.CompanyDataSet.Preferenze(0)("IdModelloVenditeFattAccompagnatorie")))
    End Sub

End Class
