Imports Lanterex.Data
Imports Lanterex.Data.DataProvider

''' <summary>The main window's "Nuovo modello": a new item written as a template, named, and kept in Modelli.</summary>
Public Class NewTemplateTests

    <Fact>
    Public Sub NewTemplate_AsksItsNameAndSavesItInModelli()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   SectionTests.Choose(s, Lanterex.Features.ExtendedList.Anagrafiche)
                   Dim editor = Ui.Field(Of Form)(Ui.Field(Of Lanterex.Features.Feature)(s.Main, "mCurrentFeature"), "mDataForm")
                   ' The editor is the user's: the timer that answers the program's dialogs leaves it alone.
                   CType(GetType(Ui).GetField("mAnswered", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing), HashSet(Of Form)).Add(editor)
                   ' The user fills in the new item and saves it, naming the template when asked.
                   Dim fill As EventHandler = Sub()
                                                  CType(editor.Controls.Find("chkCliente", True).Single(), Object).Checked = True
                                                  editor.Controls.Find("editCodice", True).Single().Text = "TPL1"
                                                  editor.Controls.Find("editRagione1", True).Single().Text = "Cliente tipo Srl"
                                                  CType(editor.Controls.Find("tbStandard", True).Single(), Janus.Windows.UI.CommandBars.UICommandBar).CommandManager.Commands("cmdSave").InvokeOnClick()
                                              End Sub
                   AddHandler editor.Shown, fill
                   Ui.Inputs.Enqueue("Cliente tipo")
                   s.Main.cmdNewTemplate.InvokeOnClick()
                   RemoveHandler editor.Shown, fill
                   Ui.Inputs.Clear()
               End Sub)

        ' Read back by a new provider.
        Using dp As New DataProvider(s.Folder)
            dp.ActiveCompanyId = s.CompanyId
            dp.LoadCompanyData()
            Dim modello = dp.GetData(DataKeys.Modelli).Cast(Of DataRowView)().Single(Function(r) CStr(r("Nome")) = "Cliente tipo")
            Assert.Equal(CInt(Lanterex.Features.ExtendedList.Anagrafiche), CInt(modello("TagFeature")))
            Assert.Equal("Cliente tipo Srl", dp.CompanyDataSet.Tables("Anagrafiche").Select("IdModello = " & CInt(modello("Id"))).Single()("RagioneSociale1"))
        End Using
    End Sub

End Class
