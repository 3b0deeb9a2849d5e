Imports System.IO
Imports System.Xml
Imports System.Windows.Forms
Imports FenviRia.TurboDB

''' <summary>
''' Outcome of reading the data path when a Connection is created.
''' </summary>
Public Enum ConnectionResult
    Ready = 0
    ''' <summary>No data path is known: the program cannot go on.</summary>
    NoDbPath = 1
End Enum

''' <summary>
''' The data path of this installation. It is kept in DataConnection.xml beside the program (root
''' element with a DataPath child, the file the maintenance program reads too); when that file is
''' missing, the DataPath setting gives a folder on this machine, relative to the user's local
''' application data unless it is rooted.
''' </summary>
Public Class Connection

    Public Enum ConnectionStates
        Ready = 0
        Cancelled = 1
    End Enum

    Private Const mc_ConnectionFile As String = "DataConnection.xml"
    Private Const mc_PathNode As String = "DataPath"

    Private Shared s_DatabasePath As String
    Private m_DataPath As String
    Private m_State As ConnectionResult

    Public Sub New()
        m_DataPath = ReadConnectionFile()

        If String.IsNullOrEmpty(m_DataPath) AndAlso Not String.IsNullOrEmpty(My.Settings.DataPath) Then
            m_DataPath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), My.Settings.DataPath)
        End If

        If String.IsNullOrEmpty(m_DataPath) Then
            m_State = ConnectionResult.NoDbPath
        Else
            m_State = ConnectionResult.Ready
        End If
    End Sub

    Public ReadOnly Property ConnectionState() As ConnectionResult
        Get
            Return m_State
        End Get
    End Property

    ''' <summary>
    ''' The data path this Connection read (or the one ChangeConnection chose).
    ''' </summary>
    Public ReadOnly Property DataPath() As String
        Get
            Return m_DataPath
        End Get
    End Property

    ''' <summary>
    ''' The data path enabled for this run by EnableConnection; Nothing before that.
    ''' </summary>
    Public Shared ReadOnly Property DatabasePath() As String
        Get
            Return s_DatabasePath
        End Get
    End Property

    Private Shared ReadOnly Property ConnectionFile() As String
        Get
            Return Path.Combine(My.Application.Info.DirectoryPath, mc_ConnectionFile)
        End Get
    End Property

    ''' <summary>
    ''' Makes the data path usable for this run: the folder is created when missing, its empty
    ''' configuration database (Config\Config.tdbd) and import template (ImportDB\Company.tdbd)
    ''' and the program's company template (Templates\Company.tdbd and Templates\Print Projects, which NewCompany copies)
    ''' are created where they do not exist yet, and the path is written to DataConnection.xml. DataProvider.DoMaintenance then
    ''' creates or updates their tables from maintenance.xml.
    ''' </summary>
    Public Sub EnableConnection()
        If m_State = ConnectionResult.NoDbPath Then
            Throw New ApplicationException(My.Resources.ApplicationPathMissing)
        End If

        Directory.CreateDirectory(m_DataPath)
        CreateEmptyDatabase(Path.Combine(Path.Combine(m_DataPath, "Config"), "Config.tdbd"))
        CreateEmptyDatabase(Path.Combine(Path.Combine(m_DataPath, "ImportDB"), "Company.tdbd"))
        CreateEmptyDatabase(Path.Combine(Path.Combine(My.Application.Info.DirectoryPath, "Templates"), "Company.tdbd"))
        Directory.CreateDirectory(Path.Combine(Path.Combine(My.Application.Info.DirectoryPath, "Templates"), "Print Projects"))

        WriteConnectionFile(m_DataPath)
        s_DatabasePath = m_DataPath
    End Sub

    ''' <summary>
    ''' Lets the user pick another data folder, starting from currentPath. The choice is saved for
    ''' the next start; Cancelled when the user gives none.
    ''' </summary>
    Public Function ChangeConnection(ByVal currentPath As String) As ConnectionStates
        Using dlg As New FolderBrowserDialog
            dlg.Description = My.Resources.ChooseDataPath
            dlg.ShowNewFolderButton = True
            If Not String.IsNullOrEmpty(currentPath) AndAlso Directory.Exists(currentPath) Then
                dlg.SelectedPath = currentPath
            End If

            If dlg.ShowDialog() <> DialogResult.OK OrElse String.IsNullOrEmpty(dlg.SelectedPath) Then
                Return ConnectionStates.Cancelled
            End If

            m_DataPath = dlg.SelectedPath
            m_State = ConnectionResult.Ready
            WriteConnectionFile(m_DataPath)
            Return ConnectionStates.Ready
        End Using
    End Function

    Private Shared Function ReadConnectionFile() As String
        If Not File.Exists(ConnectionFile) Then Return Nothing

        Dim doc As New XmlDocument
        doc.Load(ConnectionFile)
        For Each node As XmlNode In doc.DocumentElement.ChildNodes
            If node.Name = mc_PathNode AndAlso Not String.IsNullOrEmpty(node.InnerText.Trim) Then
                Return node.InnerText.Trim
            End If
        Next
        Return Nothing
    End Function

    Private Shared Sub WriteConnectionFile(ByVal dataPath As String)
        Dim doc As New XmlDocument
        doc.AppendChild(doc.CreateXmlDeclaration("1.0", "utf-8", Nothing))
        Dim root As XmlElement = doc.CreateElement("DataConnection")
        doc.AppendChild(root)
        root.AppendChild(doc.CreateElement(mc_PathNode)).InnerText = dataPath
        doc.Save(ConnectionFile)
    End Sub

    Private Shared Sub CreateEmptyDatabase(ByVal databaseFile As String)
        If File.Exists(databaseFile) Then Return

        Directory.CreateDirectory(Path.GetDirectoryName(databaseFile))
        Using con As New TurboDBConnection(databaseFile)
            con.CreateDatabase(TurboDBDatabaseType.SingleFile)
        End Using
    End Sub

End Class
