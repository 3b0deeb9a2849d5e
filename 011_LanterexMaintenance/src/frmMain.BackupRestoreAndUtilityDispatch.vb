' Backs up and restores a company's data folder through a zip archive, and runs maintenance
' utilities on a selected company. A backup copies the company folder into a Temp folder under the
' database path. It then adds the database files, print projects and electronic-invoice files to
' the shared archive field, plus an Azienda.txt holding the company name and the program's
' major.minor version. A restore extracts the chosen zip into the application's Temp folder and
' tags electronic-invoice files with a suffix by entry type. After checking the stored version,
' PutFilesAzienda empties the target company folder and copies each file into place.
Imports System.Text
Imports System.IO
Imports System.Xml
Imports FenviRia.TurboDB

Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

#Region "Routines private"

  ''' <summary>
  ''' Writes Azienda.txt in the application's Temp folder: line one is the first checked company
  ''' name, line two the version as major.minor, e.g. "3.12". Ripristina reads line two for its
  ''' version check and PutFilesAzienda reads line one to name a new company, so the line order must
  ''' stay as is. CheckDir runs first because StreamWriter cannot create a missing folder.
  ''' </summary>
  Private Sub WriteFileAzienda()

    Dim swFile As StreamWriter
    CheckDir()
    swFile = New StreamWriter(Path.Combine(My.Application.Info.DirectoryPath, "Temp\Azienda.txt"))
    swFile.WriteLine(clAziende.CheckedItems(0))
    swFile.WriteLine(My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor)
    swFile.Close()

  End Sub

  ''' <summary>
  ''' In Read mode it returns the folder stored in SavePath.xml and also copies it into
  ''' NomePercorso. This happens only when the file exists and the folder is still on disk;
  ''' otherwise it returns an empty string. In Write mode it replaces the file with the current
  ''' edtPath text and returns an empty string.
  ''' </summary>
  Private Function SavePath(ByVal tSaveRead As SaveRead) As String

    Dim FilePath As String = Path.Combine(My.Application.Info.DirectoryPath, "SavePath.xml")
    Dim d As New Xml.XmlDocument
    If tSaveRead = SaveRead.Read Then
      If System.IO.File.Exists(FilePath) Then
        d.Load(FilePath)
        Dim Nodo As XmlNode
        ' Data is the root element, so its InnerText is the text of its only child, DataPath, as
        ' written by the Write branch.
        Nodo = d.SelectSingleNode("Data")
        If System.IO.Directory.Exists(Nodo.InnerText) Then
          NomePercorso = Nodo.InnerText
          Return Nodo.InnerText
        Else
          Return String.Empty
        End If
      Else
        Return String.Empty
      End If

    Else
      ' File.Delete does not fail when the file is missing, so the first save works as well.
      IO.File.Delete(FilePath)
      Dim w As XmlTextWriter
      w = New XmlTextWriter(FilePath, Encoding.UTF8)
      w.Formatting = Formatting.Indented
      w.Indentation = 2
      w.WriteStartDocument()
      w.WriteStartElement("Data")
      w.WriteElementString("DataPath", edtPath.Text)
      w.WriteEndElement()
      w.WriteEndDocument()

      w.Close()
      Return String.Empty
    End If
  End Function

  ''' <summary>
  ''' Creates the application's Temp folder when missing; both WriteFileAzienda and the restore
  ''' extraction depend on it existing.
  ''' </summary>
  Private Sub CheckDir()

    If Directory.Exists(Path.Combine(My.Application.Info.DirectoryPath, "Temp")) = False Then
      Directory.CreateDirectory(Path.Combine(My.Application.Info.DirectoryPath, "Temp"))
    End If

  End Sub

  ''' <summary>
  ''' Fills the archive with the company whose id is IdAzienda. The company folder's top-level files
  ''' are first copied into a Temp folder under the database path, not the application's Temp
  ''' folder, and the database files are added from that copy. Print projects and invoices are added
  ''' straight from the company folder. PB advances one step per copied file, whether or not the
  ''' file was added.
  ''' </summary>
  Private Sub AddFile()

    My.Computer.FileSystem.CopyDirectory(Path.Combine(DataProvider.DatabasePath, IdAzienda.ToString), Path.Combine(DataProvider.DatabasePath, "Temp"))
    FilesName = Directory.GetFiles(Path.Combine(DataProvider.DatabasePath, "Temp"))
    PB.Visible = True
    PB.Value = 0
    PB.Maximum = FilesName.Length
    lblStatusSalvataggio.Visible = True
    Application.DoEvents()
    Dim sFile As String
    For Each sFile In FilesName
      ' IndexOf matches the text anywhere in the full path, not only as the file extension, and a
      ' "?" in it is a plain character.
      If sFile.IndexOf(".dat") > 0 OrElse sFile.IndexOf(".rel") > 0 OrElse _
          sFile.IndexOf(".mmo") > 0 OrElse sFile.IndexOf(".blb") > 0 OrElse _
          sFile.IndexOf(".ind") > 0 OrElse sFile.IndexOf(".id") > 0 _
          OrElse sFile.IndexOf(".inr") > 0 OrElse sFile.IndexOf(".in?") > 0 _
          OrElse sFile.IndexOf(".tdbd") > 0 Then
        ' A file the archive already holds (CheckFileExists not -1) is not added a second time.
        If archive.CheckFileExists(sFile) = -1 Then
          archive.Add(sFile)
        End If

      End If
      PB.Value += 1
    Next

    ' Azienda.txt is the file WriteFileAzienda writes. The exception is raised when
    ' CheckFileExists finds it already in the archive; otherwise it is added once.
    If archive.CheckFileExists(Path.Combine(My.Application.Info.DirectoryPath, "Temp\Azienda.txt")) <> -1 Then
      Throw New Exception("Impossibile trovare il file Aziende.txt")
    End If
    archive.Add(Path.Combine(My.Application.Info.DirectoryPath, "Temp\Azienda.txt"))

    ' Print Projects is read without an existence check, so with chkPrints checked a missing
    ' folder makes GetFiles throw DirectoryNotFoundException.
    If chkPrints.Checked Then
      FilesName = Directory.GetFiles(Path.Combine(DataProvider.DatabasePath, IdAzienda.ToString() & "\Print Projects"))
      For Each sFile In FilesName
        archive.Add(sFile)
      Next
    End If

    ' Each of the three invoice folders is read one level deep, only when present, and its files
    ' are added without the duplicate check. On restore they are placed by the entry's
    ' SourceFileType, not by path.
    Dim pathFatture As String = Path.Combine(DataProvider.DatabasePath, IdAzienda.ToString() & "\FattureElettroniche")
    If Directory.Exists(pathFatture) Then
      FilesName = Directory.GetFiles(pathFatture)
      For Each sFile In FilesName
        archive.Add(sFile)
      Next
    End If

    Dim pathFornitori As String = Path.Combine(DataProvider.DatabasePath, IdAzienda.ToString() & "\FattureElettroniche\Fornitori")
    If Directory.Exists(pathFornitori) Then
      FilesName = Directory.GetFiles(pathFornitori)
      For Each sFile In FilesName
        archive.Add(sFile)
      Next
    End If

    Dim pathAllegati As String = Path.Combine(DataProvider.DatabasePath, IdAzienda.ToString() & "\FattureElettroniche\Fornitori\Allegati")
    If Directory.Exists(pathAllegati) Then
      FilesName = Directory.GetFiles(pathAllegati)
      For Each sFile In FilesName
        archive.Add(sFile)
      Next
    End If

  End Sub

  ''' <summary>
  ''' Checks the restore inputs before calling Ripristina. A target company is required only in
  ''' Seleziona mode, a zip path in every mode, and replacing an existing company asks for
  ''' confirmation first.
  ''' </summary>
  Private Sub btnRipristino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRipristino.Click

    If cboRipristino.SelectedValue = TipoRipristino.Seleziona AndAlso clAziendeRipristino.CheckedItems.Count = 0 Then
      MessageBox.Show("E' necessario indicare l'azieda da sostituire.", _
          "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Exit Sub
    End If

    If NomePercorsoRipristino = "" Then
      MessageBox.Show("E' necessario indicare il percorso del file da ripristinare.", _
          "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Exit Sub
    End If

    If cboRipristino.SelectedValue = TipoRipristino.Seleziona Then
      Beep()
      If MessageBox.Show("L'azienda selezionata verrà cancellata e sostituita con" & " quella da ripristinare. Si vuole procedere?", "Attenzione", _
                     MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
        Exit Sub
      End If
    End If

    Ripristina()

  End Sub

  ''' <summary>
  ''' Extracts a zip backup into the application's Temp folder, then hands over to PutFilesAzienda
  ''' to move the files into the company folder. The Finally runs KillAll on every path, including
  ''' the early exit when the user refuses a backup from a newer version.
  ''' </summary>
  Private Sub Ripristina()

    Dim dir As String
    Dim count As Integer
    Dim entry As ZipEntry
    Dim suffix As String
    Dim line As String
    Dim message As String

    ' Closes the archive left open by an earlier backup or restore before the field is replaced.
    If archive IsNot Nothing Then
      archive.Close()
    End If

    Me.Cursor = Cursors.WaitCursor
    dir = Path.Combine(My.Application.Info.DirectoryPath, "Temp")
    Try
      ' Opened inside the Try, so a file that is not an archive is shown by the Catch, which
      ' also resets the wait cursor.
      archive = New ZipFile(NomePercorsoRipristino)
      CheckDir()

      lblStatus.Visible = True
      Application.DoEvents()
      ' The loop below finds each extracted file directly in dir by Path.GetFileName of its entry
      ' name.
      archive.ExtractAll(dir)

      ' Electronic-invoice entries get a copy named with a suffix for their type; e.g.
      ' fattura1.xml from an FE_Clienti entry is copied to fattura1.xml_FE_clienti.
      ' PutFilesAzienda uses the suffix to choose the destination subfolder and strips it again.
      ' Other entries are left as extracted.
      For count = 0 To archive.Entries.Count - 1
        suffix = String.Empty
        entry = archive.Entries(count)
        If entry.SourceFileType = ZipSourceFileType.Allegato_Fornitori Then
          suffix = "_FE_allegati"
        ElseIf entry.SourceFileType = ZipSourceFileType.FE_Fornitori Then
          suffix = "_FE_fornitori"
        ElseIf entry.SourceFileType = ZipSourceFileType.FE_Clienti Then
          suffix = "_FE_clienti"
        End If
        If Not String.IsNullOrEmpty(suffix) Then
          File.Copy(Path.Combine(dir, Path.GetFileName(entry.Name)), Path.Combine(dir, Path.GetFileName(entry.Name)) & suffix)
        End If
      Next
      ' Any failure in reading or parsing the version is swallowed by the inner Catch and the
      ' restore goes on. Examples are a missing Azienda.txt, or text without a dot, where
      ' Substring gets a length of -1.
      Try
        Dim st As System.IO.StreamReader
        st = New System.IO.StreamReader(Path.Combine(My.Application.Info.DirectoryPath, "Temp\Azienda.txt"))
        st.ReadLine()
        line = st.ReadLine()
        Dim major, minor As Integer
        If line IsNot Nothing Then
          ' The text before and after the first dot gives the two parts; e.g. "3.12" gives major 3
          ' and minor 12.
          major = CInt(line.Substring(0, line.IndexOf(".")))
          minor = CInt(line.Substring(line.IndexOf(".") + 1))
        End If
        Dim ver As New Version(major, minor)
        st.Close()

        If line IsNot Nothing AndAlso My.Application.Info.Version < ver Then
          If MessageBox.Show("Si sta cercando di ripristinare un salvataggio fatto con una versione di Lanterex più aggiornata, rispetto a quella che si sta utilizzando. Questo potrebbe causare dei problemi. Si vuole proseguire comunque?", "Attenzione", MessageBoxButtons.YesNo) = DialogResult.No Then
            Me.Cursor = Cursors.Default
            PBRipristino.Visible = False
            lblStatus.Visible = False
            Exit Sub
          End If
        End If
      Catch ex As Exception
      End Try
      ' Reached when the backup's version is not newer or the user chose to continue.
      PutFilesAzienda()

      Me.Cursor = Cursors.Default
      PBRipristino.Visible = False
      lblStatus.Visible = False

      MessageBox.Show("Ripristino effettuato con successo.", "Ripristino", MessageBoxButtons.OK, MessageBoxIcon.Information)

    Catch ex As Exception

      Me.Cursor = Cursors.Default
      ' m_TablePassword is removed from the exception text before it is shown, so the table
      ' password does not appear in the dialog.
      If ex.Message.Contains(m_TablePassword) Then
        message = ex.Message.Replace(m_TablePassword, "")
      Else
        message = ex.Message
      End If
      MessageBox.Show(message, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)

    Finally
      KillAll()
    End Try

  End Sub

  ''' <summary>
  ''' Empties the target company folder and fills it from the files extracted into the application's
  ''' Temp folder. It then runs DoMaintenanceComplete on that company and clears the
  ''' remembered-company flag for users. Only top-level files are deleted; subfolders such as Print
  ''' Projects and FattureElettroniche keep their files, and copies into them overwrite.
  ''' </summary>
  Private Sub PutFilesAzienda()
    Dim FilesName() As String
    Dim sFile As String
    Dim Azienda As String = ""
    Dim idazien As String = Nothing
    Dim tabAziende As DataView
    Dim i As Integer
    Dim sw As StreamReader


    If cboRipristino.SelectedValue = TipoRipristino.Nuova Then

      Dim nom As String
      sw = New StreamReader(Path.Combine(My.Application.Info.DirectoryPath, "Temp\Azienda.txt"))
      ' A new company is named "[Nuova] " plus the first line of Azienda.txt, cut to 60
      ' characters; e.g. a 58-character name gives 66 characters, trimmed to the first 60.
      nom = "[Nuova] " & sw.ReadLine()
      If nom.Length > 60 Then
        nom = nom.Substring(0, 60)
      End If
      sw.Close()

      idazien = DataProvider.NewCompany(nom)
      Azienda = Path.Combine(DataProvider.DatabasePath, idazien)
    ElseIf cboRipristino.SelectedValue = TipoRipristino.Seleziona Then

      ' When the checked name is not found in mAziende, Azienda stays empty and Directory.GetFiles
      ' below throws, ending the restore in Ripristina's Catch.
      i = mAziende.Find(clAziendeRipristino.CheckedItems(0))
      If i <> -1 Then
        idazien = mAziende.Item(i)("Id")
        Azienda = Path.Combine(DataProvider.DatabasePath, idazien)
      End If
    End If
    FilesName = Directory.GetFiles(Azienda)
    lblStatus.Text = "Eliminazione in corso..."
    Application.DoEvents()
    PBRipristino.Value = 0
    PBRipristino.Maximum = FilesName.Length
    For Each sFile In FilesName
      File.Delete(sFile)
      PBRipristino.Value += 1
    Next
    FilesName = Directory.GetFiles(Path.Combine(My.Application.Info.DirectoryPath, "Temp"))
    PBRipristino.Value = 0
    PBRipristino.Maximum = FilesName.Length
    lblStatus.Text = "Copia file in corso..."
    Application.DoEvents()
    For Each sFile In FilesName
      ' Branch order matters. Print files go to Print Projects unless they carry the attachment
      ' suffix. Database files go to the company root, where the earlier delete leaves no name
      ' clash for the non-overwriting copy. Suffixed invoice files go to their subfolder. The
      ' extracted originals of suffixed files match no branch unless their name contains one of
      ' the tested texts.
      If (sFile.IndexOf(".lbl") > 0 OrElse sFile.IndexOf(".lst") > 0 OrElse sFile.IndexOf(".doc") > 0) AndAlso sFile.IndexOf("_FE_allegati") < 0 Then
        If File.Exists(Azienda & "\Print Projects\" & Path.GetFileName(sFile)) Then
          File.Delete(Azienda & "\Print Projects\" & Path.GetFileName(sFile))
        End If
        My.Computer.FileSystem.CopyFile(sFile, Azienda & "\Print Projects\" & Path.GetFileName(sFile), True)
      ElseIf sFile.IndexOf(".dat") > 0 OrElse sFile.IndexOf(".rel") > 0 OrElse sFile.IndexOf(".mmo") > 0 OrElse sFile.IndexOf(".blb") > 0 OrElse sFile.IndexOf(".ind") > 0 OrElse sFile.IndexOf(".id") > 0 OrElse sFile.IndexOf(".inr") > 0 OrElse sFile.IndexOf(".in?") > 0 OrElse sFile.IndexOf(".tdbd") > 0 Then
        My.Computer.FileSystem.CopyFile(sFile, Azienda & "\" & Path.GetFileName(sFile))
      ElseIf sFile.IndexOf("_FE_allegati") > 0 Then
        ' The suffix is cut at its last occurrence, e.g. Temp\fattura1.xml_FE_allegati becomes
        ' fattura1.xml under FattureElettroniche\Fornitori\Allegati. Path.Combine keeps the
        ' leading backslash, so the result is appended to Azienda as plain text.
        Dim pathAllegati As String = Azienda & Path.Combine("\FattureElettroniche\Fornitori\Allegati", Path.GetFileName(sFile.Substring(0, sFile.LastIndexOf("_FE_allegati"))))
        My.Computer.FileSystem.CopyFile(sFile, pathAllegati, True)
      ElseIf sFile.IndexOf("_FE_fornitori") > 0 Then
        Dim pathFornitori As String = Azienda & Path.Combine("\FattureElettroniche\Fornitori", Path.GetFileName(sFile.Substring(0, sFile.LastIndexOf("_FE_fornitori"))))
        My.Computer.FileSystem.CopyFile(sFile, pathFornitori, True)
      ElseIf sFile.IndexOf("_FE_clienti") > 0 Then
        Dim pathClienti As String = Azienda & Path.Combine("\FattureElettroniche", Path.GetFileName(sFile.Substring(0, sFile.LastIndexOf("_FE_clienti"))))
        My.Computer.FileSystem.CopyFile(sFile, pathClienti, True)
      End If

      PBRipristino.Value += 1
    Next

    KillAll()

    ' idazien is Nothing only when the Seleziona lookup failed, and in that case GetFiles has
    ' already thrown.
    DataProvider.DoMaintenanceComplete(idazien, False)
    tabAziende = DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Utenti)
    ' Each user row with isricordaazienda True is set to False; DBNull values are skipped, since
    ' comparing DBNull with True raises an InvalidCastException. UpdateConfig then saves the
    ' Utenti table.
    For Each row As DataRowView In tabAziende
      If row("isricordaazienda") IsNot System.DBNull.Value Then
        If row("isricordaazienda") = True Then
          row("isricordaazienda") = False
        End If
      End If
    Next
    DataProvider.UpdateConfig(Lanterex.Data.DataProvider.DataKeys.Utenti)

  End Sub

#End Region

#Region "Combobox"

  ''' <summary>
  ''' The dialog opens at the last chosen path, and the chosen file becomes NomePercorsoRipristino,
  ''' the value btnRipristino_Click checks for emptiness.
  ''' </summary>
  Private Sub btnSfogliaRipristino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaRipristino.Click

    dlgOpenFile.InitialDirectory = NomePercorsoRipristino
    If dlgOpenFile.ShowDialog = DialogResult.OK Then
      edtPathRipristino.Text = dlgOpenFile.FileName
      NomePercorsoRipristino = dlgOpenFile.FileName
    End If

  End Sub

  ''' <summary>
  ''' Keeps at most one company checked. ItemCheck fires before the clicked item changes, so the
  ''' loop clears each item checked so far and the click then applies its new state. The handler is
  ''' removed around SetItemChecked because that call raises ItemCheck again.
  ''' </summary>
  Private Sub clAziendeRipristino_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clAziendeRipristino.ItemCheck

    Dim i As Integer
    For i = 0 To clAziendeRipristino.Items.Count - 1
      If clAziendeRipristino.GetItemChecked(i) = True Then
        RemoveHandler clAziendeRipristino.ItemCheck, AddressOf clAziendeRipristino_ItemCheck
        clAziendeRipristino.SetItemChecked(i, False)
        AddHandler clAziendeRipristino.ItemCheck, AddressOf clAziendeRipristino_ItemCheck
      End If
    Next

  End Sub


  ''' <summary>
  ''' Same single-check rule for the utility company list, which btnUtility_Click reads through item
  ''' 0 of CheckedItems.
  ''' </summary>
  Private Sub clAziendeUtility_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clAziendeUtility.ItemCheck

    Dim i As Integer
    For i = 0 To clAziendeUtility.Items.Count - 1
      If clAziendeUtility.GetItemChecked(i) = True Then
        RemoveHandler clAziendeUtility.ItemCheck, AddressOf clAziendeUtility_ItemCheck
        clAziendeUtility.SetItemChecked(i, False)
        AddHandler clAziendeUtility.ItemCheck, AddressOf clAziendeUtility_ItemCheck
      End If
    Next

  End Sub

  ''' <summary>
  ''' The company list is enabled only in Seleziona mode, the only mode in which PutFilesAzienda
  ''' reads its checked item.
  ''' </summary>
  Private Sub cboRipristino_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRipristino.SelectedValueChanged

    If cboRipristino.SelectedValue = TipoRipristino.Nuova Then
      clAziendeRipristino.Enabled = False
      lblTipoRipristino.Text = "Verrà creata una nuova azienda."
    ElseIf cboRipristino.SelectedValue = TipoRipristino.Seleziona Then
      clAziendeRipristino.Enabled = True
      lblTipoRipristino.Text = "Selezionare un'azienda. Questa verrà sostituita dall'azienda da ripristinare."
    End If

  End Sub

  ''' <summary>
  ''' Runs the operation chosen in cboOperazione on the checked company after showing the Utility
  ''' resource text. Most operations load the company with LoadAzienda and run their routine only
  ''' when it returns True; an unknown value only beeps.
  ''' </summary>
  Private Sub btnUtility_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUtility.Click

    Dim SelectedOperation As Object

    If clAziendeUtility.CheckedItems.Count = 0 Then
      MessageBox.Show("Selezionare prima l'azienda", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Information)
      Exit Sub
    End If

    MessageBox.Show(My.Resources.Utility, "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Information)
    SelectedOperation = cboOperazione.SelectedValue
    If SelectedOperation = Operazioni.decimali Then

      Cursor.Current = Cursors.WaitCursor
      If LoadAzienda(False, True) Then
        DoConversion()
      End If
      Cursor.Current = Cursors.Default

    ElseIf SelectedOperation = Operazioni.vincoli Then
      Try
        Cursor.Current = Cursors.WaitCursor
        ' For vincoli, LoadAzienda(True, True) returning True is reported as no constraint error
        ' having been resolved.
        If LoadAzienda(True, True) Then
          MessageBox.Show("Nessun errore sui vincoli risolto. L'azienda è corretta", "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

      Cursor.Current = Cursors.Default

      Catch ex As Exception
        Cursor.Current = Cursors.Default
        MessageBox.Show("Errore durante la manutenzione degli archivi.", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try

    ElseIf SelectedOperation = Operazioni.fatturati Then
      Cursor.Current = Cursors.WaitCursor
      If LoadAzienda(False, True) Then
        DoFatturati()
      End If
      Cursor.Current = Cursors.Default
    ElseIf SelectedOperation = Operazioni.compatta Then
      Cursor.Current = Cursors.WaitCursor

      ' Compatta repairs the company database and runs DoMaintenanceComplete before opening a
      ' TurboDB connection to Company.tdbd in the company folder and compressing it.
      ' PasswordNeeded is attached before Open so the connection's password request is handled.
      Dim tConn As New TurboDBConnection
      Dim idAzien As Integer
      ' The folder id comes from the mAziende row matching the checked name. This lookup runs
      ' before the Try, so a failure here is not caught by it.
      idAzien = mAziende.Item(mAziende.Find(clAziendeUtility.CheckedItems.Item(0)))("id")
      tConn.ConnectionString = "Datasource=" & Path.Combine(Path.Combine(DataProvider.DatabasePath, idAzien), "Company.tdbd") & ";" & "Exclusive=False"
      AddHandler tConn.PasswordNeeded, AddressOf PasswordNeeded

      Try
        Dim m As New Lanterex.Data.Maintenance(Me.DataProvider)
        Dim RelationsOK As Boolean = m.RepairCompanyDatabase(idAzien)
        DataProvider.DoMaintenanceComplete(idAzien, False)

        tConn.Open()
        tConn.CompressDatabase()
        tConn.Close()

        Dim relationOKvero As Boolean
        relationOKvero = LoadAzienda(True, False)

        Dim sb As New StringBuilder
        sb.AppendLine("Operazione conclusa con successo")

        ' The summary lists repairs only when they happened. RepairCompanyDatabase returning True
        ' adds the structural line, and LoadAzienda(True, False) returning False adds the
        ' constraint line.
        If RelationsOK Then
          sb.AppendLine("- Risolti problemi strutturali.")
        End If

        If relationOKvero = False Then
          sb.AppendLine("- Risolto errore sui vincoli tra tabelle")
        End If

        sb.AppendLine("- Database aggiornato all'ultima versione")
        sb.AppendLine("- Eseguita compressione e ottimizzazione dati")

        MessageBox.Show(sb.ToString, "Operazione eseguita", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)

      Catch ex As Exception
        Cursor.Current = Cursors.Default
        MessageBox.Show("Errore durante la manutenzione degli archivi.", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try

      Cursor.Current = Cursors.Default
    ElseIf SelectedOperation = Operazioni.giacenze Then
      Cursor.Current = Cursors.WaitCursor

      Try
        ' Giacenze first clones the company through CopiaAzienda and deletes stock only when the
        ' clone succeeded.
        If CopiaAzienda(clAziendeUtility.CheckedItems.Item(0)) Then
          DeleteGiacenze()
        End If
      Catch ex As Exception
        Cursor.Current = Cursors.Default
        MessageBox.Show("Errore durante l'azzeramento delle giacenze.", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)

      End Try
      Cursor.Current = Cursors.Default

    ElseIf SelectedOperation = Operazioni.registrazioni Then
      Cursor.Current = Cursors.WaitCursor
      If LoadAzienda(False, True) Then
        DoRegistrazioni()
      End If
      Cursor.Current = Cursors.Default
    ElseIf SelectedOperation = Operazioni.conti Then
      Cursor.Current = Cursors.WaitCursor
      If LoadAzienda(False, True) Then
        DoConti()
      End If
      Cursor.Current = Cursors.Default
    ElseIf SelectedOperation = Operazioni.costomedio Then
      Cursor.Current = Cursors.WaitCursor
      If LoadAzienda(False, True) Then
        DoCostoMedio()
      End If
      Cursor.Current = Cursors.Default
    ElseIf SelectedOperation = Operazioni.causaliiva Then
      Cursor.Current = Cursors.WaitCursor
      If LoadAzienda(False, True) Then
        DoCausaliIVA()
      End If
      Cursor.Current = Cursors.Default
    Else
      Beep()
      Exit Sub
    End If

  End Sub

#End Region

  ''' <summary>
  ''' Clones the named company as "Copia di " plus its name and returns True. Any error is shown and
  ''' yields False, so the caller skips its operation.
  ''' </summary>
  Private Function CopiaAzienda(ByVal nomeazienda As String) As Boolean

    MessageBox.Show("Verrà eseguita una copia dell'azienda prima eseguire l'operazione richiesta.", "Attenzione", _
                           MessageBoxButtons.OK)
    Cursor.Current = Cursors.WaitCursor

    Try
      DataProvider.CloneCompany(mAziende(mAziende.Find(nomeazienda))("id"), "Copia di " & nomeazienda)
      Return True
    Catch ex As Exception
      Cursor.Current = Cursors.Default
      MessageBox.Show("Errore durante la clonazione dell'azienda.", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
      MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Return False
    End Try

  End Function

End Class
