' Reads and edits one archive file through a single FileStream that the ZipReader and the
' ZipWriter share, while a list of ZipEntry objects mirrors the entries stored in it. Entry
' positions are never stored. Each position is recomputed as a 3-byte start header plus, for every
' earlier entry, 30 bytes, its name length and its compressed size. Add and Remove change the file
' first, then the list, then rewrite the entry count through CloseHeaders.
Imports System.Collections.Generic
Imports System.IO
Imports System.Globalization
Imports System.Threading

' This is a class represents a single zipfile
' It contains all the zipentries in that file

Public Class ZipFile
    Private zipEntries As List(Of ZipEntry)
    Private thisReader As ZipReader
    Private thisWriter As ZipWriter
    Private baseStream As Stream
    Private zipName As String

    ''' <summary>
    ''' Creates or opens the file with the given mode and writes a start header with a zero count
    ''' and the given method before reading any entries back.
    ''' </summary>
    Public Sub New(ByVal name As String, ByVal method As Byte, ByVal mode As FileMode)
        zipName = name
        baseStream = New FileStream(zipName, mode)
        thisWriter = New ZipWriter(baseStream)
        thisWriter.Method = method
        thisWriter.WriteSuperHeader(CShort(0), method)

        ' The name needs a folder separator before its last dot or Substring throws; "C:\dati\a.bsz"
        ' yields "\a", separator included.
        Dim Stop1 As Integer = zipName.LastIndexOf(".")
        Dim Start1 As Integer = zipName.LastIndexOfAny("\/".ToCharArray())
        thisReader = New ZipReader(baseStream, zipName.Substring(Start1, Stop1 - Start1))
        zipEntries = thisReader.GetAllEntries()
    End Sub

    ''' <summary>
    ''' Opens an existing archive without writing a header; the compression method is taken from
    ''' what the reader finds in the file.
    ''' </summary>
    Public Sub New(ByVal name As String)
        zipName = name
        baseStream = New FileStream(zipName, FileMode.Open)
        thisWriter = New ZipWriter(baseStream)

        Dim Stop1 As Integer = zipName.LastIndexOf(".")
        Dim Start1 As Integer = zipName.LastIndexOfAny("\/".ToCharArray())
        thisReader = New ZipReader(baseStream, zipName.Substring(Start1, Stop1 - Start1))

        zipEntries = thisReader.GetAllEntries()
        thisWriter.Method = thisReader.Method
    End Sub

    ''' <summary>
    ''' Takes a one-based position and sums entries 0 to index-2, so it returns where entry index-1
    ''' starts. With a first entry of name length 5 and size 100, GetOffset(2) is 3+30+5+100 = 138.
    ''' </summary>
    Private Function GetOffset(ByVal index As Integer) As Long
        If index > zipEntries.Count Then
            Return -1
        End If

        Dim offset As Integer = 3

        For i As Integer = 0 To index - 2 Step 1
            Dim current As ZipEntry = zipEntries(i)
            offset += 30 + current.NameLength + current.CompressedSize
        Next
        Return offset
    End Function

    Public Sub Add(ByVal fileName As String)
        Dim cultureInfo As CultureInfo = Thread.CurrentThread.CurrentUICulture
        ' The match ignores case using the current UI culture, so the open archive cannot be added
        ' into itself.
        If (fileName.ToLower(cultureInfo).Equals(zipName.ToLower(cultureInfo))) Then
            ZipConstants.ShowError("Cannot add the current bszip file")
            Return
        End If

        Dim myEntry As New ZipEntry(fileName)
        thisWriter.Add(myEntry)
        zipEntries.Add(myEntry)
        ' The list is updated before this call so that the count written to the header already
        ' includes the new entry.
        thisWriter.CloseHeaders(CShort(zipEntries.Count))
    End Sub

    Public Sub Extract(ByVal index As Integer, ByVal path As String)
        If index < 0 OrElse index >= zipEntries.Count Then
            ZipConstants.ShowError("Argument out of rangeexception")
            Return
        End If
        ' Adds one to turn the zero-based index into the one-based position that GetOffset
        ' expects.
        Dim offset As Long = GetOffset(index + 1)
        thisReader.Extract(zipEntries(index), offset, path)
    End Sub

    Public Sub ExtractAll(ByVal path As String)
        thisReader.ExtractAll(zipEntries, path)
    End Sub

    Public Sub [Close]()
        If baseStream IsNot Nothing Then
            baseStream.Close()
        End If
    End Sub

    Public ReadOnly Property Entries() As List(Of ZipEntry)
        Get
            Return zipEntries
        End Get
    End Property

    Public Function CompressionMethod() As Byte
        Return thisWriter.Method
    End Function

    ''' <summary>
    ''' Returns the zero-based index of the first entry whose name matches ignoring case, or -1 when
    ''' none does.
    ''' </summary>
    Public Function CheckFileExists(ByVal fileName As String) As Integer
        Dim cultureInfo As CultureInfo = Thread.CurrentThread.CurrentUICulture
        Dim index As Integer = -1
        For Each current As ZipEntry In zipEntries
            index += 1
            If (current.Name.ToLower(cultureInfo).Equals(fileName.ToLower(cultureInfo))) Then
                Return index
            End If
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Reads every byte after the entry into one buffer, writes that buffer over the entry's start,
    ''' then shortens the stream by the entry's size.
    ''' </summary>
    Private Sub DeleteEntryFromFile(ByVal index As Integer)
        Dim offset As Long = 3
        Dim counter As Integer = 0
        While counter < index
            Dim entry As ZipEntry = zipEntries(counter)
            offset += 30 + entry.NameLength + entry.CompressedSize
            counter += 1
        End While

        Dim toDelete As ZipEntry = zipEntries(index)
        Dim count As Long = 30 + toDelete.NameLength + toDelete.CompressedSize
        baseStream.Seek(offset + count, SeekOrigin.Begin)
        Dim len As Long = baseStream.Length - count - offset

        Dim jb(CInt(len)) As Byte
        baseStream.Read(jb, 0, CInt(len))
        baseStream.Seek(offset, SeekOrigin.Begin)
        baseStream.Write(jb, 0, CInt(len))
        baseStream.SetLength(baseStream.Length - count)
    End Sub


    Public Sub Remove(ByVal index As Integer)
        Dim offset As Long = 3
        Dim counter As Integer = 0
        While counter < index
            Dim entry As ZipEntry = zipEntries(counter)
            offset += 30 + entry.NameLength + entry.CompressedSize
            counter += 1
        End While

        ' The offset is summed before RemoveAt because it depends on the entries that precede
        ' index.
        thisWriter.Remove(offset, zipEntries(index))
        zipEntries.RemoveAt(index)
        thisWriter.CloseHeaders(CShort(zipEntries.Count))
    End Sub
End Class
