Friend NotInheritable Class EntryPoint
    ''' <summary>
    ''' Windows Forms needs its UI thread in a single-threaded apartment.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
    End Sub
End Class
