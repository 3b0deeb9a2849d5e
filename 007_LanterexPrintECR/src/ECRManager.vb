' Prints a ticket on a device reached through f, using serial settings held by a BoxC instance and
' a Ticket object that the caller fills with rows, discount, payment, cashier and device id.
' PrintTicketFiscal and PrintTicketNonFiscal both run one private sequence. It passes BoxC to
' f.DevOpen, then makes the opening call, sends the header codes, calls Vendita once per row,
' optionally applies a subtotal and discount, sends the payment and makes the closing call. Every
' returned status is assigned to a DevStatHandler, which throws on anything but devOk, so the
' first bad status ends the sequence and shows a warning.
Imports BoxObjects

Partial Public Class ECRManager
    '***********************************************************
    'gestione ECR 
    Private m_ret As New DevStatHandler
    ''' <summary>
    ''' The three properties below forward to this instance, which is handed to f.DevOpen, so they
    ''' must be set before printing.
    ''' </summary>
    Private BoxC As New BoxC
    Public Ticket As New ECRManagerTicket

    Public Property CommPort() As Short
        Get
            CommPort = BoxC.CommPort
        End Get
        Set(ByVal Value As Short)
            BoxC.CommPort = Value
        End Set
    End Property

    Public Property CommSettings() As String
        Get
            CommSettings = BoxC.CommSettings
        End Get
        Set(ByVal Value As String)
            BoxC.CommSettings = Value
        End Set
    End Property

    Public Property HwHandshaking() As Boolean
        Get
            HwHandshaking = BoxC.HwHandshaking
        End Get
        Set(ByVal Value As Boolean)
            BoxC.HwHandshaking = Value
        End Set
    End Property

    Public Sub PrintTicketFiscal()
        PrintTicket(printMode.fiscal)
    End Sub

    Public Sub PrintTicketNonFiscal()
        PrintTicket(printMode.nonFiscal)
    End Sub

    ''' <summary>
    ''' Any failure from DevOpen onward skips the remaining calls, including the closing one.
    ''' Finally still runs DevClose when f is set, then resets CommOpen and the cursor.
    ''' </summary>
    Private Sub PrintTicket(ByVal mode As printMode)
        Dim row As ECRManagerTicket.TicketRow

        Try
            Cursor.Current = Cursors.WaitCursor
            BoxC.CommOpen = True
            m_ret.Value = f.DevOpen(BoxC)
            If mode = printMode.fiscal Then
                m_ret.Value = f.Fisc_Apertura()
            ElseIf mode = printMode.nonFiscal Then
                m_ret.Value = f.NoFisc_Apertura()
            End If

            ' Header codes are sent after the opening call and before any row.
            m_ret.Value = f.CodiceCassa(Ticket.DeviceId)
            m_ret.Value = f.CodiceCassiere(Ticket.Cashier)

            For Each row In Ticket.Rows
                ' ToString uses the current culture, so a price of 12.5 is sent as "12,5" under an
                ' Italian culture.
                m_ret.Value = f.Vendita(row.Price.ToString(), row.Description1, row.VAT.ToString())
            Next

            ' The Single is converted to Boolean, so any nonzero amount, negative included, sends
            ' SubTotale then Sconto, and 0 skips both.
            If Ticket.Discount.Amount Then
                m_ret.Value = f.SubTotale()
                m_ret.Value = f.Sconto(Ticket.Discount.Amount.ToString(), Ticket.Discount.Description)
            End If

            ' Payment is always sent, even when its amount is 0.
            m_ret.Value = f.Pagamento(Ticket.Payment.Amount.ToString(), Ticket.Payment.Description)

            If mode = printMode.fiscal Then
                m_ret.Value = f.Fisc_Chiusura()
            ElseIf mode = printMode.nonFiscal Then
                m_ret.Value = f.NoFisc_Chiusura()
            End If

        Catch ex As Exception
            ' For example, a wrapped failure yields the outer message, a line feed, then
            ' "InnerException: " and the inner message.
            Dim message As String = ex.Message
            If Not ex.InnerException Is Nothing Then
                message &= vbLf & "InnerException: " & ex.InnerException.Message
            End If

            ' The cursor is restored before the modal box so the wait cursor does not stay up
            ' while the user reads it.
            Cursor.Current = Cursors.Default
            MessageBox.Show(message, "Problema ECR", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Finally
            'se dovessimo scegliere di chiudere lo scontrino alla prima anomalia restituita dalla libreria
            'questa è una buona soluzione
            If Not f Is Nothing Then
                f.DevClose()
            End If
            BoxC.CommOpen = False
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub ECRManager_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub


    '***********************************************************
    Private Class DevStatHandler
        Private m_ret As DevStat

        ''' <summary>
        ''' The setter stores the status first, so Value still returns the failing code after the
        ''' throw.
        ''' </summary>
        Public Property Value() As DevStat
            Get
                Return m_ret
            End Get
            Set(ByVal Value As DevStat)
                m_ret = Value
                If m_ret <> DevStat.devOk Then
                    Throw New ECRManagementException(m_ret)
                End If
            End Set
        End Property

        Public Class ECRManagementException
            Inherits ApplicationException

            Public Sub New(ByVal returnValue As DevStat)
                ' The message shows the numeric status code followed by its enum name.
                MyBase.New(String.Format("Si è verificato un errore durante la comunicazione con il Registratore di Cassa. Codice di errore: " & _
                    "{0}, {1}." & vbLf & "E' possibile che lo scontrino debba essere completato manualmente prima di poter procedere.", CInt(returnValue), _
                    returnValue.ToString))
            End Sub

        End Class

    End Class


    Public Class ECRManagerTicket
        Public Rows As New TicketRows
        Public Discount As New TicketDiscount
        Public Payment As New TicketPayment
        Public Cashier As String
        Public Waiter As String
        Public DeviceId As String

        Public ReadOnly Property RowsTotal() As Single
            Get
                Return Rows.Total
            End Get
        End Property

        Public Class TicketRows
            Inherits CollectionBase
            ''' <summary>
            ''' Running sum of row prices, kept up to date by Add, the indexer setter and the remove
            ''' and clear hooks, so no loop is needed.
            ''' </summary>
            Private m_Total As Single = 0.0

            Default Public Property Item(ByVal index As Integer) As TicketRow
                Get
                    Return Me.InnerList.Item(index)
                End Get
                Set(ByVal value As TicketRow)
                    ' Rows priced 10 and 5 give 15; replacing the second row with one priced 7
                    ' gives 15 - 5 + 7 = 17.
                    Dim oldRow As TicketRow = CType(Me.InnerList.Item(index), TicketRow)
                    Me.InnerList.Item(index) = value
                    m_Total -= oldRow.Price
                    m_Total += value.Price
                End Set
            End Property

            ''' <summary>
            ''' InnerList.Add fires no CollectionBase hooks, so the total is updated here.
            ''' </summary>
            Public Overloads Sub Add(ByVal value As TicketRow)
                Me.InnerList.Add(value)
                m_Total += value.Price
            End Sub

            ''' <summary>
            ''' Remove and RemoveAt reach this hook, so removing the row priced 10 from 17 leaves 7.
            ''' </summary>
            Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
                MyBase.OnRemoveComplete(index, value)
                m_Total -= CType(value, TicketRow).Price
            End Sub

            Protected Overrides Sub OnClearComplete()
                MyBase.OnClearComplete()
                m_Total = 0.0
            End Sub

            Friend ReadOnly Property Total() As Single
                Get
                    Return m_Total
                End Get
            End Property

        End Class

        Public Class TicketRow
            Public Code As String
            Public Description1 As String
            Public Description2 As String
            Public Description3 As String
            Public Description4 As String
            Public Size, Color, Tag As String
            Public TagDate As Date
            Public Quantity, Price, VAT As Single
            Public Departement As Integer

            ''' <summary>
            ''' Only description, price and VAT are set; Quantity, Code and the other fields keep
            ''' their defaults.
            ''' </summary>
            Public Sub New(ByVal description As String, ByVal price As Double, ByVal vat As Single)
                Me.Description1 = description
                Me.Price = price
                Me.VAT = vat
            End Sub
        End Class

        Public Class TicketDiscount
            Public Description As String
            Public Amount As Single

            Public Sub New()

            End Sub

            Public Sub New(ByVal description As String, ByVal amount As Single)
                Me.Description = description
                Me.Amount = amount
            End Sub

        End Class

        Public Class TicketPayment
            Public Description As String
            Public Amount As Single

            Public Sub New()

            End Sub

            Public Sub New(ByVal description As String, ByVal amount As Single)
                Me.Description = description
                Me.Amount = amount
            End Sub
        End Class

    End Class


    Public Enum printMode
        ''' <summary>
        ''' Chooses Fisc_Apertura/Fisc_Chiusura versus NoFisc_Apertura/NoFisc_Chiusura in
        ''' PrintTicket.
        ''' </summary>
        fiscal
        nonFiscal
    End Enum

End Class
