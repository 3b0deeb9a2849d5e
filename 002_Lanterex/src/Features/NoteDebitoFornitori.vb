' Defines the supplier debit note feature in the purchasing folder, using the shared Documenti
' data with templates enabled. RowFilter and NewRow share the NoteDebitoFornitori type. As a
' result, added notes appear in this list.
Imports Lanterex.Data.DataProvider

Namespace Features
	Friend Class NoteDebitoFornitori : Inherits Documenti

    Public Sub New()
      MyBase.New()
      Me(SupportedCommands.Templates) = True
    End Sub
    Public Overrides ReadOnly Property Image() As System.Drawing.Image
			Get
				Return My.Resources.NotaDebitoFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
			Get
				Return DataKeys.Documenti
			End Get
		End Property

		Public Overrides ReadOnly Property Name() As String
			Get
				Return "Note debito fornitori"
			End Get
		End Property

		Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
			Get
				Return ExtendedList.NoteDebitoFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
			Get
				Return ApplicationFolders.Acquisti
			End Get
		End Property

    Public Overrides ReadOnly Property RowFilter() As String
      Get
        ' Rows with a null IdModello count as '0' and pass, and rows with a model id are excluded.
        ' The enum is written as its number.
        Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento = " & Enums.Documenti.Tipo.NoteDebitoFornitori
      End Get
    End Property

    Public Overrides Function NewRow() As System.Data.DataRowView
      ' Both fields are assigned before NewRowEndEdit, so they are in the row handed back.
      Dim row As DataRowView = MyBase.NewRowCreate
      row("IdTipoDocumento") = Enums.Documenti.Tipo.NoteDebitoFornitori
      row("Classe") = Enums.Documenti.Classe.FatturaDifferita
      Return MyBase.NewRowEndEdit(row)
    End Function

  End Class

End Namespace
