' Wraps the GridEX grid and ViewsManager behind a deferred binding. The DataSource and ViewsTag
' setters only record a change. RetrieveData then pushes a changed source to the grid, reloads
' views for a changed tag, and clears the flags. SetDataBinding sets both and retrieves in one
' call, and ReadOnly is forwarded to the grid and the views manager.
Imports System.ComponentModel

Namespace Forms
<DoNotObfuscate()> _
Class DataGridWithViews
    Public Sub New()
        InitializeComponent()
    End Sub


#Region " Proprietà "

    Public Property DataSource() As Object
        Get
            Return mDataSource
        End Get
        Set(ByVal Value As Object)
            ' Reference comparison: assigning the same object sets no flag, so RetrieveData does
            ' not rebind.
            If Value Is mDataSource Then Exit Property
            mDataSource = Value
            mNewDataSource = True
        End Set
    End Property
    Private mDataSource As Object

    Public Property ViewsTag() As String
        Get
            Return mViewsTag
        End Get
        Set(ByVal Value As String)
            ' VB string equality treats Nothing as equal to "", so switching between them triggers
            ' no reload.
            If Value = mViewsTag Then Exit Property
            mViewsTag = Value
            mNewViews = True
        End Set
    End Property
    Private mViewsTag As String

    Public Property [ReadOnly]() As Boolean
        Get
            Return mReadOnly
        End Get
        Set(ByVal Value As Boolean)
            mReadOnly = Value
            Me.GridEX.ReadOnly = Value
            Me.ViewsManager.ReadOnly = Value
        End Set
    End Property
    Private mReadOnly As Boolean = False
    Private mNewViews As Boolean = False
    Private mNewDataSource As Boolean = False
#End Region

#Region " Funzioni Pubbliche "
    Public Sub SetDataBinding(ByVal dataSource As Object, _
                              ByVal viewsTag As String, _
                              ByVal retrieveChildTables As Boolean)

        Me.DataSource = dataSource
        Me.ViewsTag = viewsTag

        Me.RetrieveData(retrieveChildTables)

    End Sub
    Public Sub SetDataBinding(ByVal dataSource As Object, _
                              ByVal viewsTag As String)

        Me.SetDataBinding(dataSource, viewsTag, False)

    End Sub

    Public Sub RetrieveData(ByVal retrieveChildTables As Boolean)
        ' Re-applies read-only on the grid at each retrieval; a false mReadOnly leaves the grid's
        ' setting untouched.
        If Me.mReadOnly Then Me.GridEX.ReadOnly = True

        If Me.mNewDataSource Then
            Me.GridEX.DataSource = Me.mDataSource
            Me.mNewDataSource = False
        End If

        If Me.mNewViews Then
            Me.ViewsManager.Grid = Me.GridEX
            ' retrieveChildTables matters only here, so it takes effect only when the tag changed
            ' since the last retrieval.
            Me.ViewsManager.LoadViews(Me.mViewsTag, retrieveChildTables)
        End If

        Me.mNewViews = False

    End Sub
    Public Sub RetrieveData()
        Me.RetrieveData(False)
    End Sub
#End Region

    ''' <summary>
    ''' Rebinds the stored source each time the grid's current layout changes.
    ''' </summary>
    Private Sub GridEX_CurrentLayoutChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX.CurrentLayoutChanged
        Me.GridEX.DataSource = Me.mDataSource
    End Sub

    Private Sub DataGridWithViews_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case e.KeyChar
            ' Escape gets only a beep; other keys fall through unhandled.
            Case ChrW(Keys.Escape)
                Beep()
        End Select
    End Sub

End Class
End Namespace
