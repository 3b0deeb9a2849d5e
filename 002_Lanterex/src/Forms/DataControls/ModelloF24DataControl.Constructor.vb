' Sets up a data control with six editable Janus GridEX grids, one per section (ERARIO, ALTRI
' ENTI, ICI, INAIL, INPS, REGIONI), each paired with a saldo editor. The constructor first runs
' the designer initialization and then captions every grid. It sends all saldo editors to one
' shared handler and gives each grid its own handlers for new rows and for recomputation. Each
' grid then gets the same editing settings. Dispose releases the designer's component container
' before the base class disposes.
Namespace Forms.DataControls
Partial Public Class ModelloF24DataControl
    Inherits DataControl

#Region "Proprietà"

#End Region

#Region "Costruttore"

    ''' <summary>
    ''' InitializeComponent has to run before anything else here, because every grid, editor and
    ''' group box used below is created by it; touching them earlier would raise a null reference.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione WinForm.
        InitializeComponent()

        ' Moves gbErario to the top of its siblings' z-order, so it is drawn over any sibling
        ' control that overlaps it.
        gbErario.BringToFront()

        ' Each grid wrapper has two panels: the grid panel is captioned with the section name, and
        ' the views panel is captioned with the matching "Viste su" text.
        grdERARIO.panelGrid.Text = "ERARIO"
        grdERARIO.panelViews.Text = "Viste su Erario"
        grdALTRI.panelGrid.Text = "ALTRI ENTI"
        grdALTRI.panelViews.Text = "Viste su Altri enti"
        grdICI.panelGrid.Text = "ICI"
        grdICI.panelViews.Text = "Viste su ICI"
        grdINAIL.panelGrid.Text = "INAIL"
        grdINAIL.panelViews.Text = "Viste su INAIL"
        grdINPS.panelGrid.Text = "INPS"
        grdINPS.panelViews.Text = "Viste su INPS"
        grdREGIONI.panelGrid.Text = "REGIONI"
        grdREGIONI.panelViews.Text = "Viste su Regioni"

        ' All six saldo editors share SaldoChanged, so a change in any one of them raises that
        ' same single handler.
        AddHandler editSaldoAltri.ValueChanged, AddressOf SaldoChanged
        AddHandler editSaldoICI.ValueChanged, AddressOf SaldoChanged
        AddHandler editSaldoINPS.ValueChanged, AddressOf SaldoChanged
        AddHandler editSaldoINAIL.ValueChanged, AddressOf SaldoChanged
        AddHandler editSaldoErario.ValueChanged, AddressOf SaldoChanged
        AddHandler editSaldoRegioni.ValueChanged, AddressOf SaldoChanged

        ' AddingRecord fires while a new row is being inserted, before it is committed, and each
        ' grid routes it to a section-specific AddSezione handler.
        AddHandler grdERARIO.GridEX.AddingRecord, AddressOf AddSezioneErario
        AddHandler grdALTRI.GridEX.AddingRecord, AddressOf AddSezioneAltri
        AddHandler grdICI.GridEX.AddingRecord, AddressOf AddSezioneICI
        AddHandler grdINAIL.GridEX.AddingRecord, AddressOf AddSezioneINAIL
        AddHandler grdINPS.GridEX.AddingRecord, AddressOf AddSezioneINPS
        AddHandler grdREGIONI.GridEX.AddingRecord, AddressOf AddSezioneRegioni

        ' Each grid wires four events in the same pattern. RecordAdded and RecordsDeleted both go
        ' to that section's OnCompute handler, so it runs after rows are inserted and after rows
        ' are removed. UpdatingRecord goes to OnComputing, and CellUpdated goes to OnCellUpdated.
        ' A new section needs all four lines to behave like the others.
        AddHandler grdERARIO.GridEX.RecordAdded, AddressOf OnComputeErario
        AddHandler grdERARIO.GridEX.CellUpdated, AddressOf OnCellUpdatedErario
        AddHandler grdERARIO.GridEX.UpdatingRecord, AddressOf OnComputingErario
        AddHandler grdERARIO.GridEX.RecordsDeleted, AddressOf OnComputeErario
        AddHandler grdICI.GridEX.RecordAdded, AddressOf OnComputeICI
        AddHandler grdICI.GridEX.CellUpdated, AddressOf OnCellUpdatedICI
        AddHandler grdICI.GridEX.UpdatingRecord, AddressOf OnComputingICI
        AddHandler grdICI.GridEX.RecordsDeleted, AddressOf OnComputeICI
        AddHandler grdREGIONI.GridEX.RecordAdded, AddressOf OnComputeRegioni
        AddHandler grdREGIONI.GridEX.CellUpdated, AddressOf OnCellUpdatedRegioni
        AddHandler grdREGIONI.GridEX.UpdatingRecord, AddressOf OnComputingRegioni
        AddHandler grdREGIONI.GridEX.RecordsDeleted, AddressOf OnComputeRegioni
        AddHandler grdINPS.GridEX.RecordAdded, AddressOf OnComputeInps
        AddHandler grdINPS.GridEX.CellUpdated, AddressOf OnCellUpdatedINPS
        AddHandler grdINPS.GridEX.UpdatingRecord, AddressOf OnComputingInps
        AddHandler grdINPS.GridEX.RecordsDeleted, AddressOf OnComputeInps
        AddHandler grdINAIL.GridEX.RecordAdded, AddressOf OnComputeInail
        AddHandler grdINAIL.GridEX.CellUpdated, AddressOf OnCellUpdatedINAIL
        AddHandler grdINAIL.GridEX.UpdatingRecord, AddressOf OnComputingInail
        AddHandler grdINAIL.GridEX.RecordsDeleted, AddressOf OnComputeInail
        AddHandler grdALTRI.GridEX.RecordAdded, AddressOf OnComputeAltri
        AddHandler grdALTRI.GridEX.CellUpdated, AddressOf OnCellUpdatedAltri
        AddHandler grdALTRI.GridEX.UpdatingRecord, AddressOf OnComputingAltri
        AddHandler grdALTRI.GridEX.RecordsDeleted, AddressOf OnComputeAltri

        ' The same nine settings are repeated for every grid, so a change here should be copied to
        ' the other five blocks to keep them consistent. AutomaticSort off keeps rows in entry
        ' order. CellUpdate commits each cell as it is edited, which lets CellUpdated fire per
        ' cell. The new-row line sits at the bottom, AutoEdit with no click delay starts editing
        ' at once, and Enter moves to the next cell.
        With grdERARIO.GridEX
            .AutomaticSort = False
            .AllowInsert = True
            .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
            .CellToolTip = Janus.Windows.GridEX.CellToolTip.ColumnHeaderAndInnerCell
            .GroupByBoxVisible = False
            .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
            .DelayEditionOnClick = False
            .AutoEdit = True
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        End With
        With grdALTRI.GridEX
            .AutomaticSort = False
            .AllowInsert = True
            .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
            .CellToolTip = Janus.Windows.GridEX.CellToolTip.ColumnHeaderAndInnerCell
            .GroupByBoxVisible = False
            .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
            .DelayEditionOnClick = False
            .AutoEdit = True
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        End With
        With grdICI.GridEX
            .AutomaticSort = False
            .AllowInsert = True
            .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
            .CellToolTip = Janus.Windows.GridEX.CellToolTip.ColumnHeaderAndInnerCell
            .GroupByBoxVisible = False
            .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
            .DelayEditionOnClick = False
            .AutoEdit = True
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        End With
        With grdINAIL.GridEX
            .AutomaticSort = False
            .AllowInsert = True
            .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
            .CellToolTip = Janus.Windows.GridEX.CellToolTip.ColumnHeaderAndInnerCell
            .GroupByBoxVisible = False
            .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
            .DelayEditionOnClick = False
            .AutoEdit = True
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        End With
        With grdINPS.GridEX
            .AutomaticSort = False
            .AllowInsert = True
            .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
            .CellToolTip = Janus.Windows.GridEX.CellToolTip.ColumnHeaderAndInnerCell
            .GroupByBoxVisible = False
            .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
            .DelayEditionOnClick = False
            .AutoEdit = True
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        End With
        With grdREGIONI.GridEX
            .AutomaticSort = False
            .AllowInsert = True
            .UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
            .CellToolTip = Janus.Windows.GridEX.CellToolTip.ColumnHeaderAndInnerCell
            .GroupByBoxVisible = False
            .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
            .DelayEditionOnClick = False
            .AutoEdit = True
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        End With

    End Sub

#End Region

    'UserControl esegue override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer's components container can be Nothing when no designer components were
        ' created, so the check avoids a null reference. Managed components are released only when
        ' disposing is True, not when finalizing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose is called in every case, whatever the value of disposing, so the
        ' control's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
