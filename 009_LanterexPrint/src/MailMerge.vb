' Runs a Word mail merge over an array of DataRows by driving Word through COM interop. Merge
' opens a template, CreateWordDataFile reads its merge fields and writes a temporary Word document
' whose table holds a header row plus one row per row kept in Elementi, and Word merges into a new
' document that is previewed or printed. When the template uses a TabellaScadenze field, each
' merged record carries a placeholder that CreateTableMailMerge replaces with a table of that
' record's unpaid child rows, matched to Elementi by position. Design opens or creates a template
' bound to a header-only data source, and WordObjectDispose releases the shared Word objects,
' Elementi and temp file.
Imports Lanterex.Print.PrintEngine
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word

''' <summary>
''' One instance drives one Word session at a time; the Word fields below are overwritten by each
''' Merge or Design call.
''' </summary>
Public Class MailMerge

#Region "OggettiDiLavoro"

    Dim WrdDoc As Document
    Dim WrdApp As Word.Application
    Dim wrdSelection As Word.Selection
    Dim wrdMailMerge As Word.MailMerge

    Dim WrdDataSource As Object
    Dim m_DataSource As DataRow()
    Dim m_WordDataFile As String
    Dim m_DataColumnName As String
    Dim m_TableMergeRelation As String
    ''' <summary>
    ''' Set by CreateWordDataFile when the template's merge fields mention TabellaScadenze; it
    ''' switches both row filtering in AddElementi and table building after the merge.
    ''' </summary>
    Dim m_IsTableMerge As Boolean
    ''' <summary>
    ''' Marker text written into the TabellaScadenze cell of each data row, so every merged record
    ''' contains it where its table must appear.
    ''' </summary>
    Dim TableId As String = "tabella_unione"

#End Region

#Region "Proprieta"

    ''' <summary>
    ''' Rows to merge; Design also takes its column list from the table that the first row belongs
    ''' to.
    ''' </summary>
    Public Property DataSource() As DataRow()
        Get
            Return m_DataSource
        End Get
        Set(ByVal value As DataRow())
            m_DataSource = value
        End Set
    End Property

    ''' <summary>
    ''' Name of the DataRelation passed to GetChildRows to reach each row's deadline rows; used only
    ''' for table merges.
    ''' </summary>
    Public Property TableMergeRelation() As String
        Get
            Return m_TableMergeRelation
        End Get
        Set(ByVal value As String)
            m_TableMergeRelation = value
        End Set
    End Property

#End Region

    '#### funzioni pubbliche
#Region "MailMerge"

    ''' <summary>
    ''' Both Preview and Print send the merge to a new document; Print first asks for a printer and
    ''' returns False if the dialog is cancelled, after closing Word and deleting the temp data
    ''' file.
    ''' </summary>
    Friend Function Merge(ByVal documento As String, ByVal destinazione As PrintAction) As Boolean


        Dim newdocument As String
        Try
            ' Late-bound creation, so any failure to start Word is reported as WordNotSet.
            WrdApp = CreateObject("Word.Application")
        Catch ex As Exception
            Throw New WordNotSet
        End Try
        Try
        WrdApp.Visible = False
        ' The fourth argument is AddToRecentFiles, so the template is not added to Word's recent
        ' list.
        Me.WrdDoc = WrdApp.Documents.Open(documento, , , False)
        WrdDoc.Select()
        wrdSelection = WrdApp.Selection
        wrdMailMerge = WrdDoc.MailMerge

        'create word datasource file
        CreateWordDataFile()

        If destinazione = PrintAction.Preview Then
            'apre in anteprima
            wrdMailMerge.Destination = Microsoft.Office.Interop.Word.WdMailMergeDestination.wdSendToNewDocument
        ElseIf destinazione = PrintAction.Print Then
            'stampa diretta
            wrdMailMerge.Destination = WdMailMergeDestination.wdSendToNewDocument

            Dim Ps As New System.Windows.Forms.PrintDialog
            If Ps.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
                WrdDoc.Saved = True
                WrdDoc.Close(False)
                WrdApp.Quit(False)
                WordObjectDispose()
                Return False
            End If
            ' The printer picked in the dialog becomes Word's active printer, used when the merged
            ' letters are printed below.
            WrdApp.ActivePrinter = Ps.PrinterSettings.PrinterName
        End If

        ' Pause is False, so Word does not stop on merge errors; the merged output becomes the
        ' active document used below.
        wrdMailMerge.Execute(False)

        'eventuale creazione delle table
        If m_IsTableMerge Then
            ' Must run after Execute, since the placeholders only exist in the merged document.
            CreateTableMailMerge()
        End If

        If destinazione = PrintAction.Print Then
            ' Background is False so printing completes before Word is told to quit.
            WrdApp.ActiveDocument.PrintOut(Background:=False)
        End If


        'close the original document
        WrdDoc.Saved = True
        ' The template is closed unsaved, so the merge never alters it on disk.
        WrdDoc.Close(False)

        If destinazione = PrintAction.Preview Then
            'LASCIA WORD APERTO 
            WrdApp.Visible = True
        Else
            WrdApp.Quit(False)
        End If


        ' Reached in both modes; in Preview only the references are dropped while Word stays open.
        WordObjectDispose()
        Catch
            ' On any error Word is quit, ignoring a second failure, and the original exception is
            ' rethrown after cleanup.
            Try
                WrdApp.Quit(False)
            Catch
            End Try
            WordObjectDispose()
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Turns each placeholder in the merged document into a four-column table; the nth placeholder
    ''' found takes the child rows of the nth item in Elementi, which relies on Elementi order
    ''' matching the data file rows and on tables being added in document order so Tables(i) is the
    ''' new one.
    ''' </summary>
    Private Sub CreateTableMailMerge()
        Const DataScadenza As String = "Scadenza"
        Const DataDocumento As String = "Rif.Doc."
        Const ImportoScadenza As String = "Importo"
        Const ImportoResiduo As String = "Residuo"

        Dim myRange As Range
        Dim i As Long
        Dim countTables As Integer
        Dim myColumns() As String
        Dim currentTab As Table
        Dim RowLine As Long
        Dim drr As DataRow
        Dim scad() As DataRow

        myRange = Me.WrdDoc.Application.ActiveDocument.Content
        ' Loops through entire range of text and
        ' replaces segments of text
        With myRange.Find
            .Execute(FindText:=TableId)
        End With

        i = 0
        countTables = 1
        myColumns = New String() {DataScadenza, DataDocumento, ImportoScadenza, ImportoResiduo}

        ' Each pass replaces the found range with a table, then repeats the search for the next
        ' placeholder until none is found.
        Do While myRange.Find.Found
            i = i + 1
            'add the table
            Me.WrdDoc.Application.ActiveDocument.Tables.Add(myRange, 2, myColumns.Length)
            currentTab = Me.WrdDoc.Application.ActiveDocument.Tables(i)


            'set header propeerites
            currentTab.Rows(1).HeadingFormat = True
            currentTab.Rows(1).Range.Bold = True
            currentTab.Rows(1).Range.Paragraphs.Alignment = WdParagraphAlignment.wdAlignParagraphCenter

            Dim iColumn As Integer = 1
            'print the columns header
            For Each myCol As String In myColumns
                ' Range.Cells counts cells in reading order, so the first four cells are the
                ' header row.
                currentTab.Range.Cells(iColumn).Range.Text = myCol
                iColumn = iColumn + 1
            Next

            iColumn = 1
            'set cell prop
            For Each myCol As String In myColumns
                currentTab.Cell(2, iColumn).Range.Paragraphs.Alignment = WdParagraphAlignment.wdAlignParagraphCenter
                iColumn = iColumn + 1
            Next

            ' Collection indexes are 1-based, so countTables starts at 1.
            drr = CType(Me.Elementi(countTables), DataRow)
            'get Child datarow
            Try
                ' A failure either fetching children through the relation or sorting them by
                ' DataScadenza is reported as WrongRelation.
                scad = drr.GetChildRows(TableMergeRelation)

                'sort data
                System.Array.Sort(scad, New PrintEngine.DataRowsComparer("DataScadenza"))
            Catch ex As Exception
                Throw New WrongRelation
            End Try

            countTables = countTables + 1
            'print rows
            RowLine = 2
            For Each p As DataRow In scad
                ' Only unpaid deadlines are listed; each written row appends a fresh empty row at
                ' the end.
                If p.Item("IsPagata") = False Then
                    currentTab.Cell(RowLine, 1).Range.Text = Converter(p.Item("DataScadenza"))
                    currentTab.Cell(RowLine, 2).Range.Text = Converter(p.Item("DocumentoNumero")) & " del " & Converter(p.Item("DocumentoData"))

                    currentTab.Cell(RowLine, 3).Range.Text = Converter(p.Item("Importo"))
                    currentTab.Cell(RowLine, 4).Range.Text = Converter(p.Item("ImportoDaPagare"))

                    RowLine = RowLine + 1
                    currentTab.Rows.Add()
                End If
            Next

            ' Removes the trailing empty row: with three unpaid children rows 2 to 4 are written,
            ' Rows.Add makes five rows, and row 5 is deleted; with none, row 2 is deleted leaving
            ' only the header.
            currentTab.Rows(RowLine).Delete()

            'add border
            currentTab.Rows(1).Range.Borders.Enable = True

            ' Inner rows get only vertical lines from these left borders, plus the right edge and
            ' table bottom set next.
            For currentcol = 1 To myColumns.Length
                currentTab.Columns(currentcol).Borders(WdBorderType.wdBorderLeft).LineStyle = WdLineStyle.wdLineStyleSingle
            Next

            currentTab.Columns(myColumns.Length).Borders(WdBorderType.wdBorderRight).LineStyle = WdLineStyle.wdLineStyleSingle
            currentTab.Borders(WdBorderType.wdBorderBottom).LineStyle = WdLineStyle.wdLineStyleSingle

            'autofit columns
            For currentcol = 1 To myColumns.Length
                currentTab.Columns(currentcol).AutoFit()
            Next

            currentTab = Nothing

            myRange.Find.Execute()
        Loop
    End Sub

    ''' <summary>
    ''' Without table merge every row is kept; with it, a row is kept only if at least one child row
    ''' has IsPagata False. Rows are keyed by their id, so Collection.Add throws on a duplicate id.
    ''' </summary>
    Private Sub AddElementi(r As DataRow)

        If Not m_IsTableMerge Then
            'si aggiunge 
            Me.Elementi.Add(Item:=r, Key:=r.Item("id"), Before:=Nothing, After:=Nothing)
        Else
            'si aggiunge solo se ha Scadenza non definita
            Dim scad() As DataRow
            'added 04/09/2013
            'check the realtion
            Try
                scad = r.GetChildRows(TableMergeRelation)
            Catch ex As Exception
                Throw New WrongRelation
            End Try


            If scad IsNot Nothing Then
                If scad.Length > 0 Then
                    Dim haScad As Boolean = False
                    'ciclo
                    'end added 04/09/2013
                    For Each child As DataRow In scad
                        If child.Item("IsPagata") = False Then
                            haScad = True
                            Exit For
                        End If
                    Next

                    If haScad Then
                        Me.Elementi.Add(Item:=r, Key:=r.Item("id"), Before:=Nothing, After:=Nothing)
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds a semicolon-terminated list of the first row's table columns, skipping names starting
    ''' with Id and TimeStamp: columns Id, Nome, Citta, TimeStamp give "Nome;Citta;". A null or
    ''' empty DataSource gives an empty string.
    ''' </summary>
    Private Function DataColumnName() As String
        Dim s As String


        s = String.Empty
        If Me.DataSource IsNot Nothing Then

            If Me.DataSource.Length > 0 Then
                'tabella
                'prende colonne
                For Each dc As DataColumn In Me.DataSource(0).Table.Columns

                    If Not dc.ColumnName.StartsWith("Id") AndAlso Not dc.ColumnName = "TimeStamp" Then
                        'dallla seconda casella aggiunge un separatore
                        s = s & dc.ColumnName & ";"
                    End If

                Next
            End If
        End If

        ' The trailing separator lets CreateWordDataFile append TabellaScadenze directly.
        DataColumnName = s
    End Function

    ''' <summary>
    ''' Crea un document che serve da Datsource
    ''' </summary>
    ''' <param name="h">intestazione colonne</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateDataSource(ByVal h() As String) As Word.Document
        Dim myDoc As Word.Document
        Dim myRange As Word.Range


        'creo il documento
        '1 preleva le colonne dalla classe 
        myDoc = WrdApp.Documents.Add()
        myDoc.Select()
        myRange = myDoc.Content


        ' Two rows: the header and one empty data row that CreateWordDataFile fills first and
        ' grows from.
        myDoc.Tables.Add(myRange, 2, h.Length) 'tabella


        Dim myTable As Word.Table
        myTable = myDoc.Tables(1)


        '' define the first column as header column
        myTable.Rows(1).HeadingFormat = True

        '' make it bold
        myTable.Rows(1).Range.Bold = True

        '' make it into the center
        myTable.Rows(1).Range.Paragraphs.Alignment = WdParagraphAlignment.wdAlignParagraphCenter

        Dim iColumn As Integer = 1
        For Each myCol As String In h
            myTable.Range.Cells(iColumn).Range.Text = myCol
            iColumn = iColumn + 1
        Next


        myTable = Nothing
        '3 cre il datasource

        Return myDoc
    End Function

    ''' <summary>
    ''' Opens the template at filepath, or creates and saves a new one there, then attaches a
    ''' header-only data source listing every DataSource column plus TabellaScadenze so fields can
    ''' be inserted; Word is left open and visible.
    ''' </summary>
    Public Function Design(ByVal filepath As String) As Boolean

        Dim newdocument As String

        Try
            WrdApp = CreateObject("Word.Application")
        Catch ex As Exception
            Throw New WordNotSet
        End Try
        If System.IO.File.Exists(filepath) Then
            Me.WrdDoc = WrdApp.Documents.Open(filepath)
        Else
            Me.WrdDoc = WrdApp.Documents.Add
            WrdDoc.SaveAs(filepath)
        End If


        WrdDoc.Select()
        ' Design mode skips reading merge fields, so wrdMailMerge need not be set here.
        CreateWordDataFile(True)


        WrdDoc.MailMerge.OpenDataSource(WordDataSourceFile)

        WrdApp.Visible = True
        WrdDoc.Application.Visible = True
    End Function

    ''' <summary>
    ''' Create document that serves Datasource
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateWordDataFile(Optional ByVal design As Boolean = False)
        ' Builds the data file from scratch each call; outside design mode it needs wrdMailMerge
        ' already set, as Merge does.
        Dim dataFile As Word.Document
        Dim i As Integer
        Dim columnsData As String
        Dim Stringa As String
        Dim FieldText As String
        'clear Elementi
        Me.Elementi.Clear()

        If Not design Then

            Stringa = String.Empty
            'preleva i campi dal documento
            For Each f As MailMergeField In Me.wrdMailMerge.Fields
                ' Field codes such as MERGEFIELD "Nome" become the bare column name Nome.
                FieldText = f.Code.Text.Replace("""", "").Replace("MERGEFIELD", "").Trim()
                Stringa = Stringa & FieldText & ";"

            Next

            'togliecaratteri finali
            columnsData = Stringa.TrimEnd(";"c)
            'andrà rimosso tabella e tabella scadenze
            If columnsData.Contains("TabellaScadenze") Then m_IsTableMerge = True Else m_IsTableMerge = False

        Else
            'per il design prendere tutte le colonne dell'argomento desidnato
            columnsData = DataColumnName()
            ' With no DataSource columns this leaves TabellaScadenze as the only column.
            columnsData = columnsData & "TabellaScadenze"
        End If

        '####################################################################################################
        'crea il documento datasource
        '####################################################################################################
        dataFile = Me.CreateDataSource(columnsData.Split(";"))

        ' Saved to the per-instance temp path, then reopened so rows can be added and saved back.
        dataFile.SaveAs(WordDataSourceFile)

        dataFile = Me.WrdApp.Documents.Open(WordDataSourceFile)


        If Not design Then
            'set the MailMerge data file
            WrdDoc.MailMerge.OpenDataSource(WordDataSourceFile)


            For Each drr As DataRow In Me.DataSource
                AddElementi(drr)
            Next


            ' The table already has one data row, so Count minus one rows are added: five kept
            ' rows give four new rows, rows 2 to 6. With no kept rows the loop is skipped and one
            ' empty data row remains.
            Dim count As Integer = Me.Elementi.Count - 1
            'add rows
            For i = 1 To count
                dataFile.Tables(1).Rows.Add()
            Next
            Dim myColumns() As String
            myColumns = columnsData.Split(";")


            Dim rIndex As Integer = 2
            'riempe i rows
            For Each r As DataRow In Me.Elementi
                ' Rows are filled in Elementi order, the same order CreateTableMailMerge uses to
                ' match placeholders.
                FillRow(dataFile, rIndex, myColumns, r)
                rIndex = rIndex + 1
            Next
        End If


        dataFile.Save()

        dataFile.Close(False)

    End Sub

    ''' <summary>
    ''' Writes one data row: the TabellaScadenze column gets the placeholder marker, every other
    ''' named column gets the row's formatted value, and empty header names are skipped.
    ''' </summary>
    Private Sub FillRow(ByVal Doc As Document, ByVal row As Integer, ByVal hs() As String, ByVal r As DataRow)

        Dim CI As Integer
        CI = hs.Length

        For i As Integer = 1 To CI
            With Doc.Tables(1)
                If hs(i - 1) = "TabellaScadenze" Then
                    .Cell(row, i).Range.InsertAfter(TableId)
                ElseIf hs(i - 1).Length > 0 Then
                    .Cell(row, i).Range.InsertAfter(Converter(r.Item(hs(i - 1))))
                End If

            End With
        Next


    End Sub

    ''' <summary>
    ''' Turns a field value into merge text: dates in short date form, doubles rounded to two
    ''' decimals in the current culture, booleans as Si or No, and other values through ToString.
    ''' </summary>
    Private Function Converter(ByVal obj As Object) As String
        Dim s As String

        s = ""
        If TypeOf (obj) Is Date Then
            If obj Is DBNull.Value OrElse obj Is Nothing Then
                s = ""
            Else
                s = CDate(obj).ToShortDateString
            End If

        ElseIf TypeOf (obj) Is String Then
            s = obj.ToString
        ElseIf TypeOf (obj) Is Integer Then
            If obj Is DBNull.Value Then
                s = "0"
            Else
                s = obj
            End If
        ElseIf TypeOf (obj) Is Double Then
            If obj Is DBNull.Value Then
                s = "0,00"
            Else
                s = Format(obj, "#0.#0")
            End If
        ElseIf TypeOf (obj) Is Boolean Then
            If obj Is DBNull.Value Then
                s = ""
            ElseIf obj = True Then
                s = "Si"
            Else
                s = "No"
            End If
        Else
            s = obj.ToString
        End If
        Return s
    End Function

    ''' <summary>
    ''' Runs on every Merge exit path; a failure to delete the temp file, for example while Word
    ''' still holds it, is ignored.
    ''' </summary>
    Friend Sub WordObjectDispose()
        wrdSelection = Nothing
        wrdMailMerge = Nothing
        WrdDoc = Nothing
        WrdApp = Nothing
        Me.Elementi.Clear()
        Try
            System.IO.File.Delete(WordDataSourceFile)
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "collectionElementi"
    ''' <summary>
    ''' Keyed by each row's id and filled only by AddElementi; its order defines the data file rows.
    ''' </summary>
    Private Elementi As New Collection
#End Region

    ''' <summary>
    ''' Path.Combine returns its second argument when that is rooted, so this is the file
    ''' GetTempFileName creates when the instance is built.
    ''' </summary>
    Private WordDataSourceFile As String = System.IO.Path.Combine(System.IO.Path.GetTempPath, System.IO.Path.GetTempFileName())
End Class
