' Gives a supplier view over the same Anagrafiche data, showing only rows that are not templates
' and are flagged IsFornitore, with printing turned off. Its folder is Nessuno, which
' FeaturesControl compares with its own folder when it decides which features to list. It reuses
' the registry edit control and form, creating them only when they are missing, and its new rows
' start out flagged as suppliers and active.
Imports Lanterex.Data
Imports Lanterex.Tools

Namespace Features

  Friend Class Fornitori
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
        Return "Fornitori"
      End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
      Get
        Return ExtendedList.Fornitori
      End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
      Get
        Return ApplicationFolders.Nessuno
      End Get
    End Property

    ''' <summary>
    ''' IdModello must be null or '0' and IsFornitore must be True, so templates stay hidden even
    ''' when they carry the supplier flag.
    ''' </summary>
    Public Overrides ReadOnly Property RowFilter As String
      Get
        '
        Return "Isnull(IdModello,'0') = '0' And IsFornitore = True"
        '
      End Get
      '
    End Property

    Public Overrides Function NewRow() As DataRowView
      Dim _row As DataRowView = MyBase.NewRowCreate
      ' Set before NewRowEndEdit so that the new row falls inside this feature's filtered view as
      ' a supplier.
      _row("IsFornitore") = True
      _row("IsAttivo") = True
      _row("IdValuta") = GenericTools.DefaultValutaId
      _row("IsPersonaGiuridica") = True
      Return MyBase.NewRowEndEdit(_row)
    End Function

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
      If DataForm Is Nothing Then
        DataForm = New Forms.DataForms.AnagraficaDataForm
      End If
      MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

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
