' Reads a worksheet, or a cell range inside it, from an Excel workbook into a DataTable through
' OLE DB. The convenience overloads store the file name and selection on the instance before
' delegating. The overload taking Rows builds a bracketed SELECT over sheet and range, puts a
' Boolean Seleziona column first and fills the table. GetConnection builds the connection string
' from the inherited Provider, SourceFileName and SkipFirstRow. Read(Rows) and the sheet listing
' behind AvailableWorkSheets both use it.
Imports System.Data.OleDb
Imports System.Collections.Generic

Public Class ExcelDataReader
    Inherits DataReader

#Region "Variables"

    Private m_worksheet As String
    Private m_worksheets As List(Of String)
    Private m_selection As String

#End Region

    Public Sub New()
        ' Starts with an empty selection, so Read appends nothing after the sheet name and queries
        ' the whole sheet.
        Me.Selection = String.Empty
    End Sub

#Region "Subclasses"

    ''' <summary>
    ''' Thrown by Read when WorkSheet is Nothing or empty. Its message text comes from the project
    ''' resources.
    ''' </summary>
    Public Class ExcelWorksheetNotSpecifiedException
        Inherits System.ApplicationException
        Friend Sub New()
            MyBase.New(My.Resources.ExcelWorkSheetNotSpecified)
        End Sub
    End Class

#End Region

#Region "Methods"

    Public Overrides Function Read(ByVal Rows As Integer) As System.Data.DataTable
        Validate()

        Dim worksheet As String = String.Empty

        If String.IsNullOrEmpty(Me.WorkSheet) Then
            Throw New ExcelWorksheetNotSpecifiedException()
        Else
            ' The OLE DB Excel provider exposes a sheet as a table whose name ends in $, so
            ' Foglio1 becomes Foglio1$.
            worksheet = Me.WorkSheet & "$"
        End If

        ' A ] in the sheet name or the selection would close the bracketed table name early, so
        ' both are rejected before the SQL text is built.
        If worksheet.Contains("]") OrElse (Me.Selection IsNot Nothing AndAlso Me.Selection.Contains("]")) Then
            Throw New ArgumentException("Nome del foglio di lavoro o selezione non validi.")
        End If

        Dim sqlCmd As String
        Dim sqlRows As String = String.Empty

        ' Zero or a negative count leaves out TOP, and every row is read.
        If Rows > 0 Then
            sqlRows = String.Format("TOP {0}", Rows)
        End If

        ' For WorkSheet Foglio1, Selection A1:D20 and Rows 10 this gives SELECT TOP 10 -1 AS
        ' Seleziona, * FROM [Foglio1$A1:D20]. With Rows 0 and no selection it gives SELECT  -1 AS
        ' Seleziona, * FROM [Foglio1$].
        sqlCmd = "SELECT " & sqlRows & " -1 AS Seleziona, * FROM [" & worksheet & Me.Selection & "]"

        Dim conn As OleDbConnection = Me.GetConnection()
        conn.Open()

        Dim cmd As New OleDbCommand(sqlCmd, conn)
        Dim da As New OleDbDataAdapter(cmd)

        da.SelectCommand = cmd

        Dim dt As New DataTable

        ' The column is added before Fill so that the constant -1 (true in the provider's SQL)
        ' lands in a Boolean column in first position, not in a column typed by the adapter.
        dt.Columns.Add("Seleziona", GetType(Boolean))

        Try
            da.Fill(dt)
        Catch ex As Exception
            conn.Close()
            Throw New DataReader.ImportFailedException(ex)
        End Try

        conn.Close()

        Return dt
    End Function

    Public Overloads Function Read(ByVal SourceFileName As String, ByVal Selection As String) As System.Data.DataTable
        Me.SourceFileName = SourceFileName
        Me.Selection = Selection
        Return Me.Read()
    End Function

    Public Overloads Function Read(ByVal SourceFileName As String, ByVal Selection As String, ByVal Rows As Integer) As System.Data.DataTable
        Me.SourceFileName = SourceFileName
        Me.Selection = Selection
        Return Me.Read(Rows)
    End Function

    ''' <summary>
    ''' Keeps the current SourceFileName and replaces only the selection.
    ''' </summary>
    Public Overloads Function Read(ByVal Rows As Integer, ByVal Selection As String) As System.Data.DataTable
        Me.Selection = Selection
        Return Me.Read(Rows)
    End Function

    Private Sub GetSourceWorksheets()
        Dim conn As OleDbConnection = GetConnection()
        conn.Open()

        Dim sheets As New DataTable

        sheets = conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing)
        conn.Close()

        ' The list is rebuilt on every call, so it reflects the workbook as read at that moment.
        m_worksheets = New List(Of String)
        m_worksheets.Clear()

        Dim i As Short

        For i = 0 To sheets.Rows.Count - 1
            ' Names may come back quoted, as in 'Foglio 1$'. After the quotes are trimmed, only
            ' entries ending in $ count as sheets. Other entries, such as named ranges, are
            ' skipped, and Foglio 1 is stored without the suffix.
            If sheets.Rows(i)("TABLE_NAME").ToString().Trim("'"c).EndsWith("$") Then
                m_worksheets.Add(sheets.Rows(i)("TABLE_NAME").ToString().Trim("'"c).TrimEnd("$"c))
            End If
        Next
    End Sub

    Private Function GetConnection() As OleDbConnection
        Validate()

        Dim hdr As String = String.Empty

        ' HDR=YES makes the provider treat the first row as column names rather than data.
        If Me.SkipFirstRow Then
            hdr = "HDR=YES"
        Else
            hdr = "HDR=NO"
        End If

        Dim con As String = SourceFileName & ";" & "Extended Properties='Excel 8.0;" & hdr & "'"

        ' Provider is prepended with no separator, so its text must run right up to where the file
        ' name begins.
        Return New OleDbConnection(Provider & con)
    End Function

#End Region

#Region "Properties"

    Public Property WorkSheet() As String
        Get
            Return m_worksheet
        End Get
        Set(ByVal value As String)
            m_worksheet = value
        End Set
    End Property

    Public ReadOnly Property AvailableWorkSheets() As String()
        Get
            ' Each access reopens the workbook and queries its schema again.
            GetSourceWorksheets()
            Return m_worksheets.ToArray()
        End Get
    End Property

    Public Property Selection() As String
        Get
            Return m_selection
        End Get
        Set(ByVal value As String)
            m_selection = value
        End Set
    End Property

#End Region

End Class
