' Edits one user record. Name, password and level are bound to the current row, and the access
' rights in the Autorizzazioni column, a string of '1'/'0' flags, appear as a tree of folders and
' features with check boxes. When the current row changes, SetAccessi reads the flags into the
' tree. On save, UpdateChanges turns the check marks back into a flag string and asks the data
' provider to update the user configuration. ValidateData requires a name, matching passwords and
' at least one administrator.
Imports Janus.Windows.GridEX
Imports Lanterex.Forms.DataForms
Imports Lanterex.Enums
Imports Lanterex.Data
Imports Lanterex.Tools
Imports Lanterex.Print
Imports Lanterex.Features

Namespace Forms.DataControls
Public Class UtenteDataControl
    Inherits DataControl

    Protected Overrides Sub OnDataSourceChanged()
        ' Binds the three edit controls to the Nome, Password and Livello columns before the base
        ' class handles the new source.
        AddBinding(editNome, "Text", "Nome")
        AddBinding(editPassword, "Text", "Password")


        AddBinding(cboLivello, "SelectedValue", "Livello")

        MyBase.OnDataSourceChanged()


    End Sub

    Protected Overrides Sub CurrentRowChanged(ByVal row As System.Data.DataRowView)
        MyBase.CurrentRowChanged(row)
        ' The verification shows the stored password only when a record is loaded, so an unchanged record passes
        ' the match check; not bound, a password typed afterwards does not reach it.
        editVerifica.Text = row("Password").ToString()


        ' Each character of the Autorizzazioni string is one access flag, read by its position.
        SetAccessi(row("Autorizzazioni"))
    End Sub
    ''' <summary>
    ''' The tree is built only when it has no nodes: one root per application folder except Nessuno,
    ''' keyed by the folder's numeric value, and one child per feature, keyed by its value. Later
    ''' calls find the same nodes by those keys and only reset their check marks.
    ''' </summary>
    Private Sub SetAccessi(ByVal accessi As String)
        Dim c As Short
        Dim tn As TreeNode


        Dim chars() As Char = accessi.ToCharArray
        Dim folders() As ApplicationFolders = CType([Enum].GetValues(GetType(ApplicationFolders)), ApplicationFolders())

        Dim RootsAdded As Boolean = False

        If tvAccessi.Nodes.Count = 0 Then
            RootsAdded = True

            For Each s As ApplicationFolders In folders
                If s <> ApplicationFolders.Nessuno Then
                    tn = tvAccessi.Nodes.Add(s, [Enum].GetName(GetType(ApplicationFolders), s))

                End If
            Next
        End If

        For Each tn In tvAccessi.Nodes
            If tn.IsExpanded = False Then tn.Expand()
        Next

        ' Static keeps the collection read on the first call for later calls on this instance.
        Static features As FeaturesCollection = Feature.Features

        ' Distinct: names that share a value (aliases of a feature's tag) take one position, as the flag string has.
        Dim values() As ExtendedList = CType([Enum].GetValues(GetType(ExtendedList)), ExtendedList()).Distinct().ToArray()

        Dim f As Feature

        For Each e As ExtendedList In values
            f = features(e)

            If f IsNot Nothing AndAlso f.ApplicationFolder <> ApplicationFolders.Nessuno Then


                tn = tvAccessi.Nodes(CStr(f.ApplicationFolder))

                Dim child As TreeNode

                If RootsAdded Then
                    child = tn.Nodes.Add(e, f.Name)
                Else
                    child = tn.Nodes(CStr(e))
                End If


                If chars(c) = "1" Then
                    child.Checked = True
                Else
                    child.Checked = False
                End If

            End If
            ' Incremented for skipped values too, so position c stays tied to the c-th distinct
            ' enum value: the third value reads chars(2) even when the second has no feature.
            c += 1S
        Next

        If tvAccessi.Nodes.Count > 0 Then
            tvAccessi.TopNode = tvAccessi.Nodes(0)
        End If

    End Sub

    ''' <summary>
    ''' Nothing is written when deleting. Every position starts as '1', so flags with no node in the
    ''' tree stay granted. Each child node's name is its feature's numeric value and picks the
    ''' position: an unchecked node named 7 turns index 7 into '0'.
    ''' </summary>
    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
        If Not deleting Then
            Dim sb As New System.Text.StringBuilder(New String("1"c, 254))
            Dim root As TreeNode

            For Each root In tvAccessi.Nodes
                For Each tn As TreeNode In root.Nodes
                    If tn.Checked Then
                        sb.Replace("1"c, "1"c, CInt(tn.Name), 1)
                    Else

                        sb.Replace("1"c, "0"c, CInt(tn.Name), 1)

                    End If

                Next
            Next

            ' The rebuilt flag string is stored in the current row before the provider updates the
            ' user data.
            Feature.CurrentRow("Autorizzazioni") = sb

            GenericTools.DataProvider.UpdateConfig(Lanterex.Data.DataProvider.DataKeys.Utenti)
        End If
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        editPassword.ReadOnly = Not Me.AllowEdit
        editNome.ReadOnly = Not Me.AllowEdit
        cboLivello.ReadOnly = Not Me.AllowEdit
        editVerifica.ReadOnly = Not Me.AllowEdit


    End Sub


    ''' <summary>
    ''' Outside a DataForm, the tree is refreshed from the current row's flags after the base
    ''' handling.
    ''' </summary>
    Protected Overrides Sub Feature_ItemChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemChangedEventArgs)
        MyBase.Feature_ItemChanged(sender, e)
        If Me.ParentForm IsNot Nothing AndAlso _
            TypeOf Me.ParentForm Is DataForm = False Then ' poiche la DataForm che contiene questo user control avra' il compito di aggiornare gli accessi dell'utente corrente

            SetAccessi(Feature.CurrentRow("Autorizzazioni"))
        End If
    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If Me.UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInnerTab
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, warning the user and focusing the field
    ''' to correct.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
        If editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editNome.Focus()
            Return False
        End If


        If editPassword.Text <> editVerifica.Text Then
            MessageBox.Show("Password e password di verifica devono corrispondere.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editPassword.Focus()
            Return False
        End If

        ' Blocks the change when no other user of this view has administrator level, so the last
        ' administrator cannot lose it.
        If cboLivello.SelectedValue <> Enums.Utenti.Livello.Amministratore AndAlso Not CType(Me.Feature.DataSource, DataView).Cast(Of DataRowView)().Any(Function(r) r.Row IsNot Feature.CurrentRow.Row AndAlso Equals(r("Livello"), CInt(Enums.Utenti.Livello.Amministratore))) Then
            MessageBox.Show("Almeno un utente deve avere accesso a livello di Amministratore.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            cboLivello.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Checking or unchecking a folder copies its state to every feature under it. Each child
    ''' change raises AfterCheck again at level 1, where nothing happens, so the change does not
    ''' cascade further.
    ''' </summary>
    Private Sub tvAccessi_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvAccessi.AfterCheck
        If e.Node.Level = 0 Then


            Dim child As TreeNode
            For Each child In e.Node.Nodes
                child.Checked = e.Node.Checked
            Next

        End If
    End Sub

    ''' <summary>
    ''' Clears both boxes together, so the match check in ValidateData still passes with an empty
    ''' password.
    ''' </summary>
    Private Sub btnRimuoviPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRimuoviPassword.Click
        editPassword.Text = ""
        editVerifica.Text = ""
    End Sub
End Class
End Namespace
