Imports BoxObjects

''' <summary>BoxObjects: the device's events reach handlers through part 015's event provider.</summary>
Public Class BoxObjectsTests

    <Fact>
    Public Sub DirectIOEventReachesAHandlerUntilItIsRemoved()
        Dim box As New BoxC With {.CommOpen = True}
        Dim received As New List(Of String)
        ' Records the first and third arguments joined by a colon, giving "5:primo" for the first
        ' call.
        Dim handler As DBoxEvents_NotifyDirectIOEventHandler = Sub(n, d, t) received.Add(n & ":" & t)

        AddHandler box.NotifyDirectIO, handler
        box.DirectIO(5, 0, "primo")
        ' After removal the second DirectIO call must reach no handler, so only one entry is
        ' recorded.
        RemoveHandler box.NotifyDirectIO, handler
        box.DirectIO(5, 0, "secondo")

        Assert.Equal({"5:primo"}, received)
    End Sub

End Class
