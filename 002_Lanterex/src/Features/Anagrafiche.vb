' Defines the registry feature over the Anagrafiche data. It shows every registry row that is not
' a template, whatever its client or supplier flags, and it turns on templates, label printing and
' merge printing. Its edit control and form are AnagraficaDataControl and AnagraficaDataForm,
' created in the constructor and created again on demand if they are Nothing. New rows come from
' the base NewRowCreate, get the defaults set here, then pass through NewRowEndEdit.
Imports Lanterex.Data
Imports Lanterex.Tools

Namespace Features

  Friend Class Anagrafiche
    Inherits Feature

    Public Sub New()
      MyBase.New()
      '
      Me.SupportedCommand(SupportedCommands.Templates) = True
      Me.SupportedCommand(SupportedCommands.PrintLabels) = True
      Me.SupportedCommand(SupportedCommands.PrintMerge) = True

      ' Both are created up front here; EditControl and Edit still build new ones if they find
      ' them Nothing when used.
      DataControl = New Forms.DataControls.AnagraficaDataControl
      DataForm = New Forms.DataForms.AnagraficaDataForm

    End Sub

    Public Overrides ReadOnly Property Image As System.Drawing.Image
      Get
        Return My.Resources.Anagrafiche
      End Get
    End Property

    Public Overrides ReadOnly Property DataKey As DataProvider.DataKeys
      Get
        Return DataProvider.DataKeys.Anagrafiche
      End Get
    End Property

    Public Overrides ReadOnly Property DefaultSearchField As String
      Get
        Return "RagioneSociale1"
      End Get
    End Property

    Public Overrides ReadOnly Property Name As String
      Get
        Return "Anagrafiche"
      End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
      Get
        Return ExtendedList.Anagrafiche
      End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
      Get
        Return ApplicationFolders.Tabelle
      End Get
    End Property

    Public Overrides ReadOnly Property EditControl As Forms.DataControls.DataControl
      Get
        If DataControl Is Nothing Then
          DataControl = New Forms.DataControls.AnagraficaDataControl()
        End If
        Return MyBase.EditControl
      End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
      If DataForm Is Nothing Then
        DataForm = New Forms.DataForms.AnagraficaDataForm
      End If
      MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    ''' <summary>
    ''' Keeps template records out of the list: Isnull turns a null IdModello into '0', so a row
    ''' shows only when IdModello is null or '0'.
    ''' </summary>
    Public Overrides ReadOnly Property RowFilter As String
      Get
        Return "Isnull(IdModello,'0') = '0'"
      End Get
    End Property

    Public Overrides Function NewRow() As System.Data.DataRowView
      Dim _row As DataRowView = MyBase.NewRowCreate
      _row("IsAttivo") = True
      _row("IdValuta") = GenericTools.DefaultValutaId
      _row("IsPersonaGiuridica") = True
      _row("CIN_Paese") = "IT"
      ' Of the three registry features, only this one stamps the insertion date and the country
      ' code; Clienti and Fornitori set neither.
      _row("DataInserimento") = Now.Date
      Return MyBase.NewRowEndEdit(_row)
    End Function

    Public Overrides ReadOnly Property Shortcut As System.Windows.Forms.Shortcut
      Get
        Return System.Windows.Forms.Shortcut.CtrlG
      End Get
    End Property

  End Class
End Namespace
