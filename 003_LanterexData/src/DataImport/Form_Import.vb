' Holds the in-memory model of a data import set-up and reads its source data. An Application
' keeps the connection settings, a keyed collection of Tables and a keyed collection of Prints,
' and each Table keeps keyed SourceTables that carry a select command, mappings and explicit
' values. FillSourceTables visits each Table flagged ShouldImport and calls its ImportSources,
' which opens one connection of the chosen provider and fills the DataTable of every non-embedded
' source in turn. Each Table raises per-source progress events, and the Application relays them
' through a WithEvents field that it points at the table currently being read.
Imports System.Data.sqlclient
Imports System.Data.OleDb
Imports System.Xml

Namespace DataImport
#Region "   Classes"
#Region "       Table"
	''' <summary>
	''' One import target; its sources are only read when ShouldImport is True, because
	''' Application.FillSourceTables checks that flag before calling ImportSources.
	''' </summary>
	Friend Class Table
		Inherits BaseTable
		Private mShouldImport	As Boolean = False
		Private mKey			As String
		''' <summary>
		''' Keyed by each SourceTable's Key, so lookups by key work and a repeated key makes
		''' Collection.Add throw.
		''' </summary>
		Private mSourceTables	As New Collection
		Private mApplication	As DataImport.Application
        Private m_DataKey As DataProvider.DataKeys
		''' <summary>
		''' Raised before each source is read; the owning Application handles it and raises its own
		''' event of the same name with the same sender and arguments.
		''' </summary>
		Public Event ReadingSourceTableData(ByVal sender As Object, ByVal e As SourceTableEventArgs)
		Public Event SourceTableDataReadComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs)

		Friend Sub SetDataKey(ByVal newKey As DataProvider.DataKeys)
            m_DataKey = newKey
		End Sub

		Friend ReadOnly Property Application() As DataImport.Application
			Get
				Return mApplication
			End Get
		End Property

		''' <summary>
		''' Creates the source with this table as owner, then stores it under its key; with a
		''' duplicate key Add throws, and the new source is never stored or returned.
		''' </summary>
		Friend Function NewSourceTable(ByVal newKey As String) As SourceTable
			Dim source As New SourceTable(Me)
			source.Key = newKey
			Me.SourceTables.Add(source, source.Key)
			Return source
		End Function

		Friend Property ShouldImport() As Boolean
			Get
				Return mShouldImport
			End Get
			Set(ByVal Value As Boolean)
				mShouldImport = Value
			End Set
		End Property

		Friend ReadOnly Property SourceTables() As Collection
			Get
				Return mSourceTables
			End Get
		End Property

		Friend ReadOnly Property DataKey() As DataProvider.DataKeys
			Get
                Return m_DataKey
			End Get
		End Property

		''' <summary>
		''' Uses Object variables and late binding so that one body works for the ODBC, OleDb and
		''' SqlClient classes alike; the members called below are resolved at run time.
		''' </summary>
		Friend Sub ImportSources()
			Dim conn	As Object ' OleDb.OleDbConnection
			Dim adapter	As Object ' OleDb.OleDbDataAdapter
			Dim cmd		As Object ' OleDb.OleDbCommand

			' The None value, which is also the default, matches no case, so conn, adapter and cmd
			' stay Nothing and the late-bound calls below throw before any source is read.
			Select Case mApplication.ConnectionType
				Case Application.ConnectionDBType.ODBC
					conn = New Odbc.OdbcConnection
					adapter = New Odbc.OdbcDataAdapter
					cmd = New Odbc.OdbcCommand

				Case Application.ConnectionDBType.OleDb
					conn = New OleDb.OleDbConnection
					adapter = New OleDb.OleDbDataAdapter
                    cmd = New OleDb.OleDbCommand

				Case Application.ConnectionDBType.Sql
					conn = New SqlClient.SqlConnection
					adapter = New SqlClient.SqlDataAdapter
					cmd = New SqlClient.SqlCommand
			End Select


			' One command object is tied to the connection and reused for every source; only its
			' CommandText changes in the loop.
			With cmd
				.Connection = conn
			End With

			With adapter
				.SelectCommand = cmd
			End With

			' Opened once here and shared by all sources of this table, so every select runs over
			' the same connection.
			With conn
				.connectionstring = Me.Application.ConnectionString
				.open()
			End With

			Try
			' For each source the order is ReadingSourceTableData, then the read or skip, then
			' SourceTableDataReadComplete, so listeners can rely on that pairing.
			For Each source As SourceTable In SourceTables
				RaiseEvent ReadingSourceTableData(Me, New SourceTableEventArgs(source))
				' Embedded sources are not queried; their DataTable is kept as already supplied
				' and only marked Filled.
				If Not source.Embedded Then
					cmd.CommandText = source.SelectCommand
					' Fill adds rows to the existing DataTable, so calling ImportSources twice
					' without clearing it gives duplicate rows unless the table has a primary key;
					' the already open connection stays open after Fill.
					adapter.Fill(source.DataTable)
					source.Filled = True
				Else
					source.Filled = True
				End If
				RaiseEvent SourceTableDataReadComplete(Me, New SourceTableEventArgs(source))
			Next
			Finally
				' Runs even when a Fill throws; sources after the failing one keep Filled False
				' and get no complete event.
				conn.Dispose()
			End Try

		End Sub

		Friend Sub New(ByVal app As DataImport.Application)
			mApplication = app
		End Sub
	End Class
#End Region

#Region "       SourceTable"
	''' <summary>
	''' One query against the source database for its owning Table, plus the mappings and explicit
	''' values that go with it.
	''' </summary>
	Friend Class SourceTable
		Inherits BaseTable
		Private mSelectCmd		As String
		Private mKeyFieldName	As String
        Private mKeyFieldValue	As Object
		Private mMappings		As New Collection
		Private mExplicitValues	As New Collection
		Private mTable			As Table
		''' <summary>
		''' Starts as an empty DataTable so ImportSources can fill it with no setup; the setter lets
		''' a caller supply the data of an embedded source.
		''' </summary>
		Private mDataTable		As New DataTable
		Private mPrimaryKey		As String
		Private mHashTable		As New Hashtable
		Private mFilled			As Boolean = False
		Private mEmbedded		As Boolean

		Friend Sub New(ByVal owner As Table)
			mTable = owner
		End Sub

		Friend ReadOnly Property Table() As Table
			Get
				Return mTable
			End Get
		End Property

		Friend Property SelectCommand() As String
			Get
				Return mSelectCmd
			End Get
			Set(ByVal Value As String)
				mSelectCmd = Value
			End Set
		End Property

		Friend Property PrimaryKey() As String
			Get
				Return mPrimaryKey
			End Get
			Set(ByVal Value As String)
				mPrimaryKey = Value
			End Set
		End Property

		''' <summary>
		''' Set to True by ImportSources after a fill, or straight away for an embedded source.
		''' </summary>
		Friend Property Filled() As Boolean
			Get
				Return mFilled
			End Get
			Set(ByVal Value As Boolean)
				mFilled = Value
			End Set
		End Property

		Friend ReadOnly Property Hashtable() As Hashtable
			Get
				Return mHashTable
			End Get

		End Property

		Friend Property Embedded() As Boolean
			Get
				Return mEmbedded
			End Get
			Set(ByVal Value As Boolean)
				mEmbedded = Value
			End Set
		End Property

		Friend Property DataTable() As DataTable
			Get
				Return mDataTable
			End Get
            Set(ByVal Value As DataTable)
                mDataTable = Value
            End Set
		End Property

		Friend ReadOnly Property Mappings() As Collection
			Get
				Return mMappings
			End Get
		End Property
		Friend ReadOnly Property ExplicitValues() As Collection
			Get
				Return mExplicitValues
			End Get
		End Property
	End Class
#End Region
#Region "       Mapping"
	''' <summary>
	''' Settings for one source field: its destination fields, a nullable value, a parent table
	''' name, an optional conversion factor of any type and a collection of values.
	''' </summary>
	Friend Class Mapping
		Private mSourceField		As String
		Private mDestFields			As New Collection
		Private mNullableValue		As String
		Private mParentTable		As String
		Private mConvFactor			As Object
		Private mValues				As New Collection

		Friend Property ConversionFactor() As Object
			Get
				Return mConvFactor
			End Get
			Set(ByVal Value As Object)
				mConvFactor = Value
			End Set
		End Property
		Friend Property NullableValue() As String
			Get
				Return mNullableValue
			End Get
			Set(ByVal Value As String)
				mNullableValue = Value
			End Set
		End Property
		Friend Property ParentTable() As String
			Get
				Return mParentTable
			End Get
			Set(ByVal Value As String)
				mParentTable = Value
			End Set
		End Property
		Friend Property SourceField() As String
			Get
				Return mSourceField
			End Get
			Set(ByVal Value As String)
				mSourceField = Value
			End Set
		End Property

		Friend ReadOnly Property DestinationFields() As Collection
			Get
				Return mDestFields
			End Get
		End Property
		Friend ReadOnly Property Values() As Collection
			Get
				Return mValues
			End Get
		End Property
	End Class
#End Region

	'Table used to save the Printer Job details 03/12/10
	Friend Class PrintMapping
		''' <summary>
		''' Every setting, Ignore included, is stored as plain text with no checks.
		''' </summary>
		Private m_SourceField As String
		Private m_DataType As String
		Private m_DestField As String
		Private m_Ignore As String

		Friend Sub New()
			'Ensure that the default data type is set to variable
			Me.DataType = "Variable"
		End Sub

		Friend Property SourceField() As String
			Get
				Return Me.m_SourceField
			End Get
			Set(ByVal Value As String)
				Me.m_SourceField = Value
			End Set
		End Property

		Friend Property DataType() As String
			Get
				Return Me.m_DataType
			End Get
			Set(ByVal Value As String)
				Me.m_DataType = Value
			End Set
		End Property

		Friend Property DestinationField() As String
			Get
				Return Me.m_DestField
			End Get
			Set(ByVal Value As String)
				Me.m_DestField = Value
			End Set
		End Property

		Friend Property Ignore() As String
			Get
				Return Me.m_Ignore
			End Get
			Set(ByVal Value As String)
				Me.m_Ignore = Value
			End Set
		End Property
	End Class

#Region "       Value"
	''' <summary>
	''' A pair of text values, one on the source side and one on the destination side.
	''' </summary>
	Friend Class Value
		Private mSourceValue		As String
		Private mDestValue			As String

		Friend Property SourceValue() As String
			Get
				Return mSourceValue
			End Get
			Set(ByVal Value As String)
				mSourceValue = Value
			End Set
		End Property

		Friend Property DestinationValue() As String
			Get
				Return mDestValue
			End Get
			Set(ByVal Value As String)
				mDestValue = Value
			End Set
		End Property

	End Class
#End Region

#Region "       ExplicitValue"
	''' <summary>
	''' A field name with a fixed value of any type.
	''' </summary>
	Friend Class ExplicitValue
		Private mField				As String
		Private mValue				As Object

		Friend Property Field() As String
			Get
				Return mField
			End Get
			Set(ByVal Value As String)
				mField = Value
			End Set
		End Property

		Friend Property Value() As Object
			Get
				Return mValue
			End Get
			Set(ByVal Value As Object)
				mValue = Value
			End Set
		End Property

	End Class
#End Region
#Region "       Application"
	''' <summary>
	''' Root of the model: connection settings, tables and prints, plus the events that report
	''' progress while source tables are read.
	''' </summary>
	Friend Class Application
		''' <summary>
		''' None is the first member and so the default, which means ConnectionType reads None until
		''' set.
		''' </summary>
		Enum ConnectionDBType
			None
			OleDb
			ODBC
			Sql
		End Enum
		Private mConnType			As ConnectionDBType
		Private mName				As String
		Private mConnString			As String
		Private m_PrintsPath As String '09/12/10 New Print
		Private mTables				As New Collection
		Private m_Prints As New Collection	'02/12/10 New Print
		Private mKey				As Integer
		''' <summary>
		''' Only the table held here has its events handled, so FillSourceTables must assign each
		''' table before importing it.
		''' </summary>
		Private WithEvents m_Table	As Table
		Public Event ReadingSourceTableData(ByVal sender As Object, ByVal e As SourceTableEventArgs)
		Public Event SourceTableDataReadComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs)
		Public Event ReadingSourceTables(ByVal sender As Object, ByVal e As ApplicationEventArgs)
		Public Event SourceTablesReadComplete(ByVal sender As Object, ByVal e As ApplicationEventArgs)

		Friend Property Name() As String
			Get
				Return mName
			End Get
			Set(ByVal Value As String)
				mName = Value
			End Set
		End Property

		Friend Property ConnectionString() As String
			Get
				Return mConnString
			End Get
			Set(ByVal Value As String)
				mConnString = Value
			End Set
		End Property

		Friend Property ConnectionType() As ConnectionDBType
			Get
				Return mConnType
			End Get
			Set(ByVal Value As ConnectionDBType)
				mConnType = Value
			End Set
		End Property

		Friend Property PrintsPath() As String
			Get
				Return Me.m_PrintsPath
			End Get
			Set(ByVal Value As String)
				Me.m_PrintsPath = Value
			End Set
		End Property

		Friend Property Key() As Integer
			Get
				Return mKey
			End Get
			Set(ByVal Value As Integer)
				mKey = Value
			End Set
		End Property

		Friend ReadOnly Property Tables() As Collection
			Get
				Return mTables
			End Get
		End Property

		'02/12/10 New Print
		Friend ReadOnly Property Prints() As Collection
			Get
				Return Me.m_Prints
			End Get
		End Property

		''' <summary>
		''' Creates the table with this Application as owner and stores it under its key; a
		''' duplicate key makes Add throw.
		''' </summary>
		Friend Function NewTable(ByVal newKey As String) As Table
			Dim tab As New Table(Me)
			tab.Key = newKey
			Me.Tables.Add(tab, tab.Key)
			Return tab
		End Function

		''' <summary>
		''' The key is saved as A3File and is also the collection key, so two prints with the same
		''' file name cannot coexist and the second Add throws.
		''' </summary>
		Friend Function NewPrint(ByVal newKey As String) As Print
			Dim tab As New Print(Me)
			tab.A3File = newKey
			Me.Prints.Add(tab, tab.A3File)
			Return tab
		End Function

		''' <summary>
		''' Raises ReadingSourceTables, reads every table flagged for import in collection order,
		''' then raises SourceTablesReadComplete; an exception from a table ends the loop and the
		''' complete event is not raised.
		''' </summary>
		Friend Sub FillSourceTables()
			RaiseEvent ReadingSourceTables(Me, New ApplicationEventArgs(Me))
			For Each tbl As Table In Tables
				' Assigned before ImportSources so the WithEvents handlers below receive this
				' table's events; after the loop it still refers to the last table.
				m_Table = tbl
				If m_Table.ShouldImport Then
					m_Table.ImportSources()
				End If
			Next
			RaiseEvent SourceTablesReadComplete(Me, New ApplicationEventArgs(Me))
		End Sub

		''' <summary>
		''' Passes the Table's own sender and arguments on, so listeners on the Application see the
		''' Table as sender.
		''' </summary>
		Private Sub m_Table_ReadingSourceTableData(ByVal sender As Object, ByVal e As SourceTableEventArgs) Handles m_Table.ReadingSourceTableData
			RaiseEvent ReadingSourceTableData(sender, e)
		End Sub

		Private Sub m_Table_SourceTableDataReadCompleted(ByVal sender As Object, ByVal e As SourceTableEventArgs) Handles m_Table.SourceTableDataReadComplete
			RaiseEvent SourceTableDataReadComplete(sender, e)
		End Sub

	End Class
#End Region
#Region "       Print"
	''' <summary>
	''' One print entry, stored in Application.Prints under its A3File value, with a mode, a feature
	''' tag and name, and its own collection of mappings.
	''' </summary>
	Friend Class Print
		Private m_A3File As String
		Private m_Name As String
		Private m_PrintMode As Integer
		Private m_Tag As Integer
		Private m_Mappings As New Collection
		Private m_Application As DataImport.Application
		Private m_FeatureName As String

		Friend Sub New(ByVal app As DataImport.Application)
			Me.m_Application = app
		End Sub

		Friend ReadOnly Property Application() As DataImport.Application
			Get
				Return Me.m_Application
			End Get
		End Property

		Friend Property A3File() As String
			Get
				Return Me.m_A3File
			End Get
			Set(ByVal Value As String)
				Me.m_A3File = Value
			End Set
		End Property

		Friend Property Name() As String
			Get
				Return Me.m_Name
			End Get
			Set(ByVal Value As String)
				Me.m_Name = Value
			End Set
		End Property

		Friend Property FeatureTag() As Integer
			Get
				Return Me.m_Tag
			End Get
			Set(ByVal Value As Integer)
				Me.m_Tag = Value
			End Set
		End Property

		Friend Property FeatureName() As String
			Get
				Return Me.m_FeatureName
			End Get
			Set(ByVal Value As String)
				Me.m_FeatureName = Value
			End Set
		End Property

		Friend Property PrintMode() As Integer
			Get
				Return Me.m_PrintMode
			End Get
			Set(ByVal Value As Integer)
				Me.m_PrintMode = Value
			End Set
		End Property

		Friend ReadOnly Property Mappings() As Collection
			Get
				Return Me.m_Mappings
			End Get
		End Property

	End Class
#End Region
#End Region

#Region "   EventArgs"
	''' <summary>
	''' Event argument classes that each carry one model object as a public field.
	''' </summary>
	Friend Class ApplicationEventArgs
		Inherits EventArgs
		Friend Application As Application
		Public Sub New(ByVal app As Application)
			Me.Application = app
		End Sub

	End Class

	Friend Class TableEventArgs
		Inherits EventArgs
		Friend Table As Table
		Public Sub New(ByVal tbl As Table)
			Me.Table = tbl
		End Sub

	End Class

	Friend Class SourceTableEventArgs
		Inherits EventArgs
		Friend SourceTable As SourceTable
		Public Sub New(ByVal source As SourceTable)
			Me.SourceTable = source
		End Sub

	End Class

' Used when importing program prints - 02/12/10
	Friend Class PrintEventArgs
		Inherits EventArgs
		Friend Print As DataImport.Print
		Public Sub New(ByVal prt As Print)
			Me.Print = prt
		End Sub

	End Class

#End Region

#Region "   Exceptions"
	'07/12/09 Used to check if the located XML has already been read
	Friend Class XmlReadEventArgs
		Inherits EventArgs
		''' <summary>
		''' Carries the path of the XML that an event is about.
		''' </summary>
		Friend XmlPath As String
		Public Sub New(ByVal path As String)
			Me.XmlPath = path
		End Sub

	End Class
	''' <summary>
	''' Message text comes from the project resources.
	''' </summary>
	Friend Class XmlPathMissingException
		Inherits ApplicationException
		Public Sub New()
			MyBase.New(My.Resources.XmlPathPropertyMissing)
		End Sub
	End Class
	
	Friend Class SubNodeNotFoundException
		Inherits ApplicationException
		Public Sub New(ByVal nodeTag As String)
			' nodeTag is passed as the single argument to String.Format with the resource text as
			' the format string.
			MyBase.New(String.Format(My.Resources.SubNodeNotFound, nodeTag))
		End Sub
	End Class
#End Region
End Namespace
