Imports System.Threading
Imports System.Windows.Forms
Imports Lanterex

''' <summary>
''' The wizard walked to its import step with a file whose preview (10 columns) is wider than the
''' grid, the mapping being the one saved by the last import of the same file.
''' </summary>
Public Class WidePreviewTests

    <Fact>
    Public Sub AWidePreviewLetsTheImportStepFinishWithinAMinute()
        Dim dp = NewCompanyProvider()
        OpenEngine(dp)
        Dim source = New CSVDataReader With {.SourceFileName = DataFile("clienti.csv"), .SkipFirstRow = True, .Delimiter = ";"}.Read()
        Dim mapping As New AnagraficaMappingSchema
        Map(mapping, source, "RagioneSociale1", "Ragione sociale")
        ImportEngine.Mapping = mapping
        ImportEngine.Settings.FileName = DataFile("clienti.csv")
        ImportEngine.SaveMapping()
        ImportEngine.SaveSettings()
        Dim report As String = Nothing
        Dim ui As New Thread(
            Sub()
                Dim timer As New Windows.Forms.Timer With {.Interval = 200}
                AddHandler timer.Tick,
                    Sub()
                        Dim wizard = Application.OpenForms.OfType(Of ImportWizard)().FirstOrDefault()
                        If wizard Is Nothing OrElse Not wizard.Visible Then Return
                        timer.Stop()
                        wizard.optClienti.Checked = True
                        wizard.optCsv.Checked = True
                        wizard.editFileName.Text = DataFile("clienti.csv")
                        wizard.cboDelimiter.Text = ";"
                        wizard.chkSkipFirstRow.Checked = True
                        ' From the first page through format, file, text options, preview and summary to the import.
                        For i As Integer = 1 To 7
                            wizard.btnNext.PerformClick()
                        Next
                        report = wizard.editReport.Text
                        ' The wizard asks before dropping the imported rows: the question is closed.
                        Dim closer As New Windows.Forms.Timer With {.Interval = 200}
                        AddHandler closer.Tick, Sub() Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal AndAlso f IsNot wizard).ToList().ForEach(Sub(f) f.Close())
                        closer.Start()
                        wizard.Close()
                        closer.Dispose()
                    End Sub
                timer.Start()
                ImportEngine.ShowWizard(Nothing, dp, "Amministratore")
                timer.Dispose()
            End Sub) With {.IsBackground = True}
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()

        Assert.True(ui.Join(TimeSpan.FromMinutes(1)), "the import step does not finish")
        Assert.Contains("Records importati: 3", report)
    End Sub

End Class
