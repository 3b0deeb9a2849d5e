''' <summary>
''' Base class for the import workers. A subclass runs in DoWork and reports through ReportProgress
''' and ReportDone, which raise Progress and Done with ImportEngine's argument types.
''' ImportEngine.DoImport subscribes to both events before calling DoWork and relays them.
''' </summary>
Friend MustInherit Class Factory

    Public MustOverride Sub DoWork()

    Public Event Progress(sender As Factory, e As ImportEngine.ImportProgressEventArgs)
    Public Event Done(sender As Factory, e As ImportEngine.ImportDoneEventArgs)

    Protected Sub ReportProgress(sender As Factory, Progress As Integer)
        RaiseEvent Progress(sender, New ImportEngine.ImportProgressEventArgs(Progress))
    End Sub

    Protected Sub ReportDone(sender As Factory, ImportedRows As Integer, addedRows As Integer,
                             updatedRows As Integer, SkippedRows As Integer, Message As String)

        RaiseEvent Done(sender, New ImportEngine.ImportDoneEventArgs(ImportedRows, addedRows, updatedRows, SkippedRows, Message))
    End Sub
End Class
