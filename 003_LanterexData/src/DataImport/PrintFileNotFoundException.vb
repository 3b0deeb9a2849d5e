' An exception whose message names a print file that could not be found.
Namespace DataImport
    Friend Class PrintFileNotFoundException
        Inherits ApplicationException

        Public Sub New(ByVal printFile As String)
            ' The message is the resource format pattern filled in with printFile.
            MyBase.New(String.Format(My.Resources.PrintFileNotFound, printFile))
        End Sub

    End Class
End Namespace
