' Defines the supplier price list feature over the Listini data, kept apart from other lists by
' TipoListino. NewRow writes the same Fornitori type that RowFilter selects, and fills in the
' default currency. The listino edit control and data form are created lazily the first time they
' are needed. The list print command is turned off.
Imports Lanterex.Data.DataProvider

Namespace Features
	Friend Class ListiniFornitori : Inherits Feature

		Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
			Get
				Return DataKeys.Listini
			End Get
		End Property

		Public Overrides ReadOnly Property Name() As String
			Get
				Return "Listini fornitori"
			End Get
		End Property

		Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
			Get
				Return ExtendedList.ListiniFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
			Get
				Return ApplicationFolders.Acquisti
			End Get
		End Property

		Public Overrides ReadOnly Property RowFilter() As String
			Get
				' The enum concatenates as its number, giving "TipoListino = n", so rows of any
				' other list type stay hidden.
				Return "TipoListino = " & Enums.Listini.Tipo.Fornitori
			End Get
    End Property

    Public Sub New()
      MyBase.New()
      Me(SupportedCommands.PrintList) = False
    End Sub

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
      Get
				Return My.Resources.ListiniFornitori
			End Get
		End Property

    Public Overrides Function NewRow() As System.Data.DataRowView
      Dim row As DataRowView = MyBase.NewRowCreate
      row("TipoListino") = Enums.Listini.Tipo.Fornitori
      ' IdValuta starts at Tools.GenericTools.DefaultValutaId, so a new list has a currency before
      ' the user edits it.
      row("IdValuta") = Tools.GenericTools.DefaultValutaId
      Return MyBase.NewRowEndEdit(row)
    End Function

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
      Get
        ' Unlike the sibling features, this tests the DataControl field directly rather than the
        ' base property, then returns the base value.
        If DataControl Is Nothing Then
          DataControl = New Forms.DataControls.ListinoDataControl
        End If
        Return MyBase.EditControl
      End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
      ' The form is assigned once, before the base Edit runs, so that call always finds DataForm
      ' set.
      If DataForm Is Nothing Then
        DataForm = New Forms.DataForms.ListinoDataForm
      End If
      MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
      Get
        Return System.Windows.Forms.Shortcut.CtrlShiftL
      End Get
    End Property

  End Class

End Namespace
