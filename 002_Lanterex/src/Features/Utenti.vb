' User management feature in the services folder, bound to the Utenti data, with printing turned
' off and UserLevel reporting the Sviluppo level. Editing uses an UtenteDataForm created on first
' use. Delete wraps the base deletion with a guard that refuses to remove a user while only one
' row is visible in the feature's view.
Option Explicit On
Option Strict On

Namespace Features
Public Class Utenti
    Inherits Feature

#Region " Costruttore "

    Public Sub New()
        Me(SupportedCommands.Printing) = False
    End Sub

#End Region

#Region " Overridables "

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Utenti
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.Utenti
        End Get
    End Property

    Public Overrides ReadOnly Property ImageIndex() As Integer
        Get
            Return 37
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Utenti"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.Utenti
        End Get
    End Property

    Public Overrides ReadOnly Property UserLevel() As Lanterex.Enums.Utenti.Livello
        Get
            Return Lanterex.Enums.Utenti.Livello.Sviluppo
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Servizi
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            If DataControl Is Nothing Then
                ' The UtenteDataControl is created only while DataControl is still Nothing, and
                ' the base EditControl is returned afterwards.
                DataControl = New Forms.DataControls.UtenteDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        If DataForm Is Nothing Then
            DataForm = New Forms.DataForms.UtenteDataForm
        End If
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides Function Delete(ByVal row As System.Data.DataRowView) As DeleteResult
        ' The guard counts the rows currently visible in the DataView, so an active RowFilter
        ' affects it. With one visible row an ApplicationException is thrown and nothing is
        ' deleted; with three, the base Delete runs and its result is returned unchanged.
        If CType(DataSource, System.Data.DataView).Count = 1 Then
            Throw New ApplicationException("Impossibile cancellare l'ultimo utente.")
        Else
            Dim Result As DeleteResult = MyBase.Delete(row)
            Return Result
        End If
    End Function
#End Region

End Class
End Namespace
