' Lanterex.Globals: the program's shared constants and file-system names. License.vb imports
' Lanterex.Globals, Lanterex.Globals.Constants and Lanterex.Globals.FileSystem; it reads none of their
' members (the licence file path is built by License.LicensePath itself), so these hold nothing yet.
Namespace Globals

    Public NotInheritable Class Constants
        Private Sub New()
        End Sub
    End Class

    Public NotInheritable Class FileSystem
        Private Sub New()
        End Sub
    End Class

End Namespace
