Imports Lanterex.Features
Imports Lanterex.Tools

<Collection("Company database")>
Public Class Explore
    Private ReadOnly mDb As CompanyDatabase
    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub EveryEditControl()
        mDb.Open()
        Dim features As New FeaturesCollection()
        Dim host As New Form()
        Dim log As New System.Text.StringBuilder()
        For Each t As ExtendedList In [Enum].GetValues(GetType(ExtendedList))
            Dim f = features(t)
            If f Is Nothing Then Continue For
            Try
                f.BindingContext = host.BindingContext
                Dim c = f.EditControl
                log.AppendLine("OK " & t.ToString & " " & If(c Is Nothing, "-", c.GetType.Name))
            Catch ex As Exception
                log.AppendLine("FAIL " & t.ToString & " " & ex.GetType.Name & ": " & ex.Message & " @ " & ex.StackTrace.Split(CChar(vbLf)).Take(4).Aggregate(Function(a, b) a & " | " & b.Trim))
            End Try
        Next
        IO.File.WriteAllText("/tmp/anag_explore.txt", log.ToString)
    End Sub
End Class
