' Defines the accompanying supplier invoice feature in the purchasing folder, on the shared
' Documenti data, with templates enabled. Its list is limited to the
' FattureAccompagnatorieFornitori type, and NewRow stamps that same type. Because the two match, a
' newly added row shows in this feature's own list.
Imports Lanterex.Data.DataProvider

Namespace Features
	Friend Class FattAccFornitori : Inherits Documenti

		Public Sub New()
			MyBase.New()
			Me(SupportedCommands.Templates) = True
		End Sub

		Public Overrides ReadOnly Property Image() As System.Drawing.Image
			Get
				Return My.Resources.FatturaAccompagnatoriaFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
			Get
				Return DataKeys.Documenti
			End Get
		End Property

		Public Overrides ReadOnly Property Name() As String
			Get
				Return "Fatture accompagnatorie fornitori"
			End Get
		End Property

		Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
			Get
				Return ExtendedList.FattureAccompagnatorieFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
			Get
				Return ApplicationFolders.Acquisti
			End Get
		End Property

		Public Overrides ReadOnly Property RowFilter() As String
			Get
				' Rows whose IdModello is null are treated as '0' and kept, and rows with a model
				' id are excluded. The enum is concatenated as its numeric value.
				Return "Isnull(IdModello,'0') = '0' AND IdTipoDocumento = " & Enums.Documenti.Tipo.FattureAccompagnatorieFornitori
			End Get
		End Property

		Public Overrides Function NewRow() As System.Data.DataRowView
			' The type and Classe are written before NewRowEndEdit, so the returned row is already
			' complete.
			Dim row As DataRowView = MyBase.NewRowCreate
			row("IdTipoDocumento") = Enums.Documenti.Tipo.FattureAccompagnatorieFornitori
			row("Classe") = Enums.Documenti.Classe.FatturaDifferita
			Return MyBase.NewRowEndEdit(row)
		End Function

		Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
			Get
				Return System.Windows.Forms.Shortcut.CtrlShiftA
			End Get
		End Property

	End Class


End Namespace
