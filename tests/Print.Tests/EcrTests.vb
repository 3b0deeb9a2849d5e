Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports Lanterex.Print.ECR

''' <summary>
''' The cash register job: a ticket built as the goods movement form builds it, printed through
''' ECRManager on the fiscal printer stand-in.
''' </summary>
Public Class EcrTests

    ''' <summary>
    ''' Callers discard the return value and print from ecr directly, relying on what was set on
    ''' ecr.Ticket.
    ''' </summary>
    Private Shared Function TicketOfTwoRows(ecr As ECRManager) As ECRManager.ECRManagerTicket
        Dim ticket = ecr.Ticket
        ticket.DeviceId = "01"
        ticket.Cashier = "Anna"
        ticket.Rows.Add(New ECRManager.ECRManagerTicket.TicketRow("Pane", 2.5, 4))
        ticket.Rows.Add(New ECRManager.ECRManagerTicket.TicketRow("Vino", 8.0, 22))
        ticket.Discount = New ECRManager.ECRManagerTicket.TicketDiscount("Sconto cliente", 0.5)
        ticket.Payment = New ECRManager.ECRManagerTicket.TicketPayment("Contanti", 10)
        Return ticket
    End Function

    ''' <summary>
    ''' The printer control is found in the manager's Controls under the key "f"; its Commands list
    ''' records each call in the order it arrived.
    ''' </summary>
    Private Shared Function Printer(ecr As ECRManager) As AxFISCntrl.AxFISControl
        Return DirectCast(ecr.Controls("f"), AxFISCntrl.AxFISControl)
    End Function

    <Fact>
    Public Sub FiscalTicketReachesThePrinterInOrder()
        ' With the Italian culture, decimal amounts are written with a comma, as in "2,5" and
        ' "0,5" below.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Using ecr As New ECRManager
            TicketOfTwoRows(ecr)
            Dim shown = AnsweringDialogs(Sub() ecr.PrintTicketFiscal())

            Assert.Empty(shown)
            ' Rows must go out in the order they were added, and the discount only after
            ' SubTotale.
            Assert.Equal({"DevOpen(COM1)", "Fisc_Apertura()", "CodiceCassa(01)", "CodiceCassiere(Anna)",
                          "Vendita(2,5; Pane; 4)", "Vendita(8; Vino; 22)", "SubTotale()",
                          "Sconto(0,5; Sconto cliente)", "Pagamento(10; Contanti)", "Fisc_Chiusura()", "DevClose()"},
                         Printer(ecr).Commands)
        End Using
    End Sub

    <Fact>
    Public Sub BadDeviceStatusStopsTheTicketWithTheErrorCode()
        Using ecr As New ECRManager
            TicketOfTwoRows(ecr)
            ' With these settings, the run stops right after DevOpen: one box reports error code
            ' 1, and only DevOpen and DevClose are recorded, so no fiscal command is sent.
            ecr.CommSettings = "9600,x,8,1"
            Dim shown = AnsweringDialogs(Sub() ecr.PrintTicketFiscal())

            Dim message = Assert.Single(shown)
            Assert.StartsWith("Problema ECR: ", message)
            Assert.Contains("Codice di errore: 1, devPortClosed.", message)
            Assert.Equal({"DevOpen(COM1)", "DevClose()"}, Printer(ecr).Commands)
        End Using
    End Sub

    <Fact>
    Public Sub NextTicketAfterClearingTheRowsTotalsOnlyItsOwnRows()
        Using ecr As New ECRManager
            TicketOfTwoRows(ecr)
            ' The goods movement form clears the rows before building each new ticket.
            Dim ticket = ecr.Ticket
            ' Without this Clear, the two rows of the first ticket would still be in Rows and
            ' would be counted in RowsTotal along with the new row.
            ticket.Rows.Clear()
            ticket.Rows.Add(New ECRManager.ECRManagerTicket.TicketRow("Latte", 1.5, 4))

            Assert.Equal(1.5F, ticket.RowsTotal)
        End Using
    End Sub

End Class
