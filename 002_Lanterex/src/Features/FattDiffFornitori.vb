' Defines the deferred supplier invoice feature. Unlike the single-type document features, it
' covers a family of fourteen document types. GetFatturaDifferitaFornitoriFilter builds an OR
' chain of all of them, and RowFilter wraps that chain in parentheses and adds the IdModello test.
' New rows always get the plain FattureDifferiteFornitori type. Electronic invoice export and
' templates are enabled.
Imports Lanterex.Data.DataProvider

Namespace Features
	Friend Class FattDiffFornitori : Inherits Documenti

		Public Sub New()
      MyBase.New()
      Me(SupportedCommands.FatturaElettronicaExport) = True
			Me(SupportedCommands.Templates) = True
    End Sub

		Public Overrides ReadOnly Property Image() As System.Drawing.Image
			Get
				Return My.Resources.FatturaDifferitaFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
			Get
				Return DataKeys.Documenti
			End Get
		End Property

		Public Overrides ReadOnly Property Name() As String
			Get
				Return "Fatture differite fornitori"
			End Get
		End Property

		Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
			Get
				Return ExtendedList.FattureDifferiteFornitori
			End Get
		End Property

		Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
			Get
				Return ApplicationFolders.Acquisti
			End Get
		End Property

    Public Overrides ReadOnly Property RowFilter() As String
      Get
        Dim s As System.Text.StringBuilder = GetFatturaDifferitaFornitoriFilter()
        ' The parentheses matter because AND binds tighter than OR. Without them, the IdModello
        ' test would apply only to the last type, and rows of the other thirteen types that have a
        ' model id would pass too.
        s.Insert(0, "(")
        s.Append(") AND Isnull(IdModello,'0') = '0'")
        Return s.ToString
      End Get
    End Property

    ''' <summary>
    ''' Returns a new StringBuilder on each call, so RowFilter can Insert and Append into it without
    ''' affecting any other caller's result. With usePrefix True each term reads "IdTipoDocumento =
    ''' n"; with False it reads "TipoDocumento = n". Convert.ToInt32 is needed because String.Format
    ''' would write the enum's name rather than its number.
    ''' </summary>
    Public Shared Function GetFatturaDifferitaFornitoriFilter(Optional ByVal usePrefix As Boolean = True) As System.Text.StringBuilder
      Dim filter As New System.Text.StringBuilder
      Dim prefix As String = If(usePrefix, "Id", "")
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteFornitori)))
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteConDdTFornitori))) ' Fatture differite con DDT
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteAltroPaeseFornitori))) 'Fatture differite resto del mondo
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteAltroPaeseConDDTFornitori))) 'Fatture differite resto del mondo con DDT
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteAutoconsegnaFornitori))) 'Fatture differite autoconsegna
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteAutoconsegnaConDdTFornitori))) 'Fatture differite autoconsegna con DDT
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteContoDepositoFornitori))) 'Fatture differite di conto deposito
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteContoDepositoConDDTFornitori))) 'Fatture differite con conto deposito e DDT fornitori
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteContoLavoroFornitori))) 'Fatture differite di conto lavoro
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteContoLavoroConDDTFornitori))) 'Fatture differite con conto lavoro e DDT fornitori
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteConsegnaDirettaFornitori))) 'Fatture differite con consegna diretta
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteConsegnaDirettaConDDTFornitori))) 'Fatture differite con consegna diretta e DDT fornitori
      filter.Append(String.Format("{0}TipoDocumento = {1} OR ", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteRitiroMerceFornitori))) 'Fatture differite con ritiro merce
      ' This last term has no trailing " OR ", which keeps the expression well formed. A new type
      ' must be added above this line, with " OR " appended to it.
      filter.Append(String.Format("{0}TipoDocumento = {1}", prefix, Convert.ToInt32(Enums.Documenti.Tipo.FattureDifferiteRiparazioneFornitori))) 'Fatture differite con riparazione fornitori
      Return filter
    End Function


    Public Overrides Function NewRow() As System.Data.DataRowView
      Dim row As DataRowView = MyBase.NewRowCreate
      ' Only the base type is stamped here, even though RowFilter also accepts the other thirteen
      ' types.
      row("IdTipoDocumento") = Enums.Documenti.Tipo.FattureDifferiteFornitori
      row("Classe") = Enums.Documenti.Classe.FatturaDifferita
      Return MyBase.NewRowEndEdit(row)
    End Function

    Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
      Get
        Return System.Windows.Forms.Shortcut.CtrlShiftF
      End Get
    End Property


  End Class

End Namespace
