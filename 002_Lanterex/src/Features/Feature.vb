Imports Lanterex.Forms
Imports Lanterex.Tools

Namespace Features
    ''' <summary>
    ''' This Abstract Class represents a "Feature", or a logically separate
    ''' application that is used to manage different things. Main features of
    ''' class <c>Feature</c> are:
    ''' 
    ''' <list type="bullet">
    ''' <item>logical representation of "things" (clients, invoices, orders, etc...)
    ''' to be edited (metadata);</item>
    ''' <item>logical representation of how a tipical feature should be edited (metadata)
    ''' in order to provide cross-feature commonality (when approach is similar, look
    ''' is also similar);</item>
    ''' <item>a CommandBar</item>
    ''' </list>
    ''' </summary>
    ''' <remarks>
    ''' A feature needs two main components:
    ''' 
    ''' <list type="bullet">
    ''' <item>to show data to user and enable him to manage that data;</item>
    ''' <item>to manage specifically how that data is shown and editing operations
    ''' are performed.
    ''' 
    ''' <para>For example, It is reasonable to display invoices in
    ''' a grid, where one can easily filter them without even considering real structure
    ''' of stored data (whether it's a database, in memory data, or whatever). So this
    ''' could be considered a typical way to show Invoices.</para>
    ''' 
    ''' <para>In EditingInvoices, two different DataControl can be used: one editing
    ''' single-row invoices and one editing multi-row invoices.
    ''' While conceptually these controls show the same aspect of business logic on
    ''' the screen,  and managed for insertion of new invoices are completely different.
    ''' This means that each DataControl can be used with a specific invoice feature
    ''' for a specific type of company, recognized by the application being used for
    ''' the company itself.</para>
    ''' 
    ''' <para>DataForm is generally used to edit a single logical item
    ''' (an Invoice, a Client, or an Order for example). Several controls of different
    ''' type and shape can be used in the same DataForm, and DataForm itself is used
    ''' to manage editing operation for the item being edited:
    ''' AddNew, Edit, etc...</para>
    ''' </item>
    ''' </list>
    ''' Both DataForm and DataControls are defined at Feature Level. In this way, limits
    ''' to thinking how an operation should be perfomred on a specific table are broke down
    ''' and each Feature can have several different user interface to edit its own data, allowing
    ''' for special needs to be addressed by ad-hoc developed Features, while generic
    ''' features (Clients, Invoices, Orders, etc...) are highly cost-effective and quickly
    ''' developed by just specifying Feature details.</remarks>
    Public MustInherit Class Feature
#Region " Feature"
        '------------------------ Events ------------------------
        Public Event EditCompleted(ByVal sender As Object, ByVal e As RowEditedEventArgs)
        Public Event RowAdded(ByVal sender As Object, ByVal e As RowAddedEventArgs)
        Public Event RowDeleted(ByVal sender As Object, ByVal e As RowDeletedEventArgs)

        '------------------------ Constructor ------------------------
        ''' <summary>
        ''' inities Feature data.
        ''' </summary>
        ''' <remarks>Once completed, base class method 
        ''' <c>MyBase.New()</c> must be called by any class that derives from
        ''' this class in order to correctly initialize the object.</remarks>
        Public Sub New()
            ' Only these seven commands are switched off here. All other commands stay supported
            ' from the field initializer. A derived constructor runs after this one, so it can
            ' turn any of them back on.
            Me.mSupportedCommands.Set(SupportedCommands.GridAddNew, False)
            Me.mSupportedCommands.Set(SupportedCommands.GridEdit, False)
            Me.mSupportedCommands.Set(SupportedCommands.Print, False)
            Me.mSupportedCommands.Set(SupportedCommands.Templates, False)
            Me.mSupportedCommands.Set(SupportedCommands.Export, False)
            Me.mSupportedCommands.Set(SupportedCommands.Import, False)
            Me.mSupportedCommands.Set(SupportedCommands.Attachments, False)
        End Sub

        '------------------------ Properties ------------------------
        Protected mDataView As Data.DataProvider.ADataView                                  'Current DataTable server for this feature
        Protected mTemplates As Data.DataProvider.ADataView                                 'Templates DataTable for this Feature (this depends on feature and can be initialized by feature itself
        ''' <summary>
        ''' Every command bit starts as True, and the constructor then clears a few of them.
        ''' Commands are indexed by their enum value, so any SupportedCommands value of 26 or more
        ''' makes Set and the indexer throw ArgumentOutOfRangeException.
        ''' </summary>
        Protected mSupportedCommands As New BitArray(26, True)                              'Supported commands in the current feature
        Protected mQuickProperties As Hashtable
        Public Overridable ReadOnly Property Image() As Image
            Get
                Return Nothing
            End Get
        End Property
        ''' <summary>
        ''' Default is Nothing. Callers must handle features that define no quick properties.
        ''' </summary>
        Friend Overridable ReadOnly Property QuickProperties() As Hashtable
            Get
                Return Nothing
            End Get
        End Property
        Public Overridable ReadOnly Property Shortcut() As Shortcut
            Get
                Return Windows.Forms.Shortcut.None
            End Get
        End Property

        ''' <summary>
        ''' Gets the field name that is the default to search in this feature
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks>Default Implementation returns an empty String.</remarks>
        Public Overridable ReadOnly Property DefaultSearchField() As String
            Get
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' If some Filter needs to be applied when selecting data for the
        ''' feature, this property needs to be implemented by the derived class.
        ''' </summary>
        ''' <value></value>
        ''' <returns>The Filter String that needs to be applied to the Feature's DataSource</returns>
        ''' <remarks>Default Implementation returns <code>Nothing</code>.</remarks>
        Public Overridable ReadOnly Property RowFilter() As String
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Gets the security level needed to view/manage this feature
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks>Default Implementation returns <code>Lanterex.Enums.Utenti.Livello.User</code>.</remarks>
        Public Overridable ReadOnly Property UserLevel() As Enums.Utenti.Livello
            Get
                Return Enums.Utenti.Livello.User
            End Get
        End Property

        ''' <summary>
        ''' Gets an Index used by Toolbar and RibbonComponents to show the
        ''' desired image index for the Feature.
        ''' </summary>
        ''' <value></value>
        ''' <returns>An Integer representing the desired image index for
        ''' the Feature.</returns>
        ''' <remarks>The Default Implementation returns 8, mapping an Assembly
        ''' SmallImageList image for the Office XP imagelibrary. An Image bound
        ''' to this index should always be used to ensure commonality ot look.
        ''' </remarks>
        Public Overridable ReadOnly Property ImageIndex() As Integer
            Get
                Return 8
            End Get
        End Property

'--------------------------------------------------------------------------------
        Protected mDataControl As Forms.DataControls.DataControl            'Inner Control to Edit policy type
        Protected mDataForm As Forms.DataForms.DataForm                     'Inner DataForm used for editing actual rows
        Protected mBindingContext As BindingContext                         'Feature BindingContext to be passed to controls to be databound to Feature's DataView
        Protected mFeaturesCollection As FeaturesCollection
        Protected mIsNew As Boolean = False

        Protected Property DataControl() As Forms.DataControls.DataControl  'Inner Control to Edit policy type
            Get
                Return Me.mDataControl
            End Get
            Set(ByVal Value As Forms.DataControls.DataControl)
                If Value IsNot Me.mDataControl Then
                    Me.mDataControl = Value
                End If
            End Set
        End Property

        Protected Property DataForm() As Forms.DataForms.DataForm          'Inner DataForm used for editing actual rows
            Get
                Return Me.mDataForm
            End Get
            Set(ByVal Value As Forms.DataForms.DataForm)
                If Value IsNot Me.mDataForm Then
                    Me.mDataForm = Value
                End If
            End Set
        End Property

        Public Overridable ReadOnly Property EditControl() As Forms.DataControls.DataControl 'Provides a DataConrol of undefined type (Inherited Features override this and return their proper DataControl) to allow Form Grouping Controls to work in unformed status
            Get
                ' ParentFeature is reassigned every time this is read, so the control always
                ' points back to this feature.
                If Me.mDataControl IsNot Nothing Then
                    Me.mDataControl.ParentFeature = Me
                End If
                Return Me.mDataControl
            End Get
        End Property

        Public ReadOnly Property CurrencyManager() As CurrencyManager
            Get
                If Me.BindingContext IsNot Nothing Then
                    ' Indexing the BindingContext with DataSource may load or reload the data.
                    ' This returns Nothing when no BindingContext has been assigned.
                    Return DirectCast(Me.BindingContext(Me.DataSource), CurrencyManager)
                Else
                    Return Nothing
                End If
            End Get
        End Property

        Public ReadOnly Property CurrentRow() As DataRowView
            Get
                ' This reads CurrencyManager without a null check, so a BindingContext must be set
                ' first. Position -1 means the list is empty, and Nothing is returned.
                If Me.CurrencyManager.Position <> -1 Then
                    Dim dro As Object = Me.CurrencyManager.Current

                    If dro IsNot Nothing Then
                        Return DirectCast(dro, DataRowView)
                    Else
                        Return Nothing
                    End If
                Else
                    Return Nothing
                End If
            End Get
        End Property

        Public Overridable Property BindingContext() As BindingContext
            Get
                Return Me.mBindingContext
            End Get
            Set(ByVal Value As BindingContext)
                If mBindingContext IsNot Value Then
                    mBindingContext = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Inidicates whether a certain command is actively supported by the Feature.
        ''' </summary>
        ''' <param name="feat">The SupportedCommand to be tested.</param>
        ''' <returns>True if Feature command is supported.</returns>
        Public Overridable Function Supports(ByVal feat As Lanterex.Features.SupportedCommands) As Boolean
            ' The command is read directly from its bit. No group expansion happens here.
            Return Me.mSupportedCommands(CInt(feat))
        End Function

        ''' <summary>
        ''' Sets or gets the enuned supported state for Command commands.
        ''' </summary>
        ''' <param name="command"></param>
        ''' <value>A Boolean indicating if the command is supported (true) or not.</value>
        ''' <returns>Returns whether the requested command is supported (true) or not.</returns>
        ''' <remarks></remarks>
        Protected Default WriteOnly Property SupportedCommand(ByVal command As Lanterex.Features.SupportedCommands) As Boolean
            Set(ByVal value As Boolean)
                ' The command's own bit is always written. Editing, GridEditing and Printing also
                ' write the bits of the commands they group, so order matters: a group set after a
                ' single command overwrites that command. For example, Me(Edit) = False followed
                ' by Me(Editing) = True leaves Edit supported.
                Me.mSupportedCommands.Set(command, value)
                Select Case command
                    Case SupportedCommands.Editing
                        Call Me.mSupportedCommands.Set(SupportedCommands.Cancel, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.Ok, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.Clona, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.AddNew, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.Edit, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.Delete, value)
                    Case SupportedCommands.AddNew
                        Call Me.mSupportedCommands.Set(SupportedCommands.AddNew, value)
                    Case SupportedCommands.Edit
                        Call Me.mSupportedCommands.Set(SupportedCommands.Edit, value)
                    Case SupportedCommands.Delete
                        Call Me.mSupportedCommands.Set(SupportedCommands.Delete, value)
                    Case SupportedCommands.GridEditing
                        Call Me.mSupportedCommands.Set(SupportedCommands.GridAddNew, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.GridEdit, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.Delete, value)
                    Case SupportedCommands.Printing
                        Call Me.mSupportedCommands.Set(SupportedCommands.Preview, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.Print, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.PrintForm, value)
                        Call Me.mSupportedCommands.Set(SupportedCommands.PrintList, value)
                End Select
            End Set
        End Property

        Public ReadOnly Property Features() As FeaturesCollection
            Get
                Return mFeaturesCollection
            End Get
        End Property

        Friend WriteOnly Property FeaturesCollection() As FeaturesCollection
            Set(ByVal Value As FeaturesCollection)
                If Value IsNot Me.mFeaturesCollection Then
                    Me.mFeaturesCollection = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Returns the ADataView that must be used as DataSource for the
        ''' feature. <c>ADataView</c> object pnderet is the actual table being
        ''' used by this feature.
        ''' </summary>
        ''' <value></value>
        ''' <returns>A DataTable object.</returns>
        Public Overridable ReadOnly Property DataSource() As Data.DataProvider.ADataView
            Get
                ' The view is loaded on first use and reloaded whenever the active company differs
                ' from the one it was loaded for. RowFilter is applied on each load, so a derived
                ' filter must be valid for every company.
                If Me.mDataView Is Nothing Then
                    Me.mDataView = GenericTools.DataProvider.GetData(Me.DataKey)
                    mCompanyId = GenericTools.DataProvider.ActiveCompanyId
                    ' Se esiste un filtro, viene applicato al datasource.
                    If Not Me.RowFilter Is Nothing Then Me.mDataView.RowFilter = Me.RowFilter
                ElseIf mCompanyId <> GenericTools.DataProvider.ActiveCompanyId Then
                    ' After a company switch, the DataControl and DataForm are dropped because
                    ' they were built against the previous view.
                    Me.mDataView = GenericTools.DataProvider.GetData(Me.DataKey)
                    ' Se esiste un filtro, viene applicato al datasource.
                    If Not Me.RowFilter Is Nothing Then Me.mDataView.RowFilter = Me.RowFilter
                    mCompanyId = GenericTools.DataProvider.ActiveCompanyId
                    If DataControl IsNot Nothing Then
                        DataControl = Nothing
                    End If
                    If DataForm IsNot Nothing Then
                        DataForm = Nothing
                    End If
                End If

                Return Me.mDataView
            End Get
        End Property

        Public Overridable ReadOnly Property Frequency() As Janus.Windows.UI.CommandBars.FrequencyMode
            Get
                Return Janus.Windows.UI.CommandBars.FrequencyMode.Primary
            End Get
        End Property

        Public ReadOnly Property Templates() As Data.DataProvider.ADataView
            Get
                ' Templates are loaded once and cached. This view is not reloaded when the active
                ' company changes. It returns Nothing while no DataProvider exists.
                If Me.mTemplates Is Nothing AndAlso GenericTools.DataProvider IsNot Nothing Then
                    Me.mTemplates = GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Modelli)
                    ' Only templates whose TagFeature equals this feature's Tag as an integer are
                    ' visible, ordered by Id.
                    Me.mTemplates.RowFilter = "TagFeature = " & CInt(Me.Tag)
                    Me.mTemplates.Sort = "Id"
                End If
                Return Me.mTemplates
            End Get
        End Property

#End Region

#Region " Abstract properties "
        ''' <summary>
        ''' Returns the name of the feature
        ''' </summary>
        Public MustOverride ReadOnly Property Name() As String

        ''' <summary>
        ''' Returns the tag identifying the feature
        ''' </summary>
        Public MustOverride ReadOnly Property Tag() As ExtendedList

        ''' <summary>
        ''' Returns the key of the data used by the feature
        ''' </summary>
        Public MustOverride ReadOnly Property DataKey() As Data.DataProvider.DataKeys

        ''' <summary>
        ''' Returns the Subfolder in the data folder where the application
        ''' is reading/writing its data
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public MustOverride ReadOnly Property ApplicationFolder() As ApplicationFolders
        ''' <summary>
        ''' Company the current mDataView was loaded for. It stays 0 until DataSource first loads
        ''' data.
        ''' </summary>
        Private mCompanyId As Int32
#End Region

#Region " Feature Functions "

        Public Overridable Sub Refetch()
            If GenericTools.Preferenze.AutoRefetch Then GenericTools.DataProvider.Refetch()
        End Sub

        ''' <summary>
        ''' Any failure is reported to the user and returned as NotDeleted rather than rethrown.
        ''' Constraint violations get the localized message, and all other errors show their raw
        ''' message.
        ''' </summary>
        Public Overridable Function Delete(ByVal row As DataRowView) As DeleteResult
            Try
                row.Delete()
            Catch ex As System.Exception
                Beep()
                If TypeOf ex Is System.Data.InvalidConstraintException Then
                    MessageBox.Show(My.Resources.Resources.FeatureDeleteFailedDescription, My.Resources.Resources.FeatureDeleteFailedTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    MessageBox.Show(ex.Message)
                End If
                Return DeleteResult.NotDeleted
            End Try

            ' RowDeleted is raised only after row.Delete succeeded.
            RaiseEvent RowDeleted(Me, New RowDeletedEventArgs(row))
            Return DeleteResult.Deleted
        End Function

        Public Overridable Sub Edit(ByVal row As DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
            ' mDataForm must be assigned before Edit is called. The parent is only set when the
            ' form has no feature yet, so a form already attached elsewhere keeps its feature.
            If Me.mDataForm.Feature Is Nothing Then
                Me.mDataForm.ParentFeature = Me
            End If
            Me.mDataForm.Edit(row, templateMode, AllowAddNew, AllowDelete)
            ' The event carries the CurrencyManager's current row, which can differ from the row
            ' passed in.
            RaiseEvent EditCompleted(Me, New RowEditedEventArgs(DirectCast(Me.CurrencyManager.Current, DataRowView)))
        End Sub

        Public Overridable Sub EditFromTemplate(ByVal templateId As Int32)
            ' this function *MUST* be virtual because it depends on the particular template policy used by the feature
            ' Finds the template row inside dataview
            Dim table As System.Data.DataTable = Me.mDataView.Table
            ' This works on mDataView directly, so DataSource must already have been read. Select
            ' runs on the table, so the view's RowFilter does not hide the template. If several
            ' rows match, only the first is copied.
            Dim foundRows As System.Data.DataRow() = table.Select("IdModello = " & templateId)
            Dim newRow As DataRowView
            If foundRows.Length > 0 Then
                newRow = Me.mDataView.AddNew
                newRow.BeginEdit()
                ' IdModello is cleared so the copy is not itself a template. Id is skipped so the
                ' new row keeps its own key.
                newRow("IdModello") = DBNull.Value
                For Each column As System.Data.DataColumn In table.Columns
                    ' Columns are skipped by Caption, not ColumnName. A column whose caption
                    ' differs from its name is copied even if its name is Id or IdModello.
                    If column.Caption = "Id" OrElse column.Caption = "IdModello" Then Continue For
                    newRow(column.ColumnName) = foundRows(0)(column.ColumnName)
                Next
                newRow.EndEdit()

                ' This assumes the new row is the last item of the view. With a sort or filter
                ' that places it elsewhere, another row becomes current.
                DirectCast(Me.BindingContext(Me.mDataView), CurrencyManager).Position = Me.mDataView.Count - 1
                Me.Edit(newRow, TemplateEditMode.ItemFromTemplate, True, True)
                ' Edit already raised EditCompleted with the current row, so listeners get it
                ' twice: once from Edit and once here with the new row.
                RaiseEvent EditCompleted(Me, New RowEditedEventArgs(newRow))
            Else
                Throw New ApplicationException("Could not find the associated template record")
            End If
        End Sub

        Public Overridable Sub Clona(ByVal row As DataRowView)
            EditAddedRow(CloneRow(row))
        End Sub
        Protected Function CloneRow(ByVal row As DataRowView) As DataRowView
            Dim newRow As DataRowView
            ' The source row must match exactly one row by Id. Zero matches or a duplicate Id
            ' throws before anything is added.
            If Me.mDataView.Table.Select("Id = " & row("Id").ToString).Length = 1 Then
                newRow = Me.mDataView.AddNew
                newRow.BeginEdit()
                ' IdModello is only written when Templates is supported. Features without template
                ' support never touch that column.
                If Me.mSupportedCommands(SupportedCommands.Templates) Then newRow("IdModello") = DBNull.Value
                ' Columns are taken from the source row's table, so the source and this view must
                ' share column names.
                For Each column As System.Data.DataColumn In row.Row.Table.Columns
                    If column.Caption = "Id" OrElse column.Caption = "IdModello" Then Continue For
                    newRow(column.ColumnName) = row(column.ColumnName)
                Next
                newRow.EndEdit()
                Return newRow
            Else
                Throw New ApplicationException("Impossibile rintracciare il record da duplicare.")
            End If
        End Function
        Protected Sub EditAddedRow(ByVal newRow As DataRowView)
            If newRow IsNot Nothing Then
                ' A Nothing row is ignored, so a derived CloneRow can return Nothing to cancel the
                ' copy without opening the form.
                DirectCast(Me.BindingContext(Me.mDataView), CurrencyManager).Position = Me.mDataView.Count - 1
                Edit(newRow, TemplateEditMode.ItemFromTemplate)
                RaiseEvent EditCompleted(Me, New RowEditedEventArgs(newRow))
            End If
        End Sub
        ''' <summary>
        ''' Adds a new data row
        ''' </summary>
        ''' <returns>The DataRowView object of the item added to storage.</returns>
        Public Overridable Function NewRow() As DataRowView
            ' NewRowCreate leaves the row in edit mode. Overriding it lets a derived feature fill
            ' defaults before NewRowEndEdit commits the row and raises RowAdded.
            Dim row As DataRowView = Me.NewRowCreate()
            Return Me.NewRowEndEdit(row)
        End Function

        Protected Overridable Function NewRowCreate() As DataRowView
            Dim cm As CurrencyManager = Me.CurrencyManager
            ' DataSource is used here, not mDataView, so the first new row also triggers loading
            ' or a company reload.
            Dim row As DataRowView = Me.DataSource.AddNew
            row.BeginEdit()
            Return row
        End Function

        ''' <summary>
        ''' Ends editing a new data row
        ''' </summary>
        ''' <returns>The DataRowView object of the item added to storage.</returns>
        ''' <remarks></remarks>
        Protected Overridable Function NewRowEndEdit(ByVal row As DataRowView) As DataRowView
            ' RowAdded is raised only after EndEdit, so handlers see a committed row.
            row.EndEdit()
            Dim cm As CurrencyManager = Me.CurrencyManager
            OnNewRowCreated(row)
            Return row
        End Function

        ''' <summary>
        ''' called when a new row was created
        ''' </summary>
        ''' <param name="row">The data row just created</param>
        ''' <remarks></remarks>
        Protected Sub OnNewRowCreated(ByVal row As DataRowView)
            RaiseEvent RowAdded(Me, New RowAddedEventArgs(row))
        End Sub

#End Region

#Region " Internal structures "

        ''' <summary>
        ''' A key/value pair with optional lookup details. The five-argument constructor chains to
        ''' the two-argument one, so Key and Value are always set first.
        ''' </summary>
        Friend Class QuickProperty
            Public Key As String
            Public Value As Object
            Public DisplayMember As String
            Public MappedMember As String
            Public RowFilter As String
            Public Sub New(ByVal key As String, ByVal value As Object)
                Me.Key = key
                Me.Value = value
            End Sub
            Public Sub New(ByVal key As String, Optional ByVal value As Object = Nothing, Optional ByVal displayMember As String = Nothing, Optional ByVal mappedMember As String = Nothing, Optional ByVal rowFilter As String = Nothing)
                Me.New(key, value)
                Me.DisplayMember = displayMember
                Me.MappedMember = mappedMember
                Me.RowFilter = rowFilter
            End Sub
        End Class
#End Region

    End Class

#Region " Event Args "

    Public Class RowEditedEventArgs : Inherits System.EventArgs
        Public Row As DataRowView
        Public Sub New(ByVal Row As DataRowView)
            Me.Row = Row
        End Sub
    End Class

    Public Class RowAddedEventArgs : Inherits System.EventArgs
        Public Row As DataRowView
        Public Sub New(ByVal row As DataRowView)
            Me.Row = row
        End Sub
    End Class

    Public Class RowDeletedEventArgs : Inherits System.EventArgs
        Public Row As DataRowView
        Public Sub New(ByVal Row As DataRowView)
            Me.Row = Row
        End Sub
    End Class

#End Region

End Namespace
