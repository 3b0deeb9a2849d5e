' Runs ListLabel print, preview and designer jobs over the rows of a DataView, plus an optional
' explicit row array. The public Design, Preview and Print calls first record the current action
' in mAction. They then dispatch on PrintMode to the form, list, label or merge routine. Each
' routine validates its input, takes a snapshot of the rows, clears and redefines the ListLabel
' variables and fields, starts a job, feeds the rows and ends the job. Row data is published under
' Table.Column names, including up to two levels of parent relations. mAction is read by GetValue,
' DefineDataFromAdditionalVariables and Validate, so it must be set before any define step runs.
Imports Lanterex.Data
Imports combit.ListLabel22
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.IO


''' <summary>
''' Implementa il motore di stampa basandosi su ListLabel e sui dati passati attraverso
''' la proprietà DataSource
''' </summary>
Public Class PrintEngine

#Region "Enum"

    ''' <summary>
    ''' Kind of the running operation, kept in mAction; the merge path also passes it on to
    ''' MailMerge.Merge.
    ''' </summary>
    Friend Enum PrintAction
        Print
        Preview
        Design
    End Enum

    ''' <summary>
    ''' Chooses whether a row's columns are added to mLL.Variables (one set per form or label) or to
    ''' mLL.Fields (one set per table line).
    ''' </summary>
    Private Enum DataType
        AsVariables
        AsFields
    End Enum

#End Region

#Region "Membri privati"

    ''' <summary>
    ''' Source view; when mRows is Nothing, the print routines copy its rows into mRows in view
    ''' order.
    ''' </summary>
    Private mDS As DataView
    Private mDP As DataProvider
    ''' <summary>
    ''' Explicit rows to print, where Nothing means all rows of mDS. Once a print routine fills it,
    ''' it stays filled for later calls until DataSource is assigned again.
    ''' </summary>
    Private mRows As DataRow()
    Private mForm As Form
    Private mProjectFile As String
    Private mPreviewControl As ListLabelPreviewControl
    ''' <summary>
    ''' Forms is the default, so a bare Print or Preview produces one form per row.
    ''' </summary>
    Private mPrintMode As PrintMode = PrintMode.Forms
    ''' <summary>
    ''' Names of DataSet relations used for the first and second child tables; an empty string means
    ''' that table is not fed.
    ''' </summary>
    Private mChildRelation1 As String = ""
    Private mChildRelation2 As String = ""
    ''' <summary>
    ''' Column names used to sort the child rows before printing; empty means the relation's own
    ''' order.
    ''' </summary>
    Private mChildRelation1Sort As String = ""
    Private mChildRelation2Sort As String = ""
    ''' <summary>
    ''' One ListLabel instance serves every job of this engine, which is why each job clears
    ''' variables and fields before defining its own.
    ''' </summary>
    Private mLL As New ListLabel
    Private mAction As PrintAction
    ''' <summary>
    ''' Keyed by a row Id as text, or by "-1" for data not tied to a row; each item is expected to
    ''' be a PrintVariables list.
    ''' </summary>
    Private mAdditionalVariables As New Collection

    ''' <summary>
    ''' Shared flags: setting one affects every PrintEngine instance until it is reset.
    ''' </summary>
    Private Shared m_IgnoreTable1 As Boolean
    Private Shared m_IgnoreTable2 As Boolean

#End Region

#Region "Proprietà"

    ''' <summary>
    ''' Setting a new view drops any explicit or cached rows, so the next job prints the new view in
    ''' full.
    ''' </summary>
    Public Property DataSource() As DataView
        Get
            Return Me.mDS
        End Get
        Set(ByVal value As DataView)
            mDS = value
            mRows = Nothing
        End Set
    End Property

    Public Property DP() As Lanterex.Data.DataProvider
        Get
            Return mDP
        End Get
        Set(ByVal value As DataProvider)
            mDP = value
        End Set
    End Property

    Public Property Form() As Form
        Get
            Return mForm
        End Get
        Set(ByVal value As Form)
            mForm = value
        End Set
    End Property

    Public Property ProjectFile() As String
        Get
            Return Me.mProjectFile
        End Get
        Set(ByVal value As String)
            mProjectFile = value
        End Set
    End Property

    ''' <summary>
    ''' Used only when PrintForm exports to PDF; an empty path falls back to the user's desktop.
    ''' </summary>
    Public Property PdfExportPath As String

    Public Property PdfFileName As String

    Public Property PrintMode() As PrintMode
        Get
            Return mPrintMode
        End Get
        Set(ByVal value As PrintMode)
            mPrintMode = value
        End Set
    End Property

    Public Property ChildRelation1() As String
        Get
            Return mChildRelation1
        End Get
        Set(ByVal value As String)
            mChildRelation1 = value
        End Set
    End Property

    Public Property ChildRelation1SortBy() As String
        Get
            Return mChildRelation1Sort
        End Get
        Set(ByVal value As String)
            mChildRelation1Sort = value
        End Set
    End Property

    Public Property ChildRelation2() As String
        Get
            Return mChildRelation2
        End Get
        Set(ByVal value As String)
            mChildRelation2 = value
        End Set
    End Property

    Public Property ChildRelation2SortBy() As String
        Get
            Return mChildRelation2Sort
        End Get
        Set(ByVal value As String)
            mChildRelation2Sort = value
        End Set
    End Property

    Public Property PreviewControl() As ListLabelPreviewControl
        Get
            Return mPreviewControl
        End Get
        Set(ByVal value As ListLabelPreviewControl)
            mPreviewControl = value
        End Set
    End Property

    ''' <summary>
    ''' Il percorso completo del file di progetto
    ''' </summary>
    Public ReadOnly Property ProjectFilePath() As String
        Get
            ' Built as DatabasePath\companyId\resource folder\ProjectFile. For example,
            ' DatabasePath C:\Db, company 3, folder P and file F.lst give C:\Db\3\P\F.lst.
            ' DataSource and ProjectFile are checked, but DP must also be set.
            If Not Me.mDS Is Nothing Then
                If Me.ProjectFile <> "" Then
                    Dim provider As DataProvider = Me.mDP
                    Return provider.DatabasePath & "\" & provider.ActiveCompanyId.ToString() & "\" & My.Resources.ProjectFilesDir & "\" & Me.ProjectFile

                Else
                    Throw New ApplicationException(My.Resources.ProjectFilePropertyMissing)
                End If
            Else
                Throw New ApplicationException(My.Resources.DataSoucePropertyMissing)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Callers fill this collection before printing; DefineDataFromAdditionalVariables reads it by
    ''' key.
    ''' </summary>
    Public ReadOnly Property AdditionalVariables() As Collection
        Get
            Return mAdditionalVariables
        End Get
    End Property

    ''' <summary>
    ''' When True, PrintForm skips the ChildRelation1 table for all engines.
    ''' </summary>
    Public Shared Property IgnoreTable1() As Boolean
        Get
            Return m_IgnoreTable1
        End Get
        Set(ByVal value As Boolean)
            m_IgnoreTable1 = value
        End Set
    End Property

    ''' <summary>
    ''' When True, PrintForm skips the ChildRelation2 table for all engines.
    ''' </summary>
    Public Shared Property IgnoreTable2() As Boolean
        Get
            Return m_IgnoreTable2
        End Get
        Set(ByVal value As Boolean)
            m_IgnoreTable2 = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Comparer per l'ordinamento di una array di DataRow in base ad una colonna
    ''' </summary>
    Friend Class DataRowsComparer
        Implements IComparer

        ''' <summary>
        ''' Name of the column whose values are compared.
        ''' </summary>
        Private m_compareColumn As String

        Public Sub New(ByVal compareColumn As String)
            m_compareColumn = compareColumn
        End Sub

        ''' <summary>
        ''' Compares the column values with CaseInsensitiveComparer, so strings sort ignoring case
        ''' and other comparable values sort normally.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Return New CaseInsensitiveComparer().Compare(DirectCast(x, DataRow).Item(m_compareColumn), DirectCast(y, DataRow).Item(m_compareColumn))
        End Function

    End Class

    ''' <summary>
    ''' Classe per memorizzare le variabili aggiuntive
    ''' </summary>
    Public Class PrintVariables
        Inherits CollectionBase

        ''' <summary>
        ''' Typed indexer over the inner list; a non-PrintVariable item fails at the CType cast.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As PrintVariable
            Get
                Return CType(Me.InnerList(index), PrintVariable)
            End Get
            Set(ByVal value As PrintVariable)
                Me.InnerList(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Items are appended in order, and DefineDataFromAdditionalVariables defines them in that
        ''' order.
        ''' </summary>
        Public Sub Add(ByVal printVariable As PrintVariable)
            Me.InnerList.Add(printVariable)
        End Sub
    End Class

    ''' <summary>
    ''' A name and value pair published as a ListLabel variable; the value passes through the
    ''' name-based GetValue first.
    ''' </summary>
    Public Class PrintVariable
        Public Name As String
        Public Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    ''' <summary>
    ''' Configures licensing and the Italian dialog language on the ListLabel instance before any
    ''' job can run.
    ''' </summary>
    Public Sub New()
        mLL.LicensingInfo = "YOUR_LICENSING_INFO"
        mLL.Language = LlLanguage.Italian
    End Sub

#Region "Metodi pubblici"

    ''' <summary>
    ''' Opens the ListLabel designer, or the merge designer in Merge mode. mAction is set first so
    ''' Validate skips the no-data check and GetValue substitutes sample values for empty data.
    ''' </summary>
    Public Sub Design()

        mAction = PrintAction.Design

        If Me.Validate Then

            mLL.Core.LlSetOption(CType(100, LlOption), 1)

            Dim project As LlProject

            If Me.PrintMode = PrintMode.Merge Then
                Me.PrintMerge()
            Else

                ' Clearing first keeps names from an earlier job out of the designer. Prototype
                ' variables and fields are then taken from the first row, or from a temporary
                ' blank row.
                EraseData()
                DefineStandardVariables()
                DefinePrototypeVariables()
                DefineDataFromAdditionalVariables()
                DefinePrototypeFields()

                ' Forms and List both use a List project; only Labels uses a Label project.
                If Me.PrintMode = PrintMode.Forms OrElse Me.PrintMode = PrintMode.List Then
                    project = LlProject.List
                ElseIf Me.PrintMode = PrintMode.Labels Then
                    project = LlProject.Label
                End If

                ' Form must be set because its handle parents the designer window; the string is
                ' the window title.
                mLL.Core.LlDefineLayout(Form.Handle, "Progettazione modulo", project, Me.ProjectFilePath)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Defaults to showing the result in PreviewControl when one is assigned.
    ''' </summary>
    Public Sub Preview()
        Me.Preview(PreviewMode.PreviewControl)
    End Sub

    ''' <summary>
    ''' Sets the action to Preview, then dispatches on PrintMode; previewMode chooses between
    ''' PreviewControl and a separate preview window.
    ''' </summary>
    Public Sub Preview(ByVal previewMode As PreviewMode)

        mAction = PrintAction.Preview

        If Me.PrintMode = PrintMode.Forms Then
            PrintForm(previewMode)
        ElseIf Me.PrintMode = PrintMode.List Then
            PrintList(previewMode)
        ElseIf Me.PrintMode = PrintMode.Labels Then
            PrintLabels(previewMode)
        ElseIf Me.PrintMode = PrintMode.Merge Then
            PrintMerge()
        End If

    End Sub

    ''' <summary>
    ''' The new PrintMode stays in effect for later calls.
    ''' </summary>
    Public Sub Preview(ByVal printMode As PrintMode)
        Me.PrintMode = printMode
        Me.Preview(PreviewMode.PreviewControl)
    End Sub

    Public Sub Preview(ByVal printMode As PrintMode, ByVal previewMode As PreviewMode)
        Me.PrintMode = printMode
        Me.Preview(previewMode)
    End Sub

    ''' <summary>
    ''' The row array replaces mRows and stays set after this call.
    ''' </summary>
    Public Sub Preview(ByVal rows As DataRow())
        Me.mRows = rows
        Me.Preview(PreviewMode.PreviewControl)
    End Sub

    Public Sub Preview(ByVal rows As DataRow(), ByVal previewMode As PreviewMode)
        Me.mRows = rows
        Me.Preview(previewMode)
    End Sub

    ''' <summary>
    ''' Only Forms mode honours pdfExport; List, Labels and Merge ignore it.
    ''' </summary>
    Public Sub Print(Optional pdfExport As Boolean = False)

        mAction = PrintAction.Print

        If Me.PrintMode = PrintMode.Forms Then
            PrintForm(PreviewMode.PreviewControl, pdfExport)
        ElseIf Me.PrintMode = PrintMode.List Then
            ' The argument only matters if the options dialog selects preview output, which sets
            ' the mode string to "PRV".
            PrintList(0)
        ElseIf Me.PrintMode = PrintMode.Labels Then
            PrintLabels()
        ElseIf Me.PrintMode = PrintMode.Merge Then
            PrintMerge()
        End If

    End Sub

    ''' <summary>
    ''' Always prints without PDF export.
    ''' </summary>
    Public Sub Print(ByVal printMode As PrintMode)
        Me.PrintMode = printMode
        Me.Print()
    End Sub

    ''' <summary>
    ''' Sets the explicit rows, then prints them; they stay set afterwards.
    ''' </summary>
    Public Sub Print(ByVal rows As DataRow(), Optional pdfExport As Boolean = False)
        Me.mRows = rows
        Me.Print(pdfExport)
    End Sub

#End Region

#Region "Metodi privati"

#Region "Metodi privati di stampa"

    ''' <summary>
    ''' Prints one form per row, with the row's data as variables and its child rows as table
    ''' fields. Copies are produced by repeating the whole row set, so each copy comes out complete
    ''' and in order.
    ''' </summary>
    Private Sub PrintForm(Optional ByVal previewMode As PreviewMode = Lanterex.Print.PreviewMode.PreviewControl, Optional ByVal pdfExport As Boolean = False)

        If Me.ValidatePrint Then

            ' Becomes True once a row has been sent to the job; a generic exception ends the job
            ' only in that case.
            Dim pageCounter As Boolean = False

            Try

                ' Takes a snapshot of the view's rows so that copies and progress use a fixed
                ' array.
                If Me.mRows Is Nothing Then
                    ReDim Me.mRows(Me.mDS.Count - 1)
                    For i As Integer = 0 To Me.mRows.Length - 1
                        Me.mRows(i) = Me.mDS(i).Row
                    Next
                End If

                EraseData()
                ' Removes any earlier preview file before a new one is written.
                CleanUpPreviewFiles()
                DefineStandardVariables()
                DefinePrototypeVariables()
                DefinePrototypeFields()

                ' PDF export is made quiet and directed to PdfFileName inside PdfExportPath, or
                ' inside the desktop when the path is empty.
                If pdfExport Then
                    mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.File", PdfFileName)
                    mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Path", If(String.IsNullOrEmpty(PdfExportPath), Environment.GetFolderPath(Environment.SpecialFolder.Desktop), PdfExportPath))
                    mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Quiet", "1")
                End If

                mLL.Core.LlSetOption(CType(33, LlOption), 1)

                Dim mode As String
                Dim numberOfCopies As Integer

                ' Print starts an export job whose output type comes from the options dialog.
                ' Preview starts a preview job and forces the mode string to "PRV".
                If mAction <> PrintAction.Preview Then

                    If pdfExport Then
                        ' The PDF path shows neither the progress box nor the options dialog, and
                        ' fixes the export format to PDF.
                        mLL.Core.LlPrintStart(LlProject.List, Me.ProjectFilePath, LlPrintMode.Export)
                        mLL.Core.LlPrintSetOptionString(LlPrintOptionString.Export, "PDF")
                    Else
                        mLL.Core.LlPrintWithBoxStart(LlProject.List, Me.ProjectFilePath, LlPrintMode.Export, LlBoxType.NormalMeter, Form.Handle, My.Resources.PrintInProgress)
                        mLL.Core.LlPrintOptionsDialog(Form.Handle, My.Resources.PrintOptions)
                    End If

                    ' The chosen output format is read back here; a value of "PRV" later triggers
                    ' the preview handling.
                    mode = mLL.Core.LlPrintGetOptionString(LlPrintOptionString.Export)
                    numberOfCopies = mLL.Core.LlPrintGetOption(LlPrintOption.Copies)
                    ' The printer copy count is reset to 1 because the loop below repeats the job
                    ' numberOfCopies times.
                    mLL.Core.LlPrintSetOption(LlPrintOption.Copies, 1)

                Else

                    mLL.Core.LlPrintWithBoxStart(LlProject.List, Me.ProjectFilePath, LlPrintMode.Preview, LlBoxType.NormalMeter, Form.Handle, My.Resources.PrintInProgress)
                    mode = "PRV"
                    numberOfCopies = 1

                End If

                Dim currentCopy As Integer

                For currentCopy = 1 To numberOfCopies

                    ' totalRows also counts Nothing entries, which are skipped. For example, 4
                    ' rows at the second row show 100*2\4 = 50 percent.
                    Dim totalRows As Integer = mRows.Length
                    Dim currentRow As Integer = 0

                    For Each row As DataRow In mRows
                        If Not row Is Nothing Then

                            pageCounter = True

                            currentRow += 1
                            mLL.Core.LlPrintSetBoxText(My.Resources.PrintInProgress & vbLf & String.Format("Copia {0} di {1}", currentCopy, numberOfCopies), 100 * currentRow \ totalRows)

                            ' Standard variables are redefined before each row's own data so that
                            ' every form gets them.
                            DefineStandardVariables()
                            DefineData(row, DataType.AsVariables)

                            If Not pdfExport Then
                                ' Mail parameters are set per row only for non-PDF output.
                                EmailHandler(row)
                            End If

                            ' Calls LlPrint repeatedly until it returns True before any table
                            ' fields are fed.
                            Do
                            Loop While Not mLL.Core.LlPrint = True

                            ' The first table is fed only when it is not ignored and a relation is
                            ' named. While it prints, ":Tabella2" is disabled except around the
                            ' LlPrint inside the repeat loop.
                            If Not PrintEngine.IgnoreTable1 AndAlso ChildRelation1 <> "" Then

                                If ChildRelation2 <> "" Then
                                    mLL.Core.LlPrintEnableObject(":Tabella2", False)
                                End If

                                ' Child rows come from the named relation of the row's table; an
                                ' unknown relation name raises an exception here.
                                Dim childRows() As DataRow = row.GetChildRows(ChildRelation1)

                                If ChildRelation1SortBy <> "" Then
                                    Array.Sort(childRows, New DataRowsComparer(ChildRelation1SortBy))
                                End If

                                For Each childRow As DataRow In childRows

                                    DefineData(childRow, DataType.AsFields)

                                    ' While LlPrintFields returns -998, calls LlPrint and then
                                    ' offers the same record again.
                                    Do While mLL.Core.LlPrintFields() = -998
                                        If ChildRelation2 <> "" Then
                                            mLL.Core.LlPrintEnableObject(":Tabella2", True)
                                        End If
                                        mLL.Core.LlPrint()
                                        If ChildRelation2 <> "" Then
                                            mLL.Core.LlPrintEnableObject(":Tabella2", False)
                                        End If
                                    Loop

                                Next

                            End If

                            ' The second table is fed only when it has rows. ":Tabella2" is
                            ' enabled and ":Tabella1" disabled so that only the second table
                            ' receives these fields.
                            If Not PrintEngine.IgnoreTable2 AndAlso ChildRelation2 <> "" Then

                                Dim subChildRows() As DataRow = row.GetChildRows(ChildRelation2)

                                If subChildRows.Length > 0 Then

                                    mLL.Core.LlPrintEnableObject(":Tabella2", True)

                                    If ChildRelation1 <> "" Then
                                        mLL.Core.LlPrintEnableObject(":Tabella1", False)
                                    End If

                                    If ChildRelation2SortBy <> "" Then
                                        Array.Sort(subChildRows, New DataRowsComparer(ChildRelation2SortBy))
                                    End If

                                    For Each subChildRow As DataRow In subChildRows

                                        DefineData(subChildRow, DataType.AsFields)

                                        Do While mLL.Core.LlPrintFields() = -998
                                            mLL.Core.LlPrint()
                                        Loop

                                    Next

                                End If

                            End If

                            ' The table is closed by repeating LlPrintFieldsEnd while it returns
                            ' -998, and only when a relation was named.
                            If ChildRelation1 <> "" OrElse ChildRelation2 <> "" Then
                                Do
                                Loop While mLL.Core.LlPrintFieldsEnd() = -998
                            End If

                            ' Resets the project so the next row starts a new form.
                            mLL.Core.LlPrintResetProjectState()

                        End If

                    Next

                Next

                ' Appends a fixed signature line to the mail body that is already stored for PDF
                ' export.
                If Not pdfExport Then
                    Dim body As String = mLL.Core.LlXGetParameter(LlExtensionType.Export, "PDF", "Export.Mail.Body")
                    body &= vbLf & vbLf & "---" & vbLf & "Email generata da Lanterex Gestionale (http://software.example)"
                    mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Mail.Body", body)
                End If

                mLL.Core.LlPrintEnd()

                ' When previewing, the file is handed to PreviewControl if it exists. Otherwise it
                ' is shown in a window parented by Form, and its preview files are deleted
                ' afterwards.
                If mode = "PRV" Then

                    If previewMode = PreviewMode.PreviewControl AndAlso Not PreviewControl Is Nothing Then
                        PreviewControl.FileName = PreviewFileName()
                    Else

                        mLL.Core.LlPreviewDisplay(Me.ProjectFilePath, "", Form.Handle)
                        mLL.Core.LlPreviewDeleteFiles(Me.ProjectFilePath, "")
                    End If

                End If
            Catch err As LL_User_Aborted_Exception
                ' A user abort ends the started job and is rethrown as UserAbortException.
                mLL.Core.LlPrintEnd(0)
                Throw New UserAbortException
            Catch ex As Exception
                ' A failure before the first row leaves the started job without LlPrintEnd; the
                ' original exception is rethrown either way.
                If pageCounter Then
                    mLL.Core.LlPrintEnd(0)
                End If
                Throw ex
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Prints all rows as lines of one list table, with additional variables under key "-1". Copies
    ''' repeat the whole list.
    ''' </summary>
    Private Sub PrintList(Optional ByVal previewMode As PreviewMode = Lanterex.Print.PreviewMode.PreviewControl)

        If Me.ValidatePrint Then

            Dim pageCounter As Boolean = False

            Try

                If Me.mRows Is Nothing Then
                    ReDim Me.mRows(Me.mDS.Count - 1)
                    For i As Integer = 0 To Me.mRows.Length - 1
                        Me.mRows(i) = Me.mDS(i).Row
                    Next
                End If

                EraseData()
                CleanUpPreviewFiles()
                DefineStandardVariables()
                DefinePrototypeFields()
                ' No row is passed here, so only the AdditionalVariables entry under key "-1" is
                ' used.
                DefineDataFromAdditionalVariables()

                mLL.Core.LlSetOption(CType(33, LlOption), 1)

                Dim mode As String
                Dim numberOfCopies As Integer

                If mAction <> PrintAction.Preview Then
                    mLL.Core.LlPrintWithBoxStart(LlProject.List, Me.ProjectFilePath, LlPrintMode.Export, LlBoxType.NormalMeter, Form.Handle, My.Resources.PrintInProgress)
                    mLL.Core.LlPrintOptionsDialog(Form.Handle, My.Resources.PrintOptions)
                    mode = mLL.Core.LlPrintGetOptionString(LlPrintOptionString.Export)
                    numberOfCopies = mLL.Core.LlPrintGetOption(LlPrintOption.Copies)
                    mLL.Core.LlPrintSetOption(LlPrintOption.Copies, 1)
                Else
                    mLL.Core.LlPrintWithBoxStart(LlProject.List, Me.ProjectFilePath, LlPrintMode.Preview, LlBoxType.NormalMeter, Form.Handle, My.Resources.PrintInProgress)
                    mode = "PRV"
                    numberOfCopies = 1
                End If

                Dim currentCopy As Integer
                For currentCopy = 1 To numberOfCopies
                    ' Marks the job as started for the catch block.
                    pageCounter = True
                    DefineStandardVariables()
                    DefineDataFromAdditionalVariables()
                    ' The page is opened with LlPrint before any row is fed as fields.
                    Do
                    Loop While Not mLL.Core.LlPrint = True
                    Dim totalRows As Integer = mRows.Length
                    Dim currentRow As Integer = 0
                    ' Unlike forms and labels, Nothing entries are not skipped here.
                    For Each row As DataRow In mRows
                        currentRow += 1
                        ' Progress shows the copy number, with the percentage taken from the row
                        ' index; for example, row 3 of 12 gives 25.
                        mLL.Core.LlPrintSetBoxText(My.Resources.PrintInProgress & vbLf & String.Format("Copia {0} di {1}", currentCopy, numberOfCopies), 100 * currentRow \ totalRows)
                        DefineData(row, DataType.AsFields)
                        Do While mLL.Core.LlPrintFields() = -998
                            mLL.Core.LlPrint()
                        Loop
                    Next
                    ' The table is closed, and LlPrintFieldsEnd is repeated while it returns -998.
                    Do
                    Loop While mLL.Core.LlPrintFieldsEnd() = -998
                    ' The state is reset so the next copy starts a fresh list.
                    mLL.Core.LlPrintResetProjectState()
                Next

                mLL.Core.LlPrintEnd(0)

                If mode = "PRV" Then

                    If previewMode = PreviewMode.PreviewControl AndAlso Not PreviewControl Is Nothing Then
                        PreviewControl.FileName = PreviewFileName()
                    Else

                        mLL.Core.LlPreviewDisplay(Me.ProjectFilePath, "", Form.Handle)
                        mLL.Core.LlPreviewDeleteFiles(Me.ProjectFilePath, "")
                    End If

                End If

            Catch ex As Exception

                ' Also ends the job on a user abort. The original exception is rethrown, not
                ' UserAbortException as in the other print routines.
                If pageCounter OrElse TypeOf ex Is LL_User_Aborted_Exception Then
                    mLL.Core.LlPrintEnd(0)
                End If

                Throw ex

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Prints one label per row, with the row's data as variables. All copies of a label are
    ''' printed in a row before the next label.
    ''' </summary>
    Private Sub PrintLabels(Optional ByVal previewMode As PreviewMode = Lanterex.Print.PreviewMode.PreviewControl)

        If Me.ValidatePrint Then

            Dim pageCounter As Boolean = False

            Try

                If Me.mRows Is Nothing Then
                    ReDim Me.mRows(Me.mDS.Count - 1)
                    For i As Integer = 0 To Me.mRows.Length - 1
                        Me.mRows(i) = Me.mDS(i).Row
                    Next
                End If

                EraseData()
                CleanUpPreviewFiles()
                DefineStandardVariables()
                DefinePrototypeVariables()
                DefinePrototypeFields()

                Dim mode As String
                Dim numberOfCopies As Integer

                If mAction <> PrintAction.Preview Then
                    mLL.Core.LlPrintWithBoxStart(LlProject.Label, Me.ProjectFilePath, LlPrintMode.Export, LlBoxType.NormalMeter, Form.Handle, My.Resources.PrintInProgress)
                    mLL.Core.LlPrintOptionsDialog(Form.Handle, My.Resources.PrintOptions)
                    mode = mLL.Core.LlPrintGetOptionString(LlPrintOptionString.Export)
                    numberOfCopies = mLL.Core.LlPrintGetOption(LlPrintOption.Copies)
                    mLL.Core.LlPrintSetOption(LlPrintOption.Copies, 1)
                Else
                    mLL.Core.LlPrintWithBoxStart(LlProject.Label, Me.ProjectFilePath, LlPrintMode.Preview, LlBoxType.NormalMeter, Form.Handle, My.Resources.PrintInProgress)
                    mode = "PRV"
                    numberOfCopies = 1
                End If

                ' totalRows also counts Nothing entries, which are skipped.
                Dim totalRows As Integer = mRows.Length
                Dim currentRow As Integer = 0

                For Each row As DataRow In mRows
                    If Not row Is Nothing Then
                        pageCounter = True
                        currentRow += 1
                        DefineStandardVariables()
                        DefineData(row, DataType.AsVariables)
                        Dim currentCopy As Integer
                        ' The copy count from the options dialog repeats each label; in preview
                        ' the count is 1.
                        For currentCopy = 1 To numberOfCopies
                            ' Progress names the label index; for example, row 3 of 8 shows
                            ' "Etichetta 3 di 8" and 100*3\8 = 37 percent.
                            mLL.Core.LlPrintSetBoxText(My.Resources.PrintInProgress & vbLf & String.Format("Etichetta {0} di {1}", currentRow, mRows.Length), 100 * currentRow \ totalRows)
                            Do
                            Loop While Not mLL.Core.LlPrint = True
                        Next
                    End If
                Next

                ' Ends the job once all labels have been sent.
                mLL.Core.LlPrintEnd(0)

                If mode = "PRV" Then

                    If previewMode = PreviewMode.PreviewControl AndAlso Not PreviewControl Is Nothing Then
                        PreviewControl.FileName = PreviewFileName()
                    Else

                        mLL.Core.LlPreviewDisplay(Me.ProjectFilePath, "", Form.Handle)
                        mLL.Core.LlPreviewDeleteFiles(Me.ProjectFilePath, "")
                    End If

                End If

            Catch err As LL_User_Aborted_Exception
                mLL.Core.LlPrintEnd(0)
                Throw New UserAbortException
            Catch ex As Exception
                If pageCounter Then
                    mLL.Core.LlPrintEnd(0)
                End If
                Throw ex
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Sets the export mail parameters for one row. Document rows get a subject, recipient, body
    ''' and PDF file name. Any other row gets an empty subject, recipient and body, with the dialog
    ''' flag set to 0.
    ''' </summary>
    Private Sub EmailHandler(row As DataRow)

        Dim body As String = String.Empty
        Dim subject As String = String.Empty
        ' Stays 0 when no provider is available.
        Dim showDialog As Integer = 0

        If TypeOf row Is Data.companyDataSet.DocumentiRow Then
            Dim documentRow As Data.companyDataSet.DocumentiRow = DirectCast(row, Data.companyDataSet.DocumentiRow)
            ' The subject is filled only for Classe 1; for example, Numero "12/A" gives "Ns
            ' documento n° 12/A del" followed by the short date.
            If documentRow.Classe = 1 Then
                subject = "Ns documento n° " & documentRow.Numero & " del " & documentRow.Data.ToShortDateString
            End If

            mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Mail.Subject", subject)

            ' A null Email sends an empty recipient, overwriting the previous row's value.
            If Not documentRow.IsEmailNull Then
                mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Mail.To", documentRow.Email)
            Else
                mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Mail.To", String.Empty)
            End If

            If mDP IsNot Nothing AndAlso mDP.ActiveCompanyId Then
                ' Reads the first preferences row, so the Preferenze table is expected to contain
                ' at least one row.
                Dim preferencesRow As Data.companyDataSet.PreferenzeRow = mDP.CompanyDataSet.Preferenze(0)
                If Not preferencesRow.IsEmailBodyNull Then
                    body = preferencesRow.EmailBody
                End If

                ' The mail is sent without a dialog only when auto-send is on and the document has
                ' an email address; otherwise the dialog is shown.
                If preferencesRow.EmailAutoSend AndAlso Not documentRow.IsEmailNull Then
                    showDialog = 0
                Else
                    showDialog = 1
                End If
            End If

            ' Slashes are replaced so the name is a valid file name: "/" in the date becomes "-"
            ' and "/" in Numero becomes a space, so "12/A" becomes "12 A".
            Dim fileName As String = documentRow.Data.ToShortDateString.Replace("/"c, "-"c) & ", " & documentRow.Numero.Replace("/"c, " "c) & ".pdf"
            mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.File", fileName)

        Else
            mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Mail.Subject", String.Empty)
            mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Mail.To", String.Empty)
        End If

        ' The body and dialog flag are always written, so nothing carries over from the previous
        ' row.
        mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Mail.Body", body)
        mLL.Core.LlXSetParameter(LlExtensionType.Export, "", "Export.Mail.ShowDialog", showDialog)

    End Sub

    ''' <summary>
    ''' Delegates Merge mode to MailMerge. Design passes one sample row; print and preview pass
    ''' mRows with ChildRelation1 as the table relation, plus the current action.
    ''' </summary>
    Private Sub PrintMerge()

        Dim mw As New MailMerge
        If mAction = PrintAction.Design Then
            Dim mustDeleteData As Boolean = False
            Dim designRows(0) As DataRow
            ' With an empty view, a new detached row of the view's table serves as the sample and
            ' is deleted after the designer returns.
            If mDS.Count > 0 Then
                designRows(0) = mDS(0).Row
            Else
                mustDeleteData = True
                designRows(0) = mDS.Table.NewRow
            End If
            mw.DataSource = designRows
            Try
                mw.Design(Me.ProjectFilePath)
            Catch ex As Exception
                ' The merge object's resources are released before the exception is rethrown.
                mw.WordObjectDispose()
                Throw
            End Try
            If mustDeleteData Then designRows(0).Delete()
        Else
            ' mRows is passed as it stands; this routine does not fill it from the view.
            mw.DataSource = mRows
            mw.TableMergeRelation = ChildRelation1
            Try
                mw.Merge(Me.ProjectFilePath, mAction)
            Catch ex As Exception
                mw.WordObjectDispose()
                Throw
            End Try
        End If

    End Sub

#End Region

#Region "Metodi privati condivisi"

#Region "Metodi per la gestione dei dati"

    ''' <summary>
    ''' Publishes one row in order: its own columns, then its additional variables (variables only,
    ''' keyed by the row's Id), then its parent rows.
    ''' </summary>
    Private Sub DefineData(ByVal row As DataRow, ByVal dataType As DataType)
        DefineDataFromRow(row, dataType)
        If dataType = dataType.AsVariables Then
            DefineDataFromAdditionalVariables(row)
        End If
        DefineDataFromParentRows(row, dataType)
    End Sub

    ''' <summary>
    ''' Publishes each column as TableName.ColumnName, for example Documenti.Numero. Columns
    ''' starting with "Id" are skipped, except IdentificativoSdi, and TimeStamp is always skipped.
    ''' </summary>
    Private Sub DefineDataFromRow(ByVal row As DataRow, ByVal dataType As DataType)

        Dim root As String = row.Table.TableName
        Dim fieldName As String

        For Each column As DataColumn In row.Table.Columns

            If Not column.ColumnName.ToString.StartsWith("Id") OrElse column.ColumnName.ToString = "IdentificativoSdi" Then

                If column.ColumnName <> "TimeStamp" Then

                    fieldName = root & "." & column.ColumnName

                    ' Null and design-time empty values are replaced according to the column's
                    ' type.
                    Dim fieldValue As Object = GetValue(column, row.Item(column))

                    ' Rebuilds a DateTime from its parts, dropping the fraction of a second.
                    If TypeOf fieldValue Is DateTime Then
                        Dim dt As DateTime = fieldValue
                        fieldValue = New DateTime(dt.Year, dt.Month, dt.Day, dt.Hour, dt.Minute, dt.Second)
                    End If

                    If dataType = dataType.AsVariables Then
                        ' A column named Barcode is published through DefineBarcode with a barcode
                        ' field type instead of as a plain value.
                        If column.ColumnName <> "Barcode" Then
                            mLL.Variables.Add(fieldName, fieldValue)
                        Else
                            DefineBarcode(row, dataType, fieldName)
                        End If
                    ElseIf dataType = dataType.AsFields Then
                        If column.ColumnName <> "Barcode" Then
                            mLL.Fields.Add(fieldName, fieldValue)
                        Else
                            DefineBarcode(row, dataType, fieldName)
                        End If
                    End If

                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Formats the row's Barcode value according to the type in the first Preferenze row. A null
    ''' Barcode defines nothing. An unknown type, or a value too short or too long, defines an empty
    ''' string.
    ''' </summary>
    Private Sub DefineBarcode(ByRef row As DataRow, ByVal dataType As DataType, ByVal name As String)

        Dim brc As Object = row.Item("Barcode")
        Dim barcode As String
        Dim brcType As LlFieldType

        If brc IsNot DBNull.Value Then

            barcode = ""
            Dim value As String = brc.ToString
            ' The row's DataSet must contain a Preferenze table with at least one row.
            Dim barcodetype As Object = row.Table.DataSet.Tables("Preferenze").Rows(0).Item("Barcode")

            If barcodetype IsNot DBNull.Value Then

                Select Case barcodetype
                    Case 0
                        brcType = LlFieldType.Barcode_EAN13
                        ' For type 0, the first 12 characters get separators after the second and
                        ' seventh digit; for example, 123456789012 becomes 12|34567|89012.
                        If value.Length >= 12 Then
                            barcode = value.Substring(0, 12)
                            barcode = barcode.Insert(2, "|")
                            barcode = barcode.Insert(8, "|")
                        End If
                    Case 1
                        brcType = LlFieldType.Barcode_EAN8
                        ' For type 1, the first 7 characters get a separator after the second; for
                        ' example, 1234567 becomes 12|34567.
                        If value.Length >= 7 Then
                            barcode = value.Substring(0, 7)
                            barcode = barcode.Insert(2, "|")
                        End If
                    Case 13
                        brcType = LlFieldType.Barcode_EAN128
                        ' Types 13 and 14 both use the whole value, if it is at most 128
                        ' characters.
                        If value.Length <= 128 Then
                            barcode = value.Substring(0, value.Length)
                        End If
                    Case 14
                        brcType = LlFieldType.Barcode_EAN128
                        If value.Length <= 128 Then
                            barcode = value.Substring(0, value.Length)
                        End If
                End Select

            End If

            If dataType = dataType.AsFields Then
                mLL.Fields.Add(name, barcode, brcType)
            ElseIf dataType = dataType.AsVariables Then
                mLL.Variables.Add(name, barcode, brcType)
            End If

        End If

    End Sub


    ''' <summary>
    ''' Publishes parent rows under names built from the child column: a relation on
    ''' Documenti.IdCliente gives the prefix Documenti.Cliente, with the parent's columns following
    ''' it. A second level repeats this from the parent's own parent relations.
    ''' </summary>
    Private Sub DefineDataFromParentRows(ByVal row As DataRow, ByVal dataType As DataType)

        Dim fieldName As String
        Dim dataRows() As DataRow
        Dim dataRow As DataRow
        Dim mustDeleteData As Boolean

        For Each parentRelation As DataRelation In row.Table.ParentRelations

            ' Only the first child column names the prefix; a leading "Id" is removed.
            If parentRelation.ChildColumns(0).ColumnName.StartsWith("Id") Then
                fieldName = parentRelation.ChildTable.TableName & "." & parentRelation.ChildColumns(0).ColumnName.Substring(2)
            Else
                fieldName = parentRelation.ChildTable.TableName & "." & parentRelation.ChildColumns(0).ColumnName
            End If

            dataRows = row.GetParentRows(parentRelation)
            mustDeleteData = False

            ' When a row has several parents through one relation, each of them defines the same
            ' names in turn, so the last one visited supplies the final values.
            If dataRows.Length > 0 Then

                For Each dataRow In dataRows
                    DefineDataFromParentRow(fieldName, dataRow, dataType)
                Next

            Else

                mustDeleteData = True
                ' Without a parent, a blank new row of the parent table is used so the names still
                ' exist; it is deleted after the second level.
                dataRow = row.Table.DataSet.Tables(parentRelation.ParentTable.TableName).NewRow

                DefineDataFromParentRow(fieldName, dataRow, dataType)

            End If


            ' The second level starts from dataRow, which is the last parent visited or the blank
            ' row.
            For Each parentRelation2 As DataRelation In dataRow.Table.ParentRelations

                Dim fieldName2 As String

                ' Names extend the first-level prefix; for example, Documenti.Cliente plus
                ' IdNazione gives Documenti.Cliente.Nazione.
                If parentRelation2.ChildColumns(0).ColumnName.StartsWith("Id") Then
                    fieldName2 = fieldName & "." & parentRelation2.ChildColumns(0).ColumnName.Substring(2)
                Else
                    fieldName2 = fieldName & "." & parentRelation2.ChildColumns(0).ColumnName
                End If

                Dim dataRows2() As DataRow = dataRow.GetParentRows(parentRelation2)
                Dim dataRow2 As DataRow
                Dim mustDeleteData2 As Boolean = False

                If dataRows2.Length > 0 Then

                    For Each dataRow2 In dataRows2
                        DefineDataFromParentRow(fieldName2, dataRow2, dataType)
                    Next

                Else

                    mustDeleteData2 = True
                    ' A missing grandparent is likewise replaced by a blank row, which is deleted
                    ' afterwards.
                    dataRow2 = row.Table.DataSet.Tables(parentRelation2.ParentTable.TableName).NewRow
                    DefineDataFromParentRow(fieldName2, dataRow2, dataType)

                End If

                If mustDeleteData2 Then
                    dataRow2.Delete()
                End If

            Next

            If mustDeleteData Then
                dataRow.Delete()
            End If

        Next

    End Sub

    ''' <summary>
    ''' Adds every column of a parent row under rootName. Unlike DefineDataFromRow, every
    ''' Id-prefixed column is skipped, DateTime values are kept as they are, and Barcode gets no
    ''' special handling.
    ''' </summary>
    Private Sub DefineDataFromParentRow(ByVal rootName As String, ByVal row As DataRow, ByVal dataType As DataType)

        Dim fieldName As String
        Dim fieldValue As Object

        For Each column As DataColumn In row.Table.Columns

            If Not column.ColumnName.ToString.StartsWith("Id") AndAlso column.ColumnName <> "TimeStamp" Then

                fieldName = rootName & "." & column.ColumnName
                fieldValue = GetValue(column, row.Item(column))

                If dataType = dataType.AsVariables Then
                    mLL.Variables.Add(fieldName, fieldValue)
                ElseIf dataType = dataType.AsFields Then
                    mLL.Fields.Add(fieldName, fieldValue)
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Looks up one PrintVariables list in AdditionalVariables and defines each entry as a
    ''' variable. The key is the row's Id as text, for example 42 becomes "42". It is "-1" without a
    ''' row or in design.
    ''' </summary>
    Private Sub DefineDataFromAdditionalVariables(Optional ByVal row As DataRow = Nothing)

        If AdditionalVariables.Count > 0 Then

            Dim key As String

            If Not row Is Nothing Then
                If mAction = PrintAction.Design Then
                    key = "-1"
                Else
                    key = row("Id").ToString
                End If
            Else
                key = "-1"
            End If

            ' A missing key simply defines nothing.
            If AdditionalVariables.Contains(key) Then

                Dim printVariables As PrintVariables = DirectCast(AdditionalVariables.Item(key), PrintVariables)

                For Each printVariable As PrintVariable In printVariables
                    mLL.Variables.Add(printVariable.Name, GetValue(printVariable.Name, printVariable.Value))
                Next

            End If

        End If

    End Sub

    ''' <summary>
    ''' Only Forms and Labels use variables from the main table. The first row defines the names
    ''' before the job starts, or a blank row when there is no data.
    ''' </summary>
    Private Sub DefinePrototypeVariables()

        If Me.PrintMode = PrintMode.Forms OrElse Me.PrintMode = PrintMode.Labels Then

            If Not mRows Is Nothing AndAlso mRows.Length > 0 Then

                DefineData(mRows(0), DataType.AsVariables)

            Else

                If mDS.Count > 0 Then

                    DefineData(mDS(0).Row, DataType.AsVariables)

                Else

                    ' A temporary detached row lets the designer see every name even with an empty
                    ' view; it is deleted right after.
                    Dim row As Object = mDS.Table.NewRow
                    DefineData(row, DataType.AsVariables)
                    row.Delete()

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Defines the field names for the job. In List mode they come from the main row's columns; in
    ''' other modes they come from the first child row of each named relation.
    ''' </summary>
    Private Sub DefinePrototypeFields()

        Dim row As DataRow
        Dim mustDeleteRow As Boolean = False

        ' Prefers the explicit rows, then the view, and finally a blank new row that is deleted at
        ' the end.
        If Not mRows Is Nothing AndAlso mRows.Length > 0 Then

            row = mRows(0)

        ElseIf mDS.Count > 0 Then

            row = mDS(0).Row

        Else

            mustDeleteRow = True
            row = mDS.Table.NewRow

        End If

        If Me.PrintMode = PrintMode.List Then

            DefineData(row, DataType.AsFields)

        Else

            If ChildRelation1 <> "" Then

                Dim childRows() As DataRow = row.GetChildRows(ChildRelation1)

                If childRows.Length = 0 Then

                    ' With no child rows, a blank row of the relation's child table provides the
                    ' field names.
                    Dim relation As DataRelation = row.Table.ChildRelations(ChildRelation1)

                    If Not relation Is Nothing Then

                        Dim childRow As DataRow = relation.ChildTable.NewRow
                        DefineData(childRow, DataType.AsFields)
                        childRow.Delete()

                    End If

                Else

                    DefineData(childRows(0), DataType.AsFields)

                End If

            End If

            If ChildRelation2 <> "" Then

                Dim subChildRows() As DataRow = row.GetChildRows(ChildRelation2)

                If subChildRows.Length = 0 Then

                    Dim relation As DataRelation = row.Table.ChildRelations(ChildRelation2)

                    If Not relation Is Nothing Then

                        Dim subChildRow As DataRow = relation.ChildTable.NewRow
                        DefineData(subChildRow, DataType.AsFields)
                        subChildRow.Delete()

                    End If

                Else

                    DefineData(subChildRows(0), DataType.AsFields)

                End If

            End If

        End If

        If mustDeleteRow Then
            row.Delete()
        End If

    End Sub

    ''' <summary>
    ''' Publishes the first preferences row as variables for every job. When there is none, a row is
    ''' added through AddNew only to define the names and is then deleted.
    ''' </summary>
    Private Sub DefineStandardVariables()

        If Not Me.mDS Is Nothing Then

            ' Requires DP to be set whenever DataSource is set.
            Dim dataView As DataProvider.ADataView = mDP.GetData(DataProvider.DataKeys.Preferenze)

            If dataView.Count > 0 Then

                DefineDataFromRow(dataView(0).Row, DataType.AsVariables)

            Else

                Dim dataRowView As DataRowView = dataView.AddNew
                DefineDataFromRow(dataRowView.Row, DataType.AsVariables)
                dataRowView.Delete()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Turns a column value into something ListLabel can print. In design, null or empty strings
    ''' become sample values: Now for dates, the column name for strings, 0 for numbers and True for
    ''' booleans. Outside design, nulls become 0, 1900-01-01, "" or True by column type.
    ''' </summary>
    Private Function GetValue(ByVal column As DataColumn, ByVal fieldValue As Object) As Object

        If mAction = PrintAction.Design AndAlso _
                (fieldValue Is DBNull.Value OrElse (TypeOf fieldValue Is String AndAlso fieldValue = "")) Then
            ' Example: in design, an empty Note string column yields "Note", so the designer shows
            ' the name as sample text.
            If column.DataType Is GetType(DateTime) OrElse column.DataType Is GetType(Date) Then
                Return Now
            ElseIf column.DataType Is GetType(String) Then
                Return column.ColumnName
            ElseIf column.DataType Is GetType(Integer) OrElse column.DataType Is GetType(Short) OrElse column.DataType Is GetType(Double) OrElse column.DataType Is GetType(Decimal) Then
                Return 0
            ElseIf column.DataType Is GetType(Boolean) Then
                Return True
            Else
                Return fieldValue
            End If
        Else
            ' Outside design, only DBNull is replaced; an empty string passes through unchanged.
            If fieldValue Is DBNull.Value Then
                If column.DataType Is GetType(Integer) OrElse column.DataType Is GetType(Short) OrElse column.DataType Is GetType(Double) OrElse column.DataType Is GetType(Decimal) Then
                    Return 0
                ElseIf column.DataType Is GetType(DateTime) OrElse column.DataType Is GetType(Date) Then
                    Return New Date(1900, 1, 1)
                ElseIf column.DataType Is GetType(String) Then
                    Return ""
                ElseIf column.DataType Is GetType(Boolean) Then
                    Return True
                Else
                    Return fieldValue
                End If
            Else
                Return fieldValue
            End If
        End If


    End Function

    ''' <summary>
    ''' Variant for additional variables, which have no column. It decides on the runtime type of
    ''' the value, so in design an empty string value becomes the variable name.
    ''' </summary>
    Private Function GetValue(ByVal fieldName As String, ByVal fieldValue As Object) As Object

        If mAction = PrintAction.Design AndAlso
                (fieldValue Is DBNull.Value OrElse (TypeOf fieldValue Is String AndAlso fieldValue = "")) Then
            If TypeOf fieldValue Is DateTime Then
                Return Now
            ElseIf TypeOf fieldValue Is String Then
                Return fieldName
            ElseIf TypeOf fieldValue Is Integer OrElse TypeOf fieldValue Is Short OrElse TypeOf fieldValue Is Double OrElse TypeOf fieldValue Is Decimal Then
                Return 0
            ElseIf TypeOf fieldValue Is Boolean Then
                Return True
            Else
                Return fieldValue
            End If
        Else
            If fieldValue Is DBNull.Value Then
                If TypeOf fieldValue Is Integer OrElse TypeOf fieldValue Is Short OrElse TypeOf fieldValue Is Double OrElse TypeOf fieldValue Is Decimal Then
                    Return 0
                ElseIf TypeOf fieldValue Is DateTime OrElse TypeOf fieldValue Is Date Then
                    Return New Date(1900, 1, 1)
                ElseIf TypeOf fieldValue Is String Then
                    Return ""
                ElseIf TypeOf fieldValue Is Boolean Then
                    Return True
                Else
                    Return fieldValue
                End If
            Else
                Return fieldValue
            End If
        End If

    End Function

    ''' <summary>
    ''' Clears both collections so a job starts without names left over from an earlier job.
    ''' </summary>
    Private Sub EraseData()
        mLL.Variables.Clear()
        mLL.Fields.Clear()
    End Sub

    ''' <summary>
    ''' Detaches the preview control from the file before deleting it. A failed delete is shown in a
    ''' message box, and the job continues.
    ''' </summary>
    Private Sub CleanUpPreviewFiles()
        If Not PreviewControl Is Nothing Then
            PreviewControl.FileName = ""
        End If

        If IO.File.Exists(PreviewFileName()) Then
            Try
                IO.File.Delete(PreviewFileName())
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The preview file sits next to the project with the extension .ll; for example, F.lst gives
    ''' F.ll.
    ''' </summary>
    Private Function PreviewFileName() As String
        Return IO.Path.ChangeExtension(Me.ProjectFilePath, ".ll")
    End Function

#End Region

    ''' <summary>
    ''' Adds the print-time checks to Validate: the project file must exist, the view must not be
    ''' empty, and an explicit row array must not be empty.
    ''' </summary>
    Private Function ValidatePrint() As Boolean
        If Me.Validate() Then
            If Not My.Computer.FileSystem.FileExists(ProjectFilePath) Then
                Throw New NoProjectFileException
            ElseIf DataSource.Count = 0 Then
                Throw New NoDataToPrintException
            ElseIf mRows IsNot Nothing AndAlso mRows.Length = 0 Then
                Throw New NoDataToPrintException
            End If
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Failures are raised as exceptions, so a return from this function is always True.
    ''' </summary>
    Private Function Validate() As Boolean

        If Me.DataSource Is Nothing Then
            Throw New NoDataSourceException
        End If

        If ProjectFile = "" Then
            Throw New NoProjectFileException
        End If

        ' Outside design, an empty view is accepted only when a non-empty explicit row array is
        ' set.
        If mAction <> PrintAction.Design Then
            If Not DataSource Is Nothing AndAlso mDS.Count = 0 Then
                If mRows Is Nothing OrElse mRows.Length = 0 Then
                    Throw New NoDataToPrintException
                End If
            End If
        End If

        Return True
    End Function
#End Region

#End Region

End Class
