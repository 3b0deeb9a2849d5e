' Data-entry panel that binds a name field, an amount field and a grid-dropdown combo to the
' "Nome", "Importo" and "IdCausaleIVA" members of its data source. The combo is filled from a
' feature list and bound only when GenericTools.DataProvider exists, while the name and amount are
' always bound. ValidateData requires both a name and a combo selection before the data can go on.
Imports Lanterex.Data

Namespace Forms.DataControls
Public Class SpesaDataControl
    Inherits DataControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub OnDataSourceChanged()
        ' Without a data provider the combo is neither set up nor bound, but the name and amount
        ' bindings below are still added.
        If Lanterex.Tools.GenericTools.DataProvider IsNot Nothing Then
            With Me.cboIVA
                .Feature = Feature.Features(Lanterex.Features.ExtendedList.ElencoIVA)
                .DisplayMember = "Nome"
                With .DropDownList
                    ' The structure read from the source is cleared right after, so the dropdown
                    ' shows only the three columns added below, in this order.
                    .RetrieveStructure()

                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim col As New Janus.Windows.GridEX.GridEXColumn
                    col.Key = "Nome"
                    col.Caption = "Nome"
                    col.DataMember = "Nome"
                    .Columns.Add(col)

                    col = New Janus.Windows.GridEX.GridEXColumn
                    col.Key = "Codice"
                    col.Caption = "Codice"
                    col.DataMember = "Codice"
                    .Columns.Add(col)

                    col = New Janus.Windows.GridEX.GridEXColumn
                    col.Key = "Aliquota"
                    col.Caption = "Aliquota"
                    col.DataMember = "Aliquota"
                    .Columns.Add(col)

                    ' Widths are fitted after all three columns exist.
                    .AutoSizeColumns()
                End With
                ' The combo is bound only after its dropdown is fully configured.
                AddBinding(Me.cboIVA, "Value", "IdCausaleIVA")
            End With
        End If

        AddBinding(Me.editNome, "Text", "Nome")
        AddBinding(Me.editPrezzo, "Value", "Importo")
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        Me.editPrezzo.ReadOnly = Not AllowEdit
        Me.editNome.ReadOnly = Not AllowEdit
        Me.cboIVA.ReadOnly = Not AllowEdit
    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            Me.gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
        Else
            Me.gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If
    End Sub

    Friend Overrides Function ValidateData() As Boolean
        If Me.editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editNome.Focus()
            Return False
        ElseIf Me.cboIVA.Value Is DBNull.Value OrElse Me.cboIVA.Value Is Nothing Then
            MessageBox.Show("E' necessario indicare una causale IVA per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.cboIVA.Focus()
            Return False
        End If
        Return True

    End Function
End Class
End Namespace
