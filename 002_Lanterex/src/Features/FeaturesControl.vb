' Fills a list view with the features a user may open and reports the chosen one through
' CurrentFeatureChanged. Assigning Features rebuilds the list and keeps a feature only if the
' license supports its tag, its folder matches ApplicationFolder, and the active user's level and
' authorization string allow it. The folder setter does not rebuild the list, so ApplicationFolder
' has to be set before Features for the filter to use it. A click on the list or a call to
' SelectFeature raises the event with the selected feature, or with Nothing when a click leaves
' nothing selected.
Imports Lanterex.Enums.Utenti
Imports Lanterex.Tools

Namespace Features

  Public Class FeaturesControl

    Public Event CurrentFeatureChanged(ByRef feature As Feature)

    Public Sub New()
      InitializeComponent()
      '
      Me.Dock = DockStyle.Fill
      Me.ApplicationFolder = ApplicationFolders.Nessuno
    End Sub

    Public ReadOnly Property BaseList As Lanterex.Forms.ListViewBase
      Get
        Return Me.FeaturesList
      End Get
    End Property

    Private Sub Features_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FeaturesList.Click
      If Me.FeaturesList.SelectedItems.Count > 0 Then
        RaiseEvent CurrentFeatureChanged(CType(Me.FeaturesList.SelectedItems(0).Tag, Feature)) 'Raise an event
      Else
        RaiseEvent CurrentFeatureChanged(CType(Nothing, Feature)) 'Raise an event
      End If
    End Sub

    '
    '
    Private mFeatures As FeaturesCollection
    '
    Public Property Features() As FeaturesCollection
      '
      Get
        '
        Return mFeatures
        '
      End Get
      '
      Set(ByVal value As FeaturesCollection)
        '
        If value Is mFeatures Then Exit Property
        ' Assigning the same collection again returns early above and leaves the list as it is; a
        ' different collection clears the list and fills it again.
        mFeatures = value
        FeaturesList.Clear()
        '
        If mFeatures IsNot Nothing Then
          For Each _Feature As Feature In mFeatures.Values
            Dim _tItem As New ListViewItem
            If Licensing.License.Supports(_Feature.Tag) Then
              '
              If _Feature.ApplicationFolder = mFolder Then
                If GenericTools.ActiveUser IsNot Nothing Then
                  '
                  If _Feature.UserLevel = GenericTools.ActiveUser.Level OrElse _
                    GenericTools.ActiveUser.Level = Livello.NoAuth Then
                    ' The feature's Tag value is used as a zero-based position in the user's
                    ' Autorizzazioni string, and the feature is listed only when the character
                    ' there is "1"; for example, tag value 3 reads the fourth character.
                    If CStr(GenericTools.ActiveUser.DataRow("Autorizzazioni")).Substring(_Feature.Tag, 1) = "1" Then
                      _tItem.Text = _Feature.Name
                      _tItem.ImageIndex = _Feature.ImageIndex
                      _tItem.Tag = _Feature
                      FeaturesList.Items.Add(_tItem)
                    End If
                  End If
                End If
              End If
            End If
          Next
        End If
      End Set
    End Property
    '
    Private mFolder As ApplicationFolders
    '
    Public Property ApplicationFolder As ApplicationFolders
      '
      Get
        Return mFolder
      End Get
      '
      Set(ByVal value As ApplicationFolders)
        '
        If value <> mFolder Then
          mFolder = value
        End If
        '
      End Set
      '
    End Property
    '
    Public ReadOnly Property CurrentFeature As Feature
      Get
        If Me.FeaturesList.SelectedItems.Count > 0 Then
          '
          Return CType(Me.FeaturesList.SelectedItems(0).Tag, Feature)
          '
        Else
          '
          Return Nothing
          '
        End If
      End Get
    End Property

    ''' <summary>
    ''' Selects the first item whose feature Tag equals tag and raises the event for it; if no item
    ''' matches, nothing happens.
    ''' </summary>
    Public Sub SelectFeature(ByVal tag As ExtendedList)
      For Each _Item As ListViewItem In Me.FeaturesList.Items
        If CType(_Item.Tag, Feature).Tag = tag Then
          _Item.Selected = True
          RaiseEvent CurrentFeatureChanged(CType(_Item.Tag, Feature))
          Exit For
        End If
      Next
    End Sub
    '
  End Class
End Namespace
