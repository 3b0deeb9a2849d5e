Imports Lanterex.Data
Imports Lanterex.Data.DataProvider

''' <summary>The main window's "Nuovo modello": a new item written as a template, named, and kept in Modelli.</summary>
Public Class NewTemplateTests

    <Fact>
    Public Sub NewTemplate_AsksItsNameAndSavesItInModelli()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   Ui.Inputs.Enqueue("Cliente tipo")
                   NewClient(s, "TPL1", "Cliente tipo Srl", AddressOf s.Main.cmdNewTemplate.InvokeOnClick)
                   Ui.Inputs.Clear()
               End Sub)

        Using dp = ReadBack(s)
            Dim modello = dp.GetData(DataKeys.Modelli).Cast(Of DataRowView)().Single(Function(r) CStr(r("Nome")) = "Cliente tipo")
            Assert.Equal(CInt(Lanterex.Features.ExtendedList.Anagrafiche), CInt(modello("TagFeature")))
            Assert.Equal("Cliente tipo Srl", dp.CompanyDataSet.Tables("Anagrafiche").Select("IdModello = " & CInt(modello("Id"))).Single()("RagioneSociale1"))
        End Using
    End Sub

    ''' <summary>A document list's relation filter (its contacts) stays out of the contacts' section shown after it.</summary>
    <Fact>
    Public Sub NewClient_AfterADocumentList_IsSaved()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   SectionTests.Choose(s, Lanterex.Features.ExtendedList.OrdiniClienti)
                   ' Nuovo past its licence check (ValidateLicenseOnEdit, which the licence stand-in fails).
                   NewClient(s, "CLI27", "Cliente nuovo Srl", Sub() Ui.Field(Of Lanterex.Features.Feature)(s.Main, "mCurrentFeature").Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True))
               End Sub)

        Using dp = ReadBack(s)
            Assert.Single(dp.CompanyDataSet.Tables("Anagrafiche").Select("Codice = 'CLI27' And IsCliente = True"))
        End Using
    End Sub

    ''' <summary>Anagrafiche chosen and a new item asked for: the user fills in a client and saves it.</summary>
    Private Shared Sub NewClient(ByVal s As ClientSession, ByVal codice As String, ByVal ragione As String, ByVal newItem As Action)
        SectionTests.Choose(s, Lanterex.Features.ExtendedList.Anagrafiche)
        Dim editor = Ui.Field(Of Form)(Ui.Field(Of Lanterex.Features.Feature)(s.Main, "mCurrentFeature"), "mDataForm")
        ' The editor is the user's: the timer that answers the program's dialogs leaves it alone.
        CType(GetType(Ui).GetField("mAnswered", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing), HashSet(Of Form)).Add(editor)
        ' The user fills in the new item and, once the editor is up, saves it (naming the template when asked): closed
        ' within Shown, the editor would not raise Shown at its next ShowDialog under Mono.
        Dim fill As EventHandler = Sub()
                                       CType(editor.Controls.Find("chkCliente", True).Single(), CheckBox).Checked = True
                                       editor.Controls.Find("editCodice", True).Single().Text = codice
                                       editor.Controls.Find("editRagione1", True).Single().Text = ragione
                                       editor.BeginInvoke(New MethodInvoker(AddressOf CType(editor.Controls.Find("tbStandard", True).Single(), Janus.Windows.UI.CommandBars.UICommandBar).CommandManager.Commands("cmdSave").InvokeOnClick))
                                   End Sub
        AddHandler editor.Shown, fill
        newItem()
        RemoveHandler editor.Shown, fill
    End Sub

    ''' <summary>The company's data read by a new provider.</summary>
    Private Shared Function ReadBack(ByVal s As ClientSession) As DataProvider
        ReadBack = New DataProvider(s.Folder)
        ReadBack.ActiveCompanyId = s.CompanyId
        ReadBack.LoadCompanyData()
    End Function

End Class
