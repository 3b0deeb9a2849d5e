Imports Lanterex
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>
''' The editors (DataForm and its DataControl) as the main window opens them on a row of a section's list.
''' </summary>
<Collection("Company database")>
Public Class EditorsTests

    Private ReadOnly mDb As CompanyDatabase

    ''' <summary>
    ''' The shared company database from the collection fixture; each test reopens it with Open,
    ''' which replaces the program's data provider with a new one.
    ''' </summary>
    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>
    ''' Takes values as column-name/value pairs read two at a time, so ("Nome", "Banca A") sets Nome
    ''' to "Banca A". An odd count fails at values(i + 1).
    ''' </summary>
    Private Shared Function Added(key As DataKeys, ParamArray values() As Object) As DataRowView
        Dim row = GenericTools.DataProvider.GetData(key).AddNew()
        For i = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        ' EndEdit only commits the row to the provider's view. The row reaches the database
        ' through UpdateCompany.
        row.EndEdit()
        Return row
    End Function

    <Fact>
    Public Sub TheEditorOpenedOnTheSecondRowShowsAndChangesThatRow()
        mDb.Open()
        Dim bancaA = Added(DataKeys.Banche, "Nome", "Banca A")
        Dim bancaB = Added(DataKeys.Banche, "Nome", "Banca B")
        ' The banks are saved before the lists, which refer to them through IdBanca.
        GenericTools.UpdateCompany(DataKeys.Banche)
        Dim prima = Added(DataKeys.DistinteRiBa, "IdBanca", bancaA("Id"), "StatoDistinta", 1, "NumeroDisposizioni", 0)
        Dim seconda = Added(DataKeys.DistinteRiBa, "IdBanca", bancaB("Id"), "StatoDistinta", 1, "NumeroDisposizioni", 0)
        GenericTools.UpdateCompany(DataKeys.DistinteRiBa)
        Dim idPrima = CInt(prima("Id")), idSeconda = CInt(seconda("Id"))

        ' Reopening loads a new provider, so the list shows the saved rows rather than those still
        ' in memory.
        mDb.Open()
        Using host As New Form() With {.Width = 1000, .Height = 700}
            Dim distinte = SectionOf(ExtendedList.DistinteRiBa)
            AnagraficheTests.ShowList(distinte, host)
            ' Picks the index in the list's data source whose Id is the second list's. Single
            ' fails unless exactly one row matches.
            distinte.CurrencyManager.Position = Enumerable.Range(0, distinte.DataSource.Count).Single(Function(i) CInt(distinte.DataSource(i)("Id")) = idSeconda)
            ' The editor must open on a row other than the first, so it cannot show the right bank
            ' just because position 0 is the default.
            Assert.NotEqual(0, distinte.CurrencyManager.Position)
            Dim shown As Object = Nothing
            ' The user sees the list's bank and picks the other one, then saves.
            Dim user As New UserAtTheEditor(
                Sub(editor)
                    Dim cboBanca = CType(editor.Controls.Find("cboBanca", True).Single(), Janus.Windows.GridEX.EditControls.MultiColumnCombo)
                    ' Kept before the change, to prove the editor showed bank B of the row it was
                    ' opened on.
                    shown = cboBanca.Value
                    cboBanca.Value = bancaA("Id")
                    UserAtTheEditor.Click(editor, "cmdSave")
                End Sub)
            user.Run(Sub() distinte.Edit(distinte.CurrentRow, TemplateEditMode.Edit, True, True))
            Assert.Empty(user.Messages)
            Assert.Equal(CInt(bancaB("Id")), CInt(shown))
        End Using

        ' Read back from a new provider. Both lists point to bank A: the first list was never
        ' edited, and the second was changed by the editor.
        mDb.Open()
        Dim liste = GenericTools.DataProvider.CompanyDataSet.Tables("DistinteRiBa")
        Assert.Equal(CInt(bancaA("Id")), CInt(liste.Select("Id = " & idPrima).Single()("IdBanca")))
        Assert.Equal(CInt(bancaA("Id")), CInt(liste.Select("Id = " & idSeconda).Single()("IdBanca")))
    End Sub

    ''' <summary>
    ''' Builds a new FeaturesCollection on each call and looks the section up by its tag.
    ''' </summary>
    Private Shared Function SectionOf(tag As ExtendedList) As Feature
        Dim features As New FeaturesCollection()
        Return features(tag)
    End Function

End Class
