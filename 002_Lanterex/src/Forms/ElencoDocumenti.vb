' Shows a grid of existing documents of one kind so the user can tick some of them and import them
' into the document handled by a DocumentoDataControl. SetBinding must run first: it stores the
' import type, picks the data view for that type, hides the option group boxes that do not apply,
' resizes the grid, restores saved option values and binds the grid. DataControl must be assigned
' before the Import button is pressed. The click handler then passes the checked rows to the
' Import method matching the stored type, saves the options through the shared settings object and
' closes the form.
Imports Lanterex.Enums.Documenti
Imports Lanterex.Forms.DataControls.DocumentoDataControl

Namespace Forms
Friend Class ElencoDocumenti
    Inherits GenericForm

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Dichiarazioni private"

    ''' <summary>
    ''' The type is stored first because both the Select Case below and btnImporta_Click read
    ''' mImportType. The settings object is created before the Select Case because several cases
    ''' call SetDefaults on it.
    ''' </summary>
    Friend Sub SetBinding(dataSource As Data.DataProvider.ADataView, importType As Enums.Documenti.Tipo)

        mImportType = importType

        ' Allows several rows to be checked at once; Tab moves to the next cell and Enter does
        ' nothing inside the grid.
        With Me.grdDocs.GridEX
            .GroupByBoxVisible = False
            .SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
            .TabKeyBehavior = Janus.Windows.GridEX.TabKeyBehavior.NextCell
            .EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.None
        End With

        'Inizializza le impostazioni salvate per la finestra
        settings = New Settings(dataSource.DataProvider, Nothing)

        Dim strViewName As String = Nothing

        ' Each document type chooses a view name from dataSource, the option group that stays
        ' visible, and which controls get their saved values back.
        Select Case mImportType
            Case Tipo.DDT
                strViewName = "ImportDDT"
                Me.gbOpzioniOrdine.Visible = False
                Me.gbOpzioniReso.Visible = False
                ' Restores the last saved state of the summary, expenses and summary-mode options
                ' for delivery-note imports.
                settings.SetDefaults(New Windows.Forms.Control() {chkSintetico, chkSpese, optTotali, optAccorpa})
            Case Tipo.DDTFornitore
                strViewName = "ImportDDTFornitore"
                Me.gbOpzioniOrdine.Visible = False
                Me.gbOpzioniReso.Visible = False
                settings.SetDefaults(New Windows.Forms.Control() {chkSintetico, chkSpese, optTotali, optAccorpa})
            Case Tipo.PreventivoCliente
                strViewName = "ImportPreventivi"
                ' Here no option group is shown, so the grid height becomes the Import button's
                ' vertical position minus 10. With the button at Y = 400, the height is 390.
                Me.grdDocs.Height = Me.btnImporta.Location.Y - 10
                Me.gbOpzioniOrdine.Visible = False
                Me.gbOpzioniReso.Visible = False
                Me.gbOpzioniDDT.Visible = False
            Case Tipo.PreventivoFornitore
                strViewName = "ImportPreventivi"
                Me.grdDocs.Height = Me.btnImporta.Location.Y - 10
                Me.gbOpzioniOrdine.Visible = False
                Me.gbOpzioniReso.Visible = False
                Me.gbOpzioniDDT.Visible = False
            Case Tipo.OrdineCliente
                strViewName = "ImportOrdiniClienti"
                Me.gbOpzioniDDT.Visible = False
                Me.gbOpzioniReso.Visible = False
                ' For orders the grid is sized against the order options group instead of the
                ' button, leaving that group visible below the grid.
                Me.grdDocs.Height = Me.gbOpzioniOrdine.Location.Y - 10
                settings.SetDefaults(New Windows.Forms.Control() {chkOrdineCompleto, chkRifOrdine})
            Case Tipo.OrdineFornitore
                strViewName = "ImportOrdiniFornitore"
                Me.gbOpzioniDDT.Visible = False
                Me.gbOpzioniReso.Visible = False
                Me.grdDocs.Height = Me.gbOpzioniOrdine.Location.Y - 10
                settings.SetDefaults(New Windows.Forms.Control() {chkOrdineCompleto, chkRifOrdine})
            ' Credit notes and advance invoices, for both customers and suppliers, share the
            ' ImportAcconti view and take no options.
            Case Tipo.NotaCredito, Tipo.NotaCreditoFornitore, Tipo.FatturaAcconto, Tipo.FatturaAccontoFornitore
                strViewName = "ImportAcconti"
                Me.gbOpzioniOrdine.Visible = False
                Me.gbOpzioniDDT.Visible = False
                Me.gbOpzioniReso.Visible = False
                Me.grdDocs.Height = Me.btnImporta.Location.Y - 10
            Case Tipo.ResoFornitore
                ' Supplier returns show only the return options group, and its single checkbox is
                ' restored from the saved settings.
                strViewName = "Resi"
                Me.gbOpzioniOrdine.Visible = False
                Me.gbOpzioniDDT.Visible = False
                Me.gbOpzioniReso.Visible = True
                settings.SetDefaults(New Windows.Forms.Control() {chkResoCompleto})
                Me.grdDocs.Height = Me.gbOpzioniReso.Location.Y - 10
            Case Tipo.Proforma
                strViewName = "ImportProForma"
                Me.gbOpzioniOrdine.Visible = False
                Me.gbOpzioniDDT.Visible = False
                Me.gbOpzioniReso.Visible = False
                Me.grdDocs.Height = Me.btnImporta.Location.Y - 10
            Case Tipo.FatturaAccompagnatoria, Tipo.FatturaImmediata
                ' These two invoice types bind to the same "Resi" view as supplier returns, but
                ' they show no option group.
                strViewName = "Resi"
                Me.gbOpzioniOrdine.Visible = False
                Me.gbOpzioniDDT.Visible = False
                Me.gbOpzioniReso.Visible = False
                Me.grdDocs.Height = Me.btnImporta.Location.Y - 10
        End Select

        'Effettua il binding sui dati
        Me.grdDocs.SetDataBinding(dataSource, strViewName)

        ' AllowEdit stays True so the selector checkboxes can still be ticked, while every bound
        ' column is set to NoEdit so the user cannot change the data itself.
        With Me.grdDocs.GridEX.RootTable
            'Riconfigura le colonne in sola lettura
            .AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.False
            .AllowDelete = Janus.Windows.GridEX.InheritableBoolean.False
            .AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

            For Each column As Janus.Windows.GridEX.GridEXColumn In .Columns
                column.EditType = Janus.Windows.GridEX.EditType.NoEdit
            Next
            'Aggiunge una colonna "virtuale" di selezione
            If Not .Columns.Contains("Selector") Then
                Dim columnSel As Janus.Windows.GridEX.GridEXColumn = .Columns.Add("Selector")
                columnSel.ActAsSelector = True
                ' Position 0 puts the checkbox column first in the grid.
                columnSel.Position = 0
            End If
        End With

    End Sub

#End Region

#Region " Dichiarazioni "

    Private mDataControl As Forms.DataControls.DocumentoDataControl
    Private mImportType As Enums.Documenti.Tipo
    ''' <summary>
    ''' The field is Shared, so every instance of the form uses the object created by the most
    ''' recent SetBinding call.
    ''' </summary>
    Friend Shared settings As Settings

#End Region

#Region " Proprieta' "

    Friend Property DataControl() As Forms.DataControls.DocumentoDataControl
        Get
            Return mDataControl
        End Get
        Set(ByVal value As Forms.DataControls.DocumentoDataControl)
            ' Assigning the same reference again changes nothing.
            If value Is mDataControl Then Exit Property
            mDataControl = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The two summary modes are only meaningful when the summary import is checked, so they are
    ''' enabled or disabled together with it, and focus moves to optTotali.
    ''' </summary>
    Private Sub chkSintetico_CheckedChanged(sender As Object, e As EventArgs) Handles chkSintetico.CheckedChanged
        If chkSintetico.Checked Then
            optAccorpa.Enabled = True
            optTotali.Enabled = True
            optTotali.Focus()
        Else
            optAccorpa.Enabled = False
            optTotali.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' If no rows are checked, a warning is shown and the form stays open. Otherwise the checked
    ''' rows are sent to mDataControl, which must already be assigned.
    ''' </summary>
    Private Sub btnImporta_Click(sender As Object, e As EventArgs) Handles btnImporta.Click

        'Verifica se ci sono righe selezionate
        If Me.grdDocs.GridEX.GetCheckedRows.Length > 0 Then
            'Sono presenti righe selezionate
            Select Case mImportType
                Case Enums.Documenti.Tipo.DDT, Enums.Documenti.Tipo.DDTFornitore
                    ' The mode stays Disattivato when the summary box is unchecked, or when it is
                    ' checked but neither mode option is selected.
                    Dim importRighe As ImportSinteticoDDT = ImportSinteticoDDT.Disattivato
                    If chkSintetico.Checked Then
                        If optTotali.Checked Then
                            importRighe = ImportSinteticoDDT.SoloTotali
                        ElseIf optAccorpa.Checked Then
                            importRighe = ImportSinteticoDDT.AccorpaArticoli
                        End If
                    End If
                    ' chkSpese is passed along with the rows and the chosen mode.
                    mDataControl.ImportDDT(Me.grdDocs.GridEX.GetCheckedRows, importRighe, chkSpese.Checked)
                Case Enums.Documenti.Tipo.PreventivoCliente, Enums.Documenti.Tipo.PreventivoFornitore
                    mDataControl.ImportPreventivo(Me.grdDocs.GridEX.GetCheckedRows)
                Case Enums.Documenti.Tipo.OrdineCliente, Enums.Documenti.Tipo.OrdineFornitore
                    mDataControl.ImportOrdine(Me.grdDocs.GridEX.GetCheckedRows, chkOrdineCompleto.Checked, chkRifOrdine.Checked)
                Case Enums.Documenti.Tipo.NotaCredito, Enums.Documenti.Tipo.NotaCreditoFornitore, Tipo.FatturaAcconto, Tipo.FatturaAccontoFornitore
                    mDataControl.ImportAcconto(Me.grdDocs.GridEX.GetCheckedRows)
                Case Enums.Documenti.Tipo.ResoFornitore
                    mDataControl.ImportReso(Me.grdDocs.GridEX.GetCheckedRows, chkResoCompleto.Checked)
                Case Tipo.Proforma
                    mDataControl.ImportProforma(Me.grdDocs.GridEX.GetCheckedRows)
                Case Enums.Documenti.Tipo.FatturaAccompagnatoria, Enums.Documenti.Tipo.FatturaImmediata
                    mDataControl.ImportFattureCollegate(Me.grdDocs.GridEX.GetCheckedRows)
            End Select
            ' Only the DDT, order and supplier return types have options to save. The other types
            ' skip this step but still close the form.
            If Not settings Is Nothing Then
                If mImportType = Tipo.DDT Or mImportType = Tipo.DDTFornitore Then
                    settings.SaveDefaults(New Windows.Forms.Control() {chkSintetico, chkSpese, optAccorpa, optTotali})
                ElseIf mImportType = Tipo.OrdineCliente OrElse mImportType = Tipo.OrdineFornitore Then
                    settings.SaveDefaults(New Windows.Forms.Control() {chkOrdineCompleto, chkRifOrdine})
                ElseIf mImportType = Tipo.ResoFornitore Then
                    settings.SaveDefaults(New Windows.Forms.Control() {chkResoCompleto})
                End If
            End If
            ' The form closes only after the import call and the settings save have both finished.
            Me.Close()
        Else
            'Non sono presenti righe selezionate
            MessageBox.Show("E' necessario selezionare almeno una riga per poter procedere con l'importazione.", "Importazione DDT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

End Class
End Namespace
