Namespace Forms.DataControls

Friend Class RigheComparer : Implements IComparer

    Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
        ' CInt(True) is -1, so a smaller Posizione gives -1, a larger one 1, otherwise 0.
        Return CInt(x("Posizione") < y("Posizione")) - CInt(x("Posizione") > y("Posizione"))
    End Function

End Class

End Namespace
