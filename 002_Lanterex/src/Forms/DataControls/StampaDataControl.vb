' Edits one print record by binding its controls to the FeatureTag, FeatureNome, Tipo, Nome and
' Predefinita columns, switching them between read-only and editable, and checking the input
' before it is saved. The feature combo lists only features that support Printing, and the type
' combo holds four fixed modes added in the constructor. While a new record is being added, a
' template combo is shown, and each change of feature refills it from a shared view of stored
' print rows. ValidateData stops at the first missing value, then checks that the chosen feature
' supports the command that matches the chosen type.
Imports Lanterex.Data.DataProvider
Imports Lanterex.Print
Imports Lanterex.Features

Namespace Forms.DataControls
Public Class StampaDataControl
    Inherits DataControl

    ''' <summary>
    ''' Shared by every instance and loaded only on the first feature change while the template
    ''' combo is visible; each instance overwrites its RowFilter.
    ''' </summary>
    Private Shared stampe As ADataView

    Protected Overrides Sub OnDataSourceChanged()
        ' Filled only while empty, so running this again on a later source change does not
        ' duplicate entries; each item's value is the feature Tag as an integer, which the bound
        ' FeatureTag column then selects.
        If Me.cboFeature.Items.Count = 0 Then
            Dim feat As Feature
            For Each feat In Me.Feature.Features.Values
                If feat.Supports(SupportedCommands.Printing) Then
                    Me.cboFeature.Items.Add(feat.Name, CInt(feat.Tag))
                End If
            Next
        End If

        MyBase.AddBinding(Me.cboFeature, "SelectedValue", "FeatureTag")
        MyBase.AddBinding(Me.editFeatureNome, "Text", "FeatureNome")
        MyBase.AddBinding(Me.cboTipo, "SelectedValue", "Tipo")
        MyBase.AddBinding(Me.editNome, "Text", "Nome")
        MyBase.AddBinding(Me.chkPredefinita, "BindableValue", "Predefinita")
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        Me.editNome.ReadOnly = Not Me.AllowEdit
        Me.cboFeature.ReadOnly = Not Me.AllowEdit
        Me.cboTipo.ReadOnly = Not Me.AllowEdit
        Me.cboModello.ReadOnly = Not Me.AllowEdit
        ' A checkbox is locked through AutoCheck rather than ReadOnly, so clicks stop toggling it.
        Me.chkPredefinita.AutoCheck = Me.AllowEdit
    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If Me.UseTabBackground Then
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlItem
        Else
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ExplorerBarBackground
        End If
    End Sub

    Friend Overrides Function ValidateData() As Boolean
        ' Checks run in order and return at the first failure, putting focus on the control that
        ' needs correcting.
        If Me.editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.editNome.Focus()
            Return False
        ElseIf Me.cboTipo.SelectedValue Is DBNull.Value Then
            MessageBox.Show("E' necessario indicare il tipo di stampa.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.cboTipo.Focus()
            Return False
        ElseIf Me.cboFeature.SelectedItem Is Nothing Then
            MessageBox.Show("E' necessario indicare la voce associata a questa stampa.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.cboFeature.Focus()
            Return False
        Else
            'verifica che il tipo di stampa indicato
            'sia supportato dalla feature associata
            Dim feat As Feature = Me.Feature.Features(CType(CInt(Me.cboFeature.SelectedItem.Value), ExtendedList))
            Dim sc As SupportedCommands
            ' Each PrintMode maps to the command the feature must support, e.g. Elenco (value 2)
            ' requires PrintList.
            Select Case DirectCast(Me.cboTipo.SelectedValue, PrintMode)
                Case PrintMode.Unione
                    sc = SupportedCommands.PrintMerge
                Case PrintMode.Scheda
                    sc = SupportedCommands.PrintItem
                Case PrintMode.Elenco
                    sc = SupportedCommands.PrintList
                Case PrintMode.Etichette
                    sc = SupportedCommands.PrintLabels
            End Select
            If Not feat.Supports(sc) Then
                MessageBox.Show("Il tipo di stampa selezionato non è supportato per la voce scelta.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.cboTipo.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.cboFeature.SelectedIndexChanged, AddressOf Me.cboFeature_SelectedIndexChanged
        AddHandler Me.cboTipo.SelectedIndexChanged, AddressOf Me.cboTipo_SelectedIndexChanged

        Me.cboTipo.Items.Clear()
        ' The values 1 to 4 are what the bound Tipo column stores; ValidateData casts them to
        ' PrintMode.
        Me.cboTipo.Items.Add("Scheda", 1)
        Me.cboTipo.Items.Add("Elenco", 2)
        Me.cboTipo.Items.Add("Etichette", 3)
        Me.cboTipo.Items.Add("Unione", 4)
    End Sub

    Protected Overloads Overrides Sub CurrentRowChanged(ByVal row As System.Data.DataRowView)
        MyBase.CurrentRowChanged(row)
        ' The template choice is shown only for a new record; because the feature handler checks
        ' Visible, existing records never reload templates.
        If Me.IsAddNew Then
            Me.lblModello.Visible = True
            Me.cboModello.Visible = True
        Else
            Me.lblModello.Visible = False
            Me.cboModello.Visible = False
        End If

    End Sub


    Private Sub cboFeature_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Copies the feature's display text into the bound FeatureNome field.
        Me.editFeatureNome.Text = Me.cboFeature.Text
        If Me.cboModello.Visible Then
            If stampe Is Nothing Then
                stampe = Lanterex.Tools.GenericTools.DataProvider.GetData(DataKeys.Stampe)
            End If
            ' Limits the shared view to rows whose FeatureTag matches the selected feature,
            ' compared as text.
            stampe.RowFilter = "FeatureTag = '" & Me.cboFeature.SelectedValue.ToString & "'"
            Me.cboModello.Items.Clear()
            ' The first entry carries DBNull as its value, and index 0 is selected afterwards, so
            ' no template is chosen by default.
            Me.cboModello.Items.Add("(Nuovo progetto)", DBNull.Value)
            Dim row As DataRowView
            For Each row In stampe
                ' Rows still in the Added state have not been stored yet, so they are left out of
                ' the template list.
                If row.Row.RowState <> DataRowState.Added Then
                    Me.cboModello.Items.Add(CStr(row("Nome")), row("Id"))
                End If
            Next
            Me.cboModello.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesign.Click
        If Me.AllowEdit Then
        End If
    End Sub

    Private Sub cboTipo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub UiCommandManager1_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandManager1.CommandClick
        If Me.AllowEdit Then
        End If
    End Sub
End Class
End Namespace
