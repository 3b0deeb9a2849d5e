' Shows the due dates that can still go into a RiBa bank list and hands the ones the user picks to
' a DistintaRiBaDataControl. SetBinding must be called after construction to fill the grid, and
' DataControl must be set before the import button is used. Checked rows go to AddDistinta, and
' then the form closes.
Imports Lanterex.Data.DBTables
Imports Lanterex.Tools.GenericTools
Imports Lanterex.Data.DataProvider
Imports Lanterex.Forms.DataControls

Namespace Forms
Friend Class ScadenzeInDistinta
    Inherits GenericForm

#Region " FACE "
    Private mDataControl As DistintaRiBaDataControl

    Sub New()
        InitializeComponent()
    End Sub

    Friend Sub SetBinding(ByVal filtro As String)
        With ElencoScadenze.GridEX
            .GroupByBoxVisible = False
            .SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
            .TabKeyBehavior = Janus.Windows.GridEX.TabKeyBehavior.ColumnNavigation
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.None
        End With

        Dim dataView As ADataView = DataProvider.GetData(DataKeys.Scadenze)
        ' Both branches keep only RiBa due dates of type 1 or 2 that have no IdDistinta yet. A
        ' non-empty filtro is added with AND as raw RowFilter text, so it must be a valid filter
        ' expression.
        If filtro = "" Then
            dataView.RowFilter = _
                String.Format("(TipoScadenza = {0} or TipoScadenza = {1}) AND IdDistinta is Null AND IsRiBa= {2}", _
                                  1S, 2S, True)
        Else
            dataView.RowFilter = _
            "(TipoScadenza = " & 1 & " or TipoScadenza =" & 2 & " ) AND IdDistinta is Null AND IsRiBa= True AND " & filtro
        End If
        ElencoScadenze.SetDataBinding(dataView, "DettagliScadenze")

        With ElencoScadenze.GridEX.RootTable
            .AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.False
            .AllowDelete = Janus.Windows.GridEX.InheritableBoolean.False
            ' Editing stays on only so the selector checkboxes work, because every bound column
            ' below is set to NoEdit.
            .AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
            For Each c As Janus.Windows.GridEX.GridEXColumn In .Columns
                c.EditType = Janus.Windows.GridEX.EditType.NoEdit
            Next

            ' The check stops a second SetBinding call from adding a duplicate selector column.
            If Not .Columns.Contains("Selector") Then
                Dim selector As Janus.Windows.GridEX.GridEXColumn = .Columns.Add("Selector")
                selector.ActAsSelector = True
                selector.Position = 0
            End If
        End With
    End Sub

    Private Sub btnImportaScadenze_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImportaScadenze.Click
        ' With nothing checked, the form beeps and stays open.
        If ElencoScadenze.GridEX.GetCheckedRows.Length > 0 Then
            mDataControl.AddDistinta(ElencoScadenze.GridEX.GetCheckedRows)
            Me.Close()
        Else
            Beep()
            Exit Sub
        End If
    End Sub

#End Region

#Region " PROPERTIES "

    Friend Property DataControl() As DistintaRiBaDataControl
        Get
            Return mDataControl
        End Get
        Set(ByVal Value As DistintaRiBaDataControl)
            ' Assigning the same instance again does nothing.
            If Value Is mDataControl Then Exit Property
            mDataControl = Value
        End Set
    End Property

#End Region

End Class
End Namespace
