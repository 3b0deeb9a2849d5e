' Edits a magazzino record through six text editors bound to the data source, and locks them
' whenever AllowEdit is off. ValidateData accepts the data only when the name is filled in.
Imports Lanterex.Data
Imports Janus.Windows.GridEX
Imports Lanterex.Licensing
Imports Lanterex.Forms

Namespace Forms.DataControls
Public Class MagazzinoDataControl

    Inherits DataControl

    ''' <summary>
    ''' Binds each editor's Text to the matching field of the new source, and only then runs the
    ''' base handling.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()
        AddBinding(Me.editNome, "Text", "Nome")
        AddBinding(Me.editIndirizzo, "Text", "Indirizzo")
        AddBinding(Me.editLocalità, "Text", "Località")
        AddBinding(Me.editCap, "Text", "Cap")
        AddBinding(Me.editProv, "Text", "Provincia")
        AddBinding(Me.editNote, "Text", "Note")
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        Me.editNote.ReadOnly = Not Me.AllowEdit
        Me.editProv.ReadOnly = Not Me.AllowEdit
        Me.editNome.ReadOnly = Not Me.AllowEdit
        Me.editLocalità.ReadOnly = Not Me.AllowEdit
        Me.editIndirizzo.ReadOnly = Not Me.AllowEdit
        Me.editCap.ReadOnly = Not Me.AllowEdit
    End Sub

    ''' <summary>
    ''' Inherits the panel background when shown on a tab, and otherwise falls back to the group-box
    ''' fill.
    ''' </summary>
    Protected Overrides Sub OnUseTabBackgroundChanged()
        If Me.UseTabBackground Then
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
        Else
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlGroupBoxFill
        End If
    End Sub

    Friend Overrides Function ValidateData() As Boolean
        If Me.editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare il nome del magazzino.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Switches to the first tab so the name editor is shown before it takes focus.
            Me.tabMagazzini.SelectedIndex = 0
            Me.editNome.Focus()
            Return False
        End If
        Return True
    End Function


End Class
End Namespace
