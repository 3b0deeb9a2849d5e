''' <summary>
''' Fehler wird geworfen, wenn das Textverarbeitungsprogramm für den Serienbrief nicht gestartet
''' werden kann
''' </summary>
Public Class WordNotSet
    Inherits ApplicationException
    Public Sub New()
        MyBase.New(My.Resources.WordNotSet)
    End Sub

End Class
''' <summary>
''' Fehler wird geworfen, wenn die Relation der Tabelle im Serienbrief fehlt oder ungültig ist
''' </summary>
Public Class WrongRelation
    Inherits ApplicationException
    Public Sub New()
        MyBase.New(My.Resources.WrongRelation)
    End Sub

End Class
