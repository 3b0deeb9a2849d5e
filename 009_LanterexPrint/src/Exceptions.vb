Imports Lanterex.Print.My.Resources

''' <summary>
''' Fehler wird geworfen, wenn der Benutzer während seinem durch UI Dialoge gesteuerten Druck abbricht
''' </summary>
Public Class UserAbortException
    Inherits ApplicationException
    ''' <summary>
    ''' The message text is read from the project resources at construction, so it follows the
    ''' current UI culture rather than being fixed here.
    ''' </summary>
    Public Sub New()
        MyBase.New(UserAbort)
    End Sub

End Class
''' <summary>
''' Die Datenquelle muss bei fast allen Prints erstellt werden. Es gibt nur einen Print, für den das nicht zwingend sein muss
''' </summary>
Public Class NoDataSourceException
    Inherits ApplicationException
    ''' <summary>
    ''' There is only a parameterless constructor, so callers cannot attach a cause or a custom
    ''' message.
    ''' </summary>
    Public Sub New()
        MyBase.New(DataSoucePropertyMissing)
    End Sub

End Class
''' <summary>
''' Fehler wird geworfen, wenn ein Formname fehlt
''' </summary>
Public Class NoFormException
    Inherits ApplicationException
    Public Sub New()
        MyBase.New(FormPropertyMissing)
    End Sub

End Class
''' <summary>
''' Fehler wird geworfen, wenn die Projektdatei fehlt
''' </summary>
Public Class NoProjectFileException
    Inherits ApplicationException
    ''' <summary>
    ''' Fehler wird geworfen, wenn die Projektdatei fehlt
    ''' </summary>
    Public Sub New()
        MyBase.New(ProjectFilePropertyMissing)
    End Sub

End Class
''' <summary>
''' Fehler wird geworfen, wenn in der Datenquelle keine Daten vorliegen
''' </summary>
Public Class NoDataToPrintException
    Inherits ApplicationException
    ''' <summary>
    ''' Catching ApplicationException also catches this and the other print exceptions in this
    ''' file.
    ''' </summary>
    Public Sub New()
        MyBase.New(NoDataToPrint)
    End Sub

End Class
