' Provides a data-entry control for a cheque record. When a data source is attached, it sets up
' the bank drop-down grid and binds each editor to a field of the current row. AllowEdit switches
' all editors between editable and read-only. The amount-in-words text is recomputed from the
' amount through the control's Feature when the amount field loses focus, and again before saving.
Imports Lanterex.Data
Imports Lanterex.Forms.Controls

Namespace Forms.DataControls
Partial Public Class AssegnoDataControl : Inherits DataControl
  Public Sub New()
    ' This call is required by the Windows Form Designer.
    InitializeComponent()

  End Sub

#Region "Variables"
  ''' <summary>
  ''' Holds the control's Feature converted to the cheque feature type, so it can compute the amount
  ''' in words.
  ''' </summary>
  Private featAssegni As Lanterex.Features.Assegni
#End Region


  Protected Overrides Sub OnDataSourceChanged()
    Me.cboBanca.Feature = Feature.Features(Lanterex.Features.ExtendedList.Banche)
    Me.cboBanca.DisplayMember = "Nome"
    With Me.cboBanca.DropDownList
      .RetrieveStructure()
      .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center

      ' Removes the columns that RetrieveStructure generated, so the list shows only the four
      ' columns added below.
      .Columns.Clear()

      Dim col As New Janus.Windows.GridEX.GridEXColumn
      col.Key = "Nome"
      col.Caption = "Nome"
      col.DataMember = "Nome"
      .Columns.Add(col)
      .AutoSizeColumns()

      col = New Janus.Windows.GridEX.GridEXColumn
      col.Key = "ABI"
      col.Caption = "ABI"
      col.DataMember = "ABI"
      .Columns.Add(col)
      .AutoSizeColumns()

      col = New Janus.Windows.GridEX.GridEXColumn
      col.Key = "CAB"
      col.Caption = "CAB"
      col.DataMember = "CAB"
      .Columns.Add(col)
      .AutoSizeColumns()

      col = New Janus.Windows.GridEX.GridEXColumn
      col.Key = "CC"
      col.Caption = "CC"
      col.DataMember = "CC"
      .Columns.Add(col)

      ' Sorts the bank list by name.
      .SortKeys.Add("Nome")

      .AutoSizeColumns()
    End With

    'Intestazione
    AddBinding(Me.cboBanca, "Value", "IdBanca")
    AddBinding(editNome, "Text", "Nome")
    AddBinding(cboDataEmissione, "BindableValue", "DataEmissione")
    AddBinding(Me.cboDataAssegno, "BindableValue", "DataAssegno")
    AddBinding(Me.chkTrasferibile, "BindableValue", "IsNonTrasferibile")
    AddBinding(Me.editFirmatoDa, "Text", "FirmatoDa")
    AddBinding(Me.editImporto, "Value", "Importo")
    AddBinding(Me.editIntestatoA, "Text", "IntestatoA")
    AddBinding(Me.editNumero, "Text", "Numero")
    AddBinding(Me.editImportoLettere, "Text", "ImportoInLettere")
    AddBinding(Me.editLuogo, "Text", "Località")
    AddBinding(Me.cboTipoAssegno, "SelectedValue", "TipoAssegno")


    ' Calls the base only after all bindings are registered, so base handling of the new source
    ' sees the complete set.
    MyBase.OnDataSourceChanged()
  End Sub

  Protected Overrides Sub OnAllowEditChanged()
    editNome.ReadOnly = Not AllowEdit
    Me.cboDataAssegno.ReadOnly = Not AllowEdit
    Me.cboDataEmissione.ReadOnly = Not AllowEdit
    ' The check box is locked through AutoCheck, so clicks cannot toggle it while editing is off.
    Me.chkTrasferibile.AutoCheck = AllowEdit
    Me.editFirmatoDa.ReadOnly = Not AllowEdit
    Me.editNumero.ReadOnly = Not AllowEdit
    Me.editIntestatoA.ReadOnly = Not AllowEdit
    Me.editImporto.ReadOnly = Not AllowEdit
    Me.cboTipoAssegno.ReadOnly = Not AllowEdit
    Me.cboBanca.ReadOnly = Not AllowEdit
    Me.editLuogo.ReadOnly = Not AllowEdit
  End Sub

  Friend Overrides Function ValidateData() As Boolean
    ' Only the name is required; an empty name shows a warning, moves focus back to the field and
    ' blocks the save.
    If editNome.Text = "" Then
      MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)

      editNome.Focus()
      Return False
    Else
      Return True
    End If
  End Function

  Protected Overrides Sub OnUseTabBackgroundChanged()
    If UseTabBackground Then
      gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
    Else
      gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
    End If
  End Sub

  Protected Overrides Sub CurrentRowChanged(ByVal row As System.Data.DataRowView)
    MyBase.CurrentRowChanged(row)

  End Sub

  Private Sub editImporto_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles editImporto.LostFocus
    ' Me.Feature must be an Lanterex.Features.Assegni; this conversion fails for any other feature.
    featAssegni = Me.Feature
    editImportoLettere.Text = featAssegni.SetImportoLettere(editImporto.Value)
  End Sub

  ''' <summary>
  ''' On a save, refreshes the amount in words and then calls UpdateCompany with the Assegni key
  ''' instead of the base method. Only deletion goes to MyBase.UpdateChanges.
  ''' </summary>
  Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
    If Not deleting Then
      featAssegni = Me.Feature
      editImportoLettere.Text = featAssegni.SetImportoLettere(editImporto.Value)

      Lanterex.Tools.GenericTools.UpdateCompany(New DataProvider.DataKeys() {DataProvider.DataKeys.Assegni})
    Else
      MyBase.UpdateChanges(deleting)
    End If
  End Sub

End Class
End Namespace
