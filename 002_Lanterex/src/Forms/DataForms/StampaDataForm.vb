' Edits a print record and manages its layout project file, stored under DatabasePath\<company
' id>\Print Projects and named by the record Id plus an extension chosen from the print type. When
' a new record is saved, or Design is clicked on a new record, a personal copy is made from the
' default file named after the selected model. Design then commits pending edits and opens
' PrintManager's designer on the record Id. Export copies the personal file to a chosen folder,
' and import overwrites it from a chosen file after confirmation. GetSuffix is shared by every
' path, so all of them build the same file name.
Imports Lanterex.Print
Imports System.IO
Imports Lanterex.Tools.GenericTools
Imports Janus.Windows.UI.CommandBars

Namespace Forms.DataForms
Public Class StampaDataForm
	Inherits DataForm

	''' <summary>
	''' Bound in the constructor to the designer's StampaDataControl1; every handler reads the
	''' combos and the current row through it.
	''' </summary>
	Private mStampaControl As DataControls.StampaDataControl
	Private Shared mPrintEngine As New PrintEngine
    ''' <summary>
    ''' Created lazily the first time Design runs.
    ''' </summary>
    Private mPrintManager As PrintManager

    Protected Overrides Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs)
        ' The project file is created before the base handler performs the save, so a new record
        ' already has its layout file when it is stored.
        If e.Command.Key = cmdSave.Key AndAlso mDataControl.IsAddNew Then
            CreateProjectFile()
        End If
        MyBase.cmdManager_CommandClick(sender, e)
    End Sub

    Private Function CreateProjectFile() As String
        Dim suffix As String = GetSuffix()

        ' Default layout named after the selected model, e.g. model 3 with type elenco gives
        ' "3.lst".
        Dim defaultProjectName As String = CStr(mStampaControl.cboModello.SelectedValue & suffix)
        ' Personal layout named after the record Id, e.g. Id 42 gives "42.lst".
        Dim personalProjectName As String = CStr(mStampaControl.Feature.CurrentRow("Id") & suffix)
        ' The company id is joined with the subfolder, e.g. company 1 gives DatabasePath\1\Print
        ' Projects.
        Dim printDirectory As String = Path.Combine(DataProvider.DatabasePath, DataProvider.ActiveCompanyId.ToString & "\Print Projects")

        Dim defaultProjectFile As String = Path.Combine(printDirectory, defaultProjectName)
        Dim personalProjectFile As String = Path.Combine(printDirectory, personalProjectName)

        ' An existing personal file is left untouched; if the default file is missing, nothing is
        ' created and only the name is returned.
        If Not File.Exists(personalProjectFile) AndAlso File.Exists(defaultProjectFile) Then
            'Non dovrebbe già esserci un file... in caso contrario blocchiamo tutto poichè qualcosa non va;
            'se non esiste ancora creiamo il file a partire da uno di quelli "standard"
            Try
                File.Copy(defaultProjectFile, personalProjectFile)
            Catch ex As Exception
                ' Wrapped and rethrown, so on the save path the base handler is not reached.
                Throw New ApplicationException("Impossibile copiare file di stampa", ex)
            End Try
        End If

        Return personalProjectName
    End Function

    Public Sub New()

        'Required by the Windows Form Designer
		InitializeComponent()
		' The field holds this form's own control; the
		' handlers below depend on it.
		mStampaControl = StampaDataControl1

        ' Export and import share one handler, which branches on the command Key.
        AddHandler mStampaControl.btnDesign.Click, AddressOf Design

        AddHandler mStampaControl.cmdEsporta.Click, AddressOf ImportExport
        AddHandler mStampaControl.cmdImporta.Click, AddressOf ImportExport

    End Sub

    Private Sub Design(ByVal sender As Object, ByVal e As EventArgs)
        If mPrintManager Is Nothing Then
            mPrintManager = New PrintManager
            ' Features is assigned through the PrintManager type, and only once per form, when the
            ' instance is first created.
            PrintManager.Features = Feature.Features
        End If

        If mDataControl.IsAddNew Then
            CreateProjectFile()
        End If

        ' Commits pending edits to the current row so the Id and data the designer reads are up to
        ' date.
        mStampaControl.Feature.CurrencyManager.EndCurrentEdit()
        PrintManager.Design(CInt(mStampaControl.Feature.CurrentRow("Id")), Me)
    End Sub

    Private Sub ImportExport(ByVal sender As Object, ByVal e As CommandEventArgs)
        Dim cmd As String = DirectCast(sender, UICommand).Key
        ' Cancelling the dialog, or picking a folder that no longer exists, ends the export
        ' silently.
        If cmd = mStampaControl.cmdEsporta.Key Then
            'ESPORTAZIONE
            Dim fbd As New FolderBrowserDialog
            fbd.Description = "Indicare il percorso nel quale si desidera esportare il file di stampa"
            fbd.RootFolder = Environment.SpecialFolder.Desktop
            fbd.ShowNewFolderButton = True

            If fbd.ShowDialog(Me) = DialogResult.OK Then
                Dim selectedPath As String = fbd.SelectedPath
                If Directory.Exists(selectedPath) Then
                    Dim printDirectory As String = Path.Combine(DataProvider.DatabasePath, DataProvider.ActiveCompanyId.ToString & "\Print Projects")
                    Dim filename As String = mStampaControl.Feature.CurrentRow("Id").ToString & GetSuffix()
                    Dim projectFile As String = Path.Combine(printDirectory, filename)
                    Dim exportedFile As String = Path.Combine(selectedPath, filename)
                    Try
                        ' Overwrite is allowed, so a file with the same name in the target folder
                        ' is replaced.
                        File.Copy(projectFile, exportedFile, True)
                        MessageBox.Show("La stampa è stata esportata con successo. Il file esportato è " & exportedFile, "Esportazione completata", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Catch ex As Exception
                        ' Failures are reported as a warning and not rethrown; the exception
                        ' detail is discarded.
                        MessageBox.Show("Si è verificato un problema durante l'esportazione del file. Esportazione non eseguita.", "Esportazione fallita", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                End If
            End If
        ElseIf cmd = mStampaControl.cmdImporta.Key Then
            'IMPORTAZIONE
            Dim ofd As New OpenFileDialog
            ofd.DefaultExt = "lst"
            ofd.Multiselect = False
            ofd.Filter = "Schede o elenchi (*.lst)|*.lst|Etichette (*.lbl)|*.lbl|Tutti i files|*.*"
            ofd.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            If ofd.ShowDialog(Me) = DialogResult.OK Then
                ' Button2 (No) is the default, so pressing Enter cancels the import.
                If MessageBox.Show("Attenzione! Sostituire la stampa selezionata con una importata da file esterno significa perdere ogni eventuale personalizzazione attuale. Si desidera proseguire comunque con l'importazione (sconsigliato)?", "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    Dim printDirectory As String = Path.Combine(DataProvider.DatabasePath, DataProvider.ActiveCompanyId.ToString & "\Print Projects")
                    ' The target name uses the current type's suffix whatever the chosen file's
                    ' extension, e.g. importing a .lbl file for Id 42 of type scheda writes
                    ' "42.lst".
                    Dim filename As String = mStampaControl.Feature.CurrentRow("Id").ToString & GetSuffix()
                    Dim projectFile As String = Path.Combine(printDirectory, filename)
                    Dim importedFile As String = ofd.FileName
                    Try
                        File.Copy(importedFile, projectFile, True)
                        MessageBox.Show("La stampa è stata importata con successo.", "Importazione completata", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Catch ex As Exception
                        MessageBox.Show("Si è verificato un problema durante l'importazione del file. Importazione non completata", "Importazione fallita", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps the print type to the layout file extension: scheda and elenco use .lst, etichetta .lbl (the names PrintManager opens),
    ''' modello .doc.
    ''' </summary>
    Private Function GetSuffix() As String
        ' If the type matches no case, suffix stays Nothing and the file names become the bare Id
        ' or model value, e.g. "42".
        Dim suffix As String

        Select Case CType(mStampaControl.cboTipo.SelectedValue, PrintMode)
            Case PrintMode.scheda, PrintMode.elenco
                suffix = ".lst"
            Case PrintMode.etichetta
                suffix = ".lbl"
            Case PrintMode.modello
                suffix = ".doc"
        End Select
        Return suffix
    End Function


End Class
End Namespace
