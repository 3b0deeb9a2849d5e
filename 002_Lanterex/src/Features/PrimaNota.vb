' Cash-book feature in the accounting folder, bound to the PrimaNota data and reachable with
' Ctrl+Shift+P. Printing a single item is turned off, and Soggetto is the default search field.
' Editing goes through a PrimaNotaDataForm created on first use. New entries get a timestamp, a
' type value and zero amounts. Quick properties for date and counterpart are built once and
' cached.
Option Explicit On
Option Strict On


Namespace Features
Friend Class PrimaNota
    Inherits Feature

#Region " Costruttore "

    Public Sub New()
        Me(SupportedCommands.PrintItem) = False
    End Sub

#End Region

#Region " Overridables "

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.PrimaNota
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.PrimaNota
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Prima nota"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.PrimaNota
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Contabilità
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            ' A PrimaNotaDataControl is assigned only when the base property has none yet, and
            ' then the base value is returned.
            If MyBase.EditControl Is Nothing Then
                DataControl = New Forms.DataControls.PrimaNotaDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        If DataForm Is Nothing Then
            DataForm = New Forms.DataForms.PrimaNotaDataForm
        End If
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides ReadOnly Property DefaultSearchField() As String
        Get
            Return "Soggetto"
        End Get
    End Property

    Public Overrides Function NewRow() As System.Data.DataRowView
        Dim row As System.Data.DataRowView = MyBase.NewRowCreate
        With row
            ' Now() keeps the time of day, whereas MovimentiMerce and Inventari store Now.Date.
            ' Both amounts start at zero, so a fresh entry records no money in or out until it is
            ' edited.
            .Item("Data") = Now()
            .Item("TipoPrimaNota") = 1
            .Item("ImportoEntrata") = 0
            .Item("ImportoUscita") = 0
        End With
        Return MyBase.NewRowEndEdit(row)
    End Function

    Public Overrides ReadOnly Property Shortcut() As System.Windows.Forms.Shortcut
        Get
            Return Windows.Forms.Shortcut.CtrlShiftP
        End Get
    End Property

#End Region

#Region " Quick Properties "

    ''' <summary>
    ''' The table is built only while mQuickProperties is still Nothing, and later reads return the
    ''' same Hashtable. IdAnagrafica is paired with the RagioneSociale1 column in its QuickProperty.
    ''' </summary>
    Friend Overrides ReadOnly Property QuickProperties() As System.Collections.Hashtable
        Get
            If mQuickProperties Is Nothing Then
                mQuickProperties = New System.Collections.Hashtable
                mQuickProperties.Add("Data", New Feature.QuickProperty("Data", Nothing))
                mQuickProperties.Add("IdAnagrafica", New Feature.QuickProperty("IdAnagrafica", Nothing, "RagioneSociale1", "IdAnagrafica", ""))
            End If
            Return mQuickProperties
        End Get
    End Property

#End Region

End Class
End Namespace
