' An editing control for one account of a chart of accounts, bound to the current row of its
' feature's view. It overrides hooks for binding the data source, toggling editability,
' validating, saving and undoing. When saved, the stored account code is rebuilt from the row's
' existing code plus the sub-account. Click handlers link or unlink two balance-sheet entries,
' whose ids travel in Tag and are pushed to the row explicitly. A bank is picked through a
' BancheInConti dialog that receives this control; AddBanca copies the chosen bank into the row.
Imports System.ComponentModel
Imports Lanterex.Forms
Imports Lanterex.Tools
Imports Janus.Windows.GridEX

Namespace Forms.DataControls
Public Class ContoDataControl

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Windows Form Designer.
        InitializeComponent()

    End Sub

    Protected Overrides Sub OnDataSourceChanged()
        ' Each editor is bound to a column of the data source; the two CEE ids bind through Tag
        ' rather than Text, so the click handlers must write them back themselves.
        AddBinding(editNome, "Text", "Nome")
        AddBinding(editConto, "Text", "SottoConto")
        AddBinding(cboTipoConto, "SelectedValue", "TipoConto")
        AddBinding(editPositivo, "Text", "NomeCEEPositivo")
        AddBinding(editNegativo, "Text", "NomeCEENegativo")
        AddBinding(editIdCEEPositivo, "Tag", "IdCEEPositivo")
        AddBinding(editIdCEENegativo, "Tag", "IdCEENegativo")
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        ' editConto's state is set again by CurrentRowChanged, which keeps the sub-account
        ' read-only on rows that are not new.
        editConto.ReadOnly = Not AllowEdit
        editNome.ReadOnly = Not AllowEdit
        cboTipoConto.ReadOnly = Not AllowEdit
    End Sub

    Friend Overrides Function ValidateData() As Boolean
        ' Checks run in order; the first failure warns, moves focus to the offending control and
        ' returns False, so later checks never run.
        If editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editNome.Focus()
            Return False
        ElseIf editConto.Text = "" Then
            MessageBox.Show("E' necessario indicare un sottoconto per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editConto.Focus()
            Return False
        ElseIf editConto.Text.Contains(".") Then
            MessageBox.Show("Non è consentito inserire un punto come codice del conto.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editConto.Focus()
            Return False
        ElseIf Me.cboTipoConto.SelectedValue = Enums.PianoDeiConti.TipoConto.Bancario AndAlso Me.Feature.CurrentRow("IdBanca") Is DBNull.Value Then
            MessageBox.Show("E' necessario richiamare una banca con il pulsante apposito.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            btnBanca.Focus()
            Return False
        Else
            If (Me.IsAddNew) Then
                ' Being Static, the view is fetched on the first check of a new row and reused by
                ' every later call on this instance.
                Static dv As Data.DataProvider.ADataView = GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Conti)
                dv.Sort = "Conto"
                ' Find searches the sort key set just above; any index other than -1 means the
                ' composed code already exists.
                If dv.Find(GetConto) <> -1 Then
                    MessageBox.Show("Il conto è già presente nel piano dei conti.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    editConto.Focus()
                    Return False
                End If
            End If
            Return True
        End If
    End Function

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
        End If
    End Sub

    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
        If Not deleting Then
            ' The composed code is stored in the row before the company update, so the update
            ' carries it.
            Me.Feature.CurrentRow("Conto") = GetConto()
            GenericTools.UpdateCompany(Data.DataProvider.DataKeys.Conti)
        End If
    End Sub

    Private Function GetConto() As String
        If Me.Feature.CurrentRow IsNot Nothing Then
            Dim conto As String = Me.Feature.CurrentRow("Conto")
            ' The last five characters of Conto are replaced by the sub-account right-aligned in
            ' five places, e.g. Conto "AB   07" with sub-account "12" gives "AB" & Space(3) & "12"
            ' = "AB   12".
            Return conto.Substring(0, Len(conto) - 5) & (Space(5 - Len(editConto.Text)) & Me.Feature.CurrentRow("SottoConto"))
        Else
            ' With no current row the sub-account alone is padded to five, e.g. "12" becomes "
            ' 12".
            Return editConto.Text.PadLeft(5, " "c)
        End If
    End Function

    Friend Overrides Sub UndoChanges()
        ' A new row that is abandoned is deleted from the feature.
        If Me.IsAddNew Then
            Me.Feature.Delete(Me.Feature.CurrentRow)
        End If
    End Sub

    Protected Overrides Sub CurrentRowChanged(ByVal row As System.Data.DataRowView)
        ' The chart re-sorts the feature's view each time it is shown; Mono then leaves inactive the bindings of an editor
        ' closed meanwhile (its handles gone) and binds them again only on a reset of the list, done here once they are back.
        If editNome.IsHandleCreated AndAlso Not editNome.DataBindings("Text").IsBinding Then Me.Feature.CurrencyManager.Refresh()
        ' The sub-account is editable only while the row is new.
        If Me.IsAddNew Then
            editConto.ReadOnly = False
        Else
            editConto.ReadOnly = True
        End If
        ' The bank button is disabled when the row is already of bank type.
        If row("TipoConto") = Enums.PianoDeiConti.TipoConto.Bancario Then
            btnBanca.Enabled = False
        Else
            btnBanca.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both link buttons; the sender's Name picks which id/text pair the
    ''' BilancioCEE dialog fills.
    ''' </summary>
    Private Sub btnCollegaPositivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollegaPositivo.Click, btnCollegaNegativo.Click
        If AllowEdit Then
            Dim f As New BilancioCEE
            If DirectCast(sender, Janus.Windows.EditControls.UIButton).Name = "btnCollegaPositivo" Then
                f.IdControl = editIdCEEPositivo
                f.TextControl = editPositivo
            Else
                f.IdControl = editIdCEENegativo
                f.TextControl = editNegativo
            End If
            f.ShowDialog()
            ' The id travels in Tag, which raises no change event: it is written to the row here (Mono's
            ' EndCurrentEdit pulls no binding values on saving).
            f.IdControl.DataBindings("Tag").WriteValue()
        End If
    End Sub
    Private Sub btnScollegaPositivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScollegaPositivo.Click, btnScollegaNegativo.Click
        If AllowEdit Then
            If DirectCast(sender, Janus.Windows.EditControls.UIButton).Name = "btnScollegaPositivo" Then
                ' DBNull clears the id column when the Tag is written back below.
                editIdCEEPositivo.Tag = DBNull.Value
                editPositivo.Text = ""
            Else
                editIdCEENegativo.Tag = DBNull.Value
                editNegativo.Text = ""
            End If
            ' Both ids are written, although only one pair was cleared.
            editIdCEEPositivo.DataBindings("Tag").WriteValue() : editIdCEENegativo.DataBindings("Tag").WriteValue()
        End If
    End Sub

    Friend Sub AddBanca(ByVal row As GridEXRow)
        If row IsNot Nothing Then
            Dim sourceRow As DataRowView = row.DataRow
            Dim currRow As DataRowView = Me.Feature.CurrentRow
            ' An edit already open is joined rather than restarted; EndEdit then commits the
            ' bank's name, its Id and the bank type together.
            If Not currRow.IsEdit Then currRow.BeginEdit()
            currRow("Nome") = sourceRow("Nome")
            currRow("IdBanca") = sourceRow("Id")
            currRow("TipoConto") = Lanterex.Enums.PianoDeiConti.TipoConto.Bancario
            currRow.EndEdit()
        End If
    End Sub

    Private Sub btnBanca_Click(sender As System.Object, e As System.EventArgs) Handles btnBanca.Click
        Dim f As New BancheInConti : f.DataControl = Me
        f.SetBinding()
        f.ShowDialog()
    End Sub

    Private Sub cboTipoConto_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboTipoConto.SelectedValueChanged
        ' SelectedValue is checked for DBNull before being compared with the bank type. Switching
        ' to any other type clears the linked bank, so a non-bank account keeps no IdBanca.
        If AllowEdit AndAlso Me.cboTipoConto.SelectedValue IsNot DBNull.Value AndAlso Me.cboTipoConto.SelectedValue <> Enums.PianoDeiConti.TipoConto.Bancario Then
            Dim currRow As DataRowView = Me.Feature.CurrentRow
            If currRow IsNot Nothing AndAlso currRow("IdBanca") IsNot DBNull.Value Then
                If Not currRow.IsEdit Then currRow.BeginEdit()
                currRow("IdBanca") = DBNull.Value
                ' The new type is written into the row inside the same edit that clears IdBanca.
                currRow("TipoConto") = Me.cboTipoConto.SelectedValue
                currRow.EndEdit()
            End If
        End If
    End Sub
End Class
End Namespace
