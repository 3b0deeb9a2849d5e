' User control that collects an account type, an account range and a date range, validates them
' and asks Mastrino to build the ledger detail, which is shown read-only in the Mastrini grid.
' Choosing a type resets the account and gives both account pickers the matching lookup list.
' Picking an account copies it to the upper-bound picker. The process button runs CheckDate, then
' CheckConto, before calling elaboramastrino and expanding the grid. GetGridexListRows and
' GetGridex expose the resulting grid to callers.
Imports Lanterex.Tools.Contabilità
Imports Lanterex.Enums
Imports Lanterex.Tools
Imports Lanterex.Features
Imports Janus.Windows.GridEX

Namespace Forms.DataControls
Public Class MastrinoDataControl
#Region "Costruttore"
    Public Sub New()
        Me.InitializeComponent()
        ' The default range runs from the first day of the current year to today. Day and month
        ' are both 01, so the parsed string does not depend on the day/month order.
        Me.cboDataDal.BindableValue = CDate("01/01/" & Now.Year)
        Me.cboDataAl.BindableValue = Now
        With Mastrini.GridEX
            .ReadOnly = True
            .GroupByBoxVisible = False
            .DelayEditionOnClick = False
            .AllowDelete = InheritableBoolean.False
            .AllowAddNew = InheritableBoolean.False
            .AllowEdit = InheritableBoolean.False
            .AutomaticSort = False
            .EnterKeyBehavior = EnterKeyBehavior.None
        End With
        ' Binding happens only here. The processing handler never rebinds, so the grid reflects
        ' whatever Mastrino.DettagliMastrino holds after each run.
        Mastrini.SetDataBinding(Mastrino.DettagliMastrino, "Mastrini", True)
    End Sub

#End Region

#Region "Metodi privati"

    ''' <summary>
    ''' Despite its name, this also requires a starting account. It shows one error and stops at the
    ''' first missing value, with the dates checked before the account.
    ''' </summary>
    Private Function CheckDate() As Boolean
        If Me.cboDataDal.BindableValue Is DBNull.Value OrElse Me.cboDataAl.BindableValue Is DBNull.Value Then
            GenericTools.ShowMessage("Occorre indicare le date.", GenericTools.MessageType.ErrorMessage, True)
            Return False
        End If

        If Me.cboConto.Value Is Nothing OrElse Me.cboConto.Value Is DBNull.Value Then
            GenericTools.ShowMessage("Occorre indicare un conto valido.", GenericTools.MessageType.ErrorMessage, True)
            Return False
        End If

        Return True
    End Function

#End Region

#Region "Eventi personalizzati del form"
    Private Sub cboTipoConto_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoConto.SelectedValueChanged
        ' Clears any account chosen from the previous list. A type other than the three handled
        ' below leaves both lookup features unchanged.
        Me.cboConto.Value = Nothing
        If Me.cboTipoConto.SelectedValue = PianoDeiConti.TipoConto.Contabile Then
            Me.cboConto.Feature = Feature.Features(ExtendedList.ConticontabiliDefiniti)
            Me.cboAlConto.Feature = Feature.Features(ExtendedList.ConticontabiliDefiniti)
        ElseIf Me.cboTipoConto.SelectedValue = PianoDeiConti.TipoConto.PartitarioClienti Then
            Me.cboConto.Feature = Feature.Features(ExtendedList.ConticontabiliDefinitiClienti)
            Me.cboAlConto.Feature = Feature.Features(ExtendedList.ConticontabiliDefinitiClienti)
        ElseIf Me.cboTipoConto.SelectedValue = PianoDeiConti.TipoConto.PartitarioFornitori Then
            Me.cboConto.Feature = Feature.Features(ExtendedList.ConticontabiliDefinitiFornitori)
            Me.cboAlConto.Feature = Feature.Features(ExtendedList.ConticontabiliDefinitiFornitori)
        End If
    End Sub
    Private Sub cboConto_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConto.ValueChanged
        ' The upper bound follows the lower bound, so a single-account run needs only one pick.
        Me.cboAlConto.Value = Me.cboConto.Value
    End Sub

    Private Sub btnElabora_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElabora.Click
        ' AndAlso keeps CheckConto from running unless CheckDate passed, so cboConto.CurrentRow is
        ' read only once an account is set.
        If CheckDate() = True AndAlso CheckConto() = True Then
            Try
                Cursor.Current = Cursors.WaitCursor
                GenericTools.ShowMessage("Elaborazione Mastrino in corso...")
                Dim ContoAl As String
                ' When the upper-bound row has no Conto, the range collapses to the starting
                ' account alone.
                If Me.cboAlConto.CurrentRow("Conto") IsNot DBNull.Value Then
                    ContoAl = Me.cboAlConto.CurrentRow("Conto")
                Else
                    ContoAl = Me.cboConto.CurrentRow("Conto")
                End If

                Mastrino.elaboramastrino(Me.cboConto.CurrentRow("Conto"), ContoAl, CDate(Me.cboDataDal.BindableValue), CDate(Me.cboDataAl.BindableValue), Me.cboTipoConto.SelectedValue, Me.chkElaboraControPartite.Checked)

                ' Expanding the top-level table makes the child detail rows visible. These are the
                ' rows GetGridexListRows collects.
                Mastrini.GridEX.ExpandRecords(Mastrini.GridEX.Tables(0))
                GenericTools.ShowMessage("Mastrino elaborato.")
                Cursor.Current = Cursors.Default
            Catch ex As Exception
                GenericTools.ShowMessage(ex)
                Cursor.Current = Cursors.Default
            End Try
        End If
    End Sub
#End Region

    Public Function GetGridexListRows() As GridEXRow()
        ' The array is sized from the company dataset's DettagliMastrino row count, not from the
        ' grid. Slots past the copied rows stay Nothing: with 10 data rows and 7 child grid rows,
        ' the last 3 entries are Nothing.
        Dim rows(GenericTools.DataProvider.CompanyDataSet.DettagliMastrino.Rows.Count - 1) As GridEXRow
        Dim index As Integer = 0
        For Each row As GridEXRow In Mastrini.GridEX.GetRows
            ' Only top-level rows that have children contribute, and only their rows in the second
            ' grid table are copied.
            If row.Children > 0 Then
                For Each _row As GridEXRow In row.GetChildRows(Mastrini.GridEX.Tables(1))
                    rows.SetValue(_row, index)
                    index += 1
                Next
            End If
        Next
        Return rows
    End Function

    Public ReadOnly Property GetGridex() As GridEX
        Get
            Return Me.Mastrini.GridEX
        End Get
    End Property

    Private Function CheckConto() As Boolean
        If Me.cboTipoConto.SelectedValue = PianoDeiConti.TipoConto.Contabile Then
            ' Sezione is read only for accounts of the Contabile type. Partitario types skip the
            ' year check entirely.
            Dim Sezione As PianoDeiConti.Sezione = Me.cboConto.CurrentRow.Item("Sezione")
            If Sezione = PianoDeiConti.Sezione.CostiESildo Or Sezione = PianoDeiConti.Sezione.CostoRettificaRiduzione Or _
                Sezione = PianoDeiConti.Sezione.Ricavi Then
                Dim AnnoDAL As Integer = CDate(Me.cboDataDal.BindableValue).Year
                Dim AnnoAL As Integer = CDate(Me.cboDataAl.BindableValue).Year
                ' For the CostiESildo, CostoRettificaRiduzione and Ricavi sections, a range that
                ' starts in one year and ends in the next is rejected, and focus returns to the
                ' start date.
                If AnnoDAL <> AnnoAL Then
                    MessageBox.Show("Per i conti di tipo economico non è possibile elaborare mastrini a cavallo di anni diversi.", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.cboDataDal.Focus()
                    Return False
                End If
            End If
        End If

        Return True
    End Function
End Class
End Namespace
