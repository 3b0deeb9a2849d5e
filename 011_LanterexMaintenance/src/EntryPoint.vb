''' <summary>
''' Starts the program by running a new frmMain on a single-threaded apartment thread until that
''' form closes.
''' </summary>
Friend NotInheritable Class EntryPoint
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmMain())
    End Sub
End Class
