Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>Preferences changed in their editor, opened as the main window's Preferenze command does, and saved.</summary>
<Collection("Company database")>
Public Class PreferenzeTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub ThePreferencesAreSavedFromTheirEditor()
        mDb.Open()
        SaveInEditor(Sub(c)
                         Dim nome = Ui.Field(Of Control)(c, "editRagione1")
                         nome.Focus()
                         nome.Text = "Officina Neri Snc"
                     End Sub)
        mDb.Open()
        Dim p = GenericTools.DataProvider.CompanyDataSet.Preferenze(0)
        Assert.Equal("Officina Neri Snc", p.RagioneSociale1)
        Assert.Equal("31/12", p("DataSpeciale2"))
    End Sub

    ''' <summary>The entry model (modello contabile) a sales invoice is posted with, chosen among the entry models.</summary>
    <Fact>
    Public Sub TheEntryModelOfTheAccompanyingInvoicesIsChosenAmongTheEntryModels()
        mDb.Fresh()
        Dim modello = GenericTools.DataProvider.GetData(DataKeys.ModelliContabili).AddNew()
        modello("Codice") = "FV" : modello("Nome") = "Fattura di vendita" : modello("IsAttivo") = True
        modello.EndEdit()
        GenericTools.UpdateCompany(DataKeys.ModelliContabili)
        SaveInEditor(Sub(c) Ui.Field(Of Object)(c, "cboVenditeAccompagnatorie").Value = modello("Id"))
        mDb.Open()
        Assert.Equal(CInt(modello("Id")), CInt(GenericTools.DataProvider.CompanyDataSet.Preferenze(0)("IdModelloVenditeFattAccompagnatorie")))
    End Sub

    ''' <summary>
    ''' Opens the preferences' editor as the main window's Preferenze command does, lets fill type into it, gives the
    ''' special due dates (day/month) a company must give before its preferences are saved, and saves.
    ''' </summary>
    Private Shared Sub SaveInEditor(fill As Action(Of Control))
        ' The program runs in Italian (LANG=it_IT.UTF-8): the special dates are day/month.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Dim f = PagamentiTests.Sezione(ExtendedList.Preferenze)
        Using u As New Ui(
            Ui.On("PreferenzeDataForm", Sub(form)
                                            Dim c = Ui.Field(Of Control)(form, "PreferenzeDataControl1")
                                            fill(c)
                                            For Each campo In {"editDataSpeciale1", "editDataSpeciale2"}
                                                Dim data = Ui.Field(Of Control)(c, campo)
                                                data.Focus()
                                                data.Text = If(campo.EndsWith("1"), "31/08", "31/12")
                                            Next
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
    End Sub

End Class
