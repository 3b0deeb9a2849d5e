' Goods movements and receipts feature in the warehouse folder, bound to the Movimenti data with
' Data as the default search field. New rows are prefilled from fixed values and from the user
' preferences in Tools.GenericTools.Preferenze. Editing uses a form created on first use. Delete
' wraps the base deletion so that stock levels are realigned through Tools.Merci.Giacenze only
' after a row has actually been removed. GiornaleMagazzino routes its edits here.
Option Explicit On
Option Strict On

Imports System.Data
Imports System.Windows.Forms

Imports Lanterex.Forms
Imports Lanterex.Tools


Namespace Features
Friend Class MovimentiMerce
    Inherits Feature

#Region " Overridables "

    Public Overrides ReadOnly Property Image() As System.Drawing.Image
        Get
            Return My.Resources.MovimentiMerce
        End Get
    End Property

    Public Overrides ReadOnly Property DefaultSearchField() As String
        Get
            Return "Data"
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey() As Data.DataProvider.DataKeys
        Get
            Return Data.DataProvider.DataKeys.Movimenti
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Movimenti e scontrini"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag() As ExtendedList
        Get
            Return ExtendedList.MovimentiMerce
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
        Get
            Return ApplicationFolders.Magazzino
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            If DataControl Is Nothing Then
                DataControl = New Forms.DataControls.MovimentoMerceDataControl
            End If
            Return MyBase.EditControl
        End Get
    End Property

    Public Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
        If DataForm Is Nothing Then
            DataForm = New Forms.DataForms.MovimentoMerceDataForm
        End If
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub

    Public Overrides Function NewRow() As System.Data.DataRowView
        Dim row As System.Data.DataRowView = MyBase.NewRowCreate
        With row
            ' New movements start VAT-excluded and dated today at midnight (Now.Date), with
            ' no discount and nothing paid yet.
            .Item("IsIVAEsclusa") = True
            .Item("Data") = Now.Date
            .Item("Sconto") = 0
            .Item("ImportoVersato") = 0
            ' Receipt flag, warehouse reason and payment method are read from the stored
            ' preferences, so changing those preferences changes the defaults of every later new
            ' movement.
            .Item("Scontrino") = Tools.GenericTools.Preferenze("Scontrino")
            .Item("IdCausaleMagazzino") = Tools.GenericTools.Preferenze("IdCausaleMagazzinoMerci")
            .Item("IdModalitaPagamento") = Tools.GenericTools.Preferenze("IdModalitaPagamentoMerci")
        End With
        Return MyBase.NewRowEndEdit(row)
    End Function

    Public Overrides Function Delete(ByVal row As System.Data.DataRowView) As DeleteResult
        Dim result As DeleteResult
        ' Any exception from the base deletion is shown to the user in a message box and turned
        ' into NotDeleted, so it never reaches the caller.
        Try
            result = MyBase.Delete(row)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return DeleteResult.NotDeleted
        End Try
        ' Results other than Deleted are returned as they are, and stock is left alone. Only a
        ' confirmed deletion goes on to realign stock using the removed row.
        If result <> DeleteResult.Deleted Then Return result
        ' Allineo le giacenze
        Tools.Merci.Giacenze.Aggiorna(row, True, True)
        ' And escape
        Return DeleteResult.Deleted
    End Function

#End Region

End Class
End Namespace
