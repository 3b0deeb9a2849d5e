Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms
Imports Lanterex.Forms.DataControls

''' <summary>The tables (Tabelle): a payment term with its payment method, added, saved, read back and deleted through their editors.</summary>
<Collection("Company database")>
Public Class TabelleTests

    ''' <summary>
    ''' The company database shared by the collection.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>
    ''' Object.Equals also compares types, so the value must have the field's type to match.
    ''' </summary>
    Private Shared Function Rows(view As DataView, field As String, value As Object) As List(Of DataRowView)
        Return view.Cast(Of DataRowView).Where(Function(r) Object.Equals(r(field), value)).ToList()
    End Function

    ''' <summary>Adds a payment method through its editor (Tabelle > Modalità di pagamento > Nuovo) and gives its Id.</summary>
    Private Function AddPaymentMethod(name As String) As Integer
        Using s As New Section(ExtendedList.ModalitàPagamento)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of ModalitàPagamentoDataControl)(f)
                          Ui.Field(Of EditBox)(c, "editNome").Text = name
                          Ui.Press(f, "cmdSave")
                      End Sub)
        End Using
        ' The method is read back after the section is closed, to get its Id.
        Return CInt(Rows(mDb.ReadBack(DataKeys.ModalitàPagamento), "Nome", name).Single()("Id"))
    End Function

    <Fact>
    Public Sub APaymentTermIsAddedWithItsEditorReadBackAndDeleted()
        mDb.Open()
        Dim bonifico = AddPaymentMethod("Bonifico bancario")
        Using s As New Section(ExtendedList.Pagamenti)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of PagamentoDataControl)(f)
                          Ui.Field(Of EditBox)(c, "editNome").Text = "Bonifico 30 gg"
                          ' The combo takes the payment method's Id.
                          Ui.Field(Of DataBoundCombo)(c, "cboModalità").SelectedValue = bonifico
                          ' 2 installments, the first falling due after 30 days.
                          Ui.Field(Of IntegerUpDown)(c, "editRate").Value = 2
                          Ui.Field(Of IntegerUpDown)(c, "editInizioScadenze").Value = 30
                          Ui.Press(f, "cmdSave")
                      End Sub)
            ' Single: the editor saved exactly one payment term with this name.
            Dim saved = Rows(mDb.ReadBack(DataKeys.Pagamenti), "Nome", "Bonifico 30 gg").Single()
            Assert.Equal(bonifico, CInt(saved("IdModalitàPagamento")))
            Assert.Equal(2, CInt(saved("Rate")))
            Assert.Equal(30, CInt(saved("InizioScadenze")))

            ' Edit > Elimina, confirmed.
            Ui.Answers.Enqueue(DialogResult.Yes)
            ' EditItem selects the term by name, and the step presses Elimina.
            s.EditItem("Nome", "Bonifico 30 gg", Sub(f) Ui.Press(f, "cmdDelete"))
            Assert.Empty(Rows(mDb.ReadBack(DataKeys.Pagamenti), "Nome", "Bonifico 30 gg"))
            ' After the delete, the section's list shows no rows.
            Assert.Equal(0, s.ListCount())
        End Using
    End Sub

    <Fact>
    Public Sub APaymentTermWithoutItsPaymentMethodIsRefused()
        mDb.Open()
        ' Cleared so the message check below only sees this test's messages.
        Ui.Messages.Clear()
        Using s As New Section(ExtendedList.Pagamenti)
            ' Salva without a payment method: refused, the editor stays open; then closed without saving.
            Ui.Answers.Enqueue(DialogResult.No)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of PagamentoDataControl)(f)
                          Ui.Field(Of EditBox)(c, "editNome").Text = "Senza modalità"
                          Ui.Press(f, "cmdSave")
                          ' A refused Salva leaves the editor open.
                          Assert.True(f.Visible)
                          f.Close()
                      End Sub)
            ' The required-value message is the one the refused Salva shows.
            Assert.Contains("E' necessario indicare un valore per questo elemento.", Ui.Messages)
            ' The refused term never reaches the list.
            Assert.Equal(0, s.ListCount())
        End Using
        Assert.Empty(Rows(mDb.ReadBack(DataKeys.Pagamenti), "Nome", "Senza modalità"))
    End Sub

    ''' <summary>Every section the main window's folders offer opens its list; the ones that add records open their editor on New.</summary>
    <Fact>
    Public Sub EverySectionOpensItsListAndItsEditor()
        mDb.Open()
        ' The program runs in the Italian culture (some editors build their dates from Italian text).
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("it-IT")
        ' The windows thread gets the culture set directly as well.
        Ui.Run(Sub() Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT"))
        Dim tags As New List(Of ExtendedList)
        ' The tags come from a fresh FeaturesCollection, keeping only features placed in a folder,
        ' not Nessuno.
        Ui.Run(Sub() tags.AddRange(New FeaturesCollection().Values.Cast(Of Feature)().Where(Function(f) f.ApplicationFolder <> Lanterex.ApplicationFolders.Nessuno).Select(Function(f) f.Tag)))
        ' A known folder section must be among them, so an empty tag list cannot pass.
        Assert.Contains(ExtendedList.CausaliPrimaNota, tags)
        Dim failed As New List(Of String)
        ' Distinct opens each tag once.
        For Each tag In tags.Distinct()
            ' Each failure is collected, so one broken section does not hide the others; all of
            ' them are reported by the final Assert.Empty.
            Try
                Using s As New Section(tag)
                    ' Reading the count makes the list load its rows.
                    s.ListCount()
                    ' Only sections that support Inserimento are asked for a new editor.
                    If s.Feature.Supports(SupportedCommands.Inserimento) Then
                        Dim editor As Form = Nothing
                        ' The No answers the close of the unsaved editor.
                        Ui.Answers.Enqueue(DialogResult.No)
                        s.NewItem(Sub(f)
                                      editor = f
                                      f.Close()
                                  End Sub)
                        ' A step that never ran means no editor opened.
                        If editor Is Nothing Then failed.Add(tag.ToString & ": no editor")
                    End If
                End Using
            Catch ex As Exception
                failed.Add(tag.ToString & ": " & ex.Message)
            End Try
            ' Unused answers and steps are cleared, so they cannot spill into the next section.
            Ui.Answers.Clear()
            Ui.EditorSteps.Clear()
        Next
        Assert.Empty(failed)
    End Sub

End Class
