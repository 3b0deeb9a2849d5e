Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

Namespace Forms

	''' <summary>
	''' Lookup bound to a Feature. The extra button opens the feature's editor to edit the selected
	''' entry or add a new one. Typed text that is not in the list is handled according to
	''' NotInListAction.
	''' </summary>
	Public Class MultiColumnDataBoundCombo

		Inherits Janus.Windows.GridEX.EditControls.MultiColumnCombo


		Private Const ArrowButtonWidth As Short = 15

		Private mGridEX As Janus.Windows.GridEX.GridEX
		' In base alla proprietà NotInListAction vengono gestite o meno le immissioni
		' di nuovi valori.
		Public Enum NotInListActionValues
			AddNewItem
			IgnoreItem
			DenyItem
		End Enum
		Private mNotInListAction As NotInListActionValues = NotInListActionValues.AddNewItem
		' Proprietà che mostrano o meno il bordo del controllo e delle singole parti
		Private mShowBorder As Boolean = True
		Private mShowEditButton As Boolean = True
		Private mEditButtonHidden As Boolean = False
		Private WithEvents mButton As New Janus.Windows.EditControls.UIButton
		Private mTextBox As TextBox
		' Stabilisce se sulla base di dati debbano o meno essere scaricate le modifiche apportate
		' agli oggetti presenti nel Janus
		Private mUpdateDB As Boolean = True
		' Feature che gestisce il controllo
		Private mFeature As Feature
		' Valore associato al controllo
		Private mBindableValue As Object
		' E` stato fatto il binding?
		Private mIsBinded As Boolean = False
		' Abilita o meno il funzionamento dei tasti up and down
		Private mProcessUpDownArrowKeys As Boolean = True
		Friend ForceUpdateData As Boolean = False

		' Evento associato alla modifica in tempo reale del controllo
		Public Event ItemEditCompleted()

		' Costruttore istanza classe
		Public Sub New()
			MyBase.New()
			InitializeComponent()

			' Modifica l'oggetto textbox interno al multicolumn in modo
			' da fargli accogliere anche il bottone per la modifica in 
			' tempo reale
			mTextBox = CType(Me.Controls.Item(0), TextBox)

			With mButton
				.Width = ArrowButtonWidth
				.Height = Me.Height
				.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
				.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Button
				.ShowFocusRectangle = False
				.TabStop = False
				If Me.BorderStyle = 0 Then .Appearance = Janus.Windows.UI.Appearance.FlatBorderless Else .Appearance = Janus.Windows.UI.Appearance.Flat
				Me.Controls.Add(mButton)
				mButton.BringToFront()
			End With

			' Fa in modo che le colonne possano essere ridimensionate dall'utente
			Me.DropDownList.ColumnAutoResize = True
		End Sub

		Public Property ProcessUpDownArrowKeys() As Boolean
			Get
				Return mProcessUpDownArrowKeys
			End Get
			Set(ByVal Value As Boolean)
				mProcessUpDownArrowKeys = Value
			End Set
		End Property


		Public Property ShouldUpdateDataBase() As Boolean
			Get
				Return mUpdateDB
			End Get
			Set(ByVal value As Boolean)
				mUpdateDB = value
			End Set
		End Property


		Public Property NotInListAction() As NotInListActionValues
			Get
				Return mNotInListAction
			End Get
			Set(ByVal value As NotInListActionValues)
				mNotInListAction = value
			End Set
		End Property

		' Legame con il GridEX associato alla colonna
		Public Property GridEX() As Janus.Windows.GridEX.GridEX
			Get
				Return mGridEX
			End Get
			Set(ByVal Value As Janus.Windows.GridEX.GridEX)
				mGridEX = Value
			End Set
		End Property

		Public Shadows Property DataSource() As Object
			Get
				Return MyBase.DataSource
			End Get
			Set(ByVal Value As Object)
				' Assigning the same source again is ignored. Any new source must have an Id
				' column, because ValueMember is always reset to it.
				If Value Is MyBase.DataSource Then Exit Property
				MyBase.DataSource = Value

				MyBase.ValueMember = "Id"
			End Set
		End Property
		' Feature legat al controllo
		Public Property Feature() As Feature
			Get
				Return mFeature
			End Get
			Set(ByVal Value As Feature)
				' The value must not be Nothing, because its DataSource is read right away.
				If Value Is mFeature Then Exit Property

				mFeature = Value

				' Controlla se il datasource e` una vista di tipo dataview.
				' in questo caso applica un filtro per gli articoli che sono in distinta
				If TypeOf mFeature.DataSource Is DataView Then

					' Controlla che nella vista sia presente la colonna Attivo
					If CType(mFeature.DataSource, DataView).Table.Columns.Contains("IsAttivo") Then

						' Deve applicare il filtro solo se non gia` inizializzato 
						If CType(mFeature.DataSource, DataView).RowFilter.IndexOf("IsAttivo") = -1 Then

							' Applica il filtro solo agli articoli attivi
							MyBase.DataSource = New DataView(CType(mFeature.DataSource, DataView).Table)

							' A separate view over the same table keeps the feature's own filter
							' untouched. Any existing filter is kept and the active clause is
							' appended, e.g. "X = 1" becomes "(X = 1) AND IsAttivo = True".
							If CType(mFeature.DataSource, DataView).RowFilter = "" Then
								CType(MyBase.DataSource, DataView).RowFilter = "IsAttivo = True"
							Else
								CType(MyBase.DataSource, DataView).RowFilter = "(" & CType(mFeature.DataSource, DataView).RowFilter & ") AND IsAttivo = True"
							End If

						Else
							' The filter already mentions IsAttivo, so the feature's view is
							' shared as it is.
							MyBase.DataSource = mFeature.DataSource
						End If

					Else
						MyBase.DataSource = mFeature.DataSource
					End If
				Else
					MyBase.DataSource = mFeature.DataSource
				End If

				mFeature.BindingContext = Me.BindingContext

				MyBase.ValueMember = "Id"
				' Stabilisce in base alla feature associata se il bottone 
				' di modifica in real time debba o meno apparire
				If Not mFeature.Supports(SupportedCommands.AddNew) Then
					' Features that cannot add entries hide the button. Setting ShowEditButton to
					' True shows it again.
					mButton.Visible = False
					mEditButtonHidden = True
					ResizeChildControls()
				End If
			End Set
		End Property
		' Restituisce il datarowview della tabella legata al controllo
		Public ReadOnly Property CurrentRow() As DataRowView
			Get
				If Me.SelectedItem Is Nothing Then
					Return Nothing
				Else
					Return CType(Me.SelectedItem, DataRowView)
				End If
			End Get
		End Property
		' Procedura che gestisce l?inserimento di una nuova voce nella
		' tabella
		Public Function UpdateData() As Boolean

			' Acts only on typed text that matches no item. In every other case, and for
			' IgnoreItem and DenyItem, the result is False.
			If Me.NotInList AndAlso Me.Text <> "" AndAlso Me.Text IsNot DBNull.Value AndAlso Me.SelectedItem Is Nothing Then

				If mNotInListAction = NotInListActionValues.AddNewItem Then
					Dim r As DataRowView = Nothing

					' ADataView is tested first. If the source is neither type, r stays Nothing.
					If TypeOf DataSource Is ADataView Then
						Dim mDataView As ADataView = Me.Feature.DataSource
						r = mFeature.NewRow()
						r.BeginEdit()
						r.Item(Me.DisplayMember) = Me.Text
						r.EndEdit()
					ElseIf TypeOf DataSource Is DataView Then
						Dim mDataView As DataView = CType(DataSource, DataView)
						r = mDataView.AddNew()
						r.BeginEdit()
						r.Item(Me.DisplayMember) = Me.Text
						r.EndEdit()
					End If

					' Modifica la posizione corrente per spostarla alla fine
					mFeature.CurrencyManager.Position = mFeature.CurrencyManager.Count - 1

					' In base al valore della variabile gestisce 
					' l?inserimento sul database della variabile
					If mUpdateDB Then
						' Saving happens only when ShouldUpdateDataBase is True. Otherwise the new
						' row exists only in memory.
						GenericTools.UpdateCompany(New DataKeys() {Me.Feature.DataSource.DataKey})
					End If
					' Read after the save step, so the combo takes whatever Id the row holds at
					' that point.
					Me.Value = r.Item(Me.ValueMember)
					mIsBinded = True

					Return True

				ElseIf mNotInListAction = NotInListActionValues.DenyItem Then
					Me.Value = DBNull.Value
					Beep()
				End If
			Else
				Return False
			End If

		End Function

		Private Sub MultiColumnDataBoundCombo_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
			ResizeChildControls()
		End Sub

		Public Property ShowBorders() As Boolean
			Get
				Return mShowBorder
			End Get
			Set(ByVal Value As Boolean)
				mShowBorder = Value

				If mShowBorder Then
					mButton.Appearance = Janus.Windows.UI.Appearance.Flat
					MyBase.BorderStyle = Janus.Windows.GridEX.BorderStyle.SunkenLight3D
				Else
					mButton.Appearance = Janus.Windows.UI.Appearance.FlatBorderless
					MyBase.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
				End If

			End Set
		End Property


		Public Property ShowEditButton() As Boolean
			Get
				Return mShowEditButton
			End Get
			Set(ByVal Value As Boolean)
				mShowEditButton = Value
				mEditButtonHidden = Not Value
				If mShowEditButton Then
					ResizeChildControls()
					mButton.Visible = True
				Else
					' Gives the textbox the button's space minus one pixel. For example, a
					' 15-pixel button widens the textbox by 14.
					mTextBox.Width += mButton.Width - 1
					mTextBox.SendToBack()
					mButton.Visible = False
				End If
			End Set
		End Property

		' Gestisce le dimensioni dei controlli figli
		Private Sub ResizeChildControls()
			' Leaves room for the drop-down arrow and the edit button. For example, a 200-pixel
			' control with a 15-pixel button gives a textbox 200 - 15 - 15 = 170 wide.
			If mEditButtonHidden Then
				mTextBox.Width = Me.Width - MultiColumnDataBoundCombo.ArrowButtonWidth - 1
			Else
				mTextBox.Width = Me.Width - MultiColumnDataBoundCombo.ArrowButtonWidth - mButton.Width
			End If

			' Effettua la correzione nel caso in cui venga rimosso il bordo
			Dim mBordoCorrezione As Short = 0

			' Without borders, the button is shifted one pixel to the right.
			If Me.ShowBorders = False Then

				mBordoCorrezione = 1
			End If
			mButton.Left = mTextBox.Left + mTextBox.Width + mBordoCorrezione

			mButton.Height = Me.Height

		End Sub

		Private Sub mButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mButton.Click
			' A read-only combo ignores the button.
			If Me.ReadOnly Then
				Exit Sub
			End If

			' Imposta il cursore a clessidra
			Cursor.Current = Cursors.WaitCursor

			Dim rf As String = String.Empty
			Dim ModificaRiga As Boolean = False

			' Controlla se sia o meno attiva la modifica 
			If Me.Text <> "" AndAlso Me.NotInList = False Then
				' Predispone l?apertura dell?articolo selezionato
				rf = mFeature.RowFilter
				' Narrows the feature's view to the selected Id so the editor opens on that row.
				' The previous filter is restored afterwards.
				CType(mFeature.DataSource, DataView).RowFilter = "Id = " & Me.Value
				mFeature.Edit(CType(Me.SelectedItem, DataRowView), TemplateEditMode.None, False, False)
				ModificaRiga = True

			Else
				' In questo caso il dato inserito o non esiste o non è in lista, bisogna quindi
				' predisporre la pagina per la modifica di un nuovo elemento
				Me.Text = String.Empty
				' Empty text plus a Nothing row opens the editor on a new entry.
				mFeature.Edit(Nothing, TemplateEditMode.None, False, False)

			End If
			' The combo takes the Id of the feature's current row after editing. For a new entry,
			' that is the row the editor left current.
			Me.Value = CType(mFeature.CurrencyManager.Current, DataRowView).Item(Me.ValueMember)
			If ModificaRiga Then
				CType(mFeature.DataSource, DataView).RowFilter = rf
				RaiseEvent ItemEditCompleted()
			Else
				' ItemEditCompleted is raised only after editing an existing row. A new entry only
				' sets ForceUpdateData.
				ForceUpdateData = True
			End If

			' Reimposta il cursore a normale
			Cursor.Current = Cursors.Default
		End Sub

		Private Sub MultiColumnDataBoundCombo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
			' The list is closed first so the typed text is handled when focus leaves.
			If Me.DroppedDown Then Me.DroppedDown = False
			Me.UpdateData()
		End Sub

		Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

			' When disabled, Up and Down return False here without reaching the base handling.
			If (keyData = Keys.Down OrElse keyData = Keys.Up) AndAlso Not Me.ProcessUpDownArrowKeys Then
				Return False
			End If

			Return MyBase.ProcessDialogKey(keyData)
		End Function
	End Class
End Namespace
