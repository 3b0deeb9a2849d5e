' Defines the DDT fornitori feature in the purchasing folder, working on the shared Documenti data
' with template support turned on. RowFilter and NewRow both use the DDTFornitori document type.
' Because of that, a row added through this feature also shows in its own list.
Imports Lanterex.Data.DataProvider

Namespace Features
	Friend Class DDTFornitori : Inherits Documenti

		Public Sub New()
			MyBase.New()
			Me(SupportedCommands.Templates) = True
		End Sub

		Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
			Get
				Return System.Windows.Forms.Shortcut.CtrlShiftD
			End Get
		End Property

		Public Overrides ReadOnly Property Image() As System.Drawing.Image
			Get
				Return My.Resources.DDTFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
			Get
				Return DataKeys.Documenti
			End Get
		End Property

		Public Overrides ReadOnly Property Name() As String
			Get
				Return "DDT fornitori"
			End Get
		End Property

		Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
			Get
				Return ExtendedList.DDTFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
			Get
				Return ApplicationFolders.Acquisti
			End Get
		End Property

		Public Overrides ReadOnly Property RowFilter() As String
			Get
				' A null IdModello counts as '0', so only rows without a model id pass. The &
				' operator writes the enum as its number, giving text such as "IdTipoDocumento =
				' n".
				Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento = " & Enums.Documenti.Tipo.DDTFornitori
			End Get
		End Property

		Public Overrides Function NewRow() As System.Data.DataRowView
			' The type fields are set between NewRowCreate and NewRowEndEdit, so the row that is
			' returned already carries them.
			Dim row As DataRowView = MyBase.NewRowCreate
			row("IdTipoDocumento") = Enums.Documenti.Tipo.DDTFornitori
			row("Classe") = Enums.Documenti.Classe.FatturaDifferita
			Return MyBase.NewRowEndEdit(row)
		End Function

	End Class

End Namespace
