' Registers payment due dates as an accounting feature with its own icon, the Ctrl+S shortcut and
' Intestazione as the default search field. Editing runs through a ScadenzaDataForm and a
' ScadenzaDataControl, both created on first use. New rows start as the generic due-date type.
' QuickProperties lists the date, the type and the registry link, builds that list once and caches
' it.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core
Imports Lanterex.Commands
Imports Lanterex.Forms.DataForms
Imports Lanterex.Forms.DataControls


Namespace Features
Friend Class Scadenze
    Inherits Feature


    Public Sub New()
        ' Single-item printing is switched off and list printing is turned on explicitly.
        Me(SupportedCommands.PrintItem) = False
        Me(SupportedCommands.PrintList) = True
    End Sub

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.Scadenze
        End Get
    End Property

    Public Overrides ReadOnly Property DefaultSearchField As String
        Get
            ' Intestazione is the field name given as the default for searches in this feature.
            Return "Intestazione"
        End Get
    End Property

    Public Overrides ReadOnly Property ImageIndex As Integer
        Get
            Return 38
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.Scadenze
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Scadenze"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_Scadenze
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
        Get
            Return ApplicationFolders.Contabilità
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            If MyBase.EditControl Is Nothing Then
                ' The control is created only when the base property has none and is then reused.
                DataControl = New ScadenzaDataControl()
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        ' The form is assigned once and reused on every later edit.
        If DataForm Is Nothing Then DataForm = New ScadenzaDataForm
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides Function NewRow() As System.Data.DataRowView
        Dim objRow As DataRowView
        objRow = MyBase.NewRowCreate

        ' Only the type is preset, and the base NewRowEndEdit then finishes the new row.
        objRow("TipoScadenza") = Enums.Scadenze.Tipo.Generica

        Return MyBase.NewRowEndEdit(objRow)
    End Function

    Public Overrides ReadOnly Property Shortcut As Shortcut
        Get
            Return Shortcut.CtrlS
        End Get
    End Property

    Friend Overrides ReadOnly Property QuickProperties As Hashtable
        Get
            If mQuickProperties Is Nothing Then
                ' The collection is filled on first read and kept in mQuickProperties. For
                ' IdAnagrafica the extra arguments name RagioneSociale1 and Intestazione, where
                ' the accounting entries pass RagioneSociale instead.
                mQuickProperties = New Hashtable

                mQuickProperties.Add("DataScadenza", New QuickProperty("DataScadenza"))
                mQuickProperties.Add("TipoScadenza", New QuickProperty("TipoScadenza"))
                mQuickProperties.Add("IdAnagrafica", New QuickProperty("IdAnagrafica", Nothing, "RagioneSociale1", "Intestazione"))
            End If

            Return mQuickProperties
        End Get

    End Property

End Class
End Namespace
