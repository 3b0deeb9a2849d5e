Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls

''' <summary>The print of an F24 form from its editor, with the program run in its own folder.</summary>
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

End Class
