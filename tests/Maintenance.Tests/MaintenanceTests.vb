Imports Lanterex.Maintenance

''' <summary>
''' frmMain's operations as its user runs them: the form loads the companies of the data folder
''' named in DataConnection.xml, the user picks and clicks, the message boxes are answered.
''' </summary>
<Collection("frmMain")>
Public Class MaintenanceTests

    ''' <summary>
    ''' Runs the steps against a shown frmMain inside ui.Run. Application.DoEvents processes the
    ''' form's pending window messages before the steps touch its controls. Using disposes the form
    ''' whether the steps end or throw.
    ''' </summary>
    Private Shared Sub WithForm(ByVal ui As Ui, ByVal steps As Action(Of frmMain))
        ui.Run(Sub()
                   Using form As New frmMain()
                       form.Show()
                       Application.DoEvents()
                       steps(form)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' Adds one document whose Id is also its number, plus exactly one Righe line pointing to it.
    ''' The row counts of Documenti and Righe therefore move together in the tests.
    ''' </summary>
    Private Shared Sub AddDocument(ByVal c As Company, ByVal id As Integer, ByVal data As Date)
        c.Execute("INSERT INTO [Documenti] ([Id], [IdTipoDocumento], [NumeroParteNumerica], [Data]) VALUES (:p0, :p1, :p2, :p3)",
                  id, 2, id, data)
        c.Execute("INSERT INTO [Righe] ([IdDocumento], [Descrizione]) VALUES (:p0, :p1)", id, "Riga " & id)
    End Sub

    <Fact>
    Public Sub BackupOfACompanyRestoredAsANewCompanyGivesBackTheSameRows()
        Using c As New Company()
            ' The two documents fall in different years, so the backup carries rows from both.
            AddDocument(c, 1, New Date(2023, 3, 1))
            AddDocument(c, 2, New Date(2024, 5, 2))
            c.Execute("INSERT INTO [Articoli] ([Codice], [Nome], [CostoMedio]) VALUES (:p0, :p1, :p2)", "A1", "Vite", 1.25)
            ' A company keeps its print layouts in Print Projects; "Salva le stampe" is on.
            Directory.CreateDirectory(Path.Combine(c.Folder(c.Id), "Print Projects"))
            ' This file is read back from the restored company's folder at the end, showing that
            ' print layouts travel with the backup.
            File.WriteAllText(Path.Combine(c.Folder(c.Id), "Print Projects", "7.lst"), "layout 7")
            ' The folder is inside DataPath, so Company.Dispose deletes the backup along with
            ' everything else.
            Dim backupFolder = Path.Combine(c.DataPath, "Backup")
            Directory.CreateDirectory(backupFolder)
            ' The save folder the user chose last time, read back at load.
            File.WriteAllText(Path.Combine(Company.ProgramFolder, "SavePath.xml"),
                              "<?xml version=""1.0""?><Data><DataPath>" & backupFolder & "</DataPath></Data>")

            Dim ui As New Ui()
            Dim archive As String = Nothing
            Dim newId As Integer
            WithForm(ui, Sub(form)
                             ' The first company in the list is checked and selected before
                             ' saving.
                             Dim list = Ui.Ctl(Of CheckedListBox)(form, "clAziende")
                             list.SetItemChecked(0, True)
                             list.SelectedIndex = 0
                             Ui.Click(form, "btnSalva_Click")
                             ' Single fails the test unless the save left exactly one .bszip file
                             ' in the folder; that path then becomes the restore source.
                             archive = Directory.GetFiles(backupFolder, "*.bszip").Single()

                             Ui.Ctl(Of Janus.Windows.EditControls.UIRadioButton)(form, "rbRipristino").Checked = True
                             ' The restore source is set to the archive written just above.
                             Ui.SetField(form, "NomePercorsoRipristino", archive)
                             Ui.Click(form, "btnRipristino_Click")
                         End Sub)

            Assert.Contains("Salvataggio effettuato con successo.", ui.Messages)
            Assert.Contains("Ripristino effettuato con successo.", ui.Messages)
            Assert.StartsWith(c.Name & "_", Path.GetFileName(archive))
            Using dp As New Lanterex.Data.DataProvider(c.DataPath)
                Dim aziende = dp.GetData(Lanterex.Data.DataProvider.DataKeys.Aziende)
                ' DataView.Find searches on the Sort column, so sorting by Nome is what lets the
                ' restored company be found by name. A name that isn't found gives -1, and the
                ' indexing then throws.
                aziende.Sort = "Nome"
                newId = CInt(aziende(aziende.Find("[Nuova] " & c.Name))("Id"))
            End Using
            ' The restore made a new company rather than overwriting the original.
            Assert.NotEqual(c.Id, newId)
            For Each table In {"Documenti", "Righe", "Articoli"}
                ' Rows gives whole rows as text in Id order, Id column included. Equal lists
                ' therefore mean the new company holds the same Ids and values.
                Assert.Equal(c.Rows(table), c.Rows(table, newId))
            Next
            Assert.Equal(2, c.Rows("Documenti", newId).Count)
            Assert.Equal("layout 7", File.ReadAllText(Path.Combine(c.Folder(newId), "Print Projects", "7.lst")))
        End Using
    End Sub

    <Fact>
    Public Sub ArchivingAYearRemovesTheDocumentsBeforeItAndKeepsTheRest()
        Using c As New Company()
            ' The documents are dated in 2021, 2022 and 2023. The newest year makes 2022 the first
            ' year offered, and the oldest makes 2021 the last.
            AddDocument(c, 1, New Date(2021, 6, 30))
            AddDocument(c, 2, New Date(2022, 1, 1))
            AddDocument(c, 3, New Date(2023, 12, 31))

            Dim ui As New Ui()
            Dim years As New List(Of String)
            WithForm(ui, Sub(form)
                             Ui.Ctl(Of Janus.Windows.EditControls.UIRadioButton)(form, "rbArchivia").Checked = True
                             Dim anni = Ui.Ctl(Of Janus.Windows.EditControls.UIComboBox)(form, "cboAnni")
                             For i As Integer = 0 To anni.Items.Count - 1
                                 years.Add(anni.Items(i).Text)
                             Next
                             ' Only the documents; the other kinds have their own questions.
                             For Each chk In {"chkRegistrazioni", "chkMovimenti", "chkInventari", "chkScadenze", "chkDistinte", "chkF24", "chkAssegni"}
                                 Ui.Ctl(Of Janus.Windows.EditControls.UICheckBox)(form, chk).Checked = False
                             Next
                             ui.Answer(DialogResult.Yes, DialogResult.OK)
                             Ui.Click(form, "btnArchivia_Click")
                         End Sub)

            ' Years offered: from the year before the newest document down to the oldest one.
            Assert.Equal({"2022 e successivi", "2021 e successivi"}, years)
            ' The copy's name below shows the run archived everything before 2022. Only the 2021
            ' document goes, hence the count of one.
            Assert.Contains(ui.Messages, Function(m) m.Contains("1 documenti archiviati."))
            Dim left = c.Rows("Documenti")
            Assert.Equal(2, left.Count)
            ' Each row begins with its Id, so documents 2 and 3 are the ones left, in Id order.
            Assert.StartsWith("2|", left(0))
            Assert.StartsWith("3|", left(1))
            ' Each document had one line, so the 2021 document's line went with it.
            Assert.Equal(2, c.Rows("Righe").Count)
            ' The copy made before deleting still holds all three.
            Using dp As New Lanterex.Data.DataProvider(c.DataPath)
                Dim aziende = dp.GetData(Lanterex.Data.DataProvider.DataKeys.Aziende)
                aziende.Sort = "Nome"
                ' The copy is found by name; Rows with its Id then reads the copy's own database,
                ' which must still hold all three documents.
                Dim copyId = CInt(aziende(aziende.Find(c.Name & " - Copia pre 2022"))("Id"))
                Assert.Equal(3, c.Rows("Documenti", copyId).Count)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ACompanyWhoseDocumentsFallInOneYearOpensWithNoYearToArchive()
        Using c As New Company()
            ' The only document is in 2024, so no year before the newest one still has documents,
            ' and the list stays empty.
            AddDocument(c, 1, New Date(2024, 3, 1))

            Dim ui As New Ui()
            Dim years As Integer = -1
            WithForm(ui, Sub(form) years = Ui.Ctl(Of Janus.Windows.EditControls.UIComboBox)(form, "cboAnni").Items.Count)

            Assert.Equal(0, years)
            ' Nothing is recorded in ui.Messages while loading such a company.
            Assert.Empty(ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AverageCostIsTheWeightedMeanOfTheLoadsOnly()
        Using c As New Company()
            ' By IsCarico, 901 is a load cause and 902 an unload cause. Movement 1 uses the first
            ' and movement 2 the second, so journal rows on movement 2 are unloads.
            c.Execute("INSERT INTO [CausaliMagazzino] ([Id], [IsCarico], [Nome]) VALUES (:p0, :p1, :p2)", 901, True, "Carico")
            c.Execute("INSERT INTO [CausaliMagazzino] ([Id], [IsCarico], [Nome]) VALUES (:p0, :p1, :p2)", 902, False, "Scarico")
            c.Execute("INSERT INTO [Movimenti] ([Id], [IdCausaleMagazzino], [Data]) VALUES (:p0, :p1, :p2)", 1, 901, New Date(2024, 1, 10))
            c.Execute("INSERT INTO [Movimenti] ([Id], [IdCausaleMagazzino], [Data]) VALUES (:p0, :p1, :p2)", 2, 902, New Date(2024, 1, 11))
            ' Both articles start with a non-zero CostoMedio, so the values checked below are ones
            ' written by the operation.
            c.Execute("INSERT INTO [Articoli] ([Id], [Codice], [Nome], [CostoMedio]) VALUES (:p0, :p1, :p2, :p3)", 1, "A1", "Vite", 99.0)
            c.Execute("INSERT INTO [Articoli] ([Id], [Codice], [Nome], [CostoMedio]) VALUES (:p0, :p1, :p2, :p3)", 2, "A2", "Dado", 4.0)
            ' Article 1: loads of 10 at 5 and 30 at 7, an unload of 5 at 100 that does not count.
            c.Execute("INSERT INTO [GiornaleMagazzino] ([IdMovimento], [IdArticolo], [Quantità], [Prezzo]) VALUES (:p0, :p1, :p2, :p3)", 1, 1, 10.0, 5.0)
            c.Execute("INSERT INTO [GiornaleMagazzino] ([IdMovimento], [IdArticolo], [Quantità], [Prezzo]) VALUES (:p0, :p1, :p2, :p3)", 1, 1, 30.0, 7.0)
            ' If this unload counted, article 1 would get (50 + 210 + 500) / 45 ≈ 16.89 instead of
            ' 6.5.
            c.Execute("INSERT INTO [GiornaleMagazzino] ([IdMovimento], [IdArticolo], [Quantità], [Prezzo]) VALUES (:p0, :p1, :p2, :p3)", 2, 1, 5.0, 100.0)

            Dim ui As New Ui()
            WithForm(ui, Sub(form)
                             Ui.Ctl(Of Janus.Windows.EditControls.UIRadioButton)(form, "rbUtility").Checked = True
                             Ui.Ctl(Of CheckedListBox)(form, "clAziendeUtility").SetItemChecked(0, True)
                             Dim operazione = Ui.Ctl(Of Janus.Windows.EditControls.UIComboBox)(form, "cboOperazione")
                             ' The operation is chosen by its position in cboOperazione; the
                             ' completion message asserted below names the average-cost update.
                             operazione.SelectedIndex = 5
                             ' Article 2 has no loads: the user agrees to zero its cost.
                             ui.Answer(DialogResult.Yes)
                             Ui.Click(form, "btnUtility_Click")
                         End Sub)

            Assert.Contains("Aggiornamento Costo Medio completato.", ui.Messages)
            Dim costs As New Dictionary(Of Integer, Double)
            Using con = c.Open()
                Using r = New FenviRia.TurboDB.TurboDBCommand("SELECT Id, CostoMedio FROM Articoli", con).ExecuteReader()
                    While r.Read()
                        ' Keyed by article Id; Convert handles whatever numeric types the reader
                        ' returns.
                        costs(Convert.ToInt32(r(0))) = Convert.ToDouble(r(1))
                    End While
                End Using
            End Using
            ' (10 * 5 + 30 * 7) / 40
            Assert.Equal(6.5, costs(1), 6)
            ' Article 1 gets 50 + 210 = 260 over 40 units, which is 6.5. Article 2 had no journal
            ' rows and goes from 4 to 0 after the Yes answer. Both checks compare to six decimal
            ' places.
            Assert.Equal(0.0, costs(2), 6)
        End Using
    End Sub

    <Fact>
    Public Sub RestoreFromAFileThatIsNotAnArchiveIsRefusedAndChangesNothing()
        Using c As New Company()
            AddDocument(c, 1, New Date(2024, 2, 2))
            ' The file has the archive extension but not archive content, so only a check of the
            ' content can refuse it.
            Dim notAnArchive = Path.Combine(c.DataPath, "fattura.bszip")
            File.WriteAllText(notAnArchive, "<FatturaElettronica/> not an archive")
            ' The count is taken after the non-archive file was written. The same count afterwards
            ' means the refused restore added or removed no file under the data folder.
            Dim before = Directory.GetFiles(c.DataPath, "*", SearchOption.AllDirectories).Length

            Dim ui As New Ui()
            Dim refused As Exception = Nothing
            WithForm(ui, Sub(form)
                             Ui.Ctl(Of Janus.Windows.EditControls.UIRadioButton)(form, "rbRipristino").Checked = True
                             Ui.SetField(form, "NomePercorsoRipristino", notAnArchive)
                             ' Record.Exception catches anything the click throws instead of
                             ' failing the test there; the assertion below requires that nothing
                             ' was thrown.
                             refused = Record.Exception(Sub() Ui.Click(form, "btnRipristino_Click"))
                         End Sub)

            ' Shown as an error message, not thrown out of the click.
            Assert.Null(refused)
            ' The message names the file without its folder or extension.
            Assert.Contains("fattura is not a bszip archive.", ui.Messages)
            Assert.DoesNotContain("Ripristino effettuato con successo.", ui.Messages)
            Assert.Equal(before, Directory.GetFiles(c.DataPath, "*", SearchOption.AllDirectories).Length)
            Assert.Single(c.Rows("Documenti"))
        End Using
    End Sub

    <Fact>
    Public Sub RoundingTwiceAndThenUpdatingTheTurnoversInOneSessionSucceedEachTime()
        Using c As New Company()
            ' One registration whose amounts carry extra decimals: 100.004, 22.0009 and 122.0049.
            c.Execute("INSERT INTO [RegistrazioniContabili] ([Id], [Data]) VALUES (:p0, :p1)", 1, New Date(2024, 4, 1))
            c.Execute("INSERT INTO [CastellettoIVA] ([IdRegistrazioneContabile], [Imponibile], [Imposta], [Detraibile], [NonDetraibile]) VALUES (:p0, :p1, :p2, :p3, :p4)",
                      1, 100.004, 22.0009, 0.0, 0.0)
            c.Execute("INSERT INTO [RegistrazioniContabiliDettagli] ([IdRegistrazione], [Dare], [Avere]) VALUES (:p0, :p1, :p2)", 1, 122.0049, 0.0)
            c.Execute("INSERT INTO [Anagrafiche] ([Id], [Codice]) VALUES (:p0, :p1)", 1, "C1")

            Dim ui As New Ui()
            WithForm(ui, Sub(form)
                             Ui.Ctl(Of Janus.Windows.EditControls.UIRadioButton)(form, "rbUtility").Checked = True
                             Ui.Ctl(Of CheckedListBox)(form, "clAziendeUtility").SetItemChecked(0, True)
                             Dim operazione = Ui.Ctl(Of Janus.Windows.EditControls.UIComboBox)(form, "cboOperazione")
                             ' Operation 0 runs twice and then operation 2, all in one session on
                             ' the same form.
                             For Each index In {0, 0, 2}
                                 operazione.SelectedIndex = index
                                 Ui.Click(form, "btnUtility_Click")
                             Next
                         End Sub)

            ' Exactly three success messages are expected, one for each click, so none may be
            ' missing after the repeat.
            Assert.Equal(3, ui.Messages.Where(Function(m) m = "Aggiornamento archivi concluso con successo").Count())
            ' Rows turns each value into text joined by "|". After rounding, 100.004 reads 100 and
            ' 22.0009 reads 22, side by side in the row.
            Assert.Contains("|100|22|", c.Rows("CastellettoIVA").Single())
        End Using
    End Sub
End Class
