' Customizes the data form for accounting entries. It names two child data relations and wires
' change handlers on the entry's combo boxes when editing starts inside a DataForm. It detaches
' those handlers again before undoing or saving. The save command first asks for confirmation when
' the feature's year check fails, then commits and closes on a successful update. On closing,
' pending edits in the detail and VAT grids are pushed to their data before the base closing logic
' runs.
Imports Lanterex.Forms.DataControls
Imports Lanterex.Forms.DataForms

Namespace Forms.DataForms
''' <summary>
''' Form utilizzato per l'editing di registrazioni contabili
''' </summary>
Public Class RegistrazioneContabileDataForm

    ''' <summary>
    ''' Stringa identificativa della relazione "Testata-Dettagli"
    ''' </summary>
    Protected Overrides ReadOnly Property ChildRelation1() As String
        Get
            Return "FK_RegistrazioniContabili_RegistrazioniContabiliDettagli"
        End Get
    End Property

    ''' <summary>
    ''' Stringa identificativa della relazione "Testata-Castelletto IVA"
    ''' </summary>
    Protected Overrides ReadOnly Property ChildRelation2() As String
        Get
            Return "FK_RegistrazioniContabili_CastellettoIVA"
        End Get
    End Property

    ''' <summary>
    ''' Inizio editing registrazione
    ''' </summary>
    Protected Overrides Sub StartEdition()
        MyBase.StartEdition()
        Dim mCurrentDataControl As RegistrazioneContabileDataControl = Me.mDataControl
        If mCurrentDataControl IsNot Nothing Then
            If mCurrentDataControl.ParentForm IsNot Nothing Then
                ' Handlers are attached only when the control sits inside a DataForm. Each handler
                ' is removed before being added, so repeated calls of StartEdition leave a single
                ' subscription instead of firing the handler once per call.
                If TypeOf mCurrentDataControl.ParentForm Is DataForm Then
                    'Serve per indicare la necessità di aprire la registrazione contabile
                    RemoveHandler mCurrentDataControl.cboModello.Leave, AddressOf mCurrentDataControl.cboModello_Leave
                    AddHandler mCurrentDataControl.cboModello.Leave, AddressOf mCurrentDataControl.cboModello_Leave

                    'Serve per far scattare il controllo sulla contabilizzazione del
                    'cliente selezionato nella registrazione
                    RemoveHandler mCurrentDataControl.cboRegistroIva.SelectedValueChanged, AddressOf mCurrentDataControl.cboRegistroIva_SelectedValueChanged
                    AddHandler mCurrentDataControl.cboRegistroIva.SelectedValueChanged, AddressOf mCurrentDataControl.cboRegistroIva_SelectedValueChanged

                    ' The value-change event of cboAnagrafica is routed to the handler named
                    ' cboAnagrafica_Leave. That handler therefore runs on every value change, not
                    ' only when focus leaves the combo.
                    RemoveHandler mCurrentDataControl.cboAnagrafica.ValueChanged, AddressOf mCurrentDataControl.cboAnagrafica_Leave
                    AddHandler mCurrentDataControl.cboAnagrafica.ValueChanged, AddressOf mCurrentDataControl.cboAnagrafica_Leave
                End If
            End If
            ' Handler wiring above only applies inside a DataForm, but tab selection and initial
            ' focus happen whenever a data control exists.
            mCurrentDataControl.TabRegistrazione.SelectedTab = mCurrentDataControl.tabGenerale
            mCurrentDataControl.cboTipoRegistrazione.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Refresh dati
    ''' </summary>
    Protected Overrides Sub UndoChanges()
        ' The three handlers are detached before the base undo runs, so any value changes made
        ' while restoring the data do not run them. StartEdition is the only place shown that
        ' attaches them again.
        If Me.mDataControl IsNot Nothing Then
            Dim mDataControl As RegistrazioneContabileDataControl = Me.mDataControl
            RemoveHandler mDataControl.cboModello.Leave, AddressOf mDataControl.cboModello_Leave
            RemoveHandler mDataControl.cboAnagrafica.ValueChanged, AddressOf mDataControl.cboAnagrafica_Leave
            RemoveHandler mDataControl.cboRegistroIva.SelectedValueChanged, AddressOf mDataControl.cboRegistroIva_SelectedValueChanged
        End If
        MyBase.UndoChanges()
    End Sub

    ''' <summary>
    ''' Override delle update (per interrogare il modello di registrazione se attivo)
    ''' </summary>
    Public Overrides Function UpdateChanges(Optional ByVal deleting As Boolean = False) As Boolean
        ' The same handlers are detached before saving, so value changes during the base update do
        ' not run them.
        If Me.mDataControl IsNot Nothing Then
            Dim mDataControl As RegistrazioneContabileDataControl = Me.mDataControl
            RemoveHandler mDataControl.cboModello.Leave, AddressOf mDataControl.cboModello_Leave
            RemoveHandler mDataControl.cboAnagrafica.ValueChanged, AddressOf mDataControl.cboAnagrafica_Leave
            RemoveHandler mDataControl.cboRegistroIva.SelectedValueChanged, AddressOf mDataControl.cboRegistroIva_SelectedValueChanged
        End If
        Return MyBase.UpdateChanges(deleting)
    End Function

    ''' <summary>
    ''' Gestione comandi
    ''' </summary>
    Protected Overrides Sub cmdManager_CommandClick(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs)
        ' Only the save command is handled here; every other command key falls through to the base
        ' handler.
        If e.Command.Key = Me.cmdSave.Key Then
            Dim mRegistrazioniContabiliFeature As Lanterex.Features.RegistrazioniContabili = Me.mFeature
            Dim currentRow As System.Data.DataRowView = Me.mFeature.CurrentRow
            'Controllo la data: se stanno modificando una registrazione contabile
            'relativa ad un anno diverso da quello corrente, devo
            'avvertirli che la registrazione sta cambiando anno contabile
            If Not mRegistrazioniContabiliFeature.MatchAnno(currentRow) Then
                ' The second button, No, is the default, so pressing Enter declines the save.
                If MessageBox.Show( _
                    String.Format("Si sta cercando modificare una Registrazione relativa a un anno già chiuso contabilmente. Salvare comunque la registrazione contabile (sconsigliato)?", CType(Me.mFeature.CurrentRow.Item("Data"), Date).Year.ToString), _
                    "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                    MessageBox.Show("Salvataggio annullato.", "Operazione annullata", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Answering No shows a cancellation notice and leaves without saving, without
                    ' marking the form committed and without closing it.
                    Exit Sub
                End If
            End If
            ' The form is marked committed and closed only when UpdateChanges returns True. On
            ' False it stays open with its data.
            If Me.UpdateChanges Then
                Me.Commited = True
                Me.Close()
            End If
        Else
            MyBase.cmdManager_CommandClick(sender, e)
        End If

    End Sub

    'Override del metodo OnClosing
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        Dim mRegControl As DataControls.RegistrazioneContabileDataControl = Me.mDataControl
        ' Pending edits in the detail and VAT grids are committed to their data before the base
        ' closing logic runs, so values still being edited in a cell are not left out.
        mRegControl.Dettagli.GridEX.UpdateData()
        mRegControl.IVA.GridEX.UpdateData()

        MyBase.OnClosing(e)
    End Sub

End Class
End Namespace
