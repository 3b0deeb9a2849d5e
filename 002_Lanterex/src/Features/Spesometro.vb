' Registers the Spesometro view as an accounting feature with no data key and no entry form,
' reusing the customer and supplier list icon. The constructor clears filters, find, editing, the
' grid area and all printing, and Edit is empty. The work is done in the SpesometroDataControl
' returned by EditControl.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core
Imports System.Windows.Forms

Namespace Features
Friend Class Spesometro
    Inherits Feature

#Region "Costruttore"
    Public Sub New()
        Me(SupportedCommands.Filters) = False
        Me(SupportedCommands.Find) = False
        Me(SupportedCommands.Editing) = False
        Me(SupportedCommands.GridArea) = False
        Me(SupportedCommands.Printing) = False
    End Sub
#End Region

#Region "Proprietà"
    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.ElencoClientiFornitori
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            ' Nothing is returned in place of a named data key.
            Return Nothing
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Spesometro"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_Spesometro
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
        Get
            Return ApplicationFolders.Contabilità
        End Get
    End Property
#End Region

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            ' No Nothing check guards this line, so every read of EditControl assigns a new
            ' SpesometroDataControl before the base value is returned.
            DataControl = New Forms.DataControls.SpesometroDataControl
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
    End Sub

End Class
End Namespace
