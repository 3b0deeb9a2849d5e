Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core

Namespace Features
''' <summary>
''' EEC balance-sheet feature, with no editing, adding, deleting, search or filters.
''' </summary>
Friend Class BilancioCEE
    Inherits Feature

    ''' <summary>
    ''' Each command is switched off through the default indexer inherited from Feature, while
    ''' commands not named here keep whatever value Feature gives them.
    ''' </summary>
    Public Sub New()
        ' Turning off Editing matches the empty Edit override and the Nothing returned by
        ' EditControl, so no path opens an editor.
        Me(SupportedCommands.Editing) = False
        Me(SupportedCommands.AddNew) = False
        Me(SupportedCommands.Delete) = False
        ' Grid-level adding and deleting are turned off separately from the form-level AddNew and
        ' Delete flags above.
        Me(SupportedCommands.GridAddNew) = False
        Me(SupportedCommands.GridDelete) = False
        Me(SupportedCommands.Find) = False
        Me(SupportedCommands.Filters) = False
    End Sub

    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.BilancioCEE
        End Get
    End Property

    ''' <summary>
    ''' The display name is a literal with a space, unlike the joined BilancioCEE spelling used by
    ''' DataKey and Tag.
    ''' </summary>
    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Bilancio CEE"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_BilancioCEE
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
        Get
            Return ApplicationFolders.Contabilità
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            ' Always Nothing: this feature has no edit control.
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Empty: editing a row does nothing.
    ''' </summary>
    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
    End Sub

End Class
End Namespace
