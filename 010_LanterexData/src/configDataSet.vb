' The configuration database's typed dataset (DatabasePath\Config\Config.tdbd), written from what
' DataProvider and its callers read: the companies (Aziende), the users with their permissions and
' last company (Utenti), and the saved window settings of each user (Forms).
Partial Public Class configDataSet
    Inherits Global.System.Data.DataSet

    Private tableAziende As AziendeDataTable
    Private tableUtenti As UtentiDataTable
    Private tableForms As FormsDataTable
    Private relationFK_Aziende_Utenti As Global.System.Data.DataRelation
    Private relationFK_Utenti_Forms As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New()
        ' The DataSetName becomes the root element name when the dataset is written as XML, so the
        ' saved config file depends on it.
        Me.DataSetName = "configDataSet"
        ' The tables are added before any constraint or relation because Relations.Add requires
        ' both tables to already belong to this dataset.
        Me.tableAziende = New AziendeDataTable()
        MyBase.Tables.Add(Me.tableAziende)
        Me.tableUtenti = New UtentiDataTable()
        MyBase.Tables.Add(Me.tableUtenti)
        Me.tableForms = New FormsDataTable()
        MyBase.Tables.Add(Me.tableForms)
        ' Deleting a company clears the users' last company (DeleteCompany saves Aziende, then
        ' Utenti); deleting a user removes his window settings.
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' The rules set below on this constraint work this way. Deleting company 3 sets IdAzienda
        ' to DBNull on every user that held 3, so the users are kept without a company. Changing
        ' company 3's Id to 7 rewrites those users' IdAzienda from 3 to 7.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Aziende_Utenti", New Global.System.Data.DataColumn() {Me.tableAziende.IdColumn}, New Global.System.Data.DataColumn() {Me.tableUtenti.IdAziendaColumn})
        Me.tableUtenti.Constraints.Add(fkc)
        ' With None, calling AcceptChanges or RejectChanges on a company row does not carry over
        ' to its users; each table's pending changes are settled on their own.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.SetNull
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Here the delete rule is Cascade instead of SetNull. Deleting user 5 removes every Forms
        ' row whose IdUtente is 5, and changing the user's Id moves those rows to the new Id.
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Utenti_Forms", New Global.System.Data.DataColumn() {Me.tableUtenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableForms.IdUtenteColumn})
        Me.tableForms.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The last argument is False, so this relation creates no constraint of its own; the
        ' constraints above enforce the keys. It only gives parent/child navigation, which
        ' UtentiRow.AziendeRow finds by the name "FK_Aziende_Utenti".
        Me.relationFK_Aziende_Utenti = New Global.System.Data.DataRelation("FK_Aziende_Utenti", New Global.System.Data.DataColumn() {Me.tableAziende.IdColumn}, New Global.System.Data.DataColumn() {Me.tableUtenti.IdAziendaColumn}, False)
        Me.Relations.Add(Me.relationFK_Aziende_Utenti)
        ' This relation carries the same name as its constraint. Renaming the relation means also
        ' changing the string lookups that use the name.
        Me.relationFK_Utenti_Forms = New Global.System.Data.DataRelation("FK_Utenti_Forms", New Global.System.Data.DataColumn() {Me.tableUtenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableForms.IdUtenteColumn}, False)
        Me.Relations.Add(Me.relationFK_Utenti_Forms)
    End Sub

    Public ReadOnly Property Aziende() As AziendeDataTable
        Get
            ' Each getter returns the single table instance created in the constructor, so every
            ' caller works on the same rows.
            Return Me.tableAziende
        End Get
    End Property

    Public ReadOnly Property Utenti() As UtentiDataTable
        Get
            Return Me.tableUtenti
        End Get
    End Property

    Public ReadOnly Property Forms() As FormsDataTable
        Get
            Return Me.tableForms
        End Get
    End Property

    ''' <summary>
    ''' Adds a column to a config table; Id columns count up by themselves, so a new row already
    ''' holds the Id that names a new company's folder.
    ''' </summary>
    Private Shared Function AddColumn(ByVal table As Global.System.Data.DataTable, ByVal name As String, ByVal type As Global.System.Type) As Global.System.Data.DataColumn
        ' MappingType.Element makes the column an XML child element of its row when the dataset is
        ' read or written as XML.
        Dim col As New Global.System.Data.DataColumn(name, type, Nothing, Global.System.Data.MappingType.Element)
        table.Columns.Add(col)
        ' Only a column named exactly "Id" gets a key. IdAzienda and IdUtente are plain columns
        ' that are linked only through the constraints.
        If name = "Id" Then
            col.AutoIncrement = True
            col.AutoIncrementSeed = 1
            col.AllowDBNull = False
            col.Unique = True
            ' The primary key is what Rows.Find searches, so FindById relies on it. Each table
            ' passes "Id" once, so each table ends up with one single-column key.
            table.PrimaryKey = New Global.System.Data.DataColumn() {col}
        End If
        Return col
    End Function

    Public Class AziendeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AziendeRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnNome As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "Aziende"
            Me.columnId = AddColumn(Me, "Id", GetType(Integer))
            Me.columnNome = AddColumn(Me, "Nome", GetType(String))
            ' Assigning a string longer than MaxLength throws ArgumentException instead of cutting
            ' the text.
            Me.columnNome.MaxLength = 100
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As AziendeRow
            Get
                ' A bad index throws, as Rows(index) does. The cast succeeds because
                ' NewRowFromBuilder makes every row an AziendeRow.
                Return CType(Me.Rows(index), AziendeRow)
            End Get
        End Property

        Public Function FindById(ByVal Id As Integer) As AziendeRow
            ' Returns Nothing when no company has this Id, so callers must check the result before
            ' using it.
            Return CType(Me.Rows.Find(New Object() {Id}), AziendeRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy call CreateInstance, so a copy is again an AziendeDataTable with its
            ' own columns and key.
            Return New AziendeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow goes through here, so every new or loaded row is an AziendeRow and the typed
            ' casts in this class hold.
            Return New AziendeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it builds arrays of rows, such as from Select.
            Return GetType(AziendeRow)
        End Function
    End Class

    Public Class UtentiDataTable
        Inherits Global.System.Data.TypedTableBase(Of UtentiRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnIdAzienda As Global.System.Data.DataColumn
        Private columnNome As Global.System.Data.DataColumn
        Private columnPassword As Global.System.Data.DataColumn
        Private columnLivello As Global.System.Data.DataColumn
        Private columnAutorizzazioni As Global.System.Data.DataColumn
        Private columnIsRicordaAzienda As Global.System.Data.DataColumn
        Private columnFeature As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "Utenti"
            Me.columnId = AddColumn(Me, "Id", GetType(Integer))
            Me.columnIdAzienda = AddColumn(Me, "IdAzienda", GetType(Integer))
            Me.columnNome = AddColumn(Me, "Nome", GetType(String))
            Me.columnNome.MaxLength = 50
            Me.columnPassword = AddColumn(Me, "Password", GetType(String))
            Me.columnPassword.MaxLength = 50
            ' Livello has no default, so a new user's level stays DBNull until a caller sets it.
            Me.columnLivello = AddColumn(Me, "Livello", GetType(Integer))
            ' One "1" or "0" per feature tag: the main window reads the character at the tag's
            ' position.
            Me.columnAutorizzazioni = AddColumn(Me, "Autorizzazioni", GetType(String))
            Me.columnAutorizzazioni.MaxLength = 254
            ' A new user starts with every section allowed, as the user editor's flag string does.
            Me.columnAutorizzazioni.DefaultValue = New String("1"c, 254)
            ' IsRicordaAzienda has no default either, so it reads DBNull until it is set.
            Me.columnIsRicordaAzienda = AddColumn(Me, "IsRicordaAzienda", GetType(Boolean))
            Me.columnFeature = AddColumn(Me, "Feature", GetType(String))
            Me.columnFeature.MaxLength = 100
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IdAziendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAzienda
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property

        Public ReadOnly Property FeatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeature
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UtentiRow
            Get
                Return CType(Me.Rows(index), UtentiRow)
            End Get
        End Property

        Public Function FindById(ByVal Id As Integer) As UtentiRow
            ' Like the company lookup, this returns Nothing when no user has this Id.
            Return CType(Me.Rows.Find(New Object() {Id}), UtentiRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UtentiDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UtentiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UtentiRow)
        End Function
    End Class

    Public Class FormsDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormsRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnIdUtente As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "Forms"
            Me.columnId = AddColumn(Me, "Id", GetType(Integer))
            Me.columnIdUtente = AddColumn(Me, "IdUtente", GetType(Integer))
            ' The remaining columns get no field or typed property. Code reaches them only by
            ' column name, so the names written here must match those callers use.
            AddColumn(Me, "FormName", GetType(String)).MaxLength = 100
            AddColumn(Me, "FormWidth", GetType(Integer))
            AddColumn(Me, "FormHeight", GetType(Integer))
            AddColumn(Me, "FormLocationX", GetType(Integer))
            AddColumn(Me, "FormLocationY", GetType(Integer))
            AddColumn(Me, "FormWindowState", GetType(Integer))
            AddColumn(Me, "Layout", GetType(String))
            AddColumn(Me, "CommandsLayout", GetType(String))
            AddColumn(Me, "GridLayout", GetType(String))
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IdUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdUtente
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As FormsRow
            Get
                Return CType(Me.Rows(index), FormsRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Forms has no FindById. Its rows are found through other means, such as the relation
            ' to their user.
            Return New FormsDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FormsRow)
        End Function
    End Class

    Public Class AziendeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Id() As Integer
            Get
                ' The cast cannot meet DBNull: AddColumn makes Id non-nullable and fills it
                ' automatically.
                Return CType(Me("Id"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Id") = value
            End Set
        End Property

        Public Property Nome() As String
            Get
                ' Unlike Feature, this getter has no DBNull check, so the cast needs a stored
                ' name.
                Return CType(Me("Nome"), String)
            End Get
            Set(ByVal value As String)
                Me("Nome") = value
            End Set
        End Property
    End Class

    Public Class UtentiRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Id() As Integer
            Get
                Return CType(Me("Id"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Id") = value
            End Set
        End Property

        Public Property Nome() As String
            Get
                Return CType(Me("Nome"), String)
            End Get
            Set(ByVal value As String)
                Me("Nome") = value
            End Set
        End Property

        ''' <summary>
        ''' The tag of the section the user last opened; empty when none was stored.
        ''' </summary>
        Public Property Feature() As String
            Get
                ' The check comes before the cast because CType of DBNull to String throws
                ' InvalidCastException; callers get an empty string instead.
                If Me.IsNull("Feature") Then Return String.Empty
                Return CType(Me("Feature"), String)
            End Get
            Set(ByVal value As String)
                Me("Feature") = value
            End Set
        End Property

        Public ReadOnly Property AziendeRow() As AziendeRow
            Get
                ' This returns Nothing when IdAzienda is DBNull, for example after the user's
                ' company was deleted, or when no company has that Id.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Aziende_Utenti")), AziendeRow)
            End Get
        End Property
    End Class

    Public Class FormsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' FormsRow adds no typed properties, so window settings are read and written through the
        ''' DataRow indexer by column name.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
