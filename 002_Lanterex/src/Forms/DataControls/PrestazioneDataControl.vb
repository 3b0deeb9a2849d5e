' Edits one service record. OnDataSourceChanged binds each combo, text box and check box to a
' field of the source. OnAllowEditChanged locks or unlocks the same controls together.
' ValidateData refuses a record whose code or name is blank. The combos take their choice lists
' from Feature.Features entries, and the VAT combo's dropdown grid is rebuilt to show name, code
' and rate.
Namespace Forms.DataControls
Public Class PrestazioneDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    ''' <summary>
    ''' All bindings and list setup are done before MyBase.OnDataSourceChanged is called, so the
    ''' base logic for a new source runs after every binding is registered.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()
        With cboCategoria
            AddBinding(cboCategoria, "SelectedValue", "IdCategoria")
            .DisplayMember = "Nome"
            .ValueMember = "Id"
            .Feature = Feature.Features(Lanterex.Features.ExtendedList.PrestazioneCategoria)
        End With

        With cboGruppo
            AddBinding(cboGruppo, "SelectedValue", "IdGruppo")
            .DisplayMember = "Nome"
            .ValueMember = "Id"
            .Feature = Feature.Features(Lanterex.Features.ExtendedList.PrestazioneGruppo)
        End With

        With cboIVA
            .Feature = Feature.Features(Lanterex.Features.ExtendedList.CausaleIVA)
            .DisplayMember = "Nome"

            ' RetrieveStructure builds columns from the data, then Columns.Clear drops them. Only
            ' the three columns added below remain, and AutoSizeColumns sizes them to their
            ' content.
            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                .Columns.Clear()

                .Columns.Add(New Janus.Windows.GridEX.GridEXColumn With {.Key = "Nome",
                                                                         .Caption = "Nome",
                                                                         .DataMember = "Nome"})

                .Columns.Add(New Janus.Windows.GridEX.GridEXColumn With {.Key = "Codice",
                                                                         .Caption = "Codice",
                                                                         .DataMember = "Codice"})

                .Columns.Add(New Janus.Windows.GridEX.GridEXColumn With {.Key = "Aliquota",
                                                                         .Caption = "Aliquota",
                                                                         .DataMember = "Aliquota"})

                .AutoSizeColumns()
            End With
        End With
        ' Unlike the other two combos, the VAT combo binds its Value property to IdCausaleIVA, not
        ' SelectedValue.
        AddBinding(cboIVA, "Value", "IdCausaleIVA")

        AddBinding(editBarcode, "Text", "Barcode")
        AddBinding(editCodice, "Text", "Codice")
        AddBinding(editNote, "Text", "Note")
        AddBinding(editPrestazione, "Text", "Nome")

        AddBinding(chkAttivo, "BindableValue", "IsAttivo")

        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        editNote.ReadOnly = Not AllowEdit
        editPrestazione.ReadOnly = Not AllowEdit
        editCodice.ReadOnly = Not AllowEdit
        editBarcode.ReadOnly = Not AllowEdit

        ' The check box is locked through AutoCheck instead of ReadOnly, so clicks cannot change
        ' it while editing is off.
        chkAttivo.AutoCheck = AllowEdit
        cboCategoria.ReadOnly = Not AllowEdit
        cboIVA.ReadOnly = Not AllowEdit
        cboGruppo.ReadOnly = Not AllowEdit
    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ExplorerBarBackground
        End If
    End Sub

    Friend Overrides Function ValidateData() As Boolean
        ' The checks stop at the first failure, so with both fields empty only the code message
        ' appears. In VB, comparing with "" also matches Nothing, while text of only spaces
        ' passes. The first tab is selected before the box takes focus.
        If editCodice.Text = "" Then
            MessageBox.Show("E' necessario indicare il codice della prestazione.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tabPrestazioni.SelectedIndex = 0
            editCodice.Focus()
            Return False
        ElseIf editPrestazione.Text = "" Then
            MessageBox.Show("E' necessario indicare la descrizione del servizio.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tabPrestazioni.SelectedIndex = 0
            editPrestazione.Focus()
            Return False
        End If

        Return True
    End Function

    Public Overrides ReadOnly Property DisplayField() As String
        Get
            ' Codice, which ValidateData requires, is the field reported as the display field.
            Return "Codice"
        End Get
    End Property
End Class
End Namespace
