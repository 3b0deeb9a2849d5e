Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>A table of Features/CustomTables.vb with its own editor: the VAT reasons (Causali IVA).</summary>
<Collection("Company database")>
Public Class CustomTablesTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>
    ''' Looks up the reason whose Codice matches through the provider's CausaliIVA view.
    ''' SingleOrDefault gives Nothing when no row has the code, which is what the delete and refusal
    ''' tests assert, and throws if two rows share it.
    ''' </summary>
    Private Shared Function Causale(codice As String) As DataRowView
        Return GenericTools.DataProvider.GetData(DataKeys.CausaliIVA).Cast(Of DataRowView)().SingleOrDefault(Function(r) CStr(r("Codice")) = codice)
    End Function

    ''' <summary>
    ''' Searches the form's whole control tree. Single fails the test unless exactly one
    ''' CausaleIVADataControl is hosted there.
    ''' </summary>
    Private Shared Function Editor(form As Form) As CausaleIVADataControl
        Return Ui.AllControls(form).OfType(Of CausaleIVADataControl)().Single()
    End Function

    <Fact>
    Public Sub AVatReasonIsAddedWithItsEditorReadBackAndDeleted()
        ' Each test starts from an opened company and reopens it after each editing step, so the
        ' assertions read what was saved rather than rows the editor left in memory.
        mDb.Open()
        Dim f = PagamentiTests.Sezione(ExtendedList.CausaliIVA)
        Using u As New Ui(
            Ui.On("CausaleIVADataForm", Sub(form)
                                            Dim c = Editor(form)
                                            Ui.Field(Of Control)(c, "editCodice").Text = "10R"
                                            Ui.Field(Of Control)(c, "editNome").Text = "Iva 10% ristrutturazioni"
                                            Ui.Field(Of Object)(c, "editAliquota").Value = 10D
                                            Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
                                        End Sub))
            ' Edit with no row opens the editor empty. The handler registered for
            ' CausaleIVADataForm fills it and clicks Save before control returns here.
            f.Edit(Nothing)
            ' An exception raised while a form or message was being handled is rethrown here, so
            ' it fails the test instead of being lost inside the dialog.
            If u.Error IsNot Nothing Then Throw u.Error
        End Using
        mDb.Open()
        Dim saved = Causale("10R")
        Assert.Equal("Iva 10% ristrutturazioni", saved("Nome"))
        ' CDbl lets the 10D typed in the editor be compared whatever numeric type the column hands
        ' back.
        Assert.Equal(10.0, CDbl(saved("Aliquota")))

        ' Edit > Elimina, confirmed.
        f = PagamentiTests.Sezione(ExtendedList.CausaliIVA)
        ' Moving the currency manager onto the 10R row makes it the CurrentRow passed to Edit.
        ' FindIndex would give -1 if the row were missing.
        f.CurrencyManager.Position = f.DataSource.Cast(Of DataRowView)().ToList().FindIndex(Function(r) CStr(r("Codice")) = "10R")
        Using u As New Ui(
            Ui.On("CausaleIVADataForm", Sub(form) Ui.Field(Of UICommand)(form, "cmdDelete").PerformClick()),
            Ui.Answer("Yes"))
            f.Edit(f.CurrentRow, Lanterex.TemplateEditMode.Edit, True, True)
            If u.Error IsNot Nothing Then Throw u.Error
            ' The delete asks for confirmation only once, and the message names the reason by its
            ' Nome, not its Codice.
            Assert.Equal("Confermi l'eliminazione dell'elemento 'Iva 10% ristrutturazioni'?", u.Seen.Single())
        End Using
        mDb.Open()
        Assert.Null(Causale("10R"))
    End Sub

    <Fact>
    Public Sub ANonTaxableReasonWithARateIsRefused()
        mDb.Open()
        Dim f = PagamentiTests.Sezione(ExtendedList.CausaliIVA)
        ' A non-taxable reason with a 22 rate takes four steps. Save is refused with a message
        ' answered OK, then the form is closed, and the unsaved-changes prompt is answered No, so
        ' nothing reaches the table.
        Using u As New Ui(
            Ui.On("CausaleIVADataForm", Sub(form)
                                            Dim c = Editor(form)
                                            Ui.Field(Of Control)(c, "editCodice").Text = "NI8"
                                            Ui.Field(Of Control)(c, "editNome").Text = "Non imponibile art. 8"
                                            Ui.Field(Of Object)(c, "chkNonImponibile").Checked = True
                                            Ui.Field(Of Object)(c, "editAliquota").Value = 22D
                                            Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
                                        End Sub),
            Ui.Answer("OK"),
            Ui.On("CausaleIVADataForm", Sub(form) form.Close()),
            Ui.Answer("No"))
            f.Edit(Nothing)
            If u.Error IsNot Nothing Then Throw u.Error
            ' The messages are expected in this order: the rule about a zero rate first, then the
            ' question raised by closing.
            Assert.Equal({"Una causale non imponibile deve avere aliquota pari a zero.", "Si desidera salvare le modifiche?"}, u.Seen)
        End Using
        mDb.Open()
        Assert.Null(Causale("NI8"))
    End Sub

End Class
