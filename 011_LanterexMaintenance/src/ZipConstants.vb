' Layout of the .bszip archive that ZipFile, ZipReader and ZipWriter share:
'   header   3 bytes: entry count (Int16, little endian), method byte
'   entries  each 30 bytes of header, then the name (UTF-8), then the packed data
' An entry header holds: signature (4), version (2), source folder type (2), method (2),
' last write time (8, DateTime.ToBinary), packed size (4), original size (4), name length (2),
' extra length (2, always 0).

''' <summary>
''' How the entries of an archive are packed. No key reaches the archive from its callers, so
''' the method only chooses between storing the bytes as they are (None) and deflating them
''' (any other value).
''' </summary>
Public Enum ZipEncryption As Byte
    None = 0
    WinZipAes256 = 99
End Enum

''' <summary>
''' The folder of the company an entry was taken from, so a restore can put it back there.
''' </summary>
Public Enum ZipSourceFileType As Short
    Azienda = 0
    FE_Clienti = 1
    FE_Fornitori = 2
    Allegato_Fornitori = 3
End Enum

Friend NotInheritable Class ZipConstants
    Public Const HeaderSize As Integer = 3
    Public Const EntryHeaderSize As Integer = 30
    Public Const EntrySignature As Integer = &H4034B50
    Public Const Version As Short = 20

    Private Sub New()
    End Sub

    Public Shared Sub ShowError(ByVal message As String)
        MessageBox.Show(message, "bszip", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
