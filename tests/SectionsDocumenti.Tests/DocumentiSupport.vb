Imports System.Reflection
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataForms
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>
''' The tables a document needs, entered once into the company as the user does in the Tables section: two VAT
''' rates, a warehouse, the sales and purchase warehouse reasons (set in the preferences), a customer, a supplier
''' and two articles with their VAT rate.
''' </summary>
Public Class DocumentData
    Public Shared Iva22, Iva10, Magazzino, CausaleVendita, CausaleAcquisto, Pagamento, Cliente, Fornitore, ArticoloA, ArticoloB As Integer

    Public Shared Sub Ensure()
        Dim dp = GenericTools.DataProvider
        If dp.GetData(DataKeys.CausaliIVA).Count > 0 Then
            Read()
            Exit Sub
        End If
        Add(DataKeys.CausaliIVA, New Object() {"Codice", "22", "Nome", "Iva 22%", "Aliquota", 0.22, "IsSplitPayment", False, "IsNonImponibile", False})
        Add(DataKeys.CausaliIVA, New Object() {"Codice", "10", "Nome", "Iva 10%", "Aliquota", 0.1, "IsSplitPayment", False, "IsNonImponibile", False})
        Add(DataKeys.Magazzini, New Object() {"Nome", "Sede"})
        Add(DataKeys.CausaliMagazzino, New Object() {"Codice", "VEN", "Nome", "Vendita", "Tipo", 2, "IsCarico", False})
        Add(DataKeys.CausaliMagazzino, New Object() {"Codice", "ACQ", "Nome", "Acquisto", "Tipo", 1, "IsCarico", True})
        ' Paid at once on the document date, one instalment (PeriodoPrimaRata 1, TipoPrimaRata 1: "Normale").
        Add(DataKeys.Pagamenti, New Object() {"Nome", "Rimessa diretta", "Rate", 1, "PeriodoPrimaRata", 1, "TipoPrimaRata", 1, "InizioScadenze", 0, "Periodicità", 0, "FineMese", False, "GiorniExtra", 0, "GiorniEsatti", False})
        GenericTools.UpdateCompany(DataKeys.CausaliIVA, DataKeys.Magazzini, DataKeys.CausaliMagazzino, DataKeys.Pagamenti)
        Read()
        Add(DataKeys.Anagrafiche, New Object() {"RagioneSociale1", "Rossi Mario srl", "IsCliente", True, "IsFornitore", False, "IsAttivo", True, "PartitaIVA", "01234567897"})
        Add(DataKeys.Anagrafiche, New Object() {"RagioneSociale1", "Bianchi forniture spa", "IsCliente", False, "IsFornitore", True, "IsAttivo", True})
        Add(DataKeys.Articoli, New Object() {"Codice", "A1", "Nome", "Vite", "IdCausaleIVA", Iva22, "Gestione", 1, "IsAttivo", True})
        Add(DataKeys.Articoli, New Object() {"Codice", "B2", "Nome", "Libro", "IdCausaleIVA", Iva10, "Gestione", 1, "IsAttivo", True})
        ' The customer's sales card, as the customer editor makes it: payment, no discount, no turnover yet.
        Add(DataKeys.SchedeClienti, New Object() {"IdAnagrafica", Id(DataKeys.Anagrafiche, "RagioneSociale1 = 'Rossi Mario srl'"), "IdPagamento", Pagamento, "Sconto", 0.0, "FatturatoAnnoCorrente", 0.0, "FattureAnnoCorrente", 0})
        Dim pref = GenericTools.Preferenze()
        pref.IdCausaleMagazzinoVendita = CausaleVendita
        pref.IdCausaleMagazzinoAcquisto = CausaleAcquisto
        pref.IdMagazzinoDocumenti = Magazzino
        GenericTools.UpdateCompany(DataKeys.Anagrafiche, DataKeys.SchedeClienti, DataKeys.Articoli, DataKeys.Preferenze)
        Read()
    End Sub

    Private Shared Sub Read()
        Iva22 = Id(DataKeys.CausaliIVA, "Codice = '22'")
        Iva10 = Id(DataKeys.CausaliIVA, "Codice = '10'")
        Magazzino = Id(DataKeys.Magazzini, "Nome = 'Sede'")
        CausaleVendita = Id(DataKeys.CausaliMagazzino, "Codice = 'VEN'")
        CausaleAcquisto = Id(DataKeys.CausaliMagazzino, "Codice = 'ACQ'")
        Pagamento = Id(DataKeys.Pagamenti, "Nome = 'Rimessa diretta'")
        Cliente = Id(DataKeys.Anagrafiche, "RagioneSociale1 = 'Rossi Mario srl'")
        Fornitore = Id(DataKeys.Anagrafiche, "RagioneSociale1 = 'Bianchi forniture spa'")
        ArticoloA = Id(DataKeys.Articoli, "Codice = 'A1'")
        ArticoloB = Id(DataKeys.Articoli, "Codice = 'B2'")
    End Sub

    Private Shared Sub Add(key As DataKeys, values() As Object)
        Dim r = GenericTools.DataProvider.GetData(key).AddNew()
        For i = 0 To values.Length - 1 Step 2
            r(CStr(values(i))) = values(i + 1)
        Next
        r.EndEdit()
    End Sub

    Private Shared Function Id(key As DataKeys, filter As String) As Integer
        Dim rows = GenericTools.DataProvider.GetData(key).Table.Select(filter)
        Return If(rows.Length = 0, 0, CInt(rows(0)("Id")))
    End Function
End Class

''' <summary>Reaches the editor's controls (Friend in the program) as the user sees them, and drives its modal form.</summary>
Public Module Ui
    Public Function Member(Of T)(target As Object, name As String) As T
        Dim flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim tp = target.GetType()
        While tp IsNot Nothing
            Dim p = tp.GetProperty(name, flags Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return CType(p.GetValue(target), T)
            Dim f = tp.GetField(name, flags Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return CType(f.GetValue(target), T)
            tp = tp.BaseType
        End While
        Throw New MissingMemberException(target.GetType().Name, name)
    End Function

    Public Function CallPrivate(target As Object, name As String, ParamArray args() As Object) As Object
        Dim m = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Return m.Invoke(target, args)
    End Function

    ''' <summary>The answer given to the message boxes the program asks (Yes, No or OK).</summary>
    Public Answer As DialogResult = DialogResult.Yes
    ''' <summary>The texts of the message boxes answered.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>What the user does in a dialog the editor opens (by the dialog's class name); other dialogs get Reply.</summary>
    Public ReadOnly Dialogs As New Dictionary(Of String, Action(Of Form))
    Private ReadOnly Handled As New HashSet(Of Form)
    Private DialogFailure As Exception

    ''' <summary>Answers a modal box or, for a dialog in Dialogs, runs the user's steps on it once (outside the tick).</summary>
    Private Sub Attend(f As Form)
        If Not f.Modal OrElse TypeOf f Is DataForm OrElse Handled.Contains(f) Then Exit Sub
        Dim steps As Action(Of Form) = Nothing
        If Dialogs.TryGetValue(f.GetType().Name, steps) Then
            Handled.Add(f)
            f.BeginInvoke(New Action(Sub()
                                         Try
                                             steps(f)
                                         Catch ex As Exception
                                             DialogFailure = ex
                                             f.Close()
                                         End Try
                                     End Sub))
        Else
            Reply(f)
        End If
    End Sub

    ''' <summary>Runs an action answering the message boxes it opens.</summary>
    Public Sub WithAnswers(action As Action)
        Answer = DialogResult.Yes
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                           Attend(f)
                                       Next
                                   End Sub
            timer.Start()
            action()
            timer.Stop()
        End Using
    End Sub

    ''' <summary>
    ''' Runs open (which shows the editor modally) and, once the editor is shown, the user's steps on it. Whatever
    ''' the steps throw is thrown here. Message boxes are answered with Answer; an editor the steps leave open is
    ''' closed as with Esc, answering No to saving.
    ''' </summary>
    Public Sub WithEditor(open As Action, steps As Action(Of DocumentoDataForm))
        Dim failure As Exception = Nothing
        Dim done As Boolean = False
        Answer = DialogResult.Yes
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        Attend(f)
                    Next
                    Dim form = Application.OpenForms.OfType(Of DocumentoDataForm)().FirstOrDefault(Function(f) f.Visible)
                    If Not done AndAlso form IsNot Nothing Then
                        done = True
                        ' Outside the tick, so the boxes the steps open are answered by the next ticks.
                        form.BeginInvoke(New Action(
                            Sub()
                                Try
                                    steps(form)
                                Catch ex As Exception
                                    failure = ex
                                End Try
                                If form.Visible Then
                                    Answer = DialogResult.No
                                    form.BeginInvoke(New Action(AddressOf form.Close))
                                End If
                            End Sub))
                    End If
                End Sub
            timer.Start()
            open()
            timer.Stop()
        End Using
        If failure Is Nothing Then failure = DialogFailure
        DialogFailure = Nothing
        If failure IsNot Nothing Then Throw New Exception("In the editor: " & failure.ToString(), failure)
    End Sub

    Private Sub Reply(box As Form)
        ' The text of Mono's message box, kept for the tests that look for a refusal.
        Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(box)))
        Dim buttons = AllControls(box).OfType(Of Button)().ToList()
        Dim b = buttons.FirstOrDefault(Function(x) x.DialogResult = Answer OrElse x.Text.Replace("&", "") = Answer.ToString())
        If b Is Nothing Then b = buttons.FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text.Replace("&", "") = "OK")
        If b IsNot Nothing Then b.PerformClick() Else box.Close()
    End Sub

    Public Function AllControls(c As Control) As IEnumerable(Of Control)
        Dim l As New List(Of Control)
        For Each ch As Control In c.Controls
            l.Add(ch)
            l.AddRange(AllControls(ch))
        Next
        Return l
    End Function
End Module
