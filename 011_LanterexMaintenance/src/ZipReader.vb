Imports System.IO
Imports System.IO.Compression
Imports System.Text

''' <summary>
''' Reads the header and the entries of a .bszip archive (layout in ZipConstants.vb) and
''' extracts them.
''' </summary>
Public Class ZipReader
    Private ReadOnly m_Stream As Stream
    Private ReadOnly m_Name As String

    ''' <param name="name">The archive's name, used in error messages.</param>
    Public Sub New(ByVal stream As Stream, ByVal name As String)
        m_Stream = stream
        m_Name = name.TrimStart("\"c, "/"c)
    End Sub

    ''' <summary>
    ''' The method byte of the header, read by GetAllEntries.
    ''' </summary>
    Public Property Method() As Byte

    ''' <summary>
    ''' Reads the header and every entry header. A file that does not have this layout throws
    ''' InvalidDataException.
    ''' </summary>
    Public Function GetAllEntries() As List(Of ZipEntry)
        Dim entries As New List(Of ZipEntry)
        If m_Stream.Length < ZipConstants.HeaderSize Then NotAnArchive()
        m_Stream.Seek(0, SeekOrigin.Begin)
        Dim r As New BinaryReader(m_Stream)
        Dim count As Short = r.ReadInt16()
        Method = r.ReadByte()
        If count < 0 Then NotAnArchive()

        Dim offset As Long = ZipConstants.HeaderSize
        For i As Integer = 1 To count
            If offset + ZipConstants.EntryHeaderSize > m_Stream.Length Then NotAnArchive()
            m_Stream.Seek(offset, SeekOrigin.Begin)
            If r.ReadInt32() <> ZipConstants.EntrySignature Then NotAnArchive()
            r.ReadInt16() ' version
            Dim entry As New ZipEntry()
            entry.SourceFileType = CType(r.ReadInt16(), ZipSourceFileType)
            entry.Method = CByte(r.ReadInt16())
            entry.LastWrite = DateTime.FromBinary(r.ReadInt64())
            entry.CompressedSize = r.ReadInt32()
            entry.Size = r.ReadInt32()
            Dim nameLength As Integer = r.ReadInt16()
            Dim extraLength As Integer = r.ReadInt16()
            If nameLength <= 0 OrElse extraLength <> 0 OrElse entry.CompressedSize < 0 OrElse entry.Size < 0 OrElse _
               offset + ZipConstants.EntryHeaderSize + nameLength + entry.CompressedSize > m_Stream.Length Then
                NotAnArchive()
            End If
            entry.Name = Encoding.UTF8.GetString(r.ReadBytes(nameLength))
            entries.Add(entry)
            offset += ZipConstants.EntryHeaderSize + nameLength + entry.CompressedSize
        Next
        Return entries
    End Function

    ''' <summary>
    ''' Writes the entry starting at offset into the folder path, under the entry's file name.
    ''' </summary>
    Public Sub Extract(ByVal entry As ZipEntry, ByVal offset As Long, ByVal path As String)
        m_Stream.Seek(offset + ZipConstants.EntryHeaderSize + entry.NameLength, SeekOrigin.Begin)
        Dim packed(entry.CompressedSize - 1) As Byte
        ZipWriter.ReadFully(m_Stream, packed)

        Dim data As Byte() = packed
        If entry.Method <> ZipEncryption.None Then
            data = New Byte(entry.Size - 1) {}
            Using ds As New DeflateStream(New MemoryStream(packed), CompressionMode.Decompress)
                ZipWriter.ReadFully(ds, data)
            End Using
        End If

        Dim target As String = IO.Path.Combine(path, IO.Path.GetFileName(entry.Name))
        File.WriteAllBytes(target, data)
        File.SetLastWriteTime(target, entry.LastWrite)
    End Sub

    Public Sub ExtractAll(ByVal entries As List(Of ZipEntry), ByVal path As String)
        Dim offset As Long = ZipConstants.HeaderSize
        For Each entry As ZipEntry In entries
            Extract(entry, offset, path)
            offset += ZipConstants.EntryHeaderSize + entry.NameLength + entry.CompressedSize
        Next
    End Sub

    Private Sub NotAnArchive()
        Throw New InvalidDataException(String.Format("{0} is not a bszip archive.", m_Name))
    End Sub
End Class
