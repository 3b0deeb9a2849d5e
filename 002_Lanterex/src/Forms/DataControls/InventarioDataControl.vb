' A data-entry panel for one inventory record: it binds the edit fields to the current row, fills
' the warehouse list, and shows the inventory's detail lines in a grid with their summed value.
' The process button runs Inventario.Elabora and then AllineaGiacenze on the current row, and then
' refreshes the total. Saving writes the inventory, details and stock tables together. Undo rolls
' back the stock and detail tables before the base undo.
Imports Lanterex.Tools

Namespace Forms.DataControls
Public Class InventarioDataControl : Inherits Lanterex.Forms.DataControls.DataControl

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

        With Me.grdInventario.GridEX
            .GroupByBoxVisible = False
            .ReadOnly = True
            .AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
            .AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
            .AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        End With

    End Sub

    Protected Overrides Sub OnDataSourceChanged()

        Me.AddBinding(editNome, "Text", "Nome")
        Me.AddBinding(editNote, "Text", "Note")
        Me.AddBinding(chkFiscale, "BindableValue", "IsFiscale")
        Me.AddBinding(Me.cboData, "BindableValue", "Data")
        Me.AddBinding(Me.cboTipo, "SelectedValue", "Tipo")

        ' The warehouse combo is bound and filled only when a data provider exists. Without one it
        ' stays empty, and btnElabora then shows the warning instead of processing.
        If GenericTools.DataProvider IsNot Nothing Then
            Me.AddBinding(Me.cboMagazzino, "SelectedValue", "IdMagazzino")
            Me.cboMagazzino.DisplayMember = "Nome"
            Me.cboMagazzino.ValueMember = "Id"
            Me.cboMagazzino.DataSource = GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Magazzini)
        End If

        MyBase.OnDataSourceChanged()

    End Sub

    Protected Overrides Sub OnAllowEditChanged()

        Me.cboMagazzino.ReadOnly = Not Me.AllowEdit
        Me.cboTipo.ReadOnly = Not Me.AllowEdit
        ' The checkbox is locked through AutoCheck rather than ReadOnly, so clicks cannot toggle
        ' it while editing is off.
        Me.chkFiscale.AutoCheck = Me.AllowEdit
        Me.cboData.ReadOnly = Not Me.AllowEdit
        Me.editNome.ReadOnly = Not Me.AllowEdit
        Me.editNote.ReadOnly = Not Me.AllowEdit

    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()

        If Me.UseTabBackground Then
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.WindowsXPTab
        Else
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        End If

    End Sub

    Protected Overrides Sub BindRelations(ByVal row As DataRowView)

        ' The grid shows only the detail rows that belong to this inventory row. The total is
        ' recomputed right after rebinding so it matches them.
        Dim view As DataView = row.CreateChildView("FK_Inventari_DettagliInventario")
        Me.grdInventario.SetDataBinding(view, "Inventario")
        Me.Compute()

    End Sub

    Private Sub btnElabora_Click(ByVal sender As System.Object,
                                 ByVal e As System.EventArgs) Handles btnElabora.Click

        ' When editing is off, the click does nothing and shows no message.
        If Me.AllowEdit Then

            If Me.cboMagazzino.SelectedValue IsNot Nothing Then

                Cursor.Current = Cursors.WaitCursor

                Dim row As DataRowView = Feature.CurrentRow
                If row IsNot Nothing Then
                    Dim inventario As New Tools.Merci.Inventario()
                    GenericTools.ShowMessage("Elaborazione inventario in corso...")
                    ' The row is processed first and the stock is aligned second. The total is
                    ' then recomputed and the detail tab is brought forward.
                    inventario.Elabora(row)
                    inventario.AllineaGiacenze(row)
                    Me.Compute()
                    Me.tabInventari.SelectedTab = Me.tabInventario
                    GenericTools.ShowMessage("Inventario elaborato")
                End If

                Cursor.Current = Cursors.Default

            Else
                GenericTools.ShowMessage("Occorre indicare un magazzino.", GenericTools.MessageType.WarningMessage, True)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Saves the inventory with its detail lines and the stock Elabora aligned (parent first).
    ''' </summary>
    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
        If Not deleting Then
            ' The three tables are saved in a single call so that the stock changes made by
            ' processing are kept together with the inventory.
            GenericTools.UpdateCompany(Data.DataProvider.DataKeys.Inventari, Data.DataProvider.DataKeys.DettagliInventario, Data.DataProvider.DataKeys.Giacenze)
        Else
            MyBase.UpdateChanges(deleting)
        End If
    End Sub

    Friend Overrides Sub UndoChanges()

        ' Rejecting the stock and detail changes here also reverts anything btnElabora changed in
        ' those tables.
        GenericTools.DataProvider.CompanyDataSet.Giacenze.RejectChanges()
        DirectCast(Me.grdInventario.GridEX.DataSource, DataView).Table.RejectChanges()

        MyBase.UndoChanges()

    End Sub

    Private Sub Compute()

        Dim c As Janus.Windows.GridEX.GridEXColumn = Me.grdInventario.GridEX.RootTable.Columns("Valore")
        ' GetTotal sums the Valore column over the grid rows. For example, rows of 10.50 and 4.50
        ' give 15.00.
        Dim d As Decimal = Convert.ToDecimal(Me.grdInventario.GridEX.GetTotal(c, Janus.Windows.GridEX.AggregateFunction.Sum))
        Me.edtTotale.Text = d

    End Sub

End Class
End Namespace
