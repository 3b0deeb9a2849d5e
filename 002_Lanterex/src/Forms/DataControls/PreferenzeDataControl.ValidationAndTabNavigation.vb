' Checks the preferences entered on the form before they are accepted, and keeps the tab strip in
' step with the group boxes that hold each section's fields. ValidateData runs its checks in a
' fixed order and stops at the first one the user does not accept, switching to the tab that holds
' the offending field and focusing it. Hard errors return False at once, while tax-code problems
' only warn and let the user go on. Tab selection brings the matching group box to the front, and
' entering a group box selects its tab, so either side can drive the other.
Imports Lanterex.Enums
Imports Lanterex.Tools

Namespace Forms.DataControls
Partial Public Class PreferenzeDataControl
	Inherits DataControl

	''' <summary>
	''' Returns True only when every check passes or the user chooses to continue past each warning;
	''' a False result always leaves the relevant tab selected and the field focused.
	''' </summary>
	Friend Overrides Function ValidateData() As Boolean
		' Controlla correttezza data scadenza 1
		If Not IsDate(editDataSpeciale1.Text & "/" & Now.Year) Then
			MessageBox.Show("Indicare la scadenza nel formato gg/mm (esempio: 31/12).", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			tabPreferenze.SelectedTab = tabPredefinizioni
			editDataSpeciale1.Focus()
			Return False
		End If

		' Controlla correttezza data scadenza 2
		If Not IsDate(editDataSpeciale2.Text & "/" & Now.Year) Then
			MessageBox.Show("Indicare la scadenza nel formato gg/mm (esempio: 31/12).", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			tabPreferenze.SelectedTab = tabPredefinizioni
			editDataSpeciale2.Focus()
			Return False
		End If

		' Controlla che le due password coincidano
		If editPw1.Text <> editPw2.Text Then
			MessageBox.Show("I due campi 'Password apertura azienda' devono coincidere o essere lasciati vuoti.", "Impossibile continuare",
							MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			tabPreferenze.SelectedTab = tabPredefinizioni
			editPw1.Focus()
			Return False
		End If

		' Controlla che se la liquidazione IVA è per cassa
		' siano state indicate le Causali di default
		If cboLiquidazioneIVA.SelectedValue = Preferenze.LiquidazioneIVA.Cassa Then
			' The two default posting reasons are required only for cash-based VAT; with any other
			' setting they may stay empty.
			If cboCausaleIncassi.SelectedItem Is Nothing Then ' Causale incassi mancante
				MessageBox.Show("Quando la liquidazione IVA è per cassa, è necessario indicare la Causale Contabile degli incassi.", "Impossibile continuare",
								MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				tabPreferenze.SelectedTab = tabModelli
				cboCausaleIncassi.Focus()
				Return False
			End If

			If cboCausalePagamenti.SelectedItem Is Nothing Then ' Causale pagamenti mancante
				MessageBox.Show("Quando la liquidazione IVA è per cassa, è necessario indicare la Causale Contabile dei pagamenti.", "Impossibile continuare",
								MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				tabPreferenze.SelectedTab = tabModelli
				cboCausalePagamenti.Focus()
				Return False
			End If
		End If

		' Controlla validità partita IVA
		If Not String.IsNullOrEmpty(editPartitaIVA.Text) AndAlso
				Not GenericTools.ControllaPartitaIVA(editPartitaIVA.Text.ToString, True) Then
			If MessageBox.Show("Partita IVA non corretta. Continuare lo stesso?", "Partita IVA non corretta",
					MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
				tabPreferenze.SelectedTab = tabAzienda
				editPartitaIVA.Focus()
				Return False
			End If
		End If

		' Controlla validità Codice Fiscale
		If Not String.IsNullOrEmpty(editCodFisc.Text) AndAlso
				editCodFisc.Text <> editPartitaIVA.Text AndAlso
				Not GenericTools.ControllaCodiceFiscale(editCodFisc.Text, True) Then
			If MessageBox.Show("Codice Fiscale non corretto. Continuare lo stesso?", "Codice fiscale non corretto",
					MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
				tabPreferenze.SelectedTab = tabAzienda
				editCodFisc.Focus()
				Return False
			End If
		End If

		' Controlla che ci sia almeno uno tra Partita IVA e Codice Fiscale
		If String.IsNullOrEmpty(editPartitaIVA.Text) AndAlso
				String.IsNullOrEmpty(editCodFisc.Text) AndAlso
				MessageBox.Show("Sono assenti sia Partita IVA che Codice Fiscale. Continuare lo stesso?", "Partita IVA e CF assenti",
					MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
			tabPreferenze.SelectedTab = tabAzienda
			editPartitaIVA.Focus()
			Return False
		End If

		' This format check runs first, so the Guid parse below only sees text the control already
		' accepted.
		If Not sdiApiKey.IsTextValid Then
			MessageBox.Show("Il formato del campo Chiave di attivazione non e' corretto. Deve essere: XXXXXXXX-XXXX-XXXX-XXXX-XXXXXXXXXXXX.", "Chiave di attivazione scorretta",
				MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			tabPreferenze.SelectedTab = tabSdi
			sdiApiKey.Focus()
			Return False
		End If

		' An empty key is allowed; a non-empty one must also parse as a Guid, and the Guid
		' constructor throws on text it cannot read.
		If Not String.IsNullOrEmpty(sdiApiKey.Text) Then
			Try
				Dim dummy = New System.Guid(sdiApiKey.Text)
			Catch ex As Exception
				MessageBox.Show("La Chiave di attvazione del Servizio Interscambio non e' valida.", "Chiave di attivazione non valida",
					MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				tabPreferenze.SelectedTab = tabSdi
				sdiApiKey.Focus()
				Return False
			End Try
		End If

		Return True

	End Function

	''' <summary>
	''' Nothing happens unless the form is in edit mode; the warning defaults to No so that pressing
	''' Enter does not change the year.
	''' </summary>
	Private Sub editAnnoContabile_ButtonClick(sender As Object, e As EventArgs) Handles editAnnoContabile.ButtonClick
		If AllowEdit Then
			If MessageBox.Show("Di solito l'anno contabile viene impostato automaticamente quando si effettua la chiusura contabile annuale. " &
								 "Puoi correggerlo manualmente in caso di esigenze particolari. Vuoi davvero impostare un anno contabile diverso da " &
								 "quello attuale?", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
				Dim newYear = InputBox("Inserire l'anno contabile corrente", "Anno contabilie", CStr(Now.Year))
				' InputBox returns an empty string on Cancel, which IsNumeric rejects, so
				' cancelling, typing non-numeric text or re-entering the same year all just beep.
				If IsNumeric(newYear) AndAlso newYear <> editAnnoContabile.Text Then
					editAnnoContabile.Text = newYear
				Else
					Beep()
				End If
			End If
		End If
	End Sub

	''' <summary>
	''' Each tab key maps to one group box; keys not listed leave the current box in front.
	''' </summary>
	Private Sub tabPreferenze_SelectedTabChanged(sender As Object, e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabPreferenze.SelectedTabChanged
		Select Case e.Page.Key
			Case tabAzienda.Key
				gbAzienda.BringToFront()
			Case tabRecapiti.Key
				gbRecapiti.BringToFront()
			Case tabPredefinizioni.Key
				gbPredefinizioni.BringToFront()
			Case tabModelli.Key
				gbModelli.BringToFront()
			Case tabMerci.Key
				gbMerci.BringToFront()
			Case tabDocumenti.Key
				gbDocumenti.BringToFront()
			Case tabSdi.Key
				gbSdi.BringToFront()
		End Select
	End Sub

	''' <summary>
	''' Moving focus into a group box selects its tab, which in turn brings that same box to the
	''' front through the handler above.
	''' </summary>
	Private Sub gbAzienda_Enter(sender As Object, e As EventArgs) Handles gbAzienda.Enter
		tabPreferenze.SelectedTab = tabAzienda
	End Sub

	Private Sub gbRecapiti_Enter(sender As Object, e As EventArgs) Handles gbRecapiti.Enter
		tabPreferenze.SelectedTab = tabRecapiti
	End Sub

	Private Sub gbPredefinizioni_Enter(sender As Object, e As EventArgs) Handles gbPredefinizioni.Enter
		tabPreferenze.SelectedTab = tabPredefinizioni
	End Sub

	Private Sub gbDocumenti_Enter(sender As Object, e As EventArgs) Handles gbDocumenti.Enter
		tabPreferenze.SelectedTab = tabDocumenti
	End Sub

	Private Sub gbMerci_Enter(sender As Object, e As EventArgs) Handles gbMerci.Enter
		tabPreferenze.SelectedTab = tabMerci
	End Sub

	Private Sub gbModelli_Enter(sender As Object, e As EventArgs) Handles gbModelli.Enter
		tabPreferenze.SelectedTab = tabModelli
	End Sub

	Private Sub gbSdi_Enter(sender As Object, e As EventArgs) Handles gbSdi.Enter
		tabPreferenze.SelectedTab = tabSdi
	End Sub

End Class
End Namespace
