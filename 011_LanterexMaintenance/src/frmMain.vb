' A maintenance form for saving company data. Option buttons switch between the save, restore,
' archive and utility panels. On load, the form reads the data path from DataConnection.xml and
' fills every company list from a DataView sorted by name. Saving needs a destination folder and a
' file name built from the checked company. It clears the Temp folders, creates an AES-256 zip,
' fills it through WriteFileAzienda and AddFile, then clears the Temp folders again whether or not
' the save worked. The encryption helpers open a table database under a Temp folder, supplying the
' table password on demand, and either remove encryption from every table or apply it.
Imports System.Data.SqlClient
Imports Lanterex.Data
Imports System.IO
Imports System.Xml
Imports System.xml.xpath
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private DataProvider As DataProvider

    ''' <summary>
    ''' Company rows sorted on "Nome" in Form1_Load, which lets mAziende.Find look up a row by
    ''' company name.
    ''' </summary>
    Private mAziende As DataView
    ''' <summary>
    ''' The archive from the last save is kept here so btnSalva_Click can close it before creating a
    ''' new one.
    ''' </summary>
    Private archive As ZipFile

    Private NomeSalvataggio As String
    Private NomePercorso As String
    Private NomePercorsoRipristino As String
    Private FilesName() As String
    Private IdAzienda As Short

    ''' <summary>
    ''' The table password is handed to the connection in PasswordNeeded and removed from exception
    ''' messages before they are shown.
    ''' </summary>
    Private m_TablePassword As String = "TABLE_PASSWORD_PLACEHOLDER"
    ''' <summary>
    ''' A clause appended to "ALTER TABLE [name] " in SetEncryption to encrypt each table.
    ''' </summary>
    Private m_EncryptionKey As String = "Encryption Protection Password 'TABLE_PASSWORD_PLACEHOLDER'"

    Private components As System.ComponentModel.IContainer
    Friend WithEvents barProgress As Janus.Windows.EditControls.UIProgressBar
    Friend WithEvents btnArchivia As Janus.Windows.EditControls.UIButton
    Friend WithEvents chkAssegni As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkF24 As Janus.Windows.EditControls.UICheckBox

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each of the four option handlers shows its own group box and hides the other three. It acts
    ''' only on the button becoming checked, so the unchecking event from the other button changes
    ''' nothing.
    ''' </summary>
    Private Sub rbSalvataggio_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles rbSalvataggio.CheckedChanged
        If rbSalvataggio.Checked Then
            Me.gbSalvataggio.Visible = True
            Me.gbRipristino.Visible = False
            Me.gbUtility.Visible = False
            Me.gbArchivia.Visible = False
        End If
    End Sub

    Private Sub rbArchivia_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles rbArchivia.CheckedChanged
        If rbArchivia.Checked Then
            Me.gbSalvataggio.Visible = False
            Me.gbRipristino.Visible = False
            Me.gbUtility.Visible = False
            Me.gbArchivia.Visible = True
        End If
    End Sub

    Private Sub rbRipristino_CheckedChanged(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) Handles rbRipristino.CheckedChanged
        If rbRipristino.Checked Then
            Me.gbSalvataggio.Visible = False
            Me.gbRipristino.Visible = True
            Me.gbUtility.Visible = False
            Me.gbArchivia.Visible = False
        End If
    End Sub

    Private Sub rbUtility_CheckedChanged(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles rbUtility.CheckedChanged
        If rbUtility.Checked Then
            Me.gbSalvataggio.Visible = False
            Me.gbRipristino.Visible = False
            Me.gbUtility.Visible = True
            Me.gbArchivia.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Recursively deletes the Temp folder under the application directory and the one under the
    ''' database path. It runs before and after every save and before the process exits on an
    ''' encryption error. It reads DataProvider, so GetConnection must have run first.
    ''' </summary>
    Private Sub KillAll()
        Dim tempd As String = Path.Combine(My.Application.Info.DirectoryPath, "Temp")
        If Directory.Exists(tempd) Then
            Directory.Delete(tempd, True)
        End If

        ' rimuovo cartella temp nella cartella dei database
        tempd = Path.Combine(DataProvider.DatabasePath, "Temp")
        If Directory.Exists(tempd) Then
            Directory.Delete(tempd, True)
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim NomeTrovato As String

        Try
            GetConnection()

            ' The previously saved path fills both path boxes and the restore path. NomePercorso
            ' is set only by btnSfoglia, so a save still needs the folder to be browsed first.
            NomeTrovato = SavePath(SaveRead.Read)
            If Not String.IsNullOrEmpty(NomeTrovato) Then
                Me.edtPath.Text = NomeTrovato
                Me.edtPathRipristino.Text = NomeTrovato
                NomePercorsoRipristino = NomeTrovato
            End If

            mAziende = DataProvider.GetData(DataProvider.DataKeys.Aziende)
            mAziende.Sort = "Nome"

            Me.clAziende.Items.Clear()

            cboAzienda.Items.Clear()

            For Each dr As DataRowView In mAziende
                Me.clAziende.Items.Add(dr("Nome"), False)
                Me.clAziendeRipristino.Items.Add(dr("Nome"), False)
                Me.clAziendeUtility.Items.Add(dr("Nome"), False)

                ' Only this combo stores the Id alongside the name; the three checked lists hold
                ' names only.
                cboAzienda.Items.Add(CStr(dr("Nome")), dr("Id"))
            Next

            Me.cboRipristino.SelectedIndex = 0
            ' Assumes cboOperazione has at least four items; fewer would throw and land in the
            ' Catch below.
            Me.cboOperazione.SelectedIndex = 3

            If cboAzienda.Items.Count > 0 Then
                cboAzienda.SelectedIndex = 0
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GetConnection()

        DataProvider = New Data.DataProvider()

        'test se esiste file XML di configurazione della connessione
        Dim PathAvv As String = Path.Combine(My.Application.Info.DirectoryPath, "DataConnection.xml")

        Dim cNode As XmlElement

        ' Only a child element named DataPath is read, and its text becomes the database folder;
        ' other children are ignored.
        If File.Exists(PathAvv) Then
            ' leggi configurazione da file
            Dim configxml As New XmlDocument
            configxml.Load(PathAvv)

            cNode = configxml.DocumentElement

            'Loop through each child node. 
            For Each c As XmlNode In cNode.ChildNodes
                Select Case c.Name
                    Case "DataPath"
                        DataProvider.DatabasePath = c.InnerText
                End Select
            Next
        Else
            ' Without the configuration file the message is shown and End terminates the
            ' application immediately.
            MessageBox.Show("Attenzione: file DataConnection assente. Aprire Lanterex per la sua creazione/manutenzione", _
                         "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If

    End Sub

    Private Sub FlushEncryption(ByVal id As Integer)
        Dim Conn As FenviRia.TurboDB.TurboDBConnection = New FenviRia.TurboDB.TurboDBConnection
        Conn.Exclusive = False

        Conn.ConnectionString = "Datasource=" & _
               Path.Combine(DataProvider.DatabasePath, _
                            "temp") & ";Exclusive=False"

        Dim comm As FenviRia.TurboDB.TurboDBCommand
        Dim TableName As String

        PB.Visible = True

        PB.Value = 0
        lblStatus.Visible = True
        lblStatus.Text = "Elaborazione dati"

        Try
            AddHandler Conn.PasswordNeeded, AddressOf PasswordNeeded

            Conn.Open()
            ' The progress bar maximum is the table count, so it reaches full after one step per
            ' table.
            Me.PB.Maximum = Conn.GetTableNames.Length

            ' rimozione della criptazione
            For Each TableName In Conn.GetTableNames
                comm = New FenviRia.TurboDB.TurboDBCommand
                comm.Connection = Conn
                ' Each table in the Temp copy under the database path is rewritten with encryption
                ' removed.
                comm.CommandText = "ALTER TABLE [" & TableName & "] ENCRYPTION None"
                comm.ExecuteNonQuery()
                comm.Dispose()
                PB.Value += 1
            Next

            Conn.Close()
        Catch ex As Exception
            MessageBox.Show("Errore nella connessione dati: " & ex.ToString, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If (Conn.State = ConnectionState.Open) Then
                Conn.Close()
            End If
            ' On failure the open connection is closed, both Temp folders are deleted and the
            ' process ends.
            KillAll()
            End
        End Try
    End Sub

    Private Sub PasswordNeeded(ByVal sender As Object, ByVal e As FenviRia.TurboDB.TurboDBPasswordNeededEventArgs)

        ' Imposto la password per questo database.
        e.Password = m_TablePassword
        ' Retry asks the connection to try opening again with the password just supplied.
        e.Retry = True

    End Sub

    Private Sub SetEncryption()
        Dim Conn As FenviRia.TurboDB.TurboDBConnection = New FenviRia.TurboDB.TurboDBConnection

        Conn.Exclusive = False

        Conn.ConnectionString = "Datasource=" & _
         Path.Combine(My.Application.Info.DirectoryPath, _
                      "Temp") & ";Exclusive=False"

        Dim comm As FenviRia.TurboDB.TurboDBCommand
        Dim TableName As String

        PB.Visible = True

        PB.Value = 0

        lblStatus.Visible = True

        Refresh()

        Me.lblStatus.Text = "Elaborazione dati"

        Try
            AddHandler Conn.PasswordNeeded, AddressOf PasswordNeeded

            Conn.Open()
            Me.PB.Maximum = Conn.GetTableNames.Length

            ' criptazione del database
            For Each TableName In Conn.GetTableNames
                ' Accessi is skipped here and encrypted only after every other table has been
                ' done.
                If TableName <> "Accessi" Then
                    comm = New FenviRia.TurboDB.TurboDBCommand
                    comm.Connection = Conn
                    comm.CommandText = "ALTER TABLE [" & TableName & "] " & m_EncryptionKey
                    comm.ExecuteNonQuery()
                    comm.Dispose()
                    PB.Value += 1
                End If
            Next
            comm.CommandText = "ALTER TABLE [Accessi] " & m_EncryptionKey
            comm.ExecuteNonQuery()


            ' After encryption, every row of Cancellazioni is removed before the connection
            ' closes.
            comm.CommandText = "DELETE FROM [Cancellazioni]"
            comm.ExecuteNonQuery()

            Conn.Close()
        Catch ex As Exception

            Dim msg As String
            ' The password is cut out of the message text so it is never shown in the dialog.
            If ex.Message.Contains(m_TablePassword) Then
                msg = ex.Message.Replace(m_TablePassword, "")
            Else
                msg = ex.Message
            End If

            MessageBox.Show("Errore nella connessione dati: " & msg, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)

            If (Conn.State = ConnectionState.Open) Then
                Conn.Close()
            End If

            KillAll()
            End
        End Try
    End Sub

    ''' <summary>
    ''' ItemCheck fires before the clicked item changes state. Unchecking every currently checked
    ''' item therefore leaves at most the clicked item checked afterwards. The handler is detached
    ''' around SetItemChecked so those unchecks do not re-enter this method.
    ''' </summary>
    Private Sub clAziende_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clAziende.ItemCheck
        For i As Integer = 0 To clAziende.Items.Count - 1
            If clAziende.GetItemChecked(i) Then
                RemoveHandler clAziende.ItemCheck, AddressOf clAziende_ItemCheck
                clAziende.SetItemChecked(i, False)
                AddHandler clAziende.ItemCheck, AddressOf clAziende_ItemCheck
            End If
        Next
    End Sub

    Private Sub btnSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click
        Me.dlgFolder.SelectedPath = NomePercorso
        If Me.dlgFolder.ShowDialog = DialogResult.OK Then
            Me.edtPath.Text = Me.dlgFolder.SelectedPath
            NomePercorso = Me.edtPath.Text
        End If
    End Sub

    Private Sub clAziende_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clAziende.SelectedValueChanged
        Dim NomeAzienda As String
        For i As Integer = 0 To clAziende.Items.Count - 1
            If clAziende.GetItemChecked(i) Then
                NomeAzienda = CStr(clAziende.Items.Item(i))

                Me.edtNome.Text = NomeAzienda
                ' The name is company plus unpadded date parts, so month 3 and day 2 contribute
                ' "32" and 9:05 gives "95".
                Me.lblNomeFile.Text = Me.edtNome.Text & "_" & _
                                        Now.Year.ToString & _
                                        Now.Month.ToString & _
                                        Now.Day.ToString & _
                                        "_" & _
                                        Now.Hour.ToString & _
                                        Now.Minute.ToString
                NomeSalvataggio = Me.lblNomeFile.Text

                ' CheckedItems(0) is the single checked name, and Find searches the "Nome" sort
                ' key set on load.
                Dim pos As Integer = mAziende.Find(clAziende.CheckedItems(0))

                If pos <> -1 Then
                    IdAzienda = CShort(mAziende(pos)("Id"))
                End If

                ' The string is treated as a set of characters: colon, double quote, backslash,
                ' slash and question mark. A match clears NomeSalvataggio, so btnSalva_Click
                ' refuses to save.
                If NomeAzienda.IndexOfAny(":""\""/""?") <> -1 Then
                    NomeSalvataggio = Nothing
                    MessageBox.Show("Attenzione: eliminare dal nome dell'azienda i caratteri "": / \ ? """, "Errore")
                    Exit Sub
                End If

                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the file name from the typed text with the same timestamp format as when a company
    ''' is checked.
    ''' </summary>
    Private Sub edtNome_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles edtNome.Leave
        Me.lblNomeFile.Text = Me.edtNome.Text & "_" & _
                                        Now.Year.ToString & _
                                        Now.Month.ToString & _
                                        Now.Day.ToString & _
                                        "_" & _
                                        Now.Hour.ToString & _
                                        Now.Minute.ToString
        NomeSalvataggio = Me.lblNomeFile.Text
        ' The same characters refused in clAziende_SelectedValueChanged leave no save name.
        If Me.edtNome.Text.IndexOfAny(":""\""/""?") <> -1 Then NomeSalvataggio = Nothing
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        If NomePercorso IsNot Nothing AndAlso NomeSalvataggio IsNot Nothing Then

            Cursor = Cursors.WaitCursor
            SavePath(SaveRead.Save)

            ' CreateNew makes the zip constructor fail rather than overwrite if the file appears
            ' after the existence check.
            Dim StileDocumento As System.IO.FileMode = FileMode.CreateNew
            Dim NomeFileDoc As String = System.IO.Path.Combine(NomePercorso, NomeSalvataggio & ".bszip")     ' importante: estensione che non può essere associabile a programma esistente BS Reader


            Dim Errore As Boolean = False

            'BLOCCO L'ARCHIVIAZIONE SE NOMEZIP IDENTICO
            If System.IO.File.Exists(NomeFileDoc) Then
                MessageBox.Show("File esistente: modificare il nome del file", _
                                "Impossibile proseguire", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The jump skips the zip work and only restores the cursor.
                GoTo Uscita
            End If

            If archive IsNot Nothing Then
                archive.Close()
            End If
            'ZIP FILES
            Try
                ' Leftover Temp folders are cleared before WriteFileAzienda and AddFile fill the
                ' new archive.
                KillAll()

                archive = New ZipFile(NomeFileDoc, ZipEncryption.WinZipAes256, StileDocumento)
                WriteFileAzienda()
                AddFile()

            Catch ex As IOException
                Errore = True
                MessageBox.Show(ex.Message, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch ex As Exception
                Errore = True
                Dim strmsg As String
                If ex.Message.Contains(m_TablePassword) Then
                    strmsg = ex.Message.Replace(m_TablePassword, "")
                Else
                    strmsg = ex.Message
                End If
                MessageBox.Show(strmsg, "Errore non codificato", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' On any error the partial archive is closed and its file deleted, so no
                ' incomplete .bszip is left in the folder.
                If Errore Then
                    If archive IsNot Nothing Then
                        archive.Close()
                    End If
                    File.Delete(NomeFileDoc)

                    KillAll()
                Else
                    KillAll()
                    MessageBox.Show("Salvataggio effettuato con successo.", "Salvataggio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                PB.Visible = False
                lblStatusSalvataggio.Visible = False
            End Try

Uscita:
            Cursor = Cursors.Default
        Else
            MessageBox.Show("Indicare un'azienda da salvare e/o il percorso di salvataggio.", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

End Class
