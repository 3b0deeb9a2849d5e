Imports System.IO
Imports System.Xml
Imports System.Text
Imports System.Windows.Forms

Imports FenviRia.TurboDB

Public Class Maintenance
	Implements IDisposable

#Region " Events "

	''' <summary>
	''' Progress is a percentage across version nodes. Update and Updates are the statement
	''' index and count within the current node.
	''' </summary>
	Public Event MaintenanceProgress(Progress As Integer, Update As Integer, Updates As Integer)

#End Region

#Region " Fields "

	Private m_DP As DataProvider

	Private m_Log As Logging

	Private m_LogEnabled As Boolean = True

#Region " Constants "

#Region " Potrebbe servire mettere un timestamp o la data nella password per renderla (forse) piu efficace "

	''' <summary>
	''' The spaces at both ends keep the clause apart from the table name before it and the
	''' command after it.
	''' </summary>
	Dim m_EncryptionKey As String = " ENCRYPTION Protection PASSWORD '<TABLE_PASSWORD>' "
	Dim m_TablePassword As String = "<TABLE_PASSWORD>"

#End Region

	''' <summary>
	''' version.xml lives in DatabasePath, and maintenance.xml next to the application.
	''' </summary>
	Private Const m_VersionFile As String = "version.xml"
	Private Const m_VersionNode As String = "dataVersion"
	Private Const m_MaintenanceFile As String = "maintenance.xml"

#End Region

#End Region

#Region " Custom Exceptions "

	''' <summary>
	''' The cause is kept as InnerException because DoExecute decides on its TurboDB error and
	''' reason codes.
	''' </summary>
	Public Class CantLoadVersionFileException
		Inherits ApplicationException
		Sub New(inner As Exception)
			MyBase.New(My.Resources.Resources.CantUseVersionFile, inner)
		End Sub
	End Class

	Public Class CantLoadMaintenanceFileException
		Inherits ApplicationException
		Sub New(inner As Exception)
			MyBase.New(My.Resources.Resources.CantUseMaintFile, inner)
		End Sub
	End Class

	Public Class MaintenanceUpdateFailedException
		Inherits ApplicationException
		Sub New(inner As Exception)
			MyBase.New(My.Resources.Resources.MaintenanceUpdateFailed, inner)
		End Sub
	End Class

#End Region

#Region " Constructors "

	Public Sub New(dataProvider As DataProvider)
		m_DP = dataProvider
	End Sub

#End Region

#Region " Properties "

	Friend Property LogEnabled() As Boolean
		Get
			Return m_LogEnabled
		End Get
		Set(value As Boolean)
			m_LogEnabled = value
		End Set
	End Property

#End Region

#Region " Methods "

#Region " Public "

	' Base Execute - executes data maintenance. On specific database errors the complete
	' maintenance is rerun; on other failures the user may choose to repair the database
	' and then rerun the complete maintenance.
	Private Sub DoExecute(Optional companyId As Integer = 0, Optional complete As Boolean = False, Optional showDialog As Boolean = True)
		Try

			Try
				DoMaintenance(complete, companyId, showDialog)
			Catch ex As Exception

				' Only failures that wrap a TurboDBException as InnerException are examined.
				' The custom exceptions below put the cause there.
				If Not ex.InnerException Is Nothing AndAlso TypeOf (ex.InnerException) Is TurboDBException Then
					Dim inner As TurboDBException = CType(ex.InnerException, TurboDBException)

					' For this one TurboDB error/reason pair the full upgrade list is replayed
					' from 1.0 without the warning dialog. Every other failure goes to the
					' outer handler.
					If inner.ErrorCode = -64 AndAlso inner.ReasonCode = -50 Then
						DoMaintenance(True, companyId, False)
					Else
						Throw
					End If
				Else
					Throw
				End If

			End Try
		Catch ex As Exception
			If Not ex.InnerException Is Nothing AndAlso TypeOf (ex.InnerException) Is TurboDBException Then
				Dim inner As TurboDBException = CType(ex.InnerException, TurboDBException)

				' This pair is the one DoCommand reports as "database in use", so a Cancel
				' there is not followed by a repair offer.
				If inner.ErrorCode = -60 AndAlso inner.ReasonCode = -105 Then
					Throw
				End If

			End If

			Dim msg = "Si è verificato un problema durante la manutenzione straordinaria dei dati. La causa potrebbe essere una inconsistenza nel database. E' possibile effettuare la riparazione del database prima di ritentare con la manutenzione dati. Vuoi tentare la riparazione del database (consigliato)?"
			If MessageBox.Show(OwnerForm, msg, "Riparazione database", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
				RepairDatabase(True)
				' After a repair of every company, the complete upgrade runs again without the
				' dialog. Failures here are not caught again.
				DoMaintenance(True, companyId, False)
			Else
				Throw
			End If

		End Try

	End Sub

	' Execute maintenance for specified company databases (all if companyId param is empty)
	Public Sub Execute()

		DoExecute()

	End Sub

	Public Sub Execute(companyId As Integer)

		DoExecute(companyId)

	End Sub

	' Execute the complete maintenance, ignoring the current data version
	Public Sub ExecuteComplete(Optional showDialog As Boolean = True)

		DoExecute(complete:=True, showDialog:=showDialog)

	End Sub

	Public Sub ExecuteComplete(companyId As Integer, Optional showDialog As Boolean = True)

		DoExecute(companyId:=companyId, complete:=True, showDialog:=showDialog)

	End Sub

	' Activer owner form in order to set modal state of warning dialog 
	Private mOwnerForm As Form

	''' <summary>
	''' When Nothing, the dialogs are shown without an owner window.
	''' </summary>
	Public Property OwnerForm As Form
		Get
			Return mOwnerForm
		End Get
		Set(value As Form)
			mOwnerForm = value
		End Set
	End Property

#End Region

#Region " Private "

	' This function does all the actual work of the maintenance class
	Private Sub DoMaintenance(Optional complete As Boolean = False, Optional companyId As Integer = 0, Optional showDialog As Boolean = True)

		Dim currentVersion As System.Version

		' One version file covers the whole data folder, so a single-company run also advances
		' it.
		Dim versionFilename As String = Path.Combine(m_DP.DatabasePath, m_VersionFile)

		' Load Current Version
		Dim major As Integer = 1
		Dim minor As Integer = 0

		Dim versionInfo As XmlDocument
		Dim dataVersionNode As XmlNode
		Dim versionAttribute As XmlAttribute

		Try
			versionInfo = New XmlDocument()

			If File.Exists(versionFilename) Then
				versionInfo.Load(versionFilename)
				dataVersionNode = versionInfo.SelectSingleNode(m_VersionNode)
			Else
				' Create a new version file based on the base version
				dataVersionNode = versionInfo.CreateXmlDeclaration("1.0", "iso-8859-1", "")
				versionInfo.AppendChild(dataVersionNode)

				dataVersionNode = versionInfo.CreateNode(XmlNodeType.Element, m_VersionNode, "")

				versionAttribute = versionInfo.CreateAttribute("major")
				versionAttribute.Value = CStr(1)
				dataVersionNode.Attributes.Append(versionAttribute)

				versionAttribute = versionInfo.CreateAttribute("minor")
				versionAttribute.Value = CStr(0)
				dataVersionNode.Attributes.Append(versionAttribute)
				versionInfo.AppendChild(dataVersionNode)
			End If

			If Not dataVersionNode Is Nothing AndAlso Not complete Then
				versionAttribute = dataVersionNode.Attributes("major")
				If Not versionAttribute Is Nothing Then
					major = CInt(versionAttribute.Value)
				End If
				versionAttribute = dataVersionNode.Attributes("minor")
				If Not versionAttribute Is Nothing Then
					minor = CInt(versionAttribute.Value)
				End If
			End If

		Catch ex As Exception
			Throw New CantLoadVersionFileException(ex)

		End Try

		' Only versions above this one are selected. At 2.3, nodes 2.4 and 3.0 run, but 2.3
		' and 1.9 do not. With complete the version stays 1.0, so a node 1.0 never runs.
		currentVersion = New System.Version(major, minor)

		Dim maintenanceFilename As String = Path.Combine(My.Application.Info.DirectoryPath, m_MaintenanceFile)
		Dim maintenanceInfo As XmlDocument = New XmlDocument()

		Try
			' The file is read as ISO-8859-1, the encoding written into new version files.
			maintenanceInfo.Load(New StreamReader(maintenanceFilename, Encoding.GetEncoding("iso-8859-1")))

		Catch ex As Exception
			Throw New CantLoadMaintenanceFileException(ex)

		End Try

		' xpath selection of all nodes that represent versions greater than
		' current version.  There is some math that needs to be done here:
		'
		' C.Major > M.Major OR (C.Major = M.Major AND C.Minor > M.Minor)
		Dim versionNodes As XmlNodeList = maintenanceInfo.SelectNodes(String.Format("maintenance/version[@major > {0} or (@major = {0} and @minor > {1})]", currentVersion.Major, currentVersion.Minor))

		' If we have no nodes, version is up-to-date; if we have one or more nodes
		' then we did not get all the maintenance that we needed.  
		If versionNodes.Count <> 0 Then

			' The warning is shown only for runs over all companies with showDialog set. It
			' has no cancel option.
			If companyId = 0 Then
				If showDialog Then
					' Display warning
					ShowMaintenanceWarning()
				End If

			End If

			DeleteTempFiles()

			StartLogging()

			If companyId <> 0 Then
				LogPush(String.Format("Performing the upgrade on a single company database: {0}", companyId))
			Else
				LogPush("Performing upgrade on all databases")
			End If

			LogPush(String.Format("Current data version: {0}.{1}", currentVersion.Major, currentVersion.Minor))

			' set the highest major.minor that can be run
			Dim updateMajor As Integer
			Dim updateMinor As Integer

			Dim cnt As Integer = 0
			For Each n As XmlNode In versionNodes

				cnt += 1

				' Nodes run in document order, and the last one's version is saved below.
				' maintenance.xml must therefore list versions in ascending order.
				updateMajor = CInt(n.Attributes("major").Value)
				updateMinor = CInt(n.Attributes("minor").Value)

				LogPush(String.Format("Upgrading to version {0}.{1}", updateMajor, updateMinor))

				Dim sqlStatements As XmlNodeList = n.SelectNodes("sqlStatement")

				Dim statementsProcessed As Integer = 0
				For Each sql As XmlNode In sqlStatements
					statementsProcessed += 1

					' Progress is per version node, not per statement. With 3 nodes, every
					' statement of the first reports 33, then 66, then 100.
					Dim progress = cnt * 100 \ versionNodes.Count

					RaiseEvent MaintenanceProgress(progress, statementsProcessed, sqlStatements.Count)
					Dim dbName As String = sql.Attributes("db").Value

					' AddPrint nodes carry id, description, feature, type and tag attributes
					' instead of a statement.
					If dbName <> "AddPrint" Then
						Dim statement As String = sql.Attributes("statement").Value
						LogPush(String.Format("Executing SQL statement. Target: {0}; Statement: {1}", dbName, statement))

						' Aggiunto controllo password
						' aggiungere la password alla creazione delle tabelle definite come CREATE TABLE e ALTER TABLE
						If (statement.StartsWith("ALTER TABLE") OrElse
							statement.StartsWith("CREATE TABLE")) Then

							' la password va' assegnata alle tabelle dell' azienda
							' nei casi dell' ALTER TABLE la password la "ADD COLUMN" deve essere assegnata dopo la ALTER TABLE e prima della ADD COLUMN
							' quindi es: "ALTER TABLE [causali] ENCRYPTION PASSWORD 'password' ADD COLUMN [campo] TEXT (30)"
							'             Alter Table               password alla table                      comando add column         
							' posizione dopo definizione table nome ]

							' per inserire la password dobbiamo trovare il "]" dopo la definizione scrivere la password dopo di essa
							' substring del comando pre e post la posizione

							' parametri password in "m_EncryptionKey"

							Dim iPos As Integer = statement.IndexOf("]"c)
							If iPos <> -1 Then
								' The key goes right after the first ']'. "ALTER TABLE
								' [causali] ADD COLUMN ..." therefore becomes "ALTER TABLE
								' [causali] ENCRYPTION ... ADD COLUMN ...". The check is
								' case-sensitive, and a statement with no ']' is sent
								' unchanged.
								statement = statement.Insert(iPos + 1, m_EncryptionKey)
							End If

						End If

						' Target names are case-sensitive, and unknown targets are only
						' logged. Config and Templates are updated only in an all-company run.
						Select Case dbName
							Case "Config"
								If companyId = 0 Then
									UpdateConfig(statement)
								End If
							Case "Company"
								UpdateCompanies(statement, companyId)
							Case "Templates"
								If companyId = 0 Then
									UpdateTemplates(statement)
								End If
							Case "InsertTable"
								' For InsertTable the statement holds a table name such as
								' "[DificheNuove]", not SQL.
								CopyTable(statement)
							Case Else
						End Select

					Else
						AddPrint(CInt(sql.Attributes("id").Value), sql.Attributes("description").Value.ToString(), sql.Attributes("feature").Value.ToString(),
					CInt(sql.Attributes("type").Value), CInt(sql.Attributes("tag").Value))

					End If

				Next

			Next

			' This runs after all versions, for the same scope as the statements: one company,
			' or all of them plus Templates and ImportDB.
			UpdateCompanies("DELETE FROM Cancellazioni", companyId)
			UpdateCompanies("UPDATE Accessi SET LastUpdate = NOW", companyId)

			' Update version file to match current version
			If Not dataVersionNode Is Nothing Or complete Then
				dataVersionNode.Attributes("major").Value = CStr(updateMajor)
				dataVersionNode.Attributes("minor").Value = CStr(updateMinor)
				' A new version file exists only in memory until here, so it is written only
				' after some version was applied.
				versionInfo.Save(versionFilename)
			End If

			LogPush("Upgrade complete.")
			EndLogging()

		End If

		' The connections cached by UpdateCompany stay open across all statements and are
		' closed only here, and dropped from the cache so a later run opens them again. This also
		' happens when nothing needed upgrading.
		For Each con As TurboDBConnection In m_DP.Connections.Values
			con.Close()
		Next
		m_DP.Connections.Clear()

	End Sub

#Region " Logging Routines "

	Private Sub StartLogging()
		If LogEnabled Then
			If m_Log Is Nothing Then
				m_Log = New Logging
				m_Log.LogFile = Path.Combine(m_DP.DatabasePath, "maintenance.log")
			End If
			m_Log.Start()
		End If
	End Sub

	Private Sub EndLogging()
		If LogEnabled AndAlso Not m_Log Is Nothing Then
			m_Log.EndLogging()
		End If
	End Sub

	Private Sub LogPush(msg As String)
		If LogEnabled AndAlso Not m_Log Is Nothing Then
			m_Log.WriteEntry(msg, False)
		End If
	End Sub

#End Region

	Private Sub AddPrint(id As Integer, nomeStampa As String, nomeFeature As String, tipo As Integer, tag As Integer)
		Dim filename As String = Path.Combine(Path.Combine(My.Application.Info.DirectoryPath, "Templates\Print Projects"), id.ToString() & ".lst")

		' A missing source layout skips every company.
		If Not File.Exists(filename) Then
			LogPush(String.Format("-- WARNING: Could not find AddPrint file {0}", filename))
			Return
		End If

		' Doubled quotes keep names containing apostrophes valid inside the SQL literals.
		Dim nomeStampaSql As String = nomeStampa.Replace("'", "''")
		Dim nomeFeatureSql As String = nomeFeature.Replace("'", "''")

		Dim aziende As DataView = m_DP.GetData(DataProvider.DataKeys.Aziende)
		For Each riga As DataRowView In aziende
			Dim dbPath As String = Path.Combine(m_DP.DatabasePath, riga("Id").ToString())

			Dim ricercaCmd As String
			Dim result As Integer

			Dim currentConnection As TurboDBConnection

			Dim filenameNew As String

			Try
				currentConnection = m_DP.InitializeConnection(dbPath)

				Dim cartella As String = Path.Combine(m_DP.DatabasePath, riga("Id").ToString()) + "\Print Projects"

				' creo anche la stampa
				ricercaCmd = String.Format("SELECT COUNT(*) FROM [Stampe] WHERE Nome = '{2}' AND FeatureTag = {0} AND Tipo = {1}", tag, tipo, nomeStampaSql)
				' A print is added only if no row has the same Nome, FeatureTag and Tipo, so a
				' rerun adds nothing. The .lst file is copied only when the row is inserted.
				result = CInt(GetCommand(ricercaCmd, currentConnection).ExecuteScalar())
				If result = 0 Then
					ricercaCmd = String.Format("INSERT INTO [Stampe] (Id, Nome, FeatureTag, Tipo, FeatureNome) VALUES ([NewRecord_Id], '{0}', {1}, {2}, '{3}')", nomeStampaSql, tag, tipo, nomeFeatureSql)
					DoCommand(GetCommand(ricercaCmd, currentConnection))

					' The inserted Id is read back because the layout file must be named after
					' it, for example 42.lst.
					ricercaCmd = String.Format("SELECT Id FROM [Stampe] WHERE FeatureTag = {0} AND Tipo ={1} AND Nome = '{2}' AND FeatureNome = '{3}'", tag, tipo, nomeStampaSql, nomeFeatureSql)
					Dim cerca As New TurboDBCommand(ricercaCmd, currentConnection)
					Dim numero As Integer = CInt(cerca.ExecuteScalar())

					filenameNew = Path.Combine(cartella, numero.ToString() & ".lst")
					File.Copy(filename, filenameNew, True)
				End If

			Catch ex As Exception
				LogPush(String.Format("-- WARNING: Could not find copy new Print file: {0} to {1}", filename, filenameNew))
			Finally
				If Not currentConnection Is Nothing Then
					currentConnection.Close()
					currentConnection.Dispose()
				End If
			End Try

		Next

	End Sub

	''' <summary>
	''' Each table's six files go to every company folder, Templates and ImportDB. Existing
	''' files are never overwritten.
	''' </summary>
	Private Sub CopyTable(tableName As String)
		Dim folder As String = Path.Combine(My.Application.Info.DirectoryPath, "New Tables")

		If Not Directory.Exists(folder) Then
			LogPush(String.Format("-- WARNING: Could not find New Tables folder {0}", folder))
			Return
		End If

		' Suppongo che tableName sia [DificheNuove]
		Dim baseName As String = tableName.Trim("["c, "]"c)

		CopyFile(folder, baseName + ".dat")
		CopyFile(folder, baseName + ".rel")
		CopyFile(folder, baseName + ".mmo")
		CopyFile(folder, baseName + ".blb")
		CopyFile(folder, baseName + "!Primary.ind")
		CopyFile(folder, baseName + "!idx_TimeStamp.ind")

	End Sub

	Private Sub CopyFile(sourceFolder As String, sourceFilename As String)
		Dim sourceFile As String = Path.Combine(sourceFolder, sourceFilename)

		If File.Exists(sourceFile) Then

			Dim aziende As DataView = m_DP.GetData(DataProvider.DataKeys.Aziende)
			For Each riga As DataRowView In aziende
				CopyFile2(Path.Combine(m_DP.DatabasePath, riga("Id").ToString()), sourceFile, sourceFilename)
			Next

			CopyFile2(Path.Combine(m_DP.DatabasePath, "Templates"), sourceFile, sourceFilename)
			CopyFile2(Path.Combine(m_DP.DatabasePath, "ImportDB"), sourceFile, sourceFilename)

		Else
			LogPush(String.Format("-- WARNING: Could not find New Tables files {0}", sourceFile))
		End If

	End Sub

	Private Sub CopyFile2(destinationFolder As String, sourceFile As String, sourceFilename As String)
		If Directory.Exists(destinationFolder) Then
			Dim destinationFile As String = Path.Combine(destinationFolder, sourceFilename)

			' An existing destination is kept and only logged. A failed copy stops maintenance
			' as MaintenanceUpdateFailedException.
			If Not File.Exists(destinationFile) Then
				Try
					File.Copy(sourceFile, destinationFile, False)
				Catch ex As Exception
					If m_Log.IsLogging Then
						m_Log.WriteException(ex)
					End If
					Throw New MaintenanceUpdateFailedException(ex)
				End Try
			Else
				LogPush(String.Format("-- WARNING: Destination file already exist, overwrite not allowed {0}", destinationFile))
			End If

		Else
			LogPush(String.Format("-- WARNING: Could not find company folder {0}", destinationFolder))

		End If

	End Sub

	Private Sub UpdateConfig(sqlStatement As String)
		Try
			LogPush("Config Database")

			Dim configConn As TurboDBConnection = Nothing
			Dim newConn As Boolean = False

			' Connection key 0 is reused when cached. Otherwise a connection is opened here
			' and closed again.
			If Not m_DP.Connections.Contains(0) Then
				configConn = m_DP.InitializeConnection("Config")
				newConn = True
			Else
				configConn = m_DP.Connections(0)
				newConn = False
			End If

			Dim cmd As TurboDBCommand = GetCommand(sqlStatement, configConn)

			If Not cmd Is Nothing Then
				DoCommand(cmd)
				cmd.Dispose()
			End If

			If newConn Then
				configConn.Close()
			End If

		Catch ex As Exception
			If m_Log.IsLogging Then
				m_Log.WriteException(ex)
			End If
			Throw New MaintenanceUpdateFailedException(ex)
		End Try
	End Sub

	Private Sub UpdateCompanies(sqlStatement As String, Optional companyId As Integer = 0)

		Try
			Dim aziende As DataView = m_DP.GetData(DataProvider.DataKeys.Aziende)
			Dim id As Integer

			' existing databases
			If companyId = 0 Then
				For Each riga As DataRowView In aziende
					companyId = CInt(riga("Id"))
					UpdateCompany(companyId, sqlStatement)
				Next

				' templates for new databases
				UpdateTemplates(sqlStatement)

				' update import database template in case of problems
				Dim importDB As TurboDBConnection = m_DP.InitializeConnection(Path.Combine(m_DP.DatabasePath, "ImportDB"))

				Dim cmd As TurboDBCommand = GetCommand(sqlStatement, importDB)

				If Not cmd Is Nothing Then
					DoCommand(cmd)
					cmd.Dispose()
				End If

				importDB.Close()

			Else
				' Find needs the view sorted by Id. A company that is not listed is skipped
				' without a log entry.
				aziende.Sort = "Id"
				id = aziende.Find(companyId)
				If id <> -1 Then
					UpdateCompany(companyId, sqlStatement)
				End If
			End If

		Catch ex As Exception
			m_Log.WriteException(ex)
			Throw New MaintenanceUpdateFailedException(ex)
		End Try
	End Sub

	Private Sub UpdateCompany(companyId As Integer, sqlStatement As String)

		Dim companyPath As String = Path.Combine(m_DP.DatabasePath, companyId.ToString())
		' Only folders holding Company.tdbd are updated. Their connection is cached in
		' m_DP.Connections for later statements.
		If File.Exists(Path.Combine(companyPath, "Company.tdbd")) Then

			If Not m_DP.Connections.Contains(companyId) Then
				Dim newConn As TurboDBConnection = m_DP.InitializeConnection(companyPath)
				m_DP.Connections.Add(companyId, newConn)
			End If

			LogPush(String.Format("Company Database: {0}", companyId))

			Dim cmd As TurboDBCommand = GetCommand(sqlStatement, m_DP.Connections(companyId))

			If Not cmd Is Nothing Then
				DoCommand(cmd)
			End If

		Else
			LogPush(String.Format("-- WARNING: Company Database: {0} not found. Update of this company not done.", companyId))

		End If

	End Sub

	Private Sub UpdateTemplates(sqlStatement As String)
		Dim templatesConn As TurboDBConnection = m_DP.InitializeConnection(Path.Combine(My.Application.Info.DirectoryPath, "Templates"))

		Dim cmd As TurboDBCommand = GetCommand(sqlStatement, templatesConn)

		If Not cmd Is Nothing Then
			DoCommand(cmd)
			cmd.Dispose()
		End If

		templatesConn.Close()

	End Sub

	''' <summary>
	''' Errors are filtered in this order. TurboDB error 60 with reasons 30, 14, 71, 72, 3 or
	''' 23, and the pairs 59/56, 102/123 and 64/37, are only logged, and the statement counts as
	''' done. 60/105 and 60/115 ask the user to Retry or Cancel, and Retry runs the same command
	''' again. Any other TurboDB error is rethrown. Exceptions that are not TurboDBException are
	''' logged and the loop ends without throwing.
	''' </summary>
	Private Sub DoCommand(command As TurboDBCommand)
		Dim retry As Boolean

		Do
			Try
				retry = False

				command.ExecuteNonQuery()

			Catch ex As Exception
				LogPush(String.Format("-- WARNING: SQL statement '{0}' returned an error: '{1}'", command.CommandText, ex.Message))

				If TypeOf (ex) Is TurboDBException Then
					Dim tdbe As TurboDBException = CType(ex, TurboDBException)

					If Not (tdbe.ErrorCode = -60 And (tdbe.ReasonCode = -30 OrElse
													  tdbe.ReasonCode = -14 OrElse
													  tdbe.ReasonCode = -71 OrElse
													  tdbe.ReasonCode = -72 OrElse
													  tdbe.ReasonCode = -3 OrElse
													  tdbe.ReasonCode = -23)) Then


						If Not (tdbe.ErrorCode = -59 AndAlso tdbe.ReasonCode = -56) Then

							If Not (tdbe.ErrorCode = -102 AndAlso tdbe.ReasonCode = -123) Then

								If Not (tdbe.ErrorCode = -64 AndAlso tdbe.ReasonCode = -37) Then
									If (tdbe.ErrorCode = -60 AndAlso tdbe.ReasonCode = -105) OrElse
										(tdbe.ErrorCode = -60 AndAlso tdbe.ReasonCode = -115) Then

										Dim msg = "Il database è attualmente in uso. Chiudere tutte le applicazioni Lanterex che accedono al database prima di continuare."
										Dim res = MessageBox.Show(OwnerForm, msg, "Database in uso", MessageBoxButtons.RetryCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
										If res = DialogResult.Retry Then
											retry = True
										Else
											Throw
										End If
									Else
										Throw
									End If
								End If
							End If
						End If
					End If
				End If

			End Try
		Loop While retry
	End Sub

	Private Function GetCommand(sqlStatement As String, ByRef connection As TurboDBConnection) As TurboDBCommand
		' Only the first matching rewrite applies, tested in this order. A Nothing result
		' means the caller must skip the statement.
		If sqlStatement.ToUpper.IndexOf("DROP TABLE") <> -1 Then
			Dim table As String = String.Empty
			Dim index As Integer = sqlStatement.IndexOf("[") + 1
			Dim length As Integer = sqlStatement.IndexOf("]") - index
			If index > 0 Then
				table = sqlStatement.Substring(index, length)
			End If
			' The .dat path comes from the connection's data source, uppercased, with
			' "COMPANY.TDBD" replaced by the table name. "...\12\COMPANY.TDBD" and [Clienti]
			' give "...\12\CLIENTI.dat". When that file is missing the statement is dropped
			' and the caller runs nothing.
			If Not String.IsNullOrEmpty(table) AndAlso Not File.Exists(connection.DataSource.ToUpper.Replace("COMPANY.TDBD", table) + ".dat") Then
				sqlStatement = String.Empty
			End If
		ElseIf sqlStatement.IndexOf("[NewRecord_Id]") <> -1 Then
			Dim table As String = String.Empty
			Dim index As Integer = sqlStatement.IndexOf("[") + 1
			Dim length As Integer = sqlStatement.IndexOf("]") - index
			If index > 0 Then
				table = sqlStatement.Substring(index, length)
			End If

			If Not String.IsNullOrEmpty(table) Then
				' The new Id is the highest Id plus one in the first bracketed table. With a
				' maximum of 41, every [NewRecord_Id] becomes 42; an empty table has no maximum
				' and gives 1.
				Dim recordCommandSqlText As String = "SELECT MAX(Id)+1 FROM [" + table + "]"
				Dim recordCommand As New TurboDBCommand(recordCommandSqlText, connection)

				Dim newRecordId As Integer = CInt(If(recordCommand.ExecuteScalar, 1))
				recordCommand.Dispose()

				sqlStatement = sqlStatement.Replace("[NewRecord_Id]", newRecordId.ToString())
			End If
		ElseIf sqlStatement.IndexOf("TABLE ENCRYPTION") <> -1 Then
			Dim table As String = String.Empty
			Dim index As Integer = sqlStatement.IndexOf("[") + 1
			Dim length As Integer = sqlStatement.IndexOf("]") - index
			If index > 0 Then
				table = sqlStatement.Substring(index, length)
			End If

			If Not String.IsNullOrEmpty(table) Then
				' The whole statement is rebuilt from the table name and the encryption
				' clause, so anything else in it is discarded.
				sqlStatement = "ALTER TABLE [" & table & "]" & m_EncryptionKey
			End If
		End If

		If String.IsNullOrEmpty(sqlStatement) Then
			Return Nothing
		Else
			Return New TurboDBCommand(sqlStatement, connection)
		End If
	End Function

	' This function removes all temporary files from the database directory.
	Private Sub DeleteTempFiles()
		' Temporary files are removed only for Direct connections, searching every folder
		' under DatabasePath.
		If Not m_DP.ConnectionType = DataProvider.DatabaseConnectionType.Direct Then
			Return
		End If
		DeleteFiles(Directory.GetFiles(m_DP.DatabasePath, "*.net", SearchOption.AllDirectories))
		DeleteFiles(Directory.GetFiles(m_DP.DatabasePath, "*.mov", SearchOption.AllDirectories))
		DeleteFiles(Directory.GetFiles(m_DP.DatabasePath, "*.rnt", SearchOption.AllDirectories))
		DeleteFiles(Directory.GetFiles(m_DP.DatabasePath, "*.rmv", SearchOption.AllDirectories))
		DeleteFiles(Directory.GetFiles(m_DP.DatabasePath, "~*.*", SearchOption.AllDirectories))
		' Only .tdbd files with two-character names match.
		DeleteFiles(Directory.GetFiles(m_DP.DatabasePath, "??.tdbd", SearchOption.AllDirectories))
		DeleteFiles(Directory.GetFiles(m_DP.DatabasePath, "*!tmp???.ind", SearchOption.AllDirectories))

	End Sub

	Private Sub DeleteFiles(files As String())
		Try
			' The first file that cannot be deleted ends this list, and the error is not
			' reported.
			For Each f As String In files
				File.Delete(f)
			Next
		Catch ex As Exception

		End Try
	End Sub

#Region " Repair Database "

	''' <summary>
	''' Every table password request gets m_TablePassword, and TurboDB is asked to try again.
	''' </summary>
	Private Sub PasswordNeeded(sender As Object, e As TurboDBPasswordNeededEventArgs)
		e.Password = m_TablePassword
		e.Retry = True
	End Sub

	Public Event RepairProgress(Progress As Integer, CurrentCompany As String)
	Public Function RepairDatabase(Optional log As Boolean = False) As Boolean
		If log Then
			LogPush("Performing database repair.")
		End If

		Dim aziende As DataProvider.ADataView = m_DP.GetData(DataProvider.DataKeys.Aziende)

		Dim i As Integer = 0
		Dim doneSomeRepair As Boolean = False
		For Each riga As DataRowView In aziende
			i += 1
			' With 4 companies, progress goes 25, 50, 75, 100.
			RaiseEvent RepairProgress((i * 100) \ aziende.Count, CStr(riga("Nome")))
			If log Then
				LogPush(String.Format("Repairing db #{0}: {1}", riga("Id").ToString(), riga("Nome")))
			End If

			' And evaluates both sides, so every company is repaired even after one already
			' reported a repair.
			If RepairCompanyDatabase(CInt(riga("Id"))) And Not doneSomeRepair Then
				doneSomeRepair = True
			End If
		Next

		If log Then
			LogPush("Database repair completed.")
		End If

		Return doneSomeRepair
	End Function

	''' <summary>
	''' Each table's indexes are backed up, and its rows are read in Id order past unreadable
	''' ones. If any read failed, the table is rebuilt from the Templates copy, otherwise the
	''' backups are restored. Returns True when at least one table was rebuilt.
	''' </summary>
	Public Function RepairCompanyDatabase(companyId As Integer) As Boolean

		Dim companyPath As String = Path.Combine(m_DP.DatabasePath, companyId.ToString())

		' risorsa utilizzata per riparare le tabelle eliminate che 
		' il motore di database decide di rimuovere

		' questo è un processo di trattamento tabella per tabella 
		' che poi verrà probabilmente tolto


		' Direct Table Access is in multi-user mode
		Dim conn As TurboDBConnection

		' =======================================
		DeleteTempFiles()
		' =======================================

		conn = New TurboDBConnection
		conn.ConnectionString = "Datasource=" & Path.Combine(companyPath, "Company.tdbd") & ";Exclusive=False"

		' password
		AddHandler conn.PasswordNeeded, AddressOf PasswordNeeded

		Dim filenames As String() = Directory.GetFiles(companyPath, "*.dat")


		conn.Open()

		' per ogni file 

		Dim dt As DataTable

		Dim ds As DataTable

		Dim startId As Integer
		Dim gapId As Integer

		Dim reApplyPreviousData As Boolean
		Dim copiedRows As Integer

		Dim fillAgain As Boolean

		Dim dapt As New TurboDBDataAdapter

		Dim returnValue As Boolean = False

		' per ogni file 
		Dim name As String
		Dim table As String

		Dim indexName As String
		Dim idxName As String

		Dim ColonnaIndice As String
		Dim idxColonnaIndice As String


		Dim lastError As Exception

		For Each datFile As String In filenames

			name = datFile

			' toglie dalla riparazione due files che non vanno mai riparati
			' altrimenti vengono sporcati da record che non esistono

			If name.ToLower.Contains("accessi.dat") Then Continue For

			table = Path.GetFileNameWithoutExtension(name)

			' prepara i file di index
			indexName = Path.Combine(companyPath, table + "!Primary.ind")
			idxName = Path.Combine(companyPath, table + "!Idx_TimeStamp.ind")

			ColonnaIndice = Path.Combine(companyPath, table + "!Primary.repair")
			idxColonnaIndice = Path.Combine(companyPath, table + "!Idx_TimeStamp.repair")

			' Both index files must exist, otherwise File.Copy throws and the repair stops.
			File.Copy(indexName, ColonnaIndice, True)
			File.Copy(idxName, idxColonnaIndice, True)

			startId = 0
			gapId = 0

			' deve ripetere il processo a loop cq finchè arriva 
			dt = New DataTable
			ds = New DataTable

			reApplyPreviousData = False
			copiedRows = 0

			Do

				Try

					fillAgain = False

					Dim sqlText As String = "SELECT * FROM '" & name & "'"

					' After a failure, reading resumes with the rows above startId.
					If startId > 0 Then
						sqlText &= " WHERE Id > " & startId.ToString()
					End If

					sqlText &= " ORDER BY Id"

					dapt = New TurboDBDataAdapter(sqlText, conn)
					dapt.Fill(ds)

				Catch ex As Exception
					lastError = ex
					reApplyPreviousData = True
					fillAgain = True

				Finally
					' ===============================================================
					' if encounters an error trying to read the data , 
					' it must find the next id and restart the process 
					' ===============================================================
					If reApplyPreviousData Then

						If ds.Rows.Count > 0 Then
							dt.Merge(ds)
							' Emptied so the next read's Fill does not bring these rows to dt again.
							ds.Clear()
							copiedRows = 0
						End If


						If fillAgain Then

							' copiedRows counts the failed reads since the last recovered row, and the
							' next read starts past the last recovered Id plus that count. Example:
							' rows up to Id 57 were read, so the first failure gives startId
							' 58 and a second failure with no new rows gives 59.
							copiedRows += 1

							If dt.Rows.Count <> 0 Then
								startId = CInt(dt.Rows(dt.Rows.Count - 1)("Id") + copiedRows)
							Else
								startId = copiedRows
							End If


							' ricerca il primo recordId successivo a quello che non funziona
							If gapId = 0 Then
								' gapId is fixed at the first failure as the number of rows
								' whose Id is above startId. Example: last recovered Id 57 and
								' gapId 10 means skipping ends once startId is more than 10
								' past 57.
								gapId = CInt(New TurboDBCommand("SELECT COUNT(Id) FROM '" & name & "' WHERE Id > " & startId.ToString(), conn).ExecuteScalar())
							Else
								' ====================================================================
								' nel caso di righe consecutive problematiche può verificarsi
								' che raggiungo il limite senza riuscire comunque a leggere il numero
								' di righe che sono piu numerose del massimo che posso calcolare con gapId originale
								'
								' in questo caso aumenterò il valore di calcolo per tentare di ricomprendere 
								' tutte le righe nella ricerca , evitando che si fermi prima. 
								' ====================================================================
								If startId - If(dt.Rows.Count <> 0, dt.Rows(dt.Rows.Count - 1)("Id"), 0) > gapId Then
									fillAgain = False
								End If
							End If

						End If

					End If

				End Try

			Loop While fillAgain


			' A table is rebuilt only when at least one read failed.
			If reApplyPreviousData Then


				' ===============================================================
				' crea la cartella dove creare il records con i dati da reinserire nella tabella 
				' ===============================================================
				Dim newTableFolder As String = Path.Combine(m_DP.DatabasePath, "repair")

				' pulisce il repair folder 

				If Directory.Exists(newTableFolder) Then
					' The repair folder is emptied for each table, so CopyFile2 does not find
					' leftover files there.
					Directory.Delete(newTableFolder, True)
				End If

				Directory.CreateDirectory(newTableFolder)

				Dim folder As String = Path.Combine(m_DP.DatabasePath, "Templates")

				CopyFile2(newTableFolder, Path.Combine(folder, "Company.tdbd"), "Company.tdbd")

				CopyFile2(newTableFolder, Path.Combine(folder, table + ".dat"), table + ".dat")
				CopyFile2(newTableFolder, Path.Combine(folder, table + ".mmo"), table + ".mmo")
				CopyFile2(newTableFolder, Path.Combine(folder, table + "!Primary.ind"), table + "!Primary.ind")
				CopyFile2(newTableFolder, Path.Combine(folder, table + "!Idx_TimeStamp.ind"), table + "!Idx_TimeStamp.ind")


				Dim conn1 As New TurboDBConnection
				conn1.ConnectionString = "Datasource=" & Path.Combine(newTableFolder, "Company.tdbd")

				' add password
				AddHandler conn1.PasswordNeeded, AddressOf PasswordNeeded

				conn1.Open()


				' ==========================================================
				Dim StA As New StringBuilder(200)
				Dim StB As New StringBuilder(200)

				Dim i As Integer = 0
				Dim nome As String
				Dim c As Integer

				Dim sdap As New TurboDBDataAdapter
				sdap.InsertCommand = New TurboDBCommand

				For Each col As DataColumn In ds.Columns
					i += 1

					If StA.Length > 0 Then
						StA.Append(", ")
					End If
					StA.Append("[" & col.ColumnName & "]")

					If StB.Length > 0 Then
						StB.Append(", ")
					End If

					' Parameters are named p1, p2 and so on in column order. For three columns
					' the command becomes "INSERT INTO [t] ([Id], [Nome], [X]) VALUES (:p1,
					' :p2, :p3)".
					nome = "p" + i.ToString()

					StB.Append(":" & nome)

					c = sdap.InsertCommand.Parameters.Add(nome, m_DP.GetDBType(col.DataType))
					sdap.InsertCommand.Parameters(c).SourceColumn = col.ColumnName
				Next

				sdap.InsertCommand.CommandText = "INSERT INTO [" & table & "] (" & StA.ToString() & ") VALUES (" & StB.ToString() & ")"
				sdap.InsertCommand.Connection = conn1

				' ===========================================================
				' marca i records con dei distinti valori per aggiungere
				' il dataadapter che li userà per l'inserimento delle righe 
				' ===========================================================

				For Each r As DataRow In dt.Rows
					' Rows from Fill and Merge are Unchanged. Marking them Added makes Update
					' run the INSERT command for every recovered row.
					r.SetAdded()
				Next

				sdap.Update(dt)

				returnValue = True

				' ==========================================================


				' chiude e distrugge la risorsa anche il dataadapter
				' fino a ricreare la tabella 

				conn1.Close()

				sdap.Dispose()

				' chiude la connessione generale 
				conn.Close()

				' ===============================================================
				' Copia le stesse tabelle nel database originale
				' ===============================================================

				' files .dat del database repair
				File.Copy(Path.Combine(newTableFolder, table + ".dat"), Path.Combine(companyPath, table + ".dat"), True)
				File.Copy(Path.Combine(newTableFolder, table + ".mmo"), Path.Combine(companyPath, table + ".mmo"), True)
				File.Copy(Path.Combine(newTableFolder, table + "!Primary.ind"), Path.Combine(companyPath, table + "!Primary.ind"), True)
				File.Copy(Path.Combine(newTableFolder, table + "!Idx_TimeStamp.ind"), Path.Combine(companyPath, table + "!Idx_TimeStamp.ind"), True)


				' riapre la connessione 
				conn.Open()

				' cancella il new tables folder dove ha 
				' ricreato la tabella con i dati 

				Directory.Delete(newTableFolder, True)

			Else
				' ===========================================================================
				' Se non può ricreare la tabella ripristina il file originale , della
				' tabella danneggiata - (num locked records etc..)
				' ===========================================================================

				File.Copy(ColonnaIndice, indexName, True)
				File.Copy(idxColonnaIndice, idxName, True)

			End If

			' cancella i file utilizzati per il ripristino della chiave da TDB
			DeleteFiles(New String() {ColonnaIndice, idxColonnaIndice})

		Next

		conn.Close()

		If dapt IsNot Nothing Then
			dapt.Dispose()
		End If

		Return returnValue

	End Function

#End Region

	Private Sub ShowMaintenanceWarning()
		Dim msg As String = _
			"Sta per essere eseguita la Manutenzione Straordinaria dei Dati. " & _
			"E' indispensabile che nessuno acceda ai dati di Lanterex Gestionale " & _
			"mentre la manutenzione è in corso." & vbLf & vbLf & _
			"Prima di proseguire chiudere gli eventuali Lanterex aperti sui " & _
			"computer della rete." & vbLf & vbLf & _
			"Se dovessero verificarsi degli errori durante la Manutenzione Dati, " & _
			"verificare di avere effettivamente chiuso tutti gli Lanterex aperti " & _
			"sulla rete prima di riprovare."
		MessageBox.Show(OwnerForm, msg, "Manutenzione Dati", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

	End Sub



#End Region

#End Region

#Region " IDisposable Support "

	Private disposedValue As Boolean ' Per rilevare chiamate ridondanti

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Disposing only ends logging. Connections are closed by DoMaintenance and the repair
		' routines.
		If Not Me.disposedValue Then
			If disposing Then
				EndLogging()
			End If

		End If
		Me.disposedValue = True
	End Sub

#Region " IDisposable Support "
	' Questo codice è aggiunto da Visual Basic per implementare in modo corretto il modello Disposable.
	Public Sub Dispose() Implements IDisposable.Dispose
		' Non modificare questo codice. Inserire il codice di pulitura in Dispose(disposing As Boolean).
		Dispose(True)
		GC.SuppressFinalize(Me)
	End Sub
#End Region

#End Region

End Class
