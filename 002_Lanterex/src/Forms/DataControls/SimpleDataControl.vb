' Data-entry panel holding a single name field bound to the "Nome" member of its data source. The
' base DataControl calls the overridable hooks when the data source, edit permission or background
' style changes, and calls ValidateData to block an empty name.
Imports Lanterex.Data

Namespace Forms.DataControls
Public Class SimpleDataControl
    Inherits DataControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub OnDataSourceChanged()
        ' The name binding is registered before the base handler runs.
        AddBinding(Me.editNome, "Text", "Nome")
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        ' Editing is allowed exactly when AllowEdit is True.
        Me.editNome.ReadOnly = Not AllowEdit
    End Sub

    Public Overrides ReadOnly Property PreferredSize As Size
        Get
            Return New Size(432, 32)
        End Get
    End Property

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
        Else
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If
    End Sub

    Friend Overrides Function ValidateData() As Boolean
        ' Only a truly empty string fails, so a name of just spaces passes.
        If Me.editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editNome.Focus()
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
