' Lanterex.VBLibrary (named by the import engine of part 003): the kinds of print project that
' the older version's print definitions carry in their Type element, and that become the Tipo of
' the imported Stampe row.
Namespace Global.Lanterex.VBLibrary.MA.Filesystem.File

    Friend Class PrintProject

        ''' <summary>
        ''' List and record layouts are saved as .lst files, label layouts as .lbl files.
        ''' </summary>
        Friend Enum PrintProjectType
            displayList = 1
            printList = 2
            labelList = 3
        End Enum

    End Class

End Namespace
