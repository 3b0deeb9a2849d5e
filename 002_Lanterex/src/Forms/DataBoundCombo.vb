' Combo box bound to a Features.Feature's data source that can create entries from typed text.
' When focus leaves with text not in the list, the Validating handler adds a row through the
' feature, optionally saves it and selects it. The options menu either opens the feature's editor
' and selects whatever item it added, or clears the text. When the data source changes, the
' selection is realigned with the current record of the first data binding.
Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.GridEX

Namespace Forms
	Public Class DataBoundCombo
		Inherits Janus.Windows.EditControls.UIComboBox

		Private mUpdateDB As Boolean = True
        Private mFeature As Features.Feature
        Private mIsBinded As Boolean = False

		Public Sub New()
			MyBase.New()

			'L'chiamata richiesta da Progettazione Windows Form.
			InitializeComponent()

			'Aggiungere il codice di inizializzazione dopo la chiamata Initialize

		End Sub

#Region " Properties "
		''' <summary>
		''' Shadows the base property, so reading it through this type reports True; the base value
		''' is not changed.
		''' </summary>
		Public Shadows ReadOnly Property CausesValidation() As Boolean
			Get
				Return True
			End Get
		End Property
		Public Property UpdateDataBase() As Boolean
			Get
				Return mUpdateDB
			End Get
			Set(ByVal Value As Boolean)
				mUpdateDB = Value
			End Set
		End Property
        ''' <summary>
        ''' Only a different instance is applied; it replaces the list source and disables the New
        ''' command when the feature cannot add records.
        ''' </summary>
        Public Property Feature() As Features.Feature
            Get
                Return mFeature
            End Get
            Set(ByVal value As Features.Feature)
                If value IsNot mFeature Then
                    mFeature = value
                    'imposto datasource
                    MyBase.DataSource = mFeature.DataSource
                    If Not mFeature.Supports(Features.SupportedCommands.AddNew) Then
                        Me.mnuOptions.Commands(Me.cmdNewItem.Key).Enabled = Janus.Windows.UI.InheritableBoolean.False
                    End If
                End If
            End Set
        End Property
#End Region

		''' <summary>
		''' Requires an ADataView source. The typed text fills the DisplayMember column of a new
		''' feature row, the view's key is saved only when UpdateDataBase is True, and the row's
		''' ValueMember value then becomes the selection.
		''' </summary>
		Private Sub DataBoundCombo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
			If MyBase.NotInList AndAlso MyBase.Text <> "" AndAlso MyBase.Text IsNot DBNull.Value Then
                If TypeOf MyBase.DataSource Is Data.DataProvider.ADataView Then
                    Dim tmpDataView As Data.DataProvider.ADataView
                    tmpDataView = DirectCast(MyBase.DataSource, Data.DataProvider.ADataView)
                    Dim tmpRow As System.Data.DataRowView
                    tmpRow = mFeature.NewRow
                    tmpRow.BeginEdit()
                    tmpRow.Item(MyBase.DisplayMember) = MyBase.Text
                    tmpRow.EndEdit()
                    If mUpdateDB Then Tools.GenericTools.UpdateCompany(New Data.DataProvider.DataKeys() {tmpDataView.DataKey})
                    MyBase.SelectedValue = tmpRow.Item(MyBase.ValueMember)
                    mIsBinded = True
                Else
                    Throw New ApplicationException("DataSource must be of ADataView type")
                End If
            End If
        End Sub

        ''' <summary>
        ''' When the first child is the inner TextBox, its text is selected so that typing replaces
        ''' the value.
        ''' </summary>
        Private Sub DataBoundCombo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
            If Me.Controls.Count > 0 Then
                Dim tmpControl As Object
                tmpControl = Me.Controls(0)
                If TypeOf tmpControl Is System.Windows.Forms.TextBox Then
                    DirectCast(tmpControl, System.Windows.Forms.TextBox).SelectAll()
                End If
            End If
        End Sub

        Private Sub mnuOptions_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles mnuOptions.CommandClick
			Select Case e.Command.Key
				Case cmdNewItem.Key
					' Item values are recorded before the editor opens so that an addition can be
					' spotted afterwards; the comparison below reads them as Integer.
					Dim tmpItems As New ArrayList
					'copio upTodate values
					For Each tmpItem As Janus.Windows.EditControls.UIComboBoxItem In MyBase.Items
						tmpItems.Add(tmpItem.Value)
					Next
                    'apro feature allowedit
                    mFeature.Edit(Nothing, TemplateEditMode.None, True, True)
                    'Controllo se aggiunto
                    If MyBase.Items.Count <> tmpItems.Count Then
                        'se si aggiungo
                        For Each tmpItem As Janus.Windows.EditControls.UIComboBoxItem In MyBase.Items
                            Dim bFound As Boolean = False
                            For Each tmpId As Integer In tmpItems
                                If tmpId = tmpItem.Value Then
                                    bFound = True
                                    Exit For
                                End If
                            Next
                            If Not bFound Then
                                'se vero aggiungo voce.
                                MyBase.SelectedItem = tmpItem
                                Exit For
                            End If
                        Next
                    End If
                Case cmdEmpty.Key
                    MyBase.Focus()
                    MyBase.Text = ""
            End Select
		End Sub

		Private Sub DataBoundCombo_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataSourceChanged
			If Me.DataBindings.Count > 0 Then
				' The value is read from the current row of the first binding's source, which must
				' yield DataRowView rows; with no rows the selection is cleared.
				Dim cm As CurrencyManager = CType(Me.BindingContext(Me.DataBindings.Item(0).DataSource), CurrencyManager)
				If cm.Count > 0 Then
					MyBase.SelectedValue = CType(cm.Current, DataRowView)(Me.DataBindings.Item(0).BindingMemberInfo.BindingMember)
				Else
					MyBase.SelectedValue = Nothing
				End If

			End If
		End Sub

	End Class
End Namespace
