' Registers the data-import service as a Feature in the services folder. Filters, find, editing,
' grid area and printing are switched off. It reports the RegistrazioniContabili data key and
' supplies a BilancioDataControl as its edit control on first request. Edit has an empty body, so
' calling it does nothing.
Namespace Features
Public Class ImportaDati
    Inherits Feature

#Region " Costruttore "

    ''' <summary>
    ''' Genera una nuova istanza di ImportaDati
    ''' </summary>
    Public Sub New()
        ' Each assignment uses the base class's default indexed property to disable one command
        ' for this feature.
        Me(SupportedCommands.Filters) = False
        Me(SupportedCommands.Find) = False
        Me(SupportedCommands.Editing) = False
        Me(SupportedCommands.GridArea) = False
        Me(SupportedCommands.Printing) = False
    End Sub

#End Region

#Region " Overridables "

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Importa
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.RegistrazioniContabili
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Importa dati"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.ImportaDati
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Servizi
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            ' The control is created only while the base property returns Nothing; once the base
            ' exposes a control, later reads skip the creation.
            If MyBase.EditControl Is Nothing Then
                DataControl = New Forms.DataControls.BilancioDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
    End Sub

#End Region

End Class
End Namespace
