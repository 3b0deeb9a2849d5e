' Lists companies from the data provider, sorted by name, in a grid and routes the command bar to
' GestioneAziende to open, create, modify, clone or delete a company. Each edit command first
' checks the license, then needs a selected row, and beeps if none is selected. Opening writes the
' chosen Id and the remember checkbox into the active user's row, checks the company password, and
' only then closes this form and opens the company. Window settings are loaded in the constructor
' and saved on closing.
Imports Lanterex
Public Class AziendeForm

    Private aziende As Data.DataProvider.ADataView
    Private mPersistForm As New Lanterex.Forms.PersistForm

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Icon = My.Resources.TALDENO_Lanterex_icona32x32
        Me.aziende = Tools.GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Aziende)
        Me.aziende.Sort = "Nome"
        Me.GridEX.SetDataBinding(Me.aziende, "")
        ' RetrieveStructure builds columns from the bound view, so it must follow SetDataBinding
        ' before the "Id" column can be looked up.
        Me.GridEX.RetrieveStructure()
        With Me.GridEX.RootTable.Columns("Id")
            .Caption = "Codice"
            .Position = 1
            .AutoSize()
            ' Id is hidden from view but Apri still reads it from the selected row.
            .Visible = False
        End With
        Me.GridEX.ColumnAutoResize = True

        ' Persist windows's form settings
        mPersistForm.TargetForm = Me
        mPersistForm.LoadFormSettings()
    End Sub

    Private Sub Aziende_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' ActiveUser may be Nothing here, in which case the checkbox keeps its current state.
        If Not Tools.GenericTools.ActiveUser Is Nothing Then
            Me.chkRicordaAzienda.Checked = Tools.GenericTools.ActiveUser.RicordaAzienda
        End If
    End Sub

    Private Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdManager.CommandClick
        Select Case e.Command.Key
            Case cmdOpen.Key
                Apri()

            Case cmdNew.Key
                If MainFormEx.ValidateLicenseOnEdit() Then
                    GestioneAziende.NewCompany()
                    ' Refetch shows the newly added company; the modify and delete branches do not
                    ' refetch here.
                    Me.GridEX.Refetch()
                End If

            Case cmdProperties.Key
                If MainFormEx.ValidateLicenseOnEdit() Then
                    ' Count is used as a Boolean: zero means no selection and falls through to
                    ' Beep.
                    If Me.GridEX.SelectedItems.Count Then
                        GestioneAziende.ModifyCompany(CType(Me.GridEX.GetRow.DataRow, DataRowView))
                    Else
                        Beep()
                    End If
                End If

            Case cmdClone.Key
                If MainFormEx.ValidateLicenseOnEdit() Then
                    If Me.GridEX.SelectedItems.Count Then
                        GestioneAziende.CloneCompany(CType(Me.GridEX.GetRow.DataRow, DataRowView))
                        Me.GridEX.Refetch()
                    Else
                        Beep()
                    End If
                End If

            Case cmdDelete.Key
                If MainFormEx.ValidateLicenseOnEdit() Then
                    If Me.GridEX.SelectedItems.Count Then
                        If MessageBox.Show(My.Resources.ConfirmCompanyDelete, My.Resources.CompanyDeleteDialogTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK Then
                            GestioneAziende.DeleteCompany(CType(Me.GridEX.GetRow.DataRow, DataRowView))
                        End If
                    Else
                        Beep()
                    End If
                End If
        End Select
    End Sub

    Private Sub GridEX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX.DoubleClick
        Apri()
    End Sub
    Private Sub Apri()
        If Me.GridEX.SelectedItems.Count Then
            ' These values are written to the user's row before password validation, so they stay
            ' set even when validation fails.
            Tools.GenericTools.ActiveUser.DataRow("IdAzienda") = Me.GridEX.GetRow.DataRow("Id")
            Tools.GenericTools.ActiveUser.DataRow("IsRicordaAzienda") = Me.chkRicordaAzienda.Checked
            If GestioneAziende.ValidateCompanyPassword Then
                ' The form closes before OpenCompany runs.
                Me.Close()
                GestioneAziende.OpenCompany()
            End If
        Else
            Beep()
        End If
    End Sub

    Private Sub AziendeForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        mPersistForm.SaveFormSettings()
    End Sub
End Class
