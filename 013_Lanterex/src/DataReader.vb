Imports System.IO

''' <summary>
''' Base of the import wizard's source readers (ExcelDataReader, CSVDataReader, MetelDataReader).
''' A reader names a source file and returns its rows as a DataTable whose first column is the
''' Boolean Seleziona, every row selected.
''' </summary>
Public MustInherit Class DataReader

    ''' <summary>
    ''' OLE DB provider for the Office formats; the data source (the file name) follows it. It is the
    ''' provider ImportEngine.IsProviderInstalled looks for.
    ''' </summary>
    Protected Const Provider As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source="

    Private m_sourceFileName As String
    Private m_skipFirstRow As Boolean

    ''' <summary>
    ''' Wraps the error of the underlying reader when the source cannot be read.
    ''' </summary>
    Public Class ImportFailedException
        Inherits System.ApplicationException
        Friend Sub New(ByVal innerException As Exception)
            MyBase.New(My.Resources.ImportFailed, innerException)
        End Sub
    End Class

    ''' <summary>
    ''' Reads at most Rows rows; zero or a negative number reads them all.
    ''' </summary>
    Public MustOverride Function Read(ByVal Rows As Integer) As DataTable

    ''' <summary>
    ''' Reads every row of the source.
    ''' </summary>
    Public Function Read() As DataTable
        Return Me.Read(0)
    End Function

    ''' <summary>
    ''' Checks that the source file is named and exists.
    ''' </summary>
    Protected Sub Validate()
        If String.IsNullOrEmpty(Me.SourceFileName) OrElse Not File.Exists(Me.SourceFileName) Then
            Throw New FileNotFoundException(My.Resources.SourceFileNotFound, Me.SourceFileName)
        End If
    End Sub

    ''' <summary>
    ''' A new table holding the Seleziona column, to which a reader adds the source's columns.
    ''' </summary>
    Protected Shared Function NewSourceTable() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Seleziona", GetType(Boolean))
        Return dt
    End Function

    ''' <summary>
    ''' Decodes a text file as UTF-8 when it is valid UTF-8 (or has a byte order mark), otherwise as
    ''' Windows-1252, the code page of text exported on Italian Windows systems.
    ''' </summary>
    Protected Shared Function ReadAllText(ByVal fileName As String) As String
        Dim bytes As Byte() = File.ReadAllBytes(fileName)
        Try
            Dim utf8 As New System.Text.UTF8Encoding(False, True)
            Dim text As String = utf8.GetString(bytes)
            If text.Length > 0 AndAlso text(0) = ChrW(&HFEFF) Then text = text.Substring(1)
            Return text
        Catch ex As System.Text.DecoderFallbackException
            Return System.Text.Encoding.GetEncoding(1252).GetString(bytes)
        End Try
    End Function

    Public Property SourceFileName() As String
        Get
            Return m_sourceFileName
        End Get
        Set(ByVal value As String)
            m_sourceFileName = value
        End Set
    End Property

    ''' <summary>
    ''' True when the first row holds the column names rather than data.
    ''' </summary>
    Public Property SkipFirstRow() As Boolean
        Get
            Return m_skipFirstRow
        End Get
        Set(ByVal value As Boolean)
            m_skipFirstRow = value
        End Set
    End Property

End Class
