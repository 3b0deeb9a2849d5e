Option Explicit On
Option Strict On

Imports System.Windows.Forms

Namespace Features
''' <summary>
''' Single-record preferences. Only editing is enabled, and the record cannot be added to, deleted,
''' searched, filtered, printed or exported.
''' </summary>
Public Class Preferenze
    Inherits Feature

#Region " Costruttore "

    ''' <summary>
    ''' Edit is set to True explicitly, while AllowAddNew and Delete are switched off together with
    ''' their grid variants.
    ''' </summary>
    Public Sub New()
        ' Each command flag is set through the indexer inherited from Feature, keyed by
        ' SupportedCommands, and the last value assigned to a key wins. Besides add and delete,
        ' search, filters, the grid area, printing and grid export are also turned off here, so
        ' Edit is the only command this constructor enables.
        Me(SupportedCommands.AddNew) = False
        Me(SupportedCommands.Edit) = True
        Me(SupportedCommands.Delete) = False
        Me(SupportedCommands.GridAddNew) = False
        Me(SupportedCommands.GridDelete) = False
        Me(SupportedCommands.Find) = False
        Me(SupportedCommands.Filters) = False
        Me(SupportedCommands.GridArea) = False
        Me(SupportedCommands.Printing) = False
        Me(SupportedCommands.GridExport) = False

    End Sub

#End Region

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Preferenze
        End Get
    End Property
    Public Overrides ReadOnly Property ImageIndex() As Integer
        Get
            Return 39
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.Preferenze
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Preferenze"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.Preferenze
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Servizi
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            ' The control is created only on the first read and kept in DataControl, so later
            ' reads reuse the same PreferenzeDataControl. The base getter runs only after the
            ' field is assigned, so it works with this control and not an empty field.
            If DataControl Is Nothing Then
                DataControl = New Forms.DataControls.PreferenzeDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        ' The form is created lazily in the same way before the base Edit runs. AllowAddNew and
        ' AllowDelete are passed on unchanged and default to True. They are separate from the
        ' command flags switched off in the constructor.
        If DataForm Is Nothing Then
            DataForm = New Forms.DataForms.PreferenzeDataForm
        End If
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

End Class
End Namespace
