' A data-entry control that edits a record with a Nome field and sixteen Taglia fields, each shown
' in its own text box. When the data source changes, each box's Text is bound to its field before
' the base handler runs. When edit permission changes, all seventeen boxes become read-only or
' editable together. ValidateData checks only the name.
Namespace Forms.DataControls
Public Class TagliaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    Protected Overloads Overrides Sub OnDataSourceChanged()

        AddBinding(editNome, "Text", "Nome")
        AddBinding(editTaglia1, "Text", "Taglia1")
        AddBinding(editTaglia2, "Text", "Taglia2")
        AddBinding(editTaglia3, "Text", "Taglia3")
        AddBinding(editTaglia4, "Text", "Taglia4")
        AddBinding(editTaglia5, "Text", "Taglia5")
        AddBinding(editTaglia6, "Text", "Taglia6")
        AddBinding(editTaglia7, "Text", "Taglia7")
        AddBinding(editTaglia8, "Text", "Taglia8")
        AddBinding(editTaglia9, "Text", "Taglia9")
        AddBinding(editTaglia10, "Text", "Taglia10")
        AddBinding(editTaglia11, "Text", "Taglia11")
        AddBinding(editTaglia12, "Text", "Taglia12")
        AddBinding(editTaglia13, "Text", "Taglia13")
        AddBinding(editTaglia14, "Text", "Taglia14")
        AddBinding(editTaglia15, "Text", "Taglia15")
        AddBinding(editTaglia16, "Text", "Taglia16")

        ' The base handler runs only after all seventeen bindings are in place.
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overloads Overrides Sub OnAllowEditChanged()

        ' Each box is read-only exactly when AllowEdit is False. The boxes are set independently,
        ' so the order of these lines has no effect.
        editNome.ReadOnly = Not AllowEdit
        editTaglia1.ReadOnly = Not AllowEdit
        editTaglia6.ReadOnly = Not AllowEdit
        editTaglia2.ReadOnly = Not AllowEdit
        editTaglia3.ReadOnly = Not AllowEdit
        editTaglia4.ReadOnly = Not AllowEdit
        editTaglia5.ReadOnly = Not AllowEdit
        editTaglia7.ReadOnly = Not AllowEdit
        editTaglia8.ReadOnly = Not AllowEdit
        editTaglia9.ReadOnly = Not AllowEdit
        editTaglia10.ReadOnly = Not AllowEdit
        editTaglia11.ReadOnly = Not AllowEdit
        editTaglia12.ReadOnly = Not AllowEdit
        editTaglia13.ReadOnly = Not AllowEdit
        editTaglia14.ReadOnly = Not AllowEdit
        editTaglia15.ReadOnly = Not AllowEdit
        editTaglia16.ReadOnly = Not AllowEdit

    End Sub

    Protected Overloads Overrides Sub OnUseTabBackgroundChanged()
        ' True gives the group box the tab-page look; False gives it the plain button-face look.
        If UseTabBackground Then
            Me.gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.GroupBoxTab
        Else
            Me.gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ButtonFace
        End If

    End Sub

    Friend Overloads Overrides Function ValidateData() As Boolean

        ' Only an exactly empty name fails, so a name of spaces passes. The Taglia boxes are not
        ' checked, and may be left blank.
        If editNome.Text = "" Then

            MessageBox.Show("E' necessario indicare un nome per questo elemento.", _
                "Impossibile continuare", _
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Focus moves to the name box so the user can type the missing value right after
            ' closing the warning.
            editNome.Focus()
            Return False

        End If

        Return True
    End Function

End Class
End Namespace
