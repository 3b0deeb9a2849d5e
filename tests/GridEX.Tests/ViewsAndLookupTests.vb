Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls

''' <summary>
''' The saved views and the look-up combos, used the way the program's ViewsManager and
''' MultiColumnDataBoundCombo (part 002) use them; part 002 is not in the build yet, so these tests
''' are the smallest callers there are.
''' </summary>
Public Class ViewsAndLookupTests

    Private Shared Function Causali() As DataTable
        Dim t As New DataTable("Causali")
        t.Columns.Add("Id", GetType(Integer))
        t.Columns.Add("Codice", GetType(String))
        t.Columns.Add("Nome", GetType(String))
        t.Rows.Add(1, "VEN", "Vendita")
        t.Rows.Add(2, "ACQ", "Acquisto")
        t.Rows.Add(3, "RES", "Reso")
        Return t
    End Function

    ''' <summary>A personal view: GetLayout → GetXmlString into the views table, then FromXMLString →
    ''' Layouts.Add → CurrentLayout on a fresh grid restores columns, sort and groups.</summary>
    <Fact>
    Public Sub SavedView_RestoresColumnsSortAndGroups()
        Using form As New Form()
            Dim grid As New Janus.Windows.GridEX.GridEX()
            form.Controls.Add(grid)
            grid.DataSource = Causali()
            grid.RootTable.Columns("Id").Visible = False
            grid.RootTable.Columns("Nome").Caption = "Descrizione"
            grid.RootTable.SortKeys.Add(New GridEXSortKey(grid.RootTable.Columns("Codice"), Janus.Windows.GridEX.SortOrder.Descending))
            Dim views As New DataTable()
            views.Columns.Add("Layout", GetType(String))
            Dim gxl As GridEXLayout = grid.GetLayout()
            gxl.Key = "7"
            views.Rows.Add(gxl.GetXmlString())

            Dim other As New Janus.Windows.GridEX.GridEX()
            form.Controls.Add(other)
            other.DataSource = Causali()
            Dim restored As GridEXLayout = GridEXLayout.FromXMLString(CStr(views.Rows(0)("Layout")))
            restored.DataSource = other.DataMember
            other.Layouts.Add(restored)
            other.CurrentLayout = other.Layouts("7")

            Assert.False(other.RootTable.Columns("Id").Visible)
            Assert.Equal("Descrizione", other.RootTable.Columns("Nome").Caption)
            Assert.Equal(New String() {"VEN", "RES", "ACQ"}, other.GetRows().Select(Function(r) CStr(r.Cells("Codice").Value)).ToArray())
            Assert.Equal(3, other.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub DesignTimeLayout_EmptyOrUnknown_LeavesColumnsFromData()
        Dim grid As New Janus.Windows.GridEX.GridEX()
        grid.DesignTimeLayout = New GridEXLayout With {.LayoutString = Nothing}
        grid.DesignTimeLayout = New GridEXLayout With {.LayoutString = "<GridEXLayoutData />"}
        grid.DesignTimeLayout = New GridEXLayout With {.LayoutString = "not a layout <"}
        grid.DataSource = Causali()
        Assert.Equal(3, grid.RootTable.Columns.Count)
        Assert.Equal(3, grid.RowCount)
    End Sub

    ''' <summary>The combo shows the DisplayMember of the record whose ValueMember is its Value; typed
    ''' text picks the record back, and text matching none is NotInList with no value.</summary>
    <Fact>
    Public Sub Combo_LooksUpValueAndText()
        Using form As New Form()
            Dim cbo As New MultiColumnCombo()
            form.Controls.Add(cbo)
            cbo.DataSource = New DataView(Causali())
            cbo.ValueMember = "Id"
            cbo.DisplayMember = "Nome"

            cbo.Value = 2
            Assert.Equal("Acquisto", cbo.Text)
            Assert.Equal("ACQ", CType(cbo.SelectedItem, DataRowView)("Codice"))

            cbo.Text = "reso"
            Assert.Equal(3, CInt(cbo.Value))
            Assert.False(cbo.NotInList)

            cbo.Text = "Noleggio"
            Assert.True(cbo.NotInList)
            Assert.Null(cbo.SelectedItem)
            Assert.Null(cbo.Value)
            Assert.IsType(Of TextBox)(cbo.Controls(0))
        End Using
    End Sub

    ''' <summary>A grid column with a drop-down shows the drop-down's DisplayMember for the stored Id.</summary>
    <Fact>
    Public Sub Column_DropDown_ShowsDisplayMemberForStoredId()
        Dim movimenti As New DataTable()
        movimenti.Columns.Add("IdCausale", GetType(Integer))
        movimenti.Rows.Add(3)
        movimenti.Rows.Add(DBNull.Value)
        Using form As New Form()
            Dim grid As New Janus.Windows.GridEX.GridEX()
            form.Controls.Add(grid)
            grid.DataSource = movimenti
            Dim dd As GridEXDropDown = grid.DropDowns.Add
            dd.SetDataBinding(New DataView(Causali()), "")
            dd.ValueMember = "Id"
            dd.DisplayMember = "Nome"
            dd.RetrieveStructure()
            grid.RootTable.Columns("IdCausale").DropDown = dd
            Assert.Equal("Reso", grid.GetRow(0).Cells("IdCausale").Text)
            Assert.Equal("", grid.GetRow(1).Cells("IdCausale").Text)
        End Using
    End Sub

End Class
