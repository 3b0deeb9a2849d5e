' Gives a client view over the same Anagrafiche data, showing only rows that are not templates and
' are flagged IsCliente, with printing turned off. Its folder is Nessuno, which FeaturesControl
' compares with its own folder when it decides which features to list. It reuses the registry edit
' control and form, creating them only when they are missing, and its new rows start out flagged
' as clients and active.
Imports Lanterex.Data
Imports Lanterex.Tools

Namespace Features

  Friend Class Clienti
    Inherits Feature

    Public Sub New()
      MyBase.New()
      '
      Me.SupportedCommand(SupportedCommands.Printing) = False
      '
    End Sub

    Public Overrides ReadOnly Property DataKey As DataProvider.DataKeys
      Get
        Return DataProvider.DataKeys.Anagrafiche
      End Get
    End Property

    Public Overrides ReadOnly Property Name As String
      Get
        Return "Clienti"
      End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
      Get
        Return ExtendedList.Clienti
      End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
      Get
        Return ApplicationFolders.Nessuno
      End Get
    End Property

    ''' <summary>
    ''' IsCliente must be True and IdModello must be null or '0', so templates stay hidden even when
    ''' they carry the client flag.
    ''' </summary>
    Public Overrides ReadOnly Property RowFilter As String
      Get
        '
        Return "IsCliente = True And Isnull(IdModello,'0') = '0'"
        '
      End Get
      '
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
      If DataForm Is Nothing Then
        DataForm = New Forms.DataForms.AnagraficaDataForm
      End If
      MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides Function NewRow() As DataRowView
      Dim _row As DataRowView = MyBase.NewRowCreate
      ' Set before NewRowEndEdit so that the new row falls inside this feature's filtered view as
      ' a client.
      _row("IsCliente") = True
      _row("IsAttivo") = True
      _row("IdValuta") = GenericTools.DefaultValutaId
      _row("IsPersonaGiuridica") = True
      Return MyBase.NewRowEndEdit(_row)
    End Function

    Public Overrides ReadOnly Property EditControl As Forms.DataControls.DataControl
      Get
        If MyBase.EditControl Is Nothing Then
          DataControl = New Forms.DataControls.AnagraficaDataControl()
        End If
        Return MyBase.EditControl
      End Get
    End Property

  End Class
End Namespace
