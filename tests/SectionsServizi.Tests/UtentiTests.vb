Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>Users and permissions: a user kept out of the accounting folder.</summary>
<Collection("Company database")>
Public Class UtentiTests

    ''' <summary>
    ''' The shared database of the "Company database" collection. xUnit builds it once and hands the
    ''' same instance to every test class in the collection, and the collection runs without
    ''' parallel tests, so each test sees what the earlier ones stored.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub AUserWithoutTheAccountingFolderLosesItsSections()
        mDb.Open()
        ' The Utenti section's feature. Its Edit opens the user editor as a modal window, so the
        ' Ui steps must be queued before Edit is called.
        Dim f = PagamentiTests.Sezione(ExtendedList.Utenti)
        ' Ui starts its timer here, and the timer ticks inside the modal loop that Edit enters.
        ' The single On step acts on UtenteDataForm once it is on top. Any other window still open
        ' afterwards is answered No or OK, or closed, and recorded as the Error.
        Using u As New Ui(
            Ui.On("UtenteDataForm", Sub(form)
                                        ' Single throws unless the form holds exactly one
                                        ' UtenteDataControl. Run catches the exception into
                                        ' u.Error, and the test rethrows it after Edit returns.
                                        Dim c = Ui.AllControls(form).OfType(Of UtenteDataControl)().Single()
                                        ' The password and its verification are equal, so the save
                                        ' passes the check that the other tests trip.
                                        Ui.Field(Of Control)(c, "editNome").Text = "Magazziniere"
                                        Ui.Field(Of Control)(c, "editPassword").Text = "scaffale"
                                        Ui.Field(Of Control)(c, "editVerifica").Text = "scaffale"
                                        Ui.Field(Of Object)(c, "cboLivello").SelectedValue = Lanterex.Enums.Utenti.Livello.User
                                        ' The access tree's nodes are keyed by the folder's number
                                        ' written as a string, which is why the enum is passed
                                        ' through CInt and then CStr.
                                        Dim tree = Ui.Field(Of TreeView)(c, "tvAccessi")
                                        ' The folder's box clicked twice: on (all its sections on), then off (all off).
                                        Dim contabilita = tree.Nodes(CStr(CInt(Lanterex.ApplicationFolders.Contabilità)))
                                        contabilita.Checked = True
                                        contabilita.Checked = False
                                        ' Save goes through the toolbar command. With only one
                                        ' step queued, any message box the save raised would be
                                        ' treated as left over, and the test would fail through
                                        ' u.Error.
                                        Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
                                    End Sub))
            ' Nothing opens the editor on a new user. The call returns only when the editor
            ' closes, after the queued step has run inside it.
            f.Edit(Nothing)
            ' A failure inside a step is caught on the message loop and stored rather than thrown.
            ' Rethrowing it here makes the test fail with its real cause.
            If u.Error IsNot Nothing Then Throw u.Error
        End Using

        ' Read back from the configuration database: the flag of each section, at its tag, as the main window reads it.
        mDb.Open()
        ' Reopened above so the provider reloads what the save stored. Single throws if the user
        ' is missing or was saved twice.
        Dim utente = GenericTools.DataProvider.GetData(DataKeys.Utenti).Cast(Of DataRowView)().Single(Function(r) CStr(r("Nome")) = "Magazziniere")
        ' One character per section, '0' or '1', at the index given by the section's numeric tag.
        ' The string must therefore be longer than the largest tag checked.
        Dim accessi = CStr(utente("Autorizzazioni"))
        Assert.Equal("scaffale", utente("Password"))
        ' These sections are expected off, cleared together by unchecking the folder.
        For Each tag In {ExtendedList.DistinteRiBa, ExtendedList.Assegni, ExtendedList.ModelliF24, ExtendedList.Scadenze, ExtendedList.ElencoClientiFornitori}
            Assert.Equal("0"c, accessi(CInt(tag)))
        Next
        ' These sections are expected to stay on, so unchecking the folder changed only its own
        ' sections.
        For Each tag In {ExtendedList.Clienti, ExtendedList.Statistiche, ExtendedList.Stampe, ExtendedList.MovimentiMerce}
            Assert.Equal("1"c, accessi(CInt(tag)))
        Next
    End Sub

    <Fact>
    Public Sub AUserWhosePasswordsDifferIsRefused()
        mDb.Open()
        Dim f = PagamentiTests.Sezione(ExtendedList.Utenti)
        ' The user count before the attempt, compared after a reload to show that the refused save
        ' added no row.
        Dim prima = f.DataSource.Count
        ' The refusal comes first, then the save prompt raised when the editor is closed. Any
        ' extra window would add an "unexpected:" entry to Seen and break this equality.
        Assert.Equal({"Password e password di verifica devono corrispondere.", "Si desidera salvare le modifiche?"},
                     MessagesOnSave(f, Nothing, Sub(c)
                                                    Ui.Field(Of Control)(c, "editNome").Text = "Contabile"
                                                    Ui.Field(Of Control)(c, "editPassword").Text = "partita"
                                                    Ui.Field(Of Control)(c, "editVerifica").Text = "partite"
                                                End Sub))
        mDb.Open()
        Assert.Equal(prima, GenericTools.DataProvider.GetData(DataKeys.Utenti).Count)
    End Sub

    <Fact>
    Public Sub AVerificationMistypedAfterTheNewPasswordReachedTheRowIsRefused()
        mDb.Open()
        ' This is the same refusal as in the test above, but here each typed field is pushed to
        ' the row and read back into every bound field after each keystroke.
        Assert.Equal({"Password e password di verifica devono corrispondere.", "Si desidera salvare le modifiche?"},
                     MessagesOnSave(PagamentiTests.Sezione(ExtendedList.Utenti), Nothing,
                                    Sub(c)
                                        ' A field typed reaches the row, whose value is then shown again in every field bound to it (on Windows the binding manager does it at once).
                                        Dim digita = Sub(campo As String, testo As String)
                                                         Ui.Field(Of Control)(c, campo).Text = testo
                                                         ' ReadValue sets each bound control from its data
                                                         ' source. This reproduces the refresh that the
                                                         ' Windows binding manager does at once.
                                                         For Each b As Binding In Ui.AllControls(c).SelectMany(Function(x) x.DataBindings.Cast(Of Binding)())
                                                             b.ReadValue()
                                                         Next
                                                     End Sub
                                        digita("editNome", "Cassiere")
                                        digita("editPassword", "partita")
                                        ' The verification is typed last, so the mismatch survives
                                        ' the reread of the bindings.
                                        digita("editVerifica", "partite")
                                    End Sub))
    End Sub

    <Fact>
    Public Sub TheOnlyAdministratorAmongOtherUsersKeepsItsLevel()
        mDb.Open()
        ' A second user at User level, so the administrator is the only one among other users.
        Dati.Aggiungi(DataKeys.Utenti, "Nome", "Cassiere", "Livello", CInt(Lanterex.Enums.Utenti.Livello.User))
        ' Writes the users table to the configuration database before the section is opened on it.
        GenericTools.DataProvider.UpdateConfig(DataKeys.Utenti)
        Dim f = PagamentiTests.Sezione(ExtendedList.Utenti)
        Assert.Equal({"Almeno un utente deve avere accesso a livello di Amministratore.", "Si desidera salvare le modifiche?"},
                     MessagesOnSave(f, f.CurrentRow, Sub(c) Ui.Field(Of Object)(c, "cboLivello").SelectedValue = CShort(Lanterex.Enums.Utenti.Livello.User)))
    End Sub

    ''' <summary>The messages shown when the user editor, opened on row (Nothing for a new user), is filled by fill and
    ''' saved, its refusal accepted, and the editor closed without saving.</summary>
    Private Shared Function MessagesOnSave(f As Feature, row As DataRowView, fill As Action(Of UtenteDataControl)) As List(Of String)
        ' The steps run in this order: fill and save; OK on the refusal; close the editor; No on
        ' the save prompt. Each step waits until its window is on top.
        Using u As New Ui(
            Ui.On("UtenteDataForm", Sub(form)
                                        fill(Ui.AllControls(form).OfType(Of UtenteDataControl)().Single())
                                        ' The save raises the message box that the next step
                                        ' answers with OK. Seen records that box's text.
                                        Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
                                    End Sub),
            Ui.Answer("OK"),
            Ui.On("UtenteDataForm", Sub(form) form.Close()),
            Ui.Answer("No"))
            ' Returns when the editor has closed after the No answer.
            f.Edit(row)
            If u.Error IsNot Nothing Then Throw u.Error
            ' Seen holds only message-box texts plus any "unexpected:"/"error:" entries. Dispose
            ' stops only the timer, so the list is still readable after the Using block.
            Return u.Seen
        End Using
    End Function

End Class
