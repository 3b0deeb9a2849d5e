' Shows the journal as the detail lines of accounting entries, limited to one calendar year, and
' opens the parent entry when a line is edited. Year stores the chosen year, and CreateRowFilter
' turns it into a date filter and sort on the data view; reading RowFilter rebuilds and reapplies
' both each time. Edit borrows the RegistrazioniContabili feature. It narrows that feature's view
' to the line's entry, passes the single match to that feature's Edit, and then restores the old
' filter. NewRow creates no row.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core
Imports Lanterex.Forms

Namespace Features
Public Class LibroGiornale
    Inherits Feature

    ''' <summary>
    ''' The year is stored as a Short, although the Year property exposes it as an Integer.
    ''' </summary>
    Private mYear As Short

    Public Sub New()
        Me(SupportedCommands.Editing) = False
        Me(SupportedCommands.Edit) = True
        Me(SupportedCommands.GridEdit) = False
        Me(SupportedCommands.ReadingPane) = False
        Me(SupportedCommands.PrintItem) = False
    End Sub

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.LibroGiornale
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.RegistrazioniContabiliDettagli
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Libro giornale"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_LibroGiornale
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
        Get
            Return ApplicationFolders.Contabilità
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        Dim regContFeat As Feature
        Dim filterBackup As String

        ' The journal edits nothing itself. The entry is opened through the accounting entries
        ' feature, which takes this feature's binding context if it has none yet.
        regContFeat = Features(ExtendedList.TAG_RegistrazioniContabili)
        If regContFeat.BindingContext Is Nothing Then
            ' Predisponesti il FindForm di Registrazioni Contabili 
            regContFeat.BindingContext = Me.BindingContext
        End If

        ' The entry feature's current filter is saved so that its list looks the same after the
        ' edit. For an IdRegistrazione of 42, the temporary filter is "Id = 42".
        filterBackup = DirectCast(regContFeat.DataSource, DataView).RowFilter
        ' Imposta un filtro sull'ID
        DirectCast(regContFeat.DataSource, DataView).RowFilter = String.Format("Id = {0}", row("IdRegistrazione"))

        ' Apri solo se ha scovato una registrazione specifica. 
        If DirectCast(regContFeat.DataSource, DataView).Count = 1 Then
            ' Only an exact single match is opened, and adding new rows is turned off.
            regContFeat.Edit(DirectCast(regContFeat.DataSource, DataView)(0), templateMode, False, True)
        End If
        ' Ripristina il filtro
        DirectCast(regContFeat.DataSource, DataView).RowFilter = filterBackup

        regContFeat = Nothing
    End Sub

    Public Overrides Function NewRow() As System.Data.DataRowView
        ' Impedisci l'aggiunta di un nuovo elemento
    End Function

    Public Overrides ReadOnly Property RowFilter As String
        Get
            ' Each read rebuilds the filter and, as a side effect, reapplies the filter and the
            ' sort to the view.
            Return CreateRowFilter()
        End Get
    End Property

    ''' <summary>
    ''' Filtro su anno solare
    ''' </summary>
    Public Property Year As Integer
        Get
            Return mYear
        End Get
        Set(value As Integer)
            mYear = value
            ' Setting the year refilters the view immediately when one exists.
            CreateRowFilter()
        End Set
    End Property

    Private Function CreateRowFilter() As String
        Dim filter As String

        ' An unset year reads as 0 and is replaced by the current year. That assignment goes
        ' through the setter, which calls this function once more before the outer call builds the
        ' same filter.
        If Me.Year = Nothing Then Me.Year = Now.Year

        ' Date literals use month/day order, as DataView expressions require, so year Y gives the
        ' range #1/1/Y# to #12/31/Y#.
        filter = "DataRegistrazione >= #1/1/" & mYear.ToString & "# AND DataRegistrazione <= #12/31/" & mYear.ToString & "#"
        If mDataView IsNot Nothing Then
            DirectCast(DataSource, DataView).RowFilter = filter
            ' Lines on the same date are ordered by Id.
            DirectCast(DataSource, DataView).Sort = "DataRegistrazione ASC, Id ASC"
        End If

        Return filter
    End Function

End Class
End Namespace
