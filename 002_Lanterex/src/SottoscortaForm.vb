''' <summary>
''' Shows the rows of Tools.Merci.Giacenze.Sottoscorta in a grid trimmed to four columns, sorted by
''' warehouse then article. DoBinding fills the grid, and the cancel button only hides the form.
''' </summary>
Public Class SottoscortaForm

    Friend Sub DoBinding()
        With Me.grdArticoli
            .DataSource = Tools.Merci.Giacenze.Sottoscorta
            .RetrieveStructure()
            ' RetrieveStructure creates one column per source field, so every column outside the
            ' four listed keys is hidden here.
            For Each c As Janus.Windows.GridEX.GridEXColumn In .RootTable.Columns
                Select Case c.Key
                    Case "CodiceArticolo", "NomeMagazzino", "ScortaMinima", "Giacenza"
                    Case Else
                        c.Visible = False
                End Select
            Next
            With .RootTable
                .Columns("NomeMagazzino").Position = 0
                .Columns("CodiceArticolo").Position = 1
                .Columns("ScortaMinima").Position = 2
                .Columns("Giacenza").Position = 3
                .SortKeys.Add("NomeMagazzino")
                .SortKeys.Add("CodiceArticolo")
            End With
            .ColumnAutoResize = True
        End With
    End Sub
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        ' Hide rather than Close keeps the form instance and its grid binding for later reuse.
        Me.Hide()
    End Sub
End Class
