Imports Argotic.Syndication

''' <summary>
''' The main window's news reader: reads the program's feeds (their addresses are settings, a
''' local file or a server on this machine) in the background and hands each one to FeedUpdate on
''' the thread that asked for it; a feed that can't be read goes to FeedUpdateFailure. While
''' Enabled, the feeds are read again every FeedRefreshMinutes.
''' </summary>
Friend NotInheritable Class Syndication

    Public Enum Feeds
        Blog
    End Enum

    Public Class SyndicationEventArgs
        Inherits EventArgs

        Public Sub New(ByVal type As Feeds, ByVal feed As RssFeed)
            Me.Type = type
            Me.RssFeed = feed
        End Sub

        Public ReadOnly Property Type As Feeds
        Public ReadOnly Property RssFeed As RssFeed
    End Class

    Public Shared Event FeedUpdate(ByVal sender As Object, ByVal e As SyndicationEventArgs)
    Public Shared Event FeedUpdateFailure(ByVal ex As Exception)

    Private Shared WithEvents mTimer As Windows.Forms.Timer

    Public Shared Property Enabled As Boolean
        Get
            Return mTimer IsNot Nothing AndAlso mTimer.Enabled
        End Get
        Set(ByVal value As Boolean)
            If mTimer Is Nothing Then mTimer = New Windows.Forms.Timer()
            mTimer.Interval = Math.Max(1, My.Settings.FeedRefreshMinutes) * 60000
            mTimer.Enabled = value
        End Set
    End Property

    ''' <summary>The address of a feed: an absolute URL, or a file path relative to the program's folder.</summary>
    Private Shared Function FeedAddress(ByVal feed As Feeds) As Uri
        Dim address As String = My.Settings.BlogFeedUrl
        Dim result As Uri = Nothing
        If Uri.TryCreate(address, UriKind.Absolute, result) Then Return result
        Return New Uri(IO.Path.Combine(Windows.Forms.Application.StartupPath, address))
    End Function

    ''' <summary>Reads every feed on a worker thread; the events are raised on the caller's thread.</summary>
    Public Shared Sub UpdateFeedsAsync()
        Dim context = If(Threading.SynchronizationContext.Current, New Threading.SynchronizationContext())
        Threading.ThreadPool.QueueUserWorkItem(
            Sub()
                For Each feed As Feeds In [Enum].GetValues(GetType(Feeds))
                    Try
                        Dim rss As RssFeed = RssFeed.Create(FeedAddress(feed))
                        context.Post(Sub() RaiseEvent FeedUpdate(Nothing, New SyndicationEventArgs(feed, rss)), Nothing)
                    Catch ex As Exception
                        context.Post(Sub() RaiseEvent FeedUpdateFailure(ex), Nothing)
                    End Try
                Next
            End Sub)
    End Sub

    Private Shared Sub mTimer_Tick(sender As Object, e As EventArgs) Handles mTimer.Tick
        UpdateFeedsAsync()
    End Sub

End Class
