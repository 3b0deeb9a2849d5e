' Declares an empty form class with no members or base class.
Namespace Forms.DataForms
Public Class AssegnoDataForm

End Class
End Namespace
