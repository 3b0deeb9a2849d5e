Imports System.Windows.Forms
Imports BrameVan.UpdateService.WebService

''' <summary>
''' The ABI bank-code box: a search field over the Italian bank branches archive (Archivio
''' Sportelli ABI) and the list of the branches that match. The archive is a tab-separated text
''' file at DatabasePath, one branch a line: ABI, CAB, bank name, branch, address, town, postcode,
''' province. CheckUpdates brings a newer archive from the update service.
''' </summary>
Public Class AbiControl
    Inherits UserControl

    Public Const ArchiveApplicationId As String = "ArchivioSportelliABI"

    Public Shared ReadOnly DefaultDatabasePath As String = "SportelliABI.txt"
    Public Shared Property DatabasePath As String = DefaultDatabasePath

    Private WithEvents mSearch As New TextBox() With {.Dock = DockStyle.Top}
    Private WithEvents mList As New ListView() With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False}
    Private mBranches As List(Of AbiInfo)

    Public Event SelectedInfoChanged As EventHandler

    ''' <summary>One branch of the archive.</summary>
    Public Class AbiInfo
        Public Property Abi As String
        Public Property Cab As String
        Public Property Nome As String
        Public Property Filiale As String
        Public Property Indirizzo As String
        Public Property Località As String
        Public Property Cap As String
        Public Property Provincia As String
    End Class

    Public Sub New()
        For Each c As String In New String() {"ABI", "CAB", "Banca", "Filiale", "Località", "Pr."}
            mList.Columns.Add(c, If(c.Length > 3, 140, 50))
        Next
        Controls.Add(mList)
        Controls.Add(mSearch)
    End Sub

    ''' <summary>Reads the archive at DatabasePath; a missing archive reads as empty.</summary>
    Public Shared Function ReadArchive() As List(Of AbiInfo)
        Dim result As New List(Of AbiInfo)
        If Not File.Exists(DatabasePath) Then Return result
        For Each line As String In File.ReadAllLines(DatabasePath, System.Text.Encoding.UTF8)
            Dim f() As String = line.Split(ControlChars.Tab)
            If f.Length < 2 OrElse f(0).Trim().Length = 0 Then Continue For
            ReDim Preserve f(7)
            result.Add(New AbiInfo With {.Abi = f(0).Trim(), .Cab = f(1).Trim(), .Nome = f(2), .Filiale = f(3), .Indirizzo = f(4), .Località = f(5), .Cap = f(6), .Provincia = f(7)})
        Next
        Return result
    End Function

    ''' <summary>The branch chosen in the list, or an empty AbiInfo.</summary>
    Public ReadOnly Property SelectedInfo As AbiInfo
        Get
            If mList.SelectedItems.Count = 0 Then Return New AbiInfo()
            Return CType(mList.SelectedItems(0).Tag, AbiInfo)
        End Get
    End Property

    ''' <summary>Lists the branches matching abi and cab (either may be empty) and selects the first.</summary>
    Public Sub Find(ByVal abi As String, ByVal cab As String)
        If mBranches Is Nothing Then mBranches = ReadArchive()
        mSearch.Text = String.Join(" ", New String() {abi, cab}).Trim()
    End Sub

    Private Sub mSearch_TextChanged(sender As Object, e As EventArgs) Handles mSearch.TextChanged
        If mBranches Is Nothing Then mBranches = ReadArchive()
        Dim words() As String = mSearch.Text.ToUpperInvariant().Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        mList.BeginUpdate()
        mList.Items.Clear()
        For Each b As AbiInfo In mBranches
            Dim text As String = String.Join(" ", New String() {b.Abi, b.Cab, b.Nome, b.Filiale, b.Località, b.Provincia}).ToUpperInvariant()
            If Array.TrueForAll(words, Function(w) text.Contains(w)) Then
                mList.Items.Add(New ListViewItem(New String() {b.Abi, b.Cab, b.Nome, b.Filiale, b.Località, b.Provincia}) With {.Tag = b})
                If mList.Items.Count >= 500 Then Exit For
            End If
        Next
        If mList.Items.Count > 0 Then mList.Items(0).Selected = True
        mList.EndUpdate()
    End Sub

    Private Sub mList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles mList.SelectedIndexChanged
        RaiseEvent SelectedInfoChanged(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Asks the update service for an archive newer than the one at DatabasePath (its version is
    ''' kept beside it, in a .version file) and, if there is one, copies it over from the patch's
    ''' download address. Errors go on to the caller.
    ''' </summary>
    Public Shared Sub CheckUpdates(ByVal mode As UpdateService.Agent.AgentMode, ByVal user As String, ByVal dataPath As String)
        Dim versionFile As String = DatabasePath & ".version"
        Dim current As New ProgramVersion()
        If File.Exists(versionFile) Then
            Dim v As Version = Nothing
            If Version.TryParse(File.ReadAllText(versionFile).Trim(), v) Then
                current = New ProgramVersion With {.Major = v.Major, .Minor = v.Minor, .Build = Math.Max(0, v.Build), .Revision = Math.Max(0, v.Revision)}
            End If
        End If
        Dim patch As PatchInfo = New UpdateService.WebService.UpdateService().GetUpdate(ArchiveApplicationId, current, user)
        If patch Is Nothing OrElse Not patch.Enabled OrElse String.IsNullOrEmpty(patch.DownloadPath) Then Return
        Dim source As String = patch.DownloadPath
        If Not String.IsNullOrEmpty(patch.FileName) Then source = source.TrimEnd("/"c, "\"c) & "/" & patch.FileName
        Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(DatabasePath)))
        Using web As New Net.WebClient()
            web.DownloadFile(New Uri(source), DatabasePath & ".new")
        End Using
        File.Copy(DatabasePath & ".new", DatabasePath, True)
        File.Delete(DatabasePath & ".new")
        With patch.Version
            File.WriteAllText(versionFile, String.Format("{0}.{1}.{2}.{3}", .Major, .Minor, .Build, .Revision))
        End With
    End Sub

End Class
