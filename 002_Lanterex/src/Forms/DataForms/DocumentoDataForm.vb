' Edits one document record, together with its line and expense child tables, on top of a base
' data form, and adapts the toolbar to the feature the form is opened for. Setting ParentFeature
' rebuilds the print drop-down from the feature's Tag, which decides which print, preview, issue,
' fulfil, cancel and close commands are offered. cmdManager_CommandClick sends those command keys
' to issuing, order fulfilment, order cancellation or quote closing, and lets a save through only
' after three checks on the current row. Each state-changing routine writes the Stato column of
' mFeature.CurrentRow and saves through UpdateChanges before setting Commited and closing the
' form.
Namespace Forms.DataForms
Public Class DocumentoDataForm

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub StartEdition()
        ' The base start runs first; the form then always opens on the general tab with the cursor
        ' in cboAnagrafica, whatever tab was shown before.
        MyBase.StartEdition()
        myDataControl.tabDocumento.SelectedTab = myDataControl.tabGenerale
        myDataControl.cboAnagrafica.Focus()
    End Sub


    ''' <summary>
    ''' Relation names handed to the base form for its two child tables; the lines relation is the
    ''' same name EvadiOrdine passes to CreateChildView.
    ''' </summary>
    Protected Overrides ReadOnly Property ChildRelation1() As String
        Get
            Return "FK_Documenti_Righe"
        End Get
    End Property

    Protected Overrides ReadOnly Property ChildRelation2() As String
        Get
            Return "FK_Documenti_SpeseDocumenti"
        End Get
    End Property

    Protected Overrides Sub OnClosing(e As System.ComponentModel.CancelEventArgs)
        ' Gestisce le eventuali modifiche salvate con la pressione del tasto invio nell'ultima cella
        myDataControl.grdRighe.GridEX.UpdateData()
        myDataControl.grdSpese.GridEX.UpdateData()

        ' The base closing runs only after both grids have pushed their pending cell values into
        ' the data.
        MyBase.OnClosing(e)
    End Sub

    Friend Overrides WriteOnly Property ParentFeature() As Lanterex.Features.Feature
        Set(ByVal Value As Lanterex.Features.Feature)
            ' The base setter is called before the Select below reads mFeature.Tag.
            MyBase.ParentFeature = Value
            Me.tbStandard.ResetCommands()

            ' Emptying the drop-down before the cases add to it keeps a repeated assignment of the
            ' feature from stacking duplicate entries.
            Me.cmdPrint.Commands.Clear()
            cmdPrint.DropDownButtonStyle = Janus.Windows.UI.CommandBars.DropDownButtonStyle.DropDown

            ' The drop-down button carries the same caption as the plain print entry; the cases
            ' below set it again to the same text.
            cmdPrintOnly.Text = "&Stampa documento"
            cmdPrint.Text = cmdPrintOnly.Text

            ' For example, OrdiniCli puts cmdPrint on the toolbar with print, preview, a
            ' separator, fulfil and cancel in its drop-down, while FattureAcquisto adds only
            ' cmdEmetti, with no print button. cmdChiudi is added only for DocumentiCli and
            ' DocumentiFor.
            Select Case mFeature.Tag
                Case Lanterex.Features.ExtendedList.DocumentiCli, _
                     Lanterex.Features.ExtendedList.DocumentiFor
                    cmdPrint.Text = cmdPrintOnly.Text
                    Me.tbStandard.Commands.Add(Me.cmdPrint)
                    Me.cmdPrint.Commands.Add(Me.cmdPrintOnly)
                    Me.cmdPrint.Commands.Add(Me.cmdPreview)
                    Me.cmdPrint.Commands.AddSeparator()
                    Me.cmdPrint.Commands.Add(Me.cmdChiudi)

                ' Same as the plain document case but without the separator and close entry.
                Case Lanterex.Features.ExtendedList.DocumentiCliPointState
                    cmdPrint.Text = cmdPrintOnly.Text
                    Me.tbStandard.Commands.Add(Me.cmdPrint)
                    Me.cmdPrint.Commands.Add(Me.cmdPrintOnly)
                    Me.cmdPrint.Commands.Add(Me.cmdPreview)

                Case Lanterex.Features.ExtendedList.OrdiniCli, _
                     Lanterex.Features.ExtendedList.OrdiniFor

                    cmdPrint.Text = cmdPrintOnly.Text
                    Me.tbStandard.Commands.Add(Me.cmdPrint)
                    Me.cmdPrint.Commands.Add(Me.cmdPrintOnly)
                    Me.cmdPrint.Commands.Add(Me.cmdPreview)
                    Me.cmdPrint.Commands.AddSeparator()
                    Me.cmdPrint.Commands.Add(Me.cmdEvadi)
                    Me.cmdPrint.Commands.Add(Me.cmdAnnulla)

                Case Lanterex.Features.ExtendedList.FattureAcquisto
                    Me.tbStandard.Commands.Add(Me.cmdEmetti)

                Case Lanterex.Features.ExtendedList.DocumentiCliAcquistati, _
                     Lanterex.Features.ExtendedList.DocumentiForAcquistati, _
                     Lanterex.Features.ExtendedList.FatturePAClientiAcquistati, _
                     Lanterex.Features.ExtendedList.FatturePAFornitoriAcquistati, _
                     Lanterex.Features.ExtendedList.FattureEuropaAcquistati, _
                     Lanterex.Features.ExtendedList.FattureVenditaPuntualeAcquistati

                    Me.tbStandard.Commands.Add(Me.cmdPrint)
                    Me.cmdPrint.Commands.Add(Me.cmdPrintOnly)
                    Me.cmdPrint.Commands.Add(Me.cmdPreview)
                    Me.cmdPrint.Commands.AddSeparator()
                    Me.cmdPrint.Commands.Add(Me.cmdEmettiPrint)
                    Me.cmdPrint.Commands.Add(Me.cmdEmetti)

                Case Lanterex.Features.ExtendedList.FatturePAClienti, _
                     Lanterex.Features.ExtendedList.FatturePAFornitori, _
                     Lanterex.Features.ExtendedList.FattureExport, _
                     Lanterex.Features.ExtendedList.FattureEuropa, _
                     Lanterex.Features.ExtendedList.FattureVenditaPuntuale, _
                     Lanterex.Features.ExtendedList.Trasferimenti, _
                     Lanterex.Features.ExtendedList.Carichi, _
                     Lanterex.Features.ExtendedList.Scarichi, _
                     Lanterex.Features.ExtendedList.CorrispettiviNonInviati
                    Me.tbStandard.Commands.Add(Me.cmdPrint)
                    Me.cmdPrint.Commands.Add(Me.cmdPrintOnly)
                    Me.cmdPrint.Commands.Add(Me.cmdPreview)
                    Me.cmdPrint.Commands.AddSeparator()
                    Me.cmdPrint.Commands.Add(Me.cmdEmettiPrint)
                    Me.cmdPrint.Commands.Add(Me.cmdEmetti)

                ' Preventivi and FatturePA match an empty case, so, like any tag not listed, they
                ' get no extra commands beyond the reset toolbar.
                Case Lanterex.Features.ExtendedList.Preventivi, _
                     Lanterex.Features.ExtendedList.FatturePA

            End Select

        End Set
    End Property

    Protected Overrides Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs)
        ' Clicking the drop-down button opens its list instead of printing.
        If e.Command.Key = cmdPrint.Key Then
            e.Command.Expand()
        ElseIf e.Command.Key = cmdEmetti.Key Then
            If Me.ValidateMini Then
                Try
                    ' AndAlso makes the issuing check run only when general data validation has
                    ' passed; if Emetti throws, the error is shown and the form stays open and
                    ' uncommitted.
                    If Me.mDataControl.ValidateData AndAlso CType(Me.mDataControl, DataControls.DocumentoDataControl).ValidateEmissione Then
                        Lanterex.Tools.Documenti.Emetti(Me)
                        Me.Commited = True
                        Me.Close()
                    End If
                Catch ex As Exception
                    Lanterex.Tools.GenericTools.ShowMessage(ex)
                End Try
            End If
        ElseIf e.Command.Key = cmdEvadi.Key Then
            Me.EvadiOrdine()
        ElseIf e.Command.Key = cmdChiudi.Key Then
            Me.ChiudiPreventivo()
        ElseIf e.Command.Key = cmdAnnulla.Key Then
            Me.AnnullaOrdine()
        ElseIf e.Command.Key = cmdSave.Key Then
            Dim mFeatureDocumenti = CType(Me.Feature, Lanterex.Features.Documenti)
            ' All three checks must pass, in this order, before the base save runs; a failing
            ' check simply stops the save here without a message from this method.
            If mFeatureDocumenti.ValidateSaveOnStatoSdi(Me.Feature.CurrentRow) AndAlso _
                mFeatureDocumenti.ValidateSaveOnIdentificativoSdi(Me.Feature.CurrentRow) AndAlso _
                mFeatureDocumenti.ValidateState(Me.Feature.CurrentRow) Then
                MyBase.cmdManager_CommandClick(sender, e)
            End If
        ElseIf e.Command.Key = cmdNewItem.Key Then
            ' The current document must pass ValidateMini and UpdateChanges(False) before Edit
            ' starts a new, empty record.
            If Me.ValidateMini AndAlso Me.UpdateChanges(False) Then
                Me.Edit(Nothing, TemplateEditMode.None, True, True)
            End If
        Else
            MyBase.cmdManager_CommandClick(sender, e)

        End If
    End Sub

    Private Sub AnnullaOrdine()
        ' Orders already fulfilled or already cancelled are turned away with a message before any
        ' confirmation is asked.
        Dim StatoOrdineCliente As Enums.Documenti.Stato = mFeature.CurrentRow("Stato")

        If StatoOrdineCliente = Lanterex.Enums.Documenti.Stato.Evaso Then
            MessageBox.Show("L'ordine è già stato evaso e non può essere annullato.", "Annullamento ordine", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If StatoOrdineCliente = Lanterex.Enums.Documenti.Stato.Annullato Then
            MessageBox.Show("L'ordine è già stato annullato in precedenza.", "Annullamento ordine", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If MessageBox.Show("Confermi l'annullamento dell'ordine?", "Annullamento ordine", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
            Me.mFeature.CurrentRow("Stato") = Enums.Documenti.Stato.Annullato
            ' Commitments are released only after the cancelled state has been saved; an error
            ' while releasing is shown, but the form still commits and closes because the new
            ' state is already stored.
            If UpdateChanges() Then
                Try
                    Lanterex.Tools.Merci.Giacenze.AnnullaImpegni(Me.mFeature.CurrentRow)
                Catch ex As Exception
                    Lanterex.Tools.GenericTools.ShowMessage(ex)
                End Try
                Commited = True
                Close()
            End If
        End If

    End Sub

    Private Sub EvadiOrdine()
        ' The state is saved twice: first the Stato change, then the line quantities and released
        ' commitments in a second UpdateChanges.
        Dim StatoOrdineCliente As Enums.Documenti.Stato = mFeature.CurrentRow("Stato")

        ' se il documento è già stato evaso esce
        If StatoOrdineCliente = Lanterex.Enums.Documenti.Stato.Evaso Then
            MessageBox.Show("L'ordine è già stato evaso.", "Evasione manuale", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If StatoOrdineCliente = Lanterex.Enums.Documenti.Stato.Annullato Then
            MessageBox.Show("L'ordine è annullato e non può quindi essere evaso.", "Evasione manuale", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If MessageBox.Show("Confermi l'evasione manuale dell'ordine?", "Evasione manuale", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
            Me.mFeature.CurrentRow("Stato") = Enums.Documenti.Stato.Evaso
            If UpdateChanges() Then

                Dim RowsOrdine As DataView = mFeature.CurrentRow.CreateChildView("FK_Documenti_Righe")

                ' Every line is marked as fully delivered; a line with Quantità 5 ends with
                ' QuantitàEvasa 5, whatever was delivered before.
                For Each RowOrdine As DataRowView In RowsOrdine
                    RowOrdine("QuantitàEvasa") = RowOrdine("Quantità")
                Next

                Try
                    Lanterex.Tools.Merci.Giacenze.AnnullaImpegni(Me.mFeature.CurrentRow)
                    ' If this second save fails or an exception is raised, the form stays open
                    ' even though the Evaso state was already saved by the first UpdateChanges.
                    If UpdateChanges() Then
                        Commited = True
                        Close()
                    End If
                Catch ex As Exception
                    Lanterex.Tools.GenericTools.ShowMessage(ex)
                End Try
            End If
        End If

    End Sub

    Private Sub ChiudiPreventivo()
        ' Stato is read as an Integer and compared with the enum value; only Chiuso is blocked, so
        ' a quote in any other state can be closed.
        Dim StatoPreventivo As Integer = mFeature.CurrentRow("Stato")

        ' se il documento è già stato chiuso esce
        If StatoPreventivo = Lanterex.Enums.Documenti.Stato.Chiuso Then
            MessageBox.Show("Il preventivo è già stato chiuso.", "Chiusura preventivo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If MessageBox.Show("Confermi la chiusura manuale del preventivo?", "Chiusura preventivo", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
            Me.mFeature.CurrentRow("Stato") = Enums.Documenti.Stato.Chiuso
            ' Closing a quote saves only the new state, with no line or commitment changes.
            If UpdateChanges() Then
                Commited = True
                Close()
            End If
        End If
    End Sub

End Class
End Namespace
