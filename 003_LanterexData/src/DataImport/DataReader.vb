' Parses an XML configuration file into Application objects, each with its tables, source tables,
' field mappings and print definitions, and stores them keyed by application name. ReadXml walks
' each Application node, then its Table nodes with their SourceTable children, then its Print
' nodes. It raises a completion event after each source table, table, print and application, and
' finally for the whole file. One GetXmlInnerText helper is re-pointed at each node before its
' child text is read, so each Node assignment must come before the GetText calls that depend on
' it. XmlPath must be set before reading; Fill then hands loading of source data to the
' applications.
Imports System.Xml

Namespace DataImport

  Friend Class DataReader

    ''' <summary>
    ''' Raised from ReadXml in document order: each source table, then its table, then the
    ''' application's prints, then the application, then the file.
    ''' </summary>
    Public Event SourceTableReadComplete(ByVal sender As Object, ByVal e As SourceTableEventArgs)
    Public Event TableReadComplete(ByVal sender As Object, ByVal e As TableEventArgs)
    Public Event ApplicationReadComplete(ByVal sender As Object, ByVal e As ApplicationEventArgs)
    Public Event PrintReadComplete(ByVal sender As Object, ByVal e As PrintEventArgs)
    Public Event XmlReadComplete(ByVal sender As Object, ByVal e As XmlReadEventArgs)
    Public Event XmlReadStart(ByVal sender As Object, ByVal e As XmlReadEventArgs)

    ''' <summary>
    ''' Keyed by application name and appended to on every ReadXml call, so reading the same file
    ''' twice into one reader fails on the duplicate key.
    ''' </summary>
    Dim mApps As New Collection
    Dim mXMLPath As String

    ''' <summary>
    ''' A file with no Application elements leaves this False even after a successful read.
    ''' </summary>
    Friend ReadOnly Property XmlLoaded() As Boolean
      Get
        If mApps.Count > 0 Then
          Return True
        Else
          Return False
        End If

      End Get
    End Property


    Friend Property XmlPath() As String
      Get
        Return mXMLPath
      End Get
      Set(ByVal Value As String)
        mXMLPath = Value
      End Set
    End Property

    Friend Property Applications() As Collection
      Get
        Return mApps
      End Get
      Set(ByVal Value As Collection)
        If Value Is mApps = False Then
          mApps = Value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Any missing required element or attribute throws partway through, leaving earlier
    ''' applications already added to Applications.
    ''' </summary>
    Friend Sub ReadXml()

      Dim t As Table
      ' Nothing also equals "" in Visual Basic, so an unset path throws here before any file
      ' access.
      If XmlPath = "" Then Throw New XmlPathMissingException
      Dim xDoc As New XmlDocument
      Dim xApps, xTables, xPrints, xSources, xFields, xRecords, xExplicits, xMappings, xValues As XmlNodeList
      Dim xApp, xTable, xPrint, xSource, xField, xRecord, xMapping, xExplicit, xValue As XmlNode
      Dim xGet As New GetXmlInnerText
      Dim app As Application
      Dim ss As SourceTable
      Dim pm As PrintMapping
      Dim vm As ExplicitValue
      Dim mm As Mapping
      Dim vv As Value
      Dim vt As String

      xDoc.Load(Me.XmlPath)
      ' The // prefix matches Application elements at any depth, not only under the root.
      xApps = xDoc.SelectNodes("//Application")
      For Each xApp In xApps
        app = New Application
        With app
          ' The Id attribute must exist and convert with CInt, or the read aborts.
          .Key = CInt(xApp.Attributes("Id").Value)
          xGet.Node = xApp
          .Name = xGet.GetText("Name")
          .PrintsPath = xGet.GetText("PrintsPath")
          .ConnectionString = xGet.GetText("ConnectionString")

          'set ConnectionType
          Select Case UCase(xGet.GetText("ConnectionType"))
            Case "OLEDB"
              .ConnectionType = Application.ConnectionDBType.OleDb
            Case "ODBC"
              .ConnectionType = Application.ConnectionDBType.ODBC
            Case "SQL"
              .ConnectionType = Application.ConnectionDBType.Sql
            Case Else
              Throw New System.ApplicationException(String.Format("Application {0}, 'ConnectionType' not set.", app.Key))
          End Select

          xTables = xApp.SelectNodes("Table")
          For Each xTable In xTables
            xGet.Node = xTable
            vt = xGet.GetText("Name")
            ' A table without a Name element is skipped entirely and raises no TableReadComplete.
            If vt <> "" Then
              t = app.NewTable(vt)
              With t
                ' Only the text TRUE, in any case, enables import; a missing element leaves it
                ' False.
                If UCase(xGet.GetText("ShouldImport")) = "TRUE" Then
                  .ShouldImport = True
                Else
                  .ShouldImport = False
                End If

                Dim xIDFields As XmlNodeList = xTable.SelectNodes("IdentityField")
                For Each xIDField As XmlNode In xIDFields
                  .IdentityFields.Add(xIDField.InnerText)
                Next
              End With

              'if there is no table node,
              'processing continues
              If Not xTable Is Nothing Then

                xSources = xTable.SelectNodes("SourceTable")
                If xSources.Count > 0 Then
                  For Each xSource In xSources
                    xGet.Node = xSource
                    vt = xGet.GetText("Name")
                    ss = t.NewSourceTable(vt)
                    With ss
                      .PrimaryKey = xGet.GetText("PrimaryKey")

                      Dim xIDFields As XmlNodeList = xSource.SelectNodes("IdentityField")
                      For Each xIDField As XmlNode In xIDFields
                        .IdentityFields.Add(xIDField.InnerText)
                      Next

                      Dim attr As XmlAttribute = xSource.Attributes("type")
                      ' The comparison is case-sensitive; only exactly "embedded" loads rows from
                      ' the XML itself, otherwise rows come later through SelectCommand.
                      If attr IsNot Nothing AndAlso attr.Value = "embedded" Then
                        .Embedded = True
                        .SelectCommand = ""
                        xFields = xSource.SelectNodes("Field")
                        For Each xField In xFields
                          ' Field texts become column names in document order, and each Record is
                          ' then read by those names.
                          .DataTable.Columns.Add(xField.InnerText)
                        Next
                        xRecords = xSource.SelectNodes("Record")
                        For Each xRecord In xRecords
                          ' Re-pointing the helper at the record makes GetText read that record's
                          ' child elements named after each column.
                          xGet.Node = xRecord
                          Dim row As DataRow = .DataTable.NewRow
                          row.BeginEdit()

                          For Each column As DataColumn In .DataTable.Columns
                            row.Item(column.ColumnName) = xGet.GetText(column.ColumnName)
                          Next

                          row.EndEdit()
                          .DataTable.Rows.Add(row)
                        Next
                      Else
                        .Embedded = False
                        .SelectCommand = xGet.GetText("SelectCommand")
                      End If

                    End With

                    'read explicit references to source 
                    xExplicits = xSource.SelectNodes("Explicit")
                    For Each xExplicit In xExplicits
                      vm = New ExplicitValue
                      xGet.Node = xExplicit
                      vm.Field = xGet.GetText("Field")
                      vm.Value = xGet.GetText("Value")
                      ' Field is the key, so Field values must be distinct within one source
                      ' table.
                      ss.ExplicitValues.Add(vm, vm.Field)
                    Next

                    'get mapping
                    xMappings = xSource.SelectNodes("Mapping")
                    For Each xMapping In xMappings
                      mm = New Mapping
                      xGet.Node = xMapping
                      With mm
                        .SourceField = xGet.GetText("SourceField")
                        .NullableValue = xGet.GetText("NullableValue")
                        ' An empty or missing factor becomes DBNull instead of zero, so no factor
                        ' and a factor are told apart.
                        .ConversionFactor = GetConversionFactor(xGet.GetText("ConversionFactor"))
                        .ParentTable = xGet.GetText("ParentTable")
                        'get values
                        xValues = xMapping.SelectNodes("DestinationField")
                        For Each xValue In xValues
                          ' Each destination name is its own key, so one mapping cannot list the
                          ' same destination twice.
                          .DestinationFields.Add(xValue.InnerText, xValue.InnerText)
                        Next
                        xValues = xMapping.SelectNodes("Value")
                        For Each xValue In xValues
                          vv = New Value
                          xGet.Node = xValue
                          vv.SourceValue = xGet.GetText("SourceValue")
                          vv.DestinationValue = xGet.GetText("DestValue")
                          ' Keyed by source value, giving a lookup from source to destination
                          ' value; the XML element for the latter is DestValue.
                          .Values.Add(vv, vv.SourceValue)
                        Next
                      End With
                      ' Mappings carry no key and keep document order.
                      ss.Mappings.Add(mm)
                    Next

                    RaiseEvent SourceTableReadComplete(Me, New SourceTableEventArgs(ss))
                  Next 'next source table
                End If
              End If
              ' Raised even when the table has no SourceTable children.
              RaiseEvent TableReadComplete(Me, New TableEventArgs(t))
            End If
          Next 'next app table
          xPrints = xApp.SelectNodes("Print")
          For Each xPrint In xPrints
            xGet.Node = xPrint
            ' A missing A3File attribute throws on .Value; an empty one skips the print.
            vt = xGet.Node.Attributes("A3File").Value
            If vt <> "" Then
              Dim pp As Print = app.NewPrint(vt)
              pp.Name = xGet.GetText("Name")
              ' CInt of a missing element gives 0, while non-numeric text throws; FeatureTag below
              ' behaves the same.
              pp.PrintMode = CInt(xGet.GetText("Type"))
              pp.FeatureTag = CInt(xGet.GetText("FeatureTag"))
              pp.FeatureName = xGet.GetText("FeatureName")
              xMappings = xPrint.SelectNodes("Mapping")
              For Each xMapping In xMappings
                pm = New PrintMapping
                xGet.Node = xMapping
                ' The old and new attributes are required; datatype and ignore are optional and
                ' left untouched when absent.
                pm.SourceField = xGet.Node.Attributes("old").Value
                pm.DestinationField = xGet.Node.Attributes("new").Value
                If xGet.Node.Attributes("datatype") IsNot Nothing Then
                  pm.DataType = xGet.Node.Attributes("datatype").Value
                End If
                If xGet.Node.Attributes("ignore") IsNot Nothing Then
                  pm.Ignore = xGet.Node.Attributes("ignore").Value
                End If
                ' Keyed by the old field name, so source fields must be unique within a print.
                pp.Mappings.Add(pm, pm.SourceField)
              Next
              RaiseEvent PrintReadComplete(Me, New PrintEventArgs(pp))
            End If
          Next
          ' Added only after all its tables and prints parse; a duplicate application name throws
          ' here.
          Applications.Add(app, app.Name)
          RaiseEvent ApplicationReadComplete(Me, New ApplicationEventArgs(app))
        End With


      Next
      RaiseEvent XmlReadComplete(Me, New XmlReadEventArgs(XmlPath))
    End Sub

		''' <summary>
		''' The path is stored in the property, so a later parameterless ReadXml reuses it.
		''' </summary>
		Friend Sub ReadXml(ByVal XmlPath As String)
			Me.XmlPath = XmlPath
			Me.ReadXml()
		End Sub

		Friend Sub Fill(ByVal app As Application)
			app.FillSourceTables()
		End Sub

    Friend Sub Fill(ByVal appKey As Integer)
      ' An Integer passed to Collection.Item selects by 1-based position in read order, not by the
      ' Id attribute; the item is Object, so Fill binds late.
      Me.Applications.Item(appKey).Fill()
    End Sub

    ''' <summary>
    ''' Returns Object so it can carry either DBNull or a Single; for example "2.5" yields 2.5, and
    ''' non-numeric text makes CSng throw.
    ''' </summary>
    Private Function GetConversionFactor(ByVal stringValue As String) As Object
      If stringValue = "" Then
        Return DBNull.Value
      Else
        Return CSng(stringValue)
      End If
    End Function

    ''' <summary>
    ''' Holds a current node so repeated child-text lookups need no node argument.
    ''' </summary>
    Private Class GetXmlInnerText
      Dim mNode As XmlNode
      Friend Property Node() As XmlNode
        Get
          Return mNode
        End Get
        Set(ByVal Value As XmlNode)
          mNode = Value
        End Set
      End Property

      ''' <summary>
      ''' Returns the inner text of the first matching child, or Nothing when there is none, because
      ''' the function then ends without a Return.
      ''' </summary>
      Friend Function GetText(ByVal tag As String) As String
        If Not mNode Is Nothing Then
          ' The tag is evaluated as an XPath relative to the current node, so a plain name matches
          ' only direct children.
          Dim node As XmlNode = mNode.SelectSingleNode(tag)
          If Not node Is Nothing Then
            Return node.InnerText
          End If
        Else
          'Bad XML file format, most likely
          Throw New XmlPathMissingException
        End If
      End Function
    End Class
  End Class
End Namespace
