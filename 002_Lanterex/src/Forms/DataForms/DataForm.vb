' Implements a modal edit dialog for one row of a feature's data, covering new items, new
' templates and existing items, with save, delete, print and change detection. ParentFeature must
' be set first: it shares the feature's binding context and builds the print menus. Edit snapshots
' the row and its child rows, then either shows the dialog, whose Shown handler calls
' StartEdition, or calls StartEdition directly. Saving goes through UpdateChanges, and closing
' through OnClosing, which compares against the snapshot. The three print commands' Tag flags pick
' the action that PrintItem runs.
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools
Imports Lanterex.Data.DataProvider
Imports Lanterex.Print

Namespace Forms.DataForms
Public Class DataForm
    ''' <summary>
    ''' Saves and restores the form's settings; LoadFormSettings runs in Edit and SaveFormSettings
    ''' on each close attempt.
    ''' </summary>
    Protected mPersistForm As New PersistForm
    Private mDataSet As DataSet
    Private mDataMember As String
    Protected mFeature As Feature
    ''' <summary>
    ''' Chosen in Edit and reset to Edit after a successful UpdateChanges. It drives the toolbar
    ''' layout, the window title and the save path.
    ''' </summary>
    Private mEditMode As DataFormEditMode
    Public Enum DataFormEditMode
        Edit
        AddNew
        AddNewTemplate
    End Enum
    ''' <summary>
    ''' Kept separate from mEditMode because UndoChanges also removes the row for ItemFromTemplate,
    ''' which has no edit mode of its own.
    ''' </summary>
    Private mTemplateMode As TemplateEditMode
    ''' <summary>
    ''' Set only after a save or delete succeeds, so OnClosing neither prompts nor undoes.
    ''' StartEdition clears it again.
    ''' </summary>
    Protected Commited As Boolean
    ''' <summary>
    ''' The currency position from before a new row was added; UndoChanges returns there after
    ''' discarding that row.
    ''' </summary>
    Private mPreviousPosition As Integer


    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a  InitializeComponent().

    End Sub

#Region " Properties "
    ''' <summary>
    ''' Name of a child data relation whose rows take part in change detection; an empty name
    ''' disables that comparison.
    ''' </summary>
    Protected Overridable ReadOnly Property ChildRelation1() As String
        Get
            Return String.Empty
        End Get
    End Property

    Protected Overridable ReadOnly Property ChildRelation2() As String
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property EditMode() As DataFormEditMode
        Get
            Return mEditMode
        End Get
    End Property

    Protected mDataControl As DataControl
    Private Property DataControl() As DataControl
        Get
            Return mDataControl
        End Get
        Set(ByVal Value As DataControl)
            mDataControl = Value
        End Set
    End Property

    Public ReadOnly Property Feature() As Feature
        Get
            Return mFeature
        End Get
    End Property
    ''' <summary>
    ''' Must be assigned before Edit, which reads mFeature. Sharing the feature's BindingContext
    ''' makes this form's CurrencyManager the same object the feature navigates.
    ''' </summary>
    Friend Overridable WriteOnly Property ParentFeature() As Feature
        Set(ByVal value As Feature)
            mFeature = value
            Me.BindingContext = mFeature.BindingContext
            mPersistForm.TargetForm = Me
            'Nasconde comandi non supportati
            If Not mFeature.Supports(Features.SupportedCommands.AddNew) Then tbStandard.Commands(cmdNewItem.Key).Visible = Janus.Windows.UI.InheritableBoolean.False
            If Not mFeature.Supports(Features.SupportedCommands.Delete) Then tbStandard.Commands(cmdDelete.Key).Visible = Janus.Windows.UI.InheritableBoolean.False
            ' Setta la richiesta di stampa per tutte le voci
            If mFeature.Supports(Features.SupportedCommands.PrintItem) Then
                tbStandard.Commands.Add(cmdPrintOnly)
                tbStandard.Commands.Add(cmdPreview)
                ' Each generated submenu item gets the key of a print layout, and cmdPrintRequest
                ' parses that key as an integer id.
                GenericTools.BuildPrintMenu(cmdPrintOnly, PrintMode.Document, mFeature)
                For Each c As Janus.Windows.UI.CommandBars.UICommand In cmdPrintOnly.Commands
                    AddHandler c.Click, AddressOf cmdPrintRequest
                Next
                GenericTools.BuildPrintMenu(cmdEmettiPrint, PrintMode.Document, mFeature)
                For Each c As Janus.Windows.UI.CommandBars.UICommand In cmdEmettiPrint.Commands
                    AddHandler c.Click, AddressOf cmdPrintRequest
                Next
                GenericTools.BuildPrintMenu(cmdPreview, PrintMode.Document, mFeature)
                For Each c As Janus.Windows.UI.CommandBars.UICommand In cmdPreview.Commands
                    AddHandler c.Click, AddressOf cmdPrintRequest
                Next
            End If
        End Set
    End Property
#End Region

#Region " Methods "
    ''' <summary>
    ''' Snapshot of the row's field values taken when editing starts; HasChanges compares the
    ''' current row against it.
    ''' </summary>
    Private mDefaultRow() As Object
    Private mChildRows1 As DataTable
    Private mChildRows2 As DataTable
    ''' <summary>
    ''' Passing Nothing for row creates a new row, a new template if templateMode is NewTemplate;
    ''' otherwise the given row is edited. The flags only enable or disable the toolbar commands;
    ''' SetupToolbar then decides visibility.
    ''' </summary>
    Public Overloads Sub Edit(ByVal row As DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, _
        Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        If AllowAddNew Then cmdNewItem.Enabled = Janus.Windows.UI.InheritableBoolean.True Else cmdNewItem.Enabled = Janus.Windows.UI.InheritableBoolean.False
        If AllowDelete Then cmdDelete.Enabled = Janus.Windows.UI.InheritableBoolean.True Else cmdDelete.Enabled = Janus.Windows.UI.InheritableBoolean.False
        mTemplateMode = templateMode
        If Not IsNothing(row) Then
            ' Editazione di un elemento esistente: gestisce se è un template
            mEditMode = DataFormEditMode.Edit
            mIsNew = False
            StoreOriginalValues(row)
        Else
            ' Aggiunge nuova riga e imposta la modalità di editazione adeguata

            If mTemplateMode = TemplateEditMode.NewTemplate Then
                mEditMode = DataFormEditMode.AddNewTemplate
            Else
                mEditMode = DataFormEditMode.AddNew
            End If

            ' The new row is appended and made current by moving to Count - 1. With 4 rows at
            ' position 2, the new row ends at position 4, and 2 is kept for undo.
            mPreviousPosition = mFeature.CurrencyManager.Position
            mFeature.NewRow()
            mFeature.CurrencyManager.Position = mFeature.CurrencyManager.Count - 1
            ' The snapshot of a new row holds its initial values, so closing without typing
            ' anything counts as no change.
            StoreOriginalValues(mFeature.CurrentRow)
            mIsNew = True
        End If
        SetupToolbar()
        mPersistForm.LoadFormSettings()

        ' Re-entry from cmdNewItem happens while the dialog is already active, so only
        ' StartEdition reruns; otherwise the form opens modally and DataForm_Shown calls
        ' StartEdition.
        If Form.ActiveForm IsNot Me Then
            ' Incrementa il contatore degli eventi per impedire il refresh dei controlli di dettaglio
            If Visible = False AndAlso DataControl IsNot Nothing Then DataControl.IgnoreDataSourceChanges = True
            Me.ShowDialog()
        Else
            StartEdition()
        End If

    End Sub

    Private Sub StoreOriginalValues(ByVal row As DataRowView)
        ' The ItemArray is cloned so later edits to the row cannot alter the snapshot.
        mDefaultRow = CType(row.Row.ItemArray.Clone(), Object())
        mChildRows1 = GetChildRows(row, ChildRelation1)
        mChildRows2 = GetChildRows(row, ChildRelation2)
    End Sub

    ''' <summary>
    ''' Copies the child rows of a relation into a detached table. Returns Nothing when there is no
    ''' row or no relation name, and an empty table with no columns when the row has no children.
    ''' </summary>
    Private Function GetChildRows(ByVal row As DataRowView, ByVal childRelation As String) As DataTable
        If row.Row Is Nothing Then Return Nothing
        If String.IsNullOrEmpty(childRelation) Then Return Nothing

        Dim c As DataTable = New DataTable
        Dim rows() As DataRow = row.Row.GetChildRows(childRelation)
        If rows.Length > 0 Then
            ' First add any columns so that we can cope with empty child tables
            For Each column As DataColumn In rows(0).Table.Columns
                c.Columns.Add(column.ColumnName, column.DataType)
            Next

            For Each r As DataRow In rows
                c.ImportRow(r)
            Next
        End If
        Return c
    End Function

    ''' <summary>
    ''' Templates cannot be deleted, printed or used to start another new item from this form, so
    ''' those commands are hidden in AddNewTemplate mode.
    ''' </summary>
    Private Sub SetupToolbar()
        ' Imposta gli elementi di toolbar visibili in relazione allo specifico EditMode

        Select Case mEditMode
            Case DataFormEditMode.AddNew
                cmdDelete.Visible = Janus.Windows.UI.InheritableBoolean.False
                cmdNewItem.Visible = Janus.Windows.UI.InheritableBoolean.[True]
                cmdPrint.Visible = Janus.Windows.UI.InheritableBoolean.[True]
                cmdSave.Text = "&Salva"
                cmdSave.ToolTipText = "salva e chiudi"

            Case DataFormEditMode.Edit
                cmdDelete.Visible = Janus.Windows.UI.InheritableBoolean.[True]
                cmdNewItem.Visible = Janus.Windows.UI.InheritableBoolean.[True]
                cmdPrint.Visible = Janus.Windows.UI.InheritableBoolean.[True]
                cmdSave.Text = "&Salva"
                cmdSave.ToolTipText = "salva e chiudi"

            Case DataFormEditMode.AddNewTemplate
                cmdNewItem.Visible = Janus.Windows.UI.InheritableBoolean.False
                cmdPrint.Visible = Janus.Windows.UI.InheritableBoolean.False
                cmdSave.Text = "&Salva modello"
                cmdSave.ToolTipText = "salva modello da usare in futuro"
                cmdDelete.Visible = Janus.Windows.UI.InheritableBoolean.False
        End Select

    End Sub

    ''' <summary>
    ''' Binds to the first DataControl found directly in Me.Controls; nested controls are not
    ''' searched. Without one the form cannot work, so it throws.
    ''' </summary>
    Protected Overridable Sub StartEdition()
        ' Seleziona il primo controllo visibile all'utente come Control attivo

        For Each c As Control In Me.Controls
            If TypeOf c Is DataControl Then
                mDataControl = CType(c, DataControl)
                Exit For
            End If
        Next


        If DataControl Is Nothing Then
            Throw New ApplicationException("DataControl missing for DataForm")
        End If
        DataControl.ParentFeature = Feature
        DataControl.UseTabBackground = False

        ' Both new modes mark the control as add-new. In Edit mode the title shows the current
        ' row's DisplayField value, or only the feature name when no display field is set.
        If Me.EditMode = DataFormEditMode.AddNew Then
            Me.Text = mFeature.Name & " - Nuovo"
            DataControl.IsAddNew = True
        ElseIf Me.EditMode = DataFormEditMode.AddNewTemplate Then
            Me.Text = mFeature.Name & " - Nuovo Modello"
            DataControl.IsAddNew = True
        Else
            If DataControl.DisplayField <> "" Then
                Me.Text = mFeature.Name & " - " & DataRowView.Item(DataControl.DisplayField)
            Else
                Me.Text = mFeature.Name
            End If
            DataControl.IsAddNew = False
        End If

        Commited = False
        ' Makes the data control reload from the current row, which may have just been added or
        ' moved to.
        DataControl.ForceCurrentRowChange()
        DataControl.Select()
    End Sub

    Protected ReadOnly Property CurrencyManager() As CurrencyManager
        Get
            Return mFeature.CurrencyManager
        End Get
    End Property
    ''' <summary>
    ''' Nothing when there is no currency manager or its current item is not a DataRowView.
    ''' </summary>
    Public ReadOnly Property DataRowView() As DataRowView
        Get
            If CurrencyManager IsNot Nothing Then
                Dim obj As Object = CurrencyManager.Current
                If TypeOf obj Is DataRowView Then
                    Return CType(obj, DataRowView)
                End If
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Compares values as strings, so DBNull and an empty string match, and 5 matches "5". Child
    ''' tables are compared row by row and field by field in their stored order. Any difference in
    ''' row count means a change. A missing snapshot counts as changed, and no current row counts as
    ''' unchanged.
    ''' </summary>
    <ComponentModel.Browsable(False)> Public Overridable ReadOnly Property HasChanges() As Boolean
        Get
            Dim dr As DataRowView = CType(Me.CurrencyManager.Current, DataRowView)
            If Not dr Is Nothing Then
                If Not mDefaultRow Is Nothing Then
                    With dr.Row
                        For fieldNum As Integer = 0 To .ItemArray.Length - 1
                            If .Item(fieldNum).ToString <> mDefaultRow(fieldNum).ToString Then
                                Return True
                            End If
                        Next

                        Dim c As DataTable
                        If Not mChildRows1 Is Nothing Then
                            c = GetChildRows(dr, ChildRelation1)
                            ' An original snapshot with no child rows is an empty table, so a new
                            ' child row makes the counts 0 and 1 and reports a change.
                            If mChildRows1.Rows.Count <> c.Rows.Count Then Return True

                            For rowNum As Integer = 0 To mChildRows1.Rows.Count - 1
                                For fieldNum As Integer = 0 To mChildRows1.Columns.Count - 1
                                    If mChildRows1.Rows(rowNum).Item(fieldNum).ToString <> c.Rows(rowNum).Item(fieldNum).ToString Then
                                        Return True
                                    End If
                                Next
                            Next
                        End If
                        If Not mChildRows2 Is Nothing Then
                            c = GetChildRows(dr, ChildRelation2)
                            If mChildRows2.Rows.Count <> c.Rows.Count Then Return True

                            For rowNum As Integer = 0 To mChildRows2.Rows.Count - 1
                                For fieldNum As Integer = 0 To mChildRows2.Columns.Count - 1
                                    If mChildRows2.Rows(rowNum).Item(fieldNum).ToString <> c.Rows(rowNum).Item(fieldNum).ToString Then
                                        Return True
                                    End If
                                Next
                            Next
                        End If
                    End With
                Else
                    Return True
                End If
            End If
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Returns True only after the data control has saved. A failed validation, a cancelled
    ''' template name or the licence limit in ValidateMini returns False, the last through the
    ''' function's default value.
    ''' </summary>
    Public Overridable Function UpdateChanges(Optional ByVal deleting As Boolean = False) As Boolean
        If Not deleting Then 'forzo i campi senza focus
            ' Validate pushes the focused control's pending value into its binding before the data
            ' is checked.
            Me.Validate()

            If Me.EditMode <> DataFormEditMode.AddNewTemplate Then
                ' Controlla che tutti i dati siano validi
                If Not ValidateData() Then Return False
            Else
                If Not AddTemplate() Then Return False
            End If
            ' Commits the pending row edit to the table before the data control saves it.
            Me.CurrencyManager.EndCurrentEdit()
        End If
        '{lo uso per accertare che il caricamento del dettaglio
        'non abbia scatenato l'errore DataError e quindi impedisca il salvataggio}
        If ValidateMini() Then
            ' With deleting True, validation and EndCurrentEdit were skipped, so this only
            ' persists the row already marked deleted.
            DataControl.UpdateChanges(deleting)

            ' Aggiorna il numero del modello corrente
            If Me.EditMode = DataFormEditMode.AddNewTemplate AndAlso Not mFeature.Templates Is Nothing Then
                GenericTools.UpdateCompany(DataKeys.Modelli)
            End If

            ' After the first save, a new item is treated as existing, so a later close no longer
            ' prompts or undoes as for a new row.
            Me.mEditMode = DataFormEditMode.Edit
            Return True
        End If
    End Function

    Private mIsNew As Boolean
    ''' <summary>
    ''' Asks for a name and adds a template row owned by the active user for this feature. It then
    ''' stores the new template's Id in the current row's IdModello. A cancelled or empty input
    ''' returns False; a 26-character name shows a message and returns False.
    ''' </summary>
    Public Function AddTemplate() As Boolean
        Dim parentFeatureId As Integer = mFeature.Tag
        Dim lastDate As Date = Now
        Dim templateName As String = InputBox("Nome del modello", "Salva come modello", "Nuovo modello")

        If Not String.IsNullOrEmpty(templateName) Then
            If templateName.Length > 25 Then
                MessageBox.Show("Nome troppo lungo: digitare al massimo 25 caratteri")
                Return False
            End If

            ' Aggiunge nodo template usando lo stesso codice utilizzati per le transazioni normali
            Dim newTpl As DataRowView = mFeature.Templates.AddNew
            newTpl.BeginEdit()
            newTpl.Item("Nome") = templateName
            newTpl.Item("TagFeature") = parentFeatureId
            newTpl.Item("IdUtente") = GenericTools.ActiveUser.Id
            newTpl.EndEdit()
            Dim row As DataRowView = CType(CurrencyManager.Current, DataRowView)
            row.BeginEdit()
            row.Item("IdModello") = newTpl.Item("Id")
            row.EndEdit()
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Detail-control refreshes are suppressed while the values are reverted and any added row is
    ''' removed, then enabled again.
    ''' </summary>
    Protected Overridable Sub UndoChanges()
        ' Incrementa il contatore degli eventi per impedire il refresh dei controlli di dettaglio
        If DataControl IsNot Nothing Then
            mDataControl.IgnoreDataSourceChanges = True
            mDataControl.UndoChanges()
            ' if new: row permanently added
            If mTemplateMode = TemplateEditMode.ItemFromTemplate Or EditMode = DataFormEditMode.AddNew Then
                ' Il ContoDataControl AddNewRow non è come gli altri
                If Not TypeOf DataControl Is ContoDataControl Then
                    ' Removing the row at the current position discards the row that Edit
                    ' appended. ContoDataControl rows are left as they are, but the position is
                    ' still restored.
                    CurrencyManager.RemoveAt(CurrencyManager.Position)
                End If
                CurrencyManager.Position = mPreviousPosition
            End If
            mDataControl.IgnoreDataSourceChanges = False
        End If
    End Sub

    Protected Sub AddBinding(ByVal control As Control, ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
        ' Clearing first lets the method be called again on the same control without a duplicate
        ' binding error.
        control.DataBindings.Clear()
        control.DataBindings.Add(propertyName, dataSource, dataMember)

    End Sub
#End Region

#Region " Form Events "
    ''' <summary>
    ''' The base handlers run first, so a cancel they set skips the prompt. Settings are saved even
    ''' when the close is then cancelled.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        If Not e.Cancel AndAlso Not Commited AndAlso HasChanges Then
            Dim res As DialogResult = MessageBox.Show("Si desidera salvare le modifiche?", _
                "Lanterex", MessageBoxButtons.YesNoCancel, _
                MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            Select Case res
                Case DialogResult.Yes
                    ' Document forms run three document checks on the current row before saving;
                    ' the first that fails keeps the form open.
                    If TypeOf Me Is DocumentoDataForm Then
                        Dim d As Lanterex.Features.Documenti = CType(Feature, Lanterex.Features.Documenti)
                        If Not d.ValidateSaveOnStatoSdi(Feature.CurrentRow) Then
                            e.Cancel = True
                        ElseIf Not d.ValidateSaveOnIdentificativoSdi(Feature.CurrentRow) Then
                            e.Cancel = True
                        ElseIf Not d.ValidateState(Feature.CurrentRow) Then
                            e.Cancel = True
                        ElseIf Not UpdateChanges() Then
                            e.Cancel = True
                        End If
                    Else
                        If Not UpdateChanges() Then e.Cancel = True
                    End If
                Case DialogResult.No
                    UndoChanges()
                Case DialogResult.Cancel
                    e.Cancel = True
                Case Else
            End Select
        ElseIf mIsNew AndAlso Not e.Cancel AndAlso Not Commited Then
            UndoChanges()
        End If

        mPersistForm.SaveFormSettings()
    End Sub
    Protected Overridable Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdManager.CommandClick
        Select Case e.Command.Key
            Case cmdNewItem.Key
                ' A new item starts only after the current one saves; Edit then reuses this open
                ' form without showing it again.
                If UpdateChanges() Then Edit(Nothing)
            Case cmdSave.Key
                If UpdateChanges() Then
                    Commited = True : Close()
                End If
            Case "cmdSaveAsTemplate"
                AddTemplate()
            Case cmdDelete.Key
                If mFeature.CurrentRow IsNot Nothing AndAlso _
                    MessageBox.Show(String.Format("Confermi l'eliminazione dell'elemento '{0}'?", DataRowView(DataControl.DisplayField)), _
                    "Eliminazione", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    ' Data may be refetched, which can replace the current row. The Id is kept so
                    ' only the same record is deleted; either way the form then closes as
                    ' committed.
                    Dim currentId As Integer = mFeature.CurrentRow("Id")
                    If GenericTools.Preferenze().AutoRefetch Then GenericTools.DataProvider.Refetch()
                    If mFeature.CurrentRow IsNot Nothing AndAlso mFeature.CurrentRow("Id") = currentId Then
                        mFeature.Delete(mFeature.CurrentRow)
                        UpdateChanges(True)
                    End If
                    Commited = True
                    Close()
                End If

            ' A direct click on the parent command prints with the first submenu layout, unless
            ' that entry's key is "np". Tag flags tell PrintItem which action to run.
            Case cmdPrintOnly.Key : cmdPrintOnly.Tag = True : cmdPreview.Tag = False : cmdEmettiPrint.Tag = False
                If cmdPrintOnly.Commands.Count > 0 AndAlso Not cmdPrintOnly.Commands(0).Key = "np" Then
                    PrintItem(CInt(cmdPrintOnly.Commands(0).Key))
                End If

            Case cmdPreview.Key : cmdPreview.Tag = True : cmdPrintOnly.Tag = False : cmdEmettiPrint.Tag = False
                If cmdPreview.Commands.Count > 0 AndAlso Not cmdPreview.Commands(0).Key = "np" Then
                    PrintItem(CInt(cmdPreview.Commands(0).Key))
                End If

            Case cmdEmettiPrint.Key : cmdEmettiPrint.Tag = True : cmdPreview.Tag = False : cmdPrintOnly.Tag = False
                If cmdEmettiPrint.Commands.Count > 0 AndAlso Not cmdEmettiPrint.Commands(0).Key = "np" Then
                    PrintItem(CInt(cmdEmettiPrint.Commands(0).Key))
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Enter saves and closes. Escape only calls Close, so OnClosing still asks about unsaved
    ''' changes.
    ''' </summary>
    Private Sub DataForm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case e.KeyChar
            Case ControlChars.Cr
                ' Salva su Enter
                If UpdateChanges() Then
                    Commited = True
                    e.Handled = True
                    Close()
                End If

            Case ChrW(Keys.Escape)
                Close()
        End Select
    End Sub

    ''' <summary>
    ''' Without a data control nothing can be validated, so saving is refused.
    ''' </summary>
    Public Overridable Function ValidateData() As Boolean
        If mDataControl Is Nothing Then
            Return False
        End If
        Return mDataControl.ValidateData
    End Function

    Protected Overridable Sub cmdManager_CommandPopup(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdManager.CommandPopup
        ' Chiamato dopo ogni Popup - To set specific default values here
    End Sub

    ''' <summary>
    ''' An open row edit is committed first so the printout sees the values on screen. The action
    ''' follows whichever command Tag is True; the popup and click handlers set exactly one.
    ''' </summary>
    Private Sub PrintItem(ByVal id As Integer)
        If Feature.CurrentRow.IsEdit Then
            Me.Validate()
            Feature.CurrentRow.EndEdit()

        End If
        If ValidateMini() Then
            If PrintManager.Features Is Nothing Then PrintManager.Features = mFeature.Features
            If cmdPrintOnly.Tag = True Then
                PrintManager.Print(id, Me, Feature.CurrentRow.Row)
            ElseIf cmdPreview.Tag = True Then
                PrintManager.Preview(id, Me, Feature.CurrentRow.Row)
            ElseIf cmdEmettiPrint.Tag = True Then
                Try
                    ' Issuing applies only to document data controls that pass both validations.
                    ' It issues the document, prints it, then closes the form as committed; any
                    ' exception is shown to the user.
                    If TypeOf DataControl Is DocumentoDataControl AndAlso ValidateData() AndAlso CType(DataControl, DocumentoDataControl).ValidateEmissione Then
                        Dim f = Me
                        Lanterex.Tools.Documenti.Emetti(CType(f, DocumentoDataForm))
                        PrintManager.Print(id, Me, Feature.CurrentRow.Row)
                        Commited = True
                        Close()
                    End If
                Catch ex As Exception
                    GenericTools.ShowMessage(ex)
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shared click handler for all generated print submenu items; the item's key is the print
    ''' layout id.
    ''' </summary>
    Protected Overridable Sub cmdPrintRequest(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs)
        PrintItem(CInt(e.Command.Key))
    End Sub
    Private Sub cmdPreview_Popup(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdPreview.Popup
        cmdPreview.Tag = True : cmdPrintOnly.Tag = False : cmdEmettiPrint.Tag = False
    End Sub
    Private Sub cmdPrintOnly_Popup(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdPrintOnly.Popup
        cmdPrintOnly.Tag = True : cmdEmettiPrint.Tag = False : cmdPreview.Tag = False
    End Sub
    Private Sub cmdEmettiPrint_Popup(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdEmettiPrint.Popup
        cmdEmettiPrint.Tag = True : cmdPrintOnly.Tag = False : cmdPreview.Tag = False
    End Sub
    ''' <summary>
    ''' Clears the suppression that Edit set before ShowDialog, then starts editing once the form is
    ''' visible.
    ''' </summary>
    Private Sub DataForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Solo in caso aperto come modale
        If mDataControl IsNot Nothing Then mDataControl.IgnoreDataSourceChanges = False
        StartEdition()
    End Sub

    ''' <summary>
    ''' Walks the tab order from the data control until it finds a control that is a tab stop and
    ''' can be selected, then gives it focus.
    ''' </summary>
    Private Sub SelectFirstTabEnabledControl()
        Dim c As Control
        ' Seleziona il primo controllo visibile all'utente
        If Not DataControl Is Nothing Then
            c = DataControl.GetNextControl(DataControl, True)
            If c IsNot Nothing Then
                While Not c.TabStop OrElse Not c.CanSelect
                    c = DataControl.GetNextControl(c, True)
                End While
                If c IsNot Nothing Then c.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies only to document forms while that licence module is active. It blocks a taxable
    ''' total over 1000 or a number part over 60; 1000 itself passes and 1200 is blocked. If both
    ''' limits are exceeded, the number message is the one shown.
    ''' </summary>
    Protected Function ValidateMini() As Boolean
        If TypeOf Me Is DocumentoDataForm AndAlso Licensing.License.Modules(Licensing.ApplicationModulesList.MiniLanterex).Active Then
            Dim str As String = String.Empty
            Dim curr = Feature.CurrentRow.Row
            If curr.Item("TotaleImponibile") > 1000 Then str = "Il modulo gratuito miniLanterex non consente di salvare, stampare o emettere documenti con un Totale Imponibile superiore a 1.000."
            If curr.Item("NumeroParteNumerica") > 60 Then str = "Il modulo gratuito miniLanterex non consente di salvare, stampare o emettere documenti oltre il numero 60."
            If Not String.IsNullOrEmpty(str) Then
                MessageBox.Show(str, "Limite superato", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        End If
        Return True
    End Function
#End Region


End Class
End Namespace
