' ListView subclass that defines shared image-list indexes for feature icons and exposes the text
' of the selected item.
Namespace Forms
Public Class ListViewBase
    Inherits ListView

#Region "Costanti"

    Protected Friend Const BaseFeatureImageIndex As Short = 8
    Protected Friend Const PreferenzeImageIndex As Short = 39
    Protected Friend Const ScadenzeImageIndex As Short = 38
    Protected Friend Const UtentiImageIndex As Short = 37
    Protected Friend Const StampeImageIndex As Short = 36
    Protected Friend Const StatisticheImageIndex As Short = 35

#End Region

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
		InitializeComponent()

    End Sub

#Region "Proprietà"

    Public ReadOnly Property CurrentSelection() As String
        Get
            ' With multi-selection only the first selected item counts; with nothing selected the
            ' property returns Nothing.
            If SelectedItems.Count > 0 Then
                Return SelectedItems(0).Text
            End If
            Return Nothing
        End Get
    End Property

#End Region


End Class
End Namespace
