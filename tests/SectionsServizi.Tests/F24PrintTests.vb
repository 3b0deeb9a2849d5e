Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Reflection
Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls

''' <summary>The print of an F24 form from its editor, with the program run in its own folder; a page of it.</summary>
<Collection("Company database")>
Public Class F24PrintTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub TheF24PrintReachesThePrinter()
        mDb.Open()
        ' The README's start command runs the program in its folder, where the blank form ships.
        Dim previous = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetDirectoryName(GetType(Feature).Assembly.Location)
        Try
            Using u As New Ui(
                Ui.On("ModelloF24DataForm", Sub(form)
                                                Dim c = Ui.AllControls(form).OfType(Of ModelloF24DataControl)().Single()
                                                Ui.Field(Of Object)(c, "editNome").Text = "F24 luglio"
                                                Ui.Click(Ui.Field(Of Control)(c, "btnPrintF24"))
                                            End Sub),
                Ui.Answer("OK"),
                Ui.Answer("OK"), Ui.Answer("OK"), Ui.Answer("OK"),
                Ui.On("ModelloF24DataForm", Sub(form) Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()))
                PagamentiTests.Sezione(ExtendedList.ModelliF24).Edit(Nothing)
                If u.Error IsNot Nothing Then Throw u.Error
                ' The print dialog, then each of the three copies sent to the printer, which this machine lacks.
                Assert.Equal(4, u.Seen.Count)
                Assert.All(u.Seen.Skip(1), Sub(s) Assert.Contains("System.Drawing.Printing.PrintDocument.Print", s))
            End Using
        Finally
            Environment.CurrentDirectory = previous
        End Try
    End Sub

    <Fact>
    Public Sub TheF24PageHasTheFormStretchedOverItAndTheNameInItsPlace()
        mDb.Open()
        Dim previous = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetDirectoryName(GetType(Feature).Assembly.Location)
        Try
            Dim print = Activator.CreateInstance(GetType(Feature).Assembly.GetType("Lanterex.Tools.Contabilità.PrintF24"), True)
            Dim f24 = New DataView(New Lanterex.Data.companyDataSet().ModelliF24).AddNew()
            f24("RagioneSociale") = "ROSSI MARIO" : f24("IndirizzoDomicilio") = "Via Roma 1" : f24("DataVersamento") = Today
            Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
            print.GetType().GetField("mf24", flags).SetValue(print, f24)
            print.GetType().GetMethod("SetChildView", flags).Invoke(print, {f24})
            ' An A4 page as Mono's printer gives it: no printable area, bounds in hundredths of an inch, drawn in points.
            Using page As New Bitmap(595, 842), doc As New PrintDocument
                page.SetResolution(72, 72)
                print.GetType().GetField("p", flags).SetValue(print, doc)
                Using g = Graphics.FromImage(page)
                    print.GetType().GetMethod("Me_PrintPage", flags).Invoke(print, {doc, New PrintPageEventArgs(g, New Rectangle(100, 100, 627, 969), New Rectangle(0, 0, 827, 1169), doc.DefaultPageSettings)})
                End Using
                ' The blank form (white) covers the page down to its far corner; the name is written at 37 x 42.5 mm of the form.
                Assert.Equal(Color.White.ToArgb(), page.GetPixel(593, 840).ToArgb())
                Assert.Contains(Enumerable.Range(0, 720).Select(Function(i) page.GetPixel(110 + i Mod 60, 124 + i \ 60)), Function(c) c.A = 255 AndAlso c.R < 128)
            End Using
        Finally
            Environment.CurrentDirectory = previous
        End Try
    End Sub

End Class
