Imports Janus.Windows.GridEX
Imports Lanterex.Licensing

' GUI tests: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The licence modules grid of the registration dialog, opened as the program opens it
''' (License.ShowRegistrationDialog): the form fills a DataTable and binds its GridEX to it, with
''' sort keys, a format condition and a FormattingRow handler.
''' </summary>
Public Class RegistrationGridTests

    ''' <summary>
    ''' Walks the control tree depth first, checking each child before its own children, and returns
    ''' the first control of type T with this exact name, or Nothing when the whole tree holds none;
    ''' the grid and the tab controls sit inside containers, so a search of the form's direct
    ''' children would miss them.
    ''' </summary>
    Private Shared Function FindControl(Of T As Control)(parent As Control, name As String) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso c.Name = name Then Return CType(c, T)
            Dim inner As T = FindControl(Of T)(c, name)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub ModulesGrid_ShowsTheTableSortedAndFollowsTheForm()
        ' These locals are written inside the Tick handler and asserted after the dialog returns;
        ' rowCount -1 and tableRows -2 differ on purpose, so Assert.Equal fails if the checks
        ' never ran.
        Dim failure As Exception = Nothing
        Dim ticks As Integer = 0
        Dim rowCount As Integer = -1, tableRows As Integer = -2
        Dim sortedOk As Boolean, positionFollows As Boolean, rowFollows As Boolean
        Dim blankText As String = Nothing, storedDate As Object = Nothing
        Dim shownBefore As Integer, shownAfter As Integer

        ' ShowRegistrationDialog blocks in a modal loop, so the checks run from a WinForms timer
        ' that ticks on that same loop; at 200 ms, the 100-tick limit gives the dialog about 20
        ' seconds to appear.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                Dim form As Form = Application.OpenForms.OfType(Of RegistrazioneForm)().FirstOrDefault()
                Try
                    If form Is Nothing OrElse Not form.Visible Then
                        ' Past the limit the timer stops with nothing checked, and the assertions
                        ' then fail on the initial values.
                        If ticks > 100 Then timer.Stop()
                        Return
                    End If
                    ' Stopping first keeps another tick from re-entering while the checks run,
                    ' since the DoEvents call further down would dispatch one.
                    timer.Stop()
                    Dim grid As Janus.Windows.GridEX.GridEX = FindControl(Of Janus.Windows.GridEX.GridEX)(form, "gridModuli")
                    Dim table As DataTable = CType(grid.DataSource, DataTable)
                    rowCount = grid.RowCount
                    tableRows = table.Rows.Count

                    ' Deferred rows first, then the latest expiration date.
                    Dim rows As GridEXRow() = grid.GetRows()
                    sortedOk = True
                    For i As Integer = 1 To rows.Length - 1
                        Dim a As Boolean = CBool(rows(i - 1).Cells("Deferred").Value), b As Boolean = CBool(rows(i).Cells("Deferred").Value)
                        If a < b Then sortedOk = False
                        ' Between neighbours with the same Deferred value, the upper row's
                        ' expiration date must not be earlier than the lower one's, so dates run
                        ' from latest to earliest.
                        If a = b AndAlso CDate(rows(i - 1).Cells("ExpirationDate").Value) < CDate(rows(i).Cells("ExpirationDate").Value) Then sortedOk = False
                    Next

                    ' The grid and the form's CurrencyManager move together.
                    Dim cm As CurrencyManager = CType(form.BindingContext(table), CurrencyManager)
                    ' Moving to index 2 needs at least three rows; with fewer, both flags stay
                    ' False and their asserts fail, as does tableRows > 2.
                    If rows.Length > 2 Then
                        grid.Row = 2
                        ' Reference equality: the CurrencyManager's current item must be the very
                        ' DataRowView behind grid row 2.
                        positionFollows = cm.Current Is rows(2).DataRow
                        ' The reverse direction: DataIndex is the row's place in the table, which
                        ' differs from its place in the sorted grid, so this also checks the
                        ' mapping between the two.
                        cm.Position = rows(0).DataIndex
                        rowFollows = grid.GetRow() Is rows(0)
                    End If

                    ' FormattingRow blanks an unset date in the text shown, not in the table.
                    Dim inner As DataGridView = grid.Controls.OfType(Of DataGridView)().First()
                    ' Date.MinValue is the value an unset expiry holds in the table.
                    Dim unset As GridEXRow = rows.FirstOrDefault(Function(r) CDate(r.Cells("ExpirationDate").Value) = Date.MinValue)
                    If unset IsNot Nothing Then
                        ' FormattedValue is what the inner DataGridView draws; the table value
                        ' read on the next line must still be Date.MinValue.
                        blankText = CStr(inner.Rows(unset.RowIndex).Cells("ExpirationDate").FormattedValue)
                        storedDate = CType(unset.DataRow, DataRowView)("ExpirationDate")
                    End If

                    ' Dettagli shows the four hidden columns.
                    shownBefore = inner.Columns.Count
                    ' FindControl returns a plain Control, so SelectedTab and PerformClick are
                    ' reached through late binding on CObj; DoEvents lets the tab change run
                    ' before Dettagli is clicked.
                    CObj(FindControl(Of Control)(form, "tabLicenze")).SelectedTab = CObj(FindControl(Of Control)(form, "tabModuli"))
                    Application.DoEvents()
                    CObj(FindControl(Of Control)(form, "btnDettagli")).PerformClick()
                    shownAfter = inner.Columns.Count
                Catch ex As Exception
                    ' An exception thrown in a Tick handler cannot reach the test method, so it is
                    ' kept and rethrown once the dialog has returned.
                    failure = ex
                Finally
                    ' Closing the form ends ShowRegistrationDialog's loop; the form is left open
                    ' only while the timer still runs, that is, while it is still waiting for the
                    ' form to become visible.
                    If form IsNot Nothing AndAlso Not timer.Enabled Then form.Close()
                End Try
            End Sub
        timer.Start()

        License.ShowRegistrationDialog()
        timer.Dispose()

        If failure IsNot Nothing Then Throw New Exception("Grid check failed", failure)
        Assert.True(tableRows > 2, "the dialog lists the licence modules")
        Assert.Equal(tableRows, rowCount)
        Assert.True(sortedOk)
        Assert.True(positionFollows)
        Assert.True(rowFollows)
        Assert.Equal("", blankText)
        Assert.Equal(Date.MinValue, storedDate)
        Assert.Equal(shownBefore + 4, shownAfter)
    End Sub

End Class
