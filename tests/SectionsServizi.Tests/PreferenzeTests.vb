Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>Preferences: the company's name changed in their editor, opened as the main window's Preferenze command does, and saved.</summary>
<Collection("Company database")>
Public Class PreferenzeTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub ThePreferencesAreSavedFromTheirEditor()
        mDb.Open()
        Dim f = PagamentiTests.Sezione(ExtendedList.Preferenze)
        Using u As New Ui(
            Ui.On("PreferenzeDataForm", Sub(form)
                                            Dim c = Ui.Field(Of Control)(form, "PreferenzeDataControl1")
                                            Dim nome = Ui.Field(Of Control)(c, "editRagione1")
                                            nome.Focus()
                                            nome.Text = "Officina Neri Snc"
                                            Ui.Field(Of Control)(c, "editSedeLegaleTel1").Focus()
                                            Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
                                        End Sub))
            f.Edit(f.CurrentRow, TemplateEditMode.Normal, False, False)
            If u.Error IsNot Nothing Then Throw u.Error
        End Using
        mDb.Open()
        Assert.Equal("Officina Neri Snc", GenericTools.DataProvider.CompanyDataSet.Preferenze(0).RagioneSociale1)
    End Sub

End Class
