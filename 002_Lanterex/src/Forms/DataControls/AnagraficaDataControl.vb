' Sets up a data-entry control around an addresses grid configured for in-place row editing, hooks
' a row-drag handler, and shows a placeholder default-address label until a recalculation is run;
' disposal releases designer components, then the base control.
Imports Lanterex.Data
Imports Lanterex.Forms.DataControls
Imports Lanterex.Licensing
Imports Lanterex.Tools

Namespace Forms.DataControls
Partial Public Class AnagraficaDataControl
    Inherits DataControl

    Dim mBanche As New GenericTools.CheckBancari()
    Dim nonNumberEntered As Boolean = False

    Public Sub New()
        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        grdIndirizzi.panelGrid.Text = "Indirizzi"
        grdIndirizzi.panelViews.Text = "Viste su Indirizzi"


        With grdIndirizzi.GridEX
            ' Edits are committed per row, so a half-edited address is not written cell by cell.
            .UpdateMode = Janus.Windows.GridEX.UpdateMode.RowUpdate

            .CellToolTip = Janus.Windows.GridEX.CellToolTip.ShowVisibleColumnsOnly

            .GroupByBoxVisible = False
            ' A new address row appears at the bottom and opens for editing on the first click or
            ' keystroke.
            .NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
            .DelayEditionOnClick = False
            .AutoEdit = True
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.SameCellOrMoveToNextRecord

        End With

        ' Row drags on the grid are handled by IndirizziRowDrag.
        AddHandler grdIndirizzi.GridEX.RowDrag, AddressOf IndirizziRowDrag

        ' HACK 10/10 per invitare l'utente ad eseguire il ricalcolo
        Me.lblIndirizzoPredefinito.Text = My.Resources.IndirizzoPredefinitoVuoto

    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing, so it is checked before disposing.
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
End Namespace
