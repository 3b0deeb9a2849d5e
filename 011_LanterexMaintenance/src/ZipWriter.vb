Imports System.IO
Imports System.IO.Compression
Imports System.Text

''' <summary>
''' Writes the header and the entries of a .bszip archive (layout in ZipConstants.vb) on the
''' archive's stream.
''' </summary>
Public Class ZipWriter
    Private ReadOnly m_Stream As Stream

    Public Sub New(ByVal stream As Stream)
        m_Stream = stream
    End Sub

    ''' <summary>
    ''' Method byte used for the entries written from now on.
    ''' </summary>
    Public Property Method() As Byte

    Public Sub WriteSuperHeader(ByVal count As Short, ByVal method As Byte)
        m_Stream.Seek(0, SeekOrigin.Begin)
        Dim w As New BinaryWriter(m_Stream)
        w.Write(count)
        w.Write(method)
        w.Flush()
    End Sub

    ''' <summary>
    ''' Rewrites the entry count at the start of the archive.
    ''' </summary>
    Public Sub CloseHeaders(ByVal count As Short)
        m_Stream.Seek(0, SeekOrigin.Begin)
        Dim w As New BinaryWriter(m_Stream)
        w.Write(count)
        w.Flush()
    End Sub

    ''' <summary>
    ''' Appends the file the entry names, packed with Method, and sets the entry's sizes.
    ''' </summary>
    Public Sub Add(ByVal entry As ZipEntry)
        Dim data As Byte() = File.ReadAllBytes(entry.Name)
        Dim packed As Byte() = data
        If Method <> ZipEncryption.None Then
            Using ms As New MemoryStream()
                Using ds As New DeflateStream(ms, CompressionMode.Compress, True)
                    ds.Write(data, 0, data.Length)
                End Using
                packed = ms.ToArray()
            End Using
        End If

        entry.Size = data.Length
        entry.CompressedSize = packed.Length
        entry.Method = Method
        entry.LastWrite = File.GetLastWriteTime(entry.Name)

        Dim name As Byte() = Encoding.UTF8.GetBytes(entry.Name)
        m_Stream.Seek(0, SeekOrigin.End)
        Dim w As New BinaryWriter(m_Stream)
        w.Write(ZipConstants.EntrySignature)
        w.Write(ZipConstants.Version)
        w.Write(CShort(entry.SourceFileType))
        w.Write(CShort(entry.Method))
        w.Write(entry.LastWrite.ToBinary())
        w.Write(entry.CompressedSize)
        w.Write(entry.Size)
        w.Write(CShort(name.Length))
        w.Write(CShort(0))
        w.Write(name)
        w.Write(packed)
        w.Flush()
    End Sub

    ''' <summary>
    ''' Cuts the entry that starts at offset out of the archive, moving the rest down.
    ''' </summary>
    Public Sub Remove(ByVal offset As Long, ByVal entry As ZipEntry)
        Dim count As Long = ZipConstants.EntryHeaderSize + entry.NameLength + entry.CompressedSize
        Dim tail(CInt(m_Stream.Length - offset - count) - 1) As Byte
        m_Stream.Seek(offset + count, SeekOrigin.Begin)
        ReadFully(m_Stream, tail)
        m_Stream.Seek(offset, SeekOrigin.Begin)
        m_Stream.Write(tail, 0, tail.Length)
        m_Stream.SetLength(offset + tail.Length)
        m_Stream.Flush()
    End Sub

    Friend Shared Sub ReadFully(ByVal stream As Stream, ByVal buffer As Byte())
        Dim done As Integer = 0
        While done < buffer.Length
            Dim n As Integer = stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Throw New EndOfStreamException()
            done += n
        End While
    End Sub
End Class
