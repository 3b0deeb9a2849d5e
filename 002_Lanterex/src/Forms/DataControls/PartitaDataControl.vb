' Shows a single data row: four edit controls are bound to its columns each time the data source
' changes, and two read-only grids list the child rows linked to it. BindRelations receives the
' current row and rebinds both grids, while the constructor sets their captions and behaviour
' once.
Imports Lanterex.Forms.DataControls
Imports System.Windows.Forms
Imports Janus.Windows.GridEX

Namespace Forms.DataControls

	Public Class PartitaDataControl
		Inherits DataControl

		Protected Overrides Sub OnDataSourceChanged()
			' Bindings are added before the base call, so base handling runs with all four
			' controls already bound; editImporto binds Value rather than Text.
			Me.AddBinding(editconto, "Text", "CodiceConto")
			Me.AddBinding(editRagioneSociale, "Text", "NomeConto")
			Me.AddBinding(editImporto, "Value", "Importo")
			Me.AddBinding(editPartita, "Text", "Partita")
			MyBase.OnDataSourceChanged()
		End Sub

		Protected Overrides Sub OnAllowEditChanged()
		End Sub

		Protected Overrides Sub OnUseTabBackgroundChanged()
			' Switches the group box between page and panel background to follow the flag.
			If Me.UseTabBackground Then
				Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PageBackground
			Else
				Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
			End If
		End Sub

		Friend Overrides Function ValidateData() As Boolean
			' No checks are made, so data is always reported valid.
			Return True
		End Function

		Protected Overrides Sub BindRelations(ByVal row As DataRowView)
            Dim rel As String
            Dim table As String
            rel = "FK_Partite_RegistrazioniContabiliDettagli"
            table = "Partite_Registrazioni"
            ' Each grid receives the row's child view through the named relation, so it lists only
            ' rows related to the current one; GridSelectionChanged runs after each rebinding with
            ' no argument.
            Registrazioni.SetDataBinding(row.CreateChildView(rel), table)
            GridSelectionChanged(Nothing)
            rel = "FK_Partite_Scadenze"
            table = "Partite_Scadenze"
            Scadenze.SetDataBinding(row.CreateChildView(rel), table)
            GridSelectionChanged(Nothing)
        End Sub

#Region " Codice generato da Progetto DataProject "

		Public Sub New()
			MyBase.New()

			' Chiamata richiesta da Progettazione
			InitializeComponent()

			' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent

			Me.Registrazioni.panelGrid.Text = "Dettagli Registrazione"
			Me.Registrazioni.panelViews.Text = "Viste sulle registrazioni"
			Me.Scadenze.panelGrid.Text = "Dettagli Scadenze"
			Me.Scadenze.panelViews.Text = "Viste sulle scadenze"
			' Both grids are read-only, with automatic sorting and the group-by box off.
			With Me.Registrazioni.GridEX
				.ReadOnly = True
				.AutomaticSort = False
				.GroupByBoxVisible = False
			End With
			With Me.Scadenze.GridEX
				.ReadOnly = True
				.AutomaticSort = False
				.GroupByBoxVisible = False
			End With

		End Sub

#End Region

	End Class
End Namespace
