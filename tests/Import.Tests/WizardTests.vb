Imports System.Windows.Forms
Imports Lanterex

''' <summary>
''' The import wizard as the Importa dati command opens it on a company, walked by a user from the
''' choice of data to the preview of a delimited text file.
''' </summary>
Public Class WizardTests

    <Fact>
    Public Sub TheWizardWalksADelimitedTextFileToItsPreview()
        ' OpenEngine is not called; ShowWizard, further down, opens the wizard itself on the new
        ' company.
        Dim dp = NewCompanyProvider()
        Dim seen As New List(Of String)
        Dim rows As Integer = -1
        Dim fields As Integer = -1
        ' The defaults are chosen so the test fails if the timer never ran: rows and fields stay
        ' at -1, and nextEnabled stays True.
        Dim nextEnabled As Boolean = True
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim wizard = Application.OpenForms.OfType(Of ImportWizard)().FirstOrDefault()
                ' The wizard is shown modally, so this handler drives it from the wizard's own
                ' message loop.
                If wizard Is Nothing OrElse Not wizard.Visible Then Return
                timer.Stop()
                ' A page title is recorded after each Next, six in all, which checks that the
                ' pages come in order.
                seen.Add(wizard.lblTitle.Text)
                wizard.optClienti.Checked = True
                wizard.btnNext.PerformClick()
                seen.Add(wizard.lblTitle.Text)
                ' The second page, on how to update the data, is left at its default.
                wizard.btnNext.PerformClick()
                seen.Add(wizard.lblTitle.Text)
                wizard.optCsv.Checked = True
                wizard.btnNext.PerformClick()
                seen.Add(wizard.lblTitle.Text)
                wizard.editFileName.Text = DataFile("clienti.csv")
                wizard.btnNext.PerformClick()
                seen.Add(wizard.lblTitle.Text)
                wizard.cboDelimiter.Text = ";"
                wizard.chkSkipFirstRow.Checked = True
                wizard.btnNext.PerformClick()
                seen.Add(wizard.lblTitle.Text)
                ' The header line is skipped, so three data rows remain.
                rows = wizard.gridPreview.Rows.Count
                ' The mapping list holds one item for each field of a new client mapping schema.
                fields = wizard.viewMapping.Items.Count
                nextEnabled = wizard.btnNext.Enabled
                ' Closing the wizard ends ShowWizard, which then returns to the assertions.
                wizard.Close()
            End Sub
        timer.Start()

        ImportEngine.ShowWizard(Nothing, dp, "Amministratore")

        timer.Dispose()
        Assert.Equal({"Cosa si desidera importare?", "Come aggiornare LANTEREX?", "Formato dei dati da importare",
                      "Scelta del file da importare", "Opzioni del file di testo delimitato", "Mappatura dati"}, seen)
        Assert.Equal(3, rows)
        Assert.Equal(New AnagraficaMappingSchema().Count, fields)
        ' Next waits until the mandatory RagioneSociale 1 field has a source column.
        Assert.False(nextEnabled)
    End Sub

End Class
