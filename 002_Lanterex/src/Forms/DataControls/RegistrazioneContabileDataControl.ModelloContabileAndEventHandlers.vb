' Builds and maintains the rows of an accounting registration from the header combos, the selected
' registry entry and an accounting template (modello), and keeps the IVA tab, protocol,
' registration number and document references in step with them. Leaving cboModello runs
' SetModello, which adds one detail row per template line through SetRigheModello. SetRigheModello
' hands customer and supplier lines to SetContoPartitario, which fills them from the registry card
' and binds partita and scadenza. SetModello then rewrites references and assigns the header
' combos, whose change handlers swap the registry list and the IVA tab visibility. The Tag values
' of editNumDoc_Numero and cboDataDocumento are set on focus and compared on leave, so references
' are rewritten only after one of them changed. ValidateRighe checks each detail row's Conto
' against the company table that matches its TipoConto.
Imports Lanterex.Data
Imports Lanterex.Enums
Imports Lanterex.Tools
Imports Janus.Windows.CalendarCombo
Imports Janus.Windows.GridEX
Imports Lanterex.Forms.DataForms

Namespace Forms.DataControls
Partial Public Class RegistrazioneContabileDataControl
    Inherits DataControl

#Region "Enums"

    ''' <summary>
    ''' Calcola is -1, the value CInt(True) gives in VB, and NonCalcola is 0, so the members line up
    ''' with a Boolean converted to Integer.
    ''' </summary>
    Public Enum CalcolaImposta
        Calcola = -1
        NonCalcola = 0
    End Enum

#End Region

#Region "Members"
#End Region


    ''' <summary>
    ''' Pushes a newly chosen registry entry into the existing detail rows: customer rows get its
    ''' ContoEsteso, Conto and RagioneSociale with section Dare, supplier rows the same fields with
    ''' section Avere, and rows of any other account type are left alone. For a grid holding one
    ''' Cliente row and one Azienda row, only the Cliente row is rewritten and the bindings run
    ''' once.
    ''' </summary>
    Private Sub ModificaContoAnagrafica(ByVal datoAnagrafico As DataRowView)

        ' With an empty grid the DataSource is never enumerated and nothing is bound.
        If HasRows(DirectCast(Me.Dettagli.GridEX, GridEX)) Then
            For Each rigaDettaglio As DataRowView In DirectCast(Dettagli.GridEX.DataSource, DataView)

                ' Rows with a null TipoConto are skipped entirely, so none of the enum comparisons
                ' below is made on a DBNull value.
                If Not rigaDettaglio.Item("TipoConto") Is DBNull.Value Then
                    If rigaDettaglio.Item("TipoConto") = PianoDeiConti.TipoConto.Cliente Then
                        ' BeginEdit and EndEdit group the field writes into a single edit of the
                        ' row.
                        rigaDettaglio.BeginEdit()
                        rigaDettaglio.Item("CodiceConto") = datoAnagrafico("ContoEsteso")
                        rigaDettaglio.Item("Conto") = datoAnagrafico("Conto")
                        rigaDettaglio.Item("NomeConto") = datoAnagrafico("RagioneSociale")
                        rigaDettaglio.Item("SezioneConto") = CInt(PianoDeiConti.Sezione.Dare)

                        ' Only the customer branch calls SetRiferimento, and it does so before
                        ' EndEdit so the reference is written inside the same edit as the account
                        ' fields.
                        Me.SetRiferimento(rigaDettaglio)

                        rigaDettaglio.EndEdit()
                    ElseIf rigaDettaglio.Item("TipoConto") = PianoDeiConti.TipoConto.Fornitore Then
                        rigaDettaglio.BeginEdit()
                        rigaDettaglio.Item("CodiceConto") = datoAnagrafico("ContoEsteso")
                        rigaDettaglio.Item("Conto") = datoAnagrafico("Conto")
                        rigaDettaglio.Item("NomeConto") = datoAnagrafico("RagioneSociale")
                        rigaDettaglio.Item("SezioneConto") = CInt(PianoDeiConti.Sezione.Avere)
                        rigaDettaglio.EndEdit()
                    End If

                    ' OTTIMO BENE: a questo punto dobbiamo aggiornare(cancellare/creare) il piano dei conti!
                    If (rigaDettaglio.Item("TipoConto") = PianoDeiConti.TipoConto.Cliente OrElse rigaDettaglio.Item("TipoConto") = PianoDeiConti.TipoConto.Fornitore) AndAlso Not datoAnagrafico("Contoesteso") Is DBNull.Value Then
                        ' This runs only for the rewritten customer and supplier rows. The
                        ' scadenza uses the row's own CodiceConto.
                        Me.BindingPartita(CStr(datoAnagrafico("Contoesteso")))
                        ' The row's CodiceConto was set just above to the registry's ContoEsteso,
                        ' so both bindings receive the same account. They run once per matching
                        ' row, so two customer rows bind partita and scadenza twice.
                        Me.BindingScadenza(CStr(rigaDettaglio("CodiceConto")), CType(rigaDettaglio("tipoconto"), PianoDeiConti.TipoConto), "")
                    End If
                End If

            Next
        End If


    End Sub

    ''' <summary>
    ''' Copies the selected IVA register into every IVA row, refreshes the IVA tab visibility and,
    ''' for an opening register, asks the feature for the next protocol within the calendar year of
    ''' the registration date.
    ''' </summary>
    Friend Sub cboRegistroIva_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Without edit rights nothing runs, not even the tab visibility refresh.
        If Not Me.AllowEdit Then Exit Sub
        ' Modifichiamo su tutte le righe State, presenti nella griglia, il valore dell'IVA

        If HasRows(DirectCast(Me.IVA.GridEX, GridEX)) AndAlso Not Me.cboRegistroIva.SelectedValue Is Nothing Then
            ' Every IVA row gets the same register id; the null check above keeps a cleared combo
            ' from writing Nothing into the rows.
            For Each rigaIVA As DataRowView In DirectCast(Me.IVA.GridEX.DataSource, DataView)
                rigaIVA.BeginEdit()
                rigaIVA("IdRegistroIVA") = Me.cboRegistroIva.SelectedValue
                rigaIVA.EndEdit()
            Next
        End If

        ' ShowTabIVA
        ShowTabIVA()

        ' Impostiamo il progressivo per la registrazione di apertura
        Dim regIva As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.RegistriIva)
        ' DataView.Find searches the sort key, so Sort must be set to Id before Find or the call
        ' fails.
        regIva.Sort = "Id"
        Dim idx As Integer = regIva.Find(Me.cboRegistroIva.SelectedValue)
        ' -1 means the selected id is not among the registers, and the protocol is left unchanged.
        If idx <> -1 Then
            If regIva(idx).Item("Tipo") = RegistriIVA.Registro.Apertura Then
                ' For a registration dated in year Y the bounds passed are the texts "01/01/Y" and
                ' "12/31/Y", written month first, together with the register id.
                Me.editProtocollo.Value = CType(Me.Feature, Lanterex.Features.RegistrazioniContabili).GetNextProtocollo("01/01/" & Me.cboData.BindableValue.Year, "12/31/" & Me.cboData.BindableValue.Year, Me.cboRegistroIva.SelectedValue)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each registration type points cboAnagrafica at its own list: Vendita at customers,
    ''' ChiusuraGestione at all registries, Acquisto at suppliers. Other types change neither the
    ''' list nor the protocol field.
    ''' </summary>
    Private Sub cboTipoRegistrazione_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoRegistrazione.SelectedValueChanged
        ' A null type leaves the combos as they are and skips ShowTabIVA.
        If Not Me.cboTipoRegistrazione.SelectedValue Is DBNull.Value Then
            Select Case CInt(Me.cboTipoRegistrazione.SelectedValue)
                Case RegistrazioniContabili.Tipo.Vendita
                    ' The first time the combo gets a whole Feature; after that only its inner
                    ' combo's DataSource is swapped, so the Feature keeps the one set first.
                    If Me.cboAnagrafica.Feature Is Nothing Then
                        Me.cboAnagrafica.Feature = Me.Feature.Features(Features.ExtendedList.ListinoClienti)
                    Else
                        Me.cboAnagrafica.cboAnagrafica.DataSource = Me.Feature.Features(Features.ExtendedList.ListinoClienti).DataSource
                    End If
                    ' The protocol can be typed only for sales; the other two types make it
                    ' read-only.
                    Me.editProtocollo.ReadOnly = False
                Case RegistrazioniContabili.Tipo.ChiusuraGestione
                    If Me.cboAnagrafica.Feature Is Nothing Then
                        Me.cboAnagrafica.Feature = Me.Feature.Features(Features.ExtendedList.ListinoAnagrafiche)
                    Else
                        Me.cboAnagrafica.cboAnagrafica.DataSource = Me.Feature.Features(Features.ExtendedList.ListinoAnagrafiche).DataSource
                    End If
                    Me.editProtocollo.ReadOnly = True
                Case RegistrazioniContabili.Tipo.Acquisto
                    If Me.cboAnagrafica.Feature Is Nothing Then
                        Me.cboAnagrafica.Feature = Me.Feature.Features(Features.ExtendedList.ListinoFornitori)
                    Else
                        Me.cboAnagrafica.cboAnagrafica.DataSource = Me.Feature.Features(Features.ExtendedList.ListinoFornitori).DataSource
                    End If
                    Me.editProtocollo.ReadOnly = True
            End Select
            Me.ShowTabIVA()
        End If
    End Sub

    ''' <summary>
    ''' Vendita and Acquisto always show the IVA tab and group box; every other type shows them only
    ''' while an IVA register is selected. A null type leaves the visibility as it was.
    ''' </summary>
    Private Sub ShowTabIVA()
        If Not Me.cboTipoRegistrazione.SelectedValue Is DBNull.Value Then
            If Me.cboTipoRegistrazione.SelectedValue = RegistrazioniContabili.Tipo.Vendita Or Me.cboTipoRegistrazione.SelectedValue = RegistrazioniContabili.Tipo.Acquisto Then
                Me.tabIVA.TabVisible = True
                Me.gbIVA.Visible = True
            Else

                ' A ChiusuraGestione registration with no register selected hides both the tab and
                ' the group box.
                If Me.cboRegistroIva.SelectedValue Is DBNull.Value Or Me.cboRegistroIva.SelectedValue Is Nothing Then
                    Me.tabIVA.TabVisible = False
                    Me.gbIVA.Visible = False
                Else
                    Me.tabIVA.TabVisible = True
                    Me.gbIVA.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The totals and the IVA totals are recomputed after the base class has switched to the new
    ''' row.
    ''' </summary>
    Protected Overrides Sub CurrentRowChanged(ByVal row As DataRowView)
        MyBase.CurrentRowChanged(row)
        Me.Compute()
        Me.ComputeIVA()
    End Sub

    ''' <summary>
    ''' Applies a template row: its detail lines are added through the relation to
    ''' ModelliContabiliDettagli, with the template's AzionePartita deciding whether a new partita
    ''' is opened.
    ''' </summary>
    Private Sub SetModello(ByVal parent As DataRowView)
        Dim child As String = "FK_ModelliContabili_ModelliContabiliDettagli"
        ' Creiamo i dettagli del modello
        SetRigheModello(parent.CreateChildView(child), parent.Item("AzionePartita"))

        ' Ricalcolo il riferimento
        Me.UpdateRiferimenti(Nothing, Nothing)

        ' Modificare i campi del padre
        Me.cboRegistroIva.SelectedValue = parent.Item("IdRegistroIVA")
        Me.cboSegnoIVA.SelectedValue = parent.Item("SegnoIVA")
        Me.cboTipoOperazione.SelectedValue = parent.Item("TipoOperazione")
        ' cboTipoRegistrazione is assigned last; its SelectedValueChanged handler runs when the
        ' value changes and then finds the register and sign already set when it calls ShowTabIVA.
        Me.cboTipoRegistrazione.SelectedValue = parent.Item("TipoRegistrazione")
    End Sub

    ''' <summary>
    ''' Fills a new customer or supplier detail row from the first card of the selected registry.
    ''' When the card has a ContoEsteso, partita and scadenza are bound to it first; with
    ''' AzionePartita Nuova the row also gets a new partita number for the registration year.
    ''' </summary>
    Private Sub SetContoPartitario(ByVal TipoConto As PianoDeiConti.TipoConto, ByVal row As DataRowView, ByVal AzionePartita As ModelliContabili.AzionePartita)

        ' Qui dobbiamo andare a caricare l'anagrafica impostata poi aggiungere il piano dei conti del clienti
        ' e/o creare la partita
        Dim rowAna As DataRowView = Nothing

        ' Without a selected registry the row keeps no account fields; the caller still sets its
        ' TipoConto, causale and amount.
        If Not Me.cboAnagrafica.BindableValue Is DBNull.Value Then
            rowAna = Me.cboAnagrafica.CurrentRow
            If Not rowAna Is Nothing Then
                Dim ViewAnagrafica As DataView = Nothing

                If TipoConto = PianoDeiConti.TipoConto.Cliente Then
                    ' Qui abbiamo a che fare con un cliente
                    ViewAnagrafica = rowAna.CreateChildView("FK_Anagrafiche_SchedeClienti")
                ElseIf TipoConto = PianoDeiConti.TipoConto.Fornitore Then
                    ' Qui abbiamo a che fare con un fornitore
                    ViewAnagrafica = rowAna.CreateChildView("FK_Anagrafiche_SchedeFornitori")
                End If

                ' Only the first child card is used; a registry with no card for this type leaves
                ' the row's account fields empty.
                If ViewAnagrafica.Count > 0 Then
                    ' Cerchiamo come prima cosa se il piano dei conti è gia stato assegnato
                    If Not ViewAnagrafica(0)("ContoEsteso") Is DBNull.Value Then
                        ' Scheda trovata
                        ' Impostiamo la partita
                        Me.BindingPartita(CStr(ViewAnagrafica(0)("ContoEsteso")))
                        Me.BindingScadenza(CStr(ViewAnagrafica(0)("ContoEsteso")), TipoConto, "")
                    End If

                    ' The account fields are copied even when ContoEsteso is null, in which case
                    ' no partita or scadenza was bound.
                    row.Item("CodiceConto") = ViewAnagrafica(0).Item("ContoEsteso")
                    row.Item("Conto") = ViewAnagrafica(0).Item("Conto")
                    row.Item("NomeConto") = ViewAnagrafica(0).Item("RagioneSociale")
                    If TipoConto = PianoDeiConti.TipoConto.Cliente Then
                        row.Item("SezioneConto") = PianoDeiConti.Sezione.Dare

                    ElseIf TipoConto = PianoDeiConti.TipoConto.Fornitore Then
                        row.Item("SezioneConto") = PianoDeiConti.Sezione.Avere
                    End If

                    ' Andiamo a modificare/pippo la partita
                    If AzionePartita = ModelliContabili.AzionePartita.Nuova Then
                        ' The partita number and year both come from the registration date's year,
                        ' so a registration dated in year Y opens partita N of year Y.
                        row.Item("PartitaNumero") = GenericTools.GetNextPartita(CType(Me.cboData.BindableValue, Date).Year)
                        row.Item("PartitaAnno") = CType(Me.cboData.BindableValue, Date).Year
                    End If
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds one detail row per template line to the DataView bound to the details grid. Customer
    ''' and supplier lines take their account from the registry; all others copy account, name and
    ''' section from the template.
    ''' </summary>
    Private Sub SetRigheModello(ByVal DettagliModello As DataView, ByVal AzionePartita As Int16)

        Dim ViewDettaglio As DataView = Me.Dettagli.GridEX.DataSource
        Dim rowAdd As DataRowView

        For Each RowModello As DataRowView In DettagliModello

            rowAdd = ViewDettaglio.AddNew
            ' The row stays in edit until EndEdit below, so all its fields are committed together.
            rowAdd.BeginEdit()

            Select Case CInt(RowModello("TipoConto").ToString)
                Case PianoDeiConti.TipoConto.Cliente, PianoDeiConti.TipoConto.Fornitore
                    ' TipoAnagrafica is overwritten on each customer or supplier line, so after
                    ' the loop it holds the type of the last such line.
                    TipoAnagrafica = RowModello.Item("TipoConto")
                    SetContoPartitario(RowModello.Item("TipoConto"), rowAdd, AzionePartita)

                Case Else
                    rowAdd.Item("Conto") = RowModello.Item("Conto")
                    rowAdd.Item("CodiceConto") = RowModello.Item("ContoEsteso")
                    rowAdd.Item("NomeConto") = RowModello.Item("NomeConto")
                    rowAdd.Item("SezioneConto") = RowModello.Item("SezioneConto")

            End Select


            rowAdd.Item("IdCausaleContabile") = RowModello.Item("IdCausaleContabile")
            rowAdd.Item("TipoConto") = RowModello.Item("TipoConto")

            ' The amount goes to Dare or Avere by the template's Segno: a line with Segno Avere
            ' and Importo 100 gets Avere 100 and an empty Dare. Any other Segno leaves both
            ' columns empty.
            If RowModello.Item("Segno") = ModelliContabili.Segno.Dare Then
                rowAdd.Item("Dare") = RowModello.Item("Importo")
            ElseIf RowModello.Item("Segno") = ModelliContabili.Segno.Avere Then
                rowAdd.Item("Avere") = RowModello.Item("Importo")
            End If
            rowAdd.EndEdit()

        Next

    End Sub

    ''' <summary>
    ''' Applies the template picked in cboModello when the combo loses focus, provided the text
    ''' matches an item in the list.
    ''' </summary>
    Friend Sub cboModello_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Text not in the list, empty text or no value ends the handler without touching the grid.
        If Not Me.cboModello.NotInList AndAlso cboModello.Text <> "" AndAlso Not Me.cboModello.Value Is Nothing Then
            Dim RowModello As DataRowView = Me.cboModello.CurrentRow
            If Not RowModello Is Nothing Then
                ' Eliminaimo l'handler alla ricerca della funzionalitâ 
                RemoveHandler cboModello.Leave, AddressOf Me.cboModello_Leave

                ' Se idanagrafica Ã¨ null ed il tipo registrazione di nuova partita
                ' la registrazione non puÃ² essere caricata
                If RowModello.Item("TipoRegistrazione") <> RegistrazioniContabili.Tipo.ChiusuraGestione Then
                    ' Every type other than ChiusuraGestione needs a selected registry. Without
                    ' one the combo is cleared, so the text check below fails and no template is
                    ' applied.
                    If Me.cboAnagrafica.BindableValue Is DBNull.Value Then
                        Beep()
                        ' Resettiamo la Combo
                        cboModello.Text = ""
                        Me.cboModello.Value = Nothing
                    End If
                End If

                If cboModello.Text <> "" Then
                    ' Se ci sono righe di dettaglio in griglia chiediamo se cancellarle!!
                    If HasRows(DirectCast(Me.Dettagli.GridEX, GridEX)) Then
                        ' Answering No keeps the existing rows and does not apply the template,
                        ' while the combo keeps the selected template.
                        If MessageBox.Show("ATTENZIONE: la modifica del modello cancellerà tutte le righe di dettaglio presenti. Continuare?", _
                                           "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            ' Selezioniamo tutte le righe
                            For i As Integer = 0 To Dettagli.GridEX.RowCount - 1
                                ' All rows are selected by position so that a single Delete call
                                ' removes every detail row before the template adds new ones.
                                Dettagli.GridEX.SelectedItems.Add(i)
                            Next
                            ' elimiamo le righe selezionate
                            Dettagli.GridEX.Delete()

                            ' Passiamo al modo di creare la registrazione
                            SetModello(RowModello)
                        End If
                    Else
                        ' An empty grid takes the template at once, with no question.
                        SetModello(RowModello)
                    End If

                End If

                ' Riaggancio l'evento di ricerca funzionalita'
                AddHandler cboModello.Leave, AddressOf Me.cboModello_Leave

            End If

        End If
    End Sub

    ''' <summary>
    ''' Sizes the group box of the newly shown tab to the tab's area, brings it to the front, and
    ''' recomputes totals when the details or IVA tab opens.
    ''' </summary>
    Private Sub tabRegistrazione_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles TabRegistrazione.SelectedTabChanged
        ' Settiamo la dimensione del groupbox

        Dim nomeTab As String = e.Page.Key
        Select Case nomeTab
            Case Me.tabGenerale.Key
                Me.SuspendLayout()
                ' Width minus 1 and height minus top minus 1: a tab 600 wide and 400 high with top
                ' 20 gives a 599 by 379 box. SuspendLayout and ResumeLayout wrap the resize and
                ' the z-order change.
                Me.gbGenerale.Size = New Size(Me.tabGenerale.Width - 1, Me.tabGenerale.Height - Me.tabGenerale.Top - 1)
                Me.gbGenerale.BringToFront()
                Me.ResumeLayout()

            Case Me.tabDettagli.Key
                Me.SuspendLayout()
                Me.gbDettagli.Size = New Size(Me.tabDettagli.Width - 1, Me.tabDettagli.Height - Me.tabDettagli.Top - 1)
                Me.gbDettagli.BringToFront()
                Me.ResumeLayout()


            Case Me.tabIVA.Key
                Me.SuspendLayout()
                Me.gbIVA.Size = New Size(Me.tabIVA.Width - 1, Me.tabIVA.Height - Me.tabIVA.Top - 1)
                Me.gbIVA.BringToFront()
                Me.ResumeLayout()

            Case Me.tabNote.Key
                Me.SuspendLayout()
                Me.gbNote.Size = New Size(Me.tabNote.Width - 1, Me.tabNote.Height - Me.tabNote.Top - 1)
                Me.gbNote.BringToFront()
                Me.ResumeLayout()

            Case Else
                ' For any other page the tab control itself is brought to the front when the
                ' previous page was one of the four known ones.
                If (Not e.PreviousPage Is Nothing AndAlso e.PreviousPage.Key = Me.tabGenerale.Key) OrElse _
                  (e.PreviousPage.Key = Me.tabDettagli.Key OrElse _
                  e.PreviousPage.Key = Me.tabIVA.Key OrElse _
                  e.PreviousPage.Key = Me.tabNote.Key) Then

                    Me.SuspendLayout()
                    Me.TabRegistrazione.BringToFront()
                    Me.ResumeLayout()

                End If
        End Select

        ' Totals are recomputed only for the details and IVA tabs, after the layout change.
        If e.Page.Key = Me.tabDettagli.Key Then
            Me.Compute()
        ElseIf e.Page.Key = Me.tabIVA.Key Then
            Me.ComputeIVA()
        End If

    End Sub

    ''' <summary>
    ''' On resize only the current tab's group box is resized, and the width margin is 8, so a
    ''' 600-wide tab now gives a 592-wide box. With no tab selected nothing changes.
    ''' </summary>
    Private Sub tabRegistrazione_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabRegistrazione.SizeChanged
        If Not Me.TabRegistrazione.SelectedTab Is Nothing Then
            Dim nomeTab As String = Me.TabRegistrazione.SelectedTab.Key


            Select Case nomeTab
                Case Me.tabGenerale.Key
                    Me.gbGenerale.Size = New Size(Me.tabGenerale.Width - 8, Me.tabGenerale.Height - Me.tabGenerale.Top - 1)

                Case Me.tabDettagli.Key
                    Me.gbDettagli.Size = New Size(Me.tabDettagli.Width - 8, Me.tabDettagli.Height - Me.tabDettagli.Top - 1)

                Case Me.tabIVA.Key
                    Me.gbIVA.Size = New Size(Me.tabIVA.Width - 8, Me.tabIVA.Height - Me.tabIVA.Top - 1)

                Case Me.tabNote.Key
                    Me.gbNote.Size = New Size(Me.tabNote.Width - 8, Me.tabNote.Height - Me.tabNote.Top - 1)

            End Select

        End If

    End Sub


    ''' <summary>
    ''' Asks the feature for the next registration number for the new date. It runs only inside a
    ''' visible RegistrazioneContabileDataForm with edit rights and while IgnoreDataSourceChanges is
    ''' off, so changes made while the form is hidden or read-only keep the stored number.
    ''' </summary>
    Private Sub cboData_BindableValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboData.BindableValueChanged
        ' Ricalcoliamo il numero Interno
        If Not Me.ParentForm Is Nothing AndAlso TypeOf (Me.ParentForm) Is RegistrazioneContabileDataForm AndAlso Me.ParentForm.Visible AndAlso Me.AllowEdit AndAlso Not IgnoreDataSourceChanges Then
            ' A cleared date keeps the current registration number.
            If Not Me.cboData.BindableValue Is DBNull.Value Then
                ' Controlliamo se il numero registrazione è nel range previsto
                ' Altrimenti lo impostiamo all'ultimo che ci ovrebbe teoricamente stare
                Me.editNumeroRegistrazione.Value = CType(Me.Feature, Lanterex.Features.RegistrazioniContabili).GetNextNumeroRegistrazione(Me.cboData.BindableValue)
            End If
        End If
    End Sub

#Region "New Data Management"
    ''' <summary>
    ''' Checks that each detail row's Conto exists in the company table for its TipoConto: Conti for
    ''' Azienda and PianoDeiConti, SchedeClienti for Cliente, SchedeFornitori for Fornitore. Rows
    ''' with a null or other type pass. The loop does not stop at the first error, so every failing
    ''' row gets its RowError.
    ''' </summary>
    Private Function ValidateRighe() As Boolean

        Dim valid As Boolean = True

        If Not Me.Dettagli.DataSource Is Nothing Then
            Dim dv As DataView = DirectCast(Me.Dettagli.DataSource, DataView)
            For Each drv As DataRowView In dv
                If Not drv.Item("TipoConto") Is DBNull.Value Then
                    Dim TipoConto As PianoDeiConti.TipoConto = CType(drv.Item("TipoConto"), PianoDeiConti.TipoConto)
                    ' Single quotes are doubled because the value is placed inside a quoted
                    ' DataTable.Select filter; O'1 becomes O''1.
                    Dim Conto As String = drv.Item("Conto").ToString.Replace("'", "''")
                    If TipoConto = PianoDeiConti.TipoConto.Azienda OrElse TipoConto = PianoDeiConti.TipoConto.PianoDeiConti Then
                        If GenericTools.DataProvider.CompanyDataSet.Conti.Select("Conto = '" & Conto & "'").Length = 0 Then
                            drv.Row.RowError = "Il Tipo Conto impostato non combacia col numero di conto indicato nella colonna Conto."
                            valid = False
                        End If
                    ElseIf TipoConto = PianoDeiConti.TipoConto.Cliente Then
                        If GenericTools.DataProvider.CompanyDataSet.SchedeClienti.Select("Conto = '" & Conto & "'").Length = 0 Then
                            drv.Row.RowError = "Il Tipo Conto impostato non combacia col numero di conto indicato nella colonna Conto."
                            valid = False
                        End If
                    ElseIf TipoConto = PianoDeiConti.TipoConto.Fornitore Then
                        If GenericTools.DataProvider.CompanyDataSet.SchedeFornitori.Select("Conto = '" & Conto & "'").Length = 0 Then
                            drv.Row.RowError = "Il Tipo Conto impostato non combacia col numero di conto indicato nella colonna Conto."
                            valid = False
                        End If
                    End If
                End If
            Next
        End If

        ' On failure the user hears a beep and is taken to the details tab with the grid focused,
        ' so the marked rows are in view.
        If Not valid Then
            Beep()
            Me.TabRegistrazione.SelectedIndex = Me.tabDettagli.Index
            Me.Dettagli.Focus()
        End If

        Return valid

    End Function
#End Region

    ''' <summary>
    ''' Up and Down typed in the causale combo move the details grid's current row, so the rows can
    ''' be walked while focus stays in the combo.
    ''' </summary>
    Private Sub GridEx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCausaleContabile.KeyDown
        If e.KeyCode = Keys.Down Then
            Me.Dettagli.GridEX.MoveNext()
        ElseIf e.KeyCode = Keys.Up Then
            Me.Dettagli.GridEX.MovePrevious()
        End If
    End Sub

    ''' <summary>
    ''' The same arrow-key handling for the IVA causale combo, moving the IVA grid.
    ''' </summary>
    Private Sub GridExIva_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCausaleIVA.KeyDown
        If e.KeyCode = Keys.Down Then
            Me.IVA.GridEX.MoveNext()
        ElseIf e.KeyCode = Keys.Up Then
            Me.IVA.GridEX.MovePrevious()
        End If
    End Sub

    ''' <summary>
    ''' Viene impostato il tag con il corrente valore di NumDoc_Numero e di DataDocumento,
    ''' usato all'update per il controllo
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub editNumDoc_Numero_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles editNumDoc_Numero.GotFocus, cboDataDocumento.GotFocus
        ' The values at focus time are the baselines that UpdateRiferimenti compares against on
        ' Leave.
        editNumDoc_Numero.Tag = Me.editNumDoc_Numero.Value
        ' Both controls share this handler, so focusing either one resets the baselines of both
        ' the number and the date.
        cboDataDocumento.Tag = Me.cboDataDocumento.Value
    End Sub

    ''' <summary>
    ''' Update rif delle righe di dettagli in caso di variazioni campi comuni a tutte le righe.
    ''' Eseguito al cambio riga sui controlli sopra citati, nonchÃ¨ sulle eventuali righe di dettaglio aggiunte/eliminate/modificate
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' La select mirata alle righe di dettagliBindings con tag non uguale Ã¨ mille volte piu veloce che passare riga per riga tutta la table
    ''' </remarks>
    Private Sub UpdateRiferimenti(sender As System.Object, e As System.EventArgs) Handles cboDataDocumento.Leave, editNumDoc_Numero.Leave

        ' References are rewritten only inside a DataForm with a bound grid, and only when the
        ' document number or date changed since it got focus.
        If TypeOf (Me.ParentForm) Is DataForm AndAlso Not Me.Dettagli.GridEX.DataSource Is Nothing Then
            ' The number is compared with <> on the stored objects; the date uses Object.Equals,
            ' so a change between a value and Nothing also counts. Tag 10 and Value 11 rewrite the
            ' reference of every detail row, not only the changed ones.
            If Me.editNumDoc_Numero.Value <> Me.editNumDoc_Numero.Tag OrElse Not Object.Equals(Me.cboDataDocumento.Value, Me.cboDataDocumento.Tag) Then
                ' Qualcosa Ã¨ stata cambiata, riporto tutto
                For Each drv As DataRowView In DirectCast(Me.Dettagli.GridEX.DataSource, DataView)
                    Me.SetRiferimento(drv)
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Filters the cboEmissione list by the current detail row's TipoConto and Conto; when either
    ''' is null the filter is left unchanged.
    ''' </summary>
    Private Sub BindingEmissione()
        Dim tipoConto As Object = Me.Dettagli.GridEX.GetValue("TipoConto")
        Dim conto As Object = Me.Dettagli.GridEX.GetValue("Conto")

        If tipoConto IsNot DBNull.Value AndAlso conto IsNot DBNull.Value Then
            Dim regTipo As RegistrazioniContabili.Tipo

            ' dataKey = 0: non ci sono riferimenti per l'emissione in tabelle di join
            ' accorpolo perciÃ¨ ventite e corrispettivi in un unica struttura

            Dim dataKey As DataProvider.DataKeys
            ' Customer rows filter on Acquisto and supplier rows on Vendita, both resolving the
            ' registry through the Listini key. Every other account type keeps dataKey at its
            ' default of zero and filters on Acquisto.
            If tipoConto = PianoDeiConti.TipoConto.Cliente Then
                ' dobbiamo impostare i dati creando il riferimento alla riga appena caricata perchÃ© ci andrÃ  ad influire
                dataKey = DataProvider.DataKeys.Listini
                regTipo = RegistrazioniContabili.Tipo.Acquisto
            ElseIf tipoConto = PianoDeiConti.TipoConto.Fornitore Then
                ' dobbiamo impostare i dati creando il riferimento alla riga appena caricata perchÃ© ci andrÃ  ad influire
                dataKey = DataProvider.DataKeys.Listini
                regTipo = RegistrazioniContabili.Tipo.Vendita
            Else
                ' in questa casistica (amministrative o a contabilitÃ  semplificata) Ã¨ possibile far scegliere tutti i tipi di documenti
                regTipo = RegistrazioniContabili.Tipo.Acquisto
            End If

            Dim filtro As New System.Text.StringBuilder
            filtro.Append(String.Format("TipoRegistrazione = {0}", CInt(regTipo)))

            ' A nonzero dataKey counts as True. If GetIdAnagrafica returns 0, no registry clause
            ' is added and only the type filter applies; for a supplier with id 42 the filter also
            ' requires IdAnagrafica = 42.
            If dataKey Then
                Dim idAnag As Integer = GetIdAnagrafica(dataKey, CType(conto, String))
                If idAnag Then
                    filtro.Append(String.Format(" AND IdAnagrafica = {0}", idAnag))
                End If
            Else
                ' Both bounds use the same #MM/dd/yyyy# date literal expected by DataView filters,
                ' so only documents of the registration date with no registry match.
                filtro.Append(String.Format(" AND Data >= #{0}# AND Data <= #{0}#", Me.cboData.Value.ToString("MM/dd/yyyy")))
                filtro.Append(" AND IdAnagrafica IS NULL")
            End If

            ' With no data source on cboEmissione the built filter is dropped.
            If Me.cboEmissione.DataSource IsNot Nothing Then
                DirectCast(Me.cboEmissione.DataSource, DataView).RowFilter = filtro.ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the editor type of the IdEmissione column from one source row; the setting applies to
    ''' the whole column, so the most recent call decides it for every row. Nothing happens if the
    ''' grid has no IdEmissione column.
    ''' </summary>
    Private Sub SetRiferimentoEditMode(ByVal sourceRow As DataRowView)

        ' dovremmo gestire al posto del riferimento su cboMovimentoBancario, sempre col LeftJoin...
        If Me.Dettagli.GridEX.RootTable.Columns.Item("IdEmissione") IsNot Nothing Then
            Dim idCausale As Object = sourceRow("IdCausaleContabile")
            Dim editType As EditType

            If idCausale IsNot DBNull.Value Then
                ' Each preference is tested with its IsNull method before its id is read, since
                ' reading a null column of a typed DataRow throws.
                If ((Not GenericTools.Preferenze.IsIdCausaleIncassoNull) AndAlso idCausale = GenericTools.Preferenze.IdCausaleIncasso) OrElse _
                    ((Not GenericTools.Preferenze.IsIdCausalePagamentoNull) AndAlso idCausale = GenericTools.Preferenze.IdCausalePagamento) Then


                    ' For incasso or pagamento causali, customer and supplier rows get a plain
                    ' drop-down. Other rows, a row with no account type yet among them, get the
                    ' plain drop-down when no registry is selected and the multi-column one
                    ' otherwise. Every other causale, or a null one, uses the multi-column drop-down.
                    If sourceRow("TipoConto") IsNot DBNull.Value AndAlso (sourceRow("TipoConto") = PianoDeiConti.TipoConto.Cliente Or sourceRow("TipoConto") = PianoDeiConti.TipoConto.Fornitore) Then
                        editType = EditType.DropDownList
                    Else
                        If Me.cboAnagrafica.BindableValue Is DBNull.Value Then
                            editType = EditType.DropDownList
                        Else
                            editType = EditType.MultiColumnDropDown
                        End If
                    End If

                Else
                    editType = EditType.MultiColumnDropDown
                End If
            Else
                editType = EditType.MultiColumnDropDown
            End If

            Me.Dettagli.GridEX.RootTable.Columns.Item("IdEmissione").EditType = editType
        End If


    End Sub

End Class
End Namespace
