Imports System.IO
Imports System.Text

''' <summary>
''' One file in a .bszip archive. A new entry names the file to add; ZipWriter fills in its sizes
''' when it writes it, ZipReader fills in all fields when it reads an archive back.
''' </summary>
Public Class ZipEntry
    Private m_Name As String

    Friend Size As Integer
    Friend LastWrite As DateTime
    Friend Method As Byte

    Public Sub New(ByVal fileName As String)
        Name = fileName
        SourceFileType = GetSourceFileType(fileName)
    End Sub

    Friend Sub New()
    End Sub

    ''' <summary>
    ''' The name as it was added, full path included.
    ''' </summary>
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Friend Set(ByVal value As String)
            m_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Length in bytes of the name as stored (UTF-8).
    ''' </summary>
    Public ReadOnly Property NameLength() As Integer
        Get
            Return Encoding.UTF8.GetByteCount(m_Name)
        End Get
    End Property

    Public Property CompressedSize() As Integer

    Public Property SourceFileType() As ZipSourceFileType

    ''' <summary>
    ''' The electronic invoice folders of a company: FattureElettroniche (clients),
    ''' its Fornitori subfolder and Fornitori\Allegati. Either separator is accepted.
    ''' </summary>
    Private Shared Function GetSourceFileType(ByVal fileName As String) As ZipSourceFileType
        Dim folder As String = fileName.Replace("/"c, "\"c)
        folder = folder.Substring(0, Math.Max(0, folder.LastIndexOf("\"c))).ToLowerInvariant()
        If folder.EndsWith("\fattureelettroniche\fornitori\allegati") Then
            Return ZipSourceFileType.Allegato_Fornitori
        ElseIf folder.EndsWith("\fattureelettroniche\fornitori") Then
            Return ZipSourceFileType.FE_Fornitori
        ElseIf folder.EndsWith("\fattureelettroniche") Then
            Return ZipSourceFileType.FE_Clienti
        End If
        Return ZipSourceFileType.Azienda
    End Function
End Class
