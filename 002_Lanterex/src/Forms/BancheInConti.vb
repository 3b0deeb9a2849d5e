' Lets the user pick one bank that is not yet in the accounts and passes it to the account editor
' that opened the form. SetBinding has to run before the form is used: it filters the shared
' Banche view to rows with IsInContabilità = False and binds the grid with no add, delete or cell
' editing. DataControl must be assigned before the import button is clicked, because the click
' handler sends the chosen row to its AddBanca method and then closes the form.
Namespace Forms
Partial Friend Class BancheInConti
    Inherits GenericForm
    Public Sub New()
        InitializeComponent()
    End Sub


    Private mDataControl As Forms.DataControls.ContoDataControl

    Friend Sub SetBinding()

        With ElencoBanche.GridEX
            .GroupByBoxVisible = False
            ' Several rows can be selected, but btnImportaBanca_Click accepts a selection of
            ' exactly one.
            .SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
            .TabKeyBehavior = Janus.Windows.GridEX.TabKeyBehavior.ColumnNavigation
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.None

        End With

        ' The formatted filter reads "IsInContabilità = False", so banks already in the accounts
        ' are hidden.
        Dim mFilter As Data.DataProvider.ADataView = CType(Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Banche), Lanterex.Data.DataProvider.ADataView)
        mFilter.RowFilter = String.Format("IsInContabilità = {0}", False)
        ElencoBanche.SetDataBinding(mFilter, "Banche")

        With ElencoBanche.GridEX.RootTable
            .AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.False
            .AllowDelete = Janus.Windows.GridEX.InheritableBoolean.False
            .AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

            Dim mColumn As Janus.Windows.GridEX.GridEXColumn
            ' AllowEdit is True on the table, but every column is set to NoEdit, so no cell can be
            ' changed.
            For Each mColumn In .Columns
                mColumn.EditType = Janus.Windows.GridEX.EditType.NoEdit
            Next

        End With

    End Sub

    Friend Property DataControl() As Forms.DataControls.ContoDataControl
        Get
            Return mDataControl
        End Get
        Set(ByVal value As Forms.DataControls.ContoDataControl)
            If value IsNot mDataControl Then
                mDataControl = value
            End If
        End Set
    End Property

    Private Sub btnImportaBanca_Click(sender As Object, e As EventArgs) Handles btnImportaBanca.Click

        ' With zero rows or more than one row selected, the form only beeps and stays open.
        If ElencoBanche.GridEX.SelectedItems.Count = 1 Then
            mDataControl.AddBanca(ElencoBanche.GridEX.GetRow)
            Me.Close()
        Else
            Beep()
        End If

    End Sub

End Class
End Namespace
