' Presents the stock journal as a Feature keyed on the GiornaleMagazzino data. Add, delete and the
' reading pane are turned off, and the article code is the default search field. Editing a journal
' line opens no form of its own: Edit finds the MovimentiMerce feature in the shared registry,
' narrows that feature's view to the referenced movement and hands the edit to it. Quick
' properties for movement date and article are built once and cached.
Option Explicit On
Option Strict On

Imports Lanterex.Features


Namespace Features
Friend Class GiornaleMagazzino
    Inherits Feature

#Region " Costruttori "

    Public Sub New()
        Me(SupportedCommands.Delete) = False
        Me(SupportedCommands.AddNew) = False
        Me(SupportedCommands.ReadingPane) = False
    End Sub

#End Region

#Region " Overridables "

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.GiornaleMagazzino
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.GiornaleMagazzino
        End Get
    End Property

    Public Overrides ReadOnly Property DefaultSearchField() As String
        Get
            Return "CodiceArticolo"
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Giornale magazzino"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.GiornaleMagazzino
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Magazzino
        End Get
    End Property

    Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get

        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)

        ' Features(...) resolves through the shared registry by tag, so MovimentiMerce has to be
        ' registered there for the lines below to have an object to work on.
        Dim movimenti As Feature = Features(ExtendedList.MovimentiMerce)
        With movimenti

            'Onde evitare un loop nel reperire il BindingManager per la maschera di movimenti merce
            'gliene assegno uno del Giornale Magazzino
            If .BindingContext Is Nothing Then .BindingContext = Me.BindingContext

            ' The current filter of the movements view is saved here and put back after the edit.
            ' That way the MovimentiMerce grid keeps showing what it showed before.
            Dim RowFilterOld As String = CType(.DataSource, System.Data.DataView).RowFilter
            ' Example: a journal line with IdMovimento 42 produces the filter "Id = 42", which
            ' leaves only that movement visible.
            CType(.DataSource, System.Data.DataView).RowFilter = String.Format("Id = {0}", row("IdMovimento"))
            ' Only an exact single match is edited, and with no matching movement nothing opens.
            ' Adding is forced off and deleting allowed, whatever AllowAddNew and AllowDelete this
            ' method received.
            If CType(.DataSource, System.Data.DataView).Count = 1 Then
                .Edit(CType(.DataSource, System.Data.DataView).Item(0), templateMode, False, True)
            End If
            CType(.DataSource, System.Data.DataView).RowFilter = RowFilterOld
        End With

    End Sub

    Public Overrides Function NewRow() As System.Data.DataRowView

    End Function

    ''' <summary>
    ''' The table is built into mQuickProperties on first access and returned unchanged afterwards.
    ''' Its keys are the column names DataMovimento and IdArticolo.
    ''' </summary>
    Friend Overrides ReadOnly Property QuickProperties() As System.Collections.Hashtable
        Get
            If mQuickProperties Is Nothing Then
                mQuickProperties = New System.Collections.Hashtable
                mQuickProperties.Add("DataMovimento", New Feature.QuickProperty("DataMovimento", Nothing))
                mQuickProperties.Add("IdArticolo", New Feature.QuickProperty("IdArticolo", Nothing, "Codice", "CodiceArticolo", String.Empty))
            End If
            Return mQuickProperties
        End Get
    End Property

#End Region

End Class
End Namespace
