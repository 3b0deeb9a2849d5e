Imports LFE = Lanterex.Tools.FatturaElettronica.FatturaElettronica

''' <summary>The report window of the e-invoice jobs: "Salva report" on a new account, whose Desktop is not made yet.</summary>
<Collection("Company")>
Public Class ReportTests

    Public Sub New(company As Company)
    End Sub

    ''' <summary>The report window's "Salva report" pressed, from the window's message loop (it shows a message box).</summary>
    Private Shared Function SaveReport() As Dialogs.Step
        Return Function(d, f)
                   If f.GetType().Name <> "Report" Then Return False
                   f.BeginInvoke(New Action(Sub() CType(f.Controls.Find("salva", True)(0), Button).PerformClick()))
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub SalvaReportAfterAnImportWritesTheReportOnTheDesktop()
        ' The Desktop a new account has: named (the XDG user-dirs file) but not there.
        Dim config = Path.Combine(Path.GetTempPath(), "lanterex-xdg-" & Guid.NewGuid().ToString("N"))
        Dim desktop = Path.Combine(config, "Desktop")
        Directory.CreateDirectory(config)
        File.WriteAllText(Path.Combine(config, "user-dirs.dirs"), "XDG_DESKTOP_DIR=""" & desktop & """" & vbLf)
        Dim previous = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", config)
        Try
            Assert.Equal(desktop, Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
            Dim nota = Path.Combine(config, "nota.xml")
            File.WriteAllText(nota, "<nota/>")
            Using answers As New Dialogs(Dialogs.ChooseFile(nota), SaveReport(), Dialogs.Answer("OK"))
                LFE.Importa()
                Dialogs.PumpUntil(Function() answers.Done)
                Dim saved = Path.Combine(desktop, Now.ToString("yyyy-MM-dd") & " report importazione fatture elettronice.log")
                Assert.Equal("Report aggiunto al file " & saved, answers.Seen.Last())
                Assert.Contains("nota.xml (NON PROCESSABILE)", File.ReadAllText(saved))
            End Using
        Finally
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", previous)
            Directory.Delete(config, True)
        End Try
    End Sub

End Class
