' Computes a VAT settlement for a chosen month, quarter or whole year, and can record it as closed
' in the company preferences. Assigning ParentFeature loads the preferences, fills the period
' combo by periodicity and calls SetChiusura to preselect the period after the last closing.
' cboPeriodo_SelectedValueChanged keeps the year-end choice in step with the selection.
' btnElabora_Click turns the selection into dates through GetData, runs
' ChiusuraIVA.ElaboraChiusuraIVA and shows its totals; when the closing box is checked and
' confirmed, it saves the new closing date and the carried credit.
Imports Lanterex.Data
Imports Lanterex.Tools
Imports Lanterex.Tools.Contabilità
Imports Janus.Windows.GridEX

Namespace Forms.DataControls
Public Class ChiusuraIVADataControl

    ''' <summary>
    ''' Values are compared with cboSceltaFineAnno.SelectedValue, so that combo's item values must
    ''' be 1 and 2 to match.
    ''' </summary>
    Private Enum FineAnno
        RiportaSuNuovoEsercizio = 1
        ChiediRimborso = 2
    End Enum

    ''' <summary>
    ''' Picks which branch of GetData runs: the first day or the last day of a period.
    ''' </summary>
    Private Enum InizioFinePeriodo
        Inizio
        Fine
    End Enum

    Public Sub New()
        InitializeComponent()

        ' The summary grids are bound once to ChiusuraIVA's shared summaries, so each later
        ' elaboration shows up in them without rebinding.
        IVAVendite.SetDataBinding(ChiusuraIVA.RiepilogoVendite, "RiepilogoVendite")
        IVAAcquisti.SetDataBinding(ChiusuraIVA.RiepilogoAcquisti, "RiepilogoAcquisti")
        IVAVendite.GridEX.ReadOnly = True
        IVAVendite.GridEX.GroupByBoxVisible = False
        IVAAcquisti.GridEX.ReadOnly = True
        IVAAcquisti.GridEX.GroupByBoxVisible = False

        ' The per-document panels stay collapsed until an elaboration under cash liquidation fills
        ' gridAcquisto and gridVendita.
        splitAcquisto.Panel2Collapsed = True
        splitAcquisto.SplitterDistance = 100
        splitVendita.Panel2Collapsed = True
        splitVendita.SplitterDistance = 100
    End Sub

    ''' <summary>
    ''' Resets the form each time a feature is assigned: credit locked, closing unchecked, year-end
    ''' choice hidden. It then rebuilds the period list from the stored VAT periodicity.
    ''' </summary>
    Friend Overrides WriteOnly Property ParentFeature() As Lanterex.Features.Feature
        Set(ByVal value As Lanterex.Features.Feature)
            MyBase.ParentFeature = value
            editCredito.Enabled = False
            cboPeriodo.ReadOnly = False
            chkEseguiChiusura.CheckState = CheckState.Unchecked
            lblSceltaFineAnno.Visible = False
            cboSceltaFineAnno.Visible = False
            Dim row As DataRowView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Preferenze)(0)
            ' Without a stored periodicity the combo is left empty and read-only, SetChiusura is
            ' skipped, and an error message is shown.
            If row("PeriodoIVA") IsNot DBNull.Value Then
                cboPeriodo.Items.Clear()
                ' Item values are later cast to PeriodoCombo.Periodi in btnElabora_Click, so each
                ' value must match the enum member that GetData expects for that label.
                If row("PeriodoIVA") = Enums.Preferenze.PeriodicitàIVA.Trimestrale Then
                    cboPeriodo.Items.Add("Anno", 14)
                    cboPeriodo.Items.Add("1° Trimestre", 15)
                    cboPeriodo.Items.Add("2° Trimestre", 16)
                    cboPeriodo.Items.Add("3° Trimestre", 17)
                    cboPeriodo.Items.Add("4° Trimestre", 18)
                Else
                    cboPeriodo.Items.Add("Anno", 14)
                    cboPeriodo.Items.Add("Gennaio", 1)
                    cboPeriodo.Items.Add("Febbraio", 2)
                    cboPeriodo.Items.Add("Marzo", 3)
                    cboPeriodo.Items.Add("Aprile", 4)
                    cboPeriodo.Items.Add("Maggio", 5)
                    cboPeriodo.Items.Add("Giugno", 6)
                    cboPeriodo.Items.Add("Luglio", 7)
                    cboPeriodo.Items.Add("Agosto", 8)
                    cboPeriodo.Items.Add("Settembre", 9)
                    cboPeriodo.Items.Add("Ottobre", 10)
                    cboPeriodo.Items.Add("Novembre", 11)
                    cboPeriodo.Items.Add("Dicembre", 12)
                End If
                SetChiusura()
            Else
                cboPeriodo.ReadOnly = True
                GenericTools.ShowMessage("Impostare prima la peridiocità dell'IVA, nelle preferenze dell'azienda.", GenericTools.MessageType.ErrorMessage, True)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Preselects the period and year that follow the last recorded closing, and loads the credit
    ''' carried from it, treating a null as 0.
    ''' </summary>
    Private Sub SetChiusura()
        If GenericTools.Preferenze.Item("CreditoIvaAnnoPrecedente") IsNot DBNull.Value Then
            editCredito.Value = GenericTools.Preferenze.Item("CreditoIvaAnnoPrecedente")
        Else
            editCredito.Value = 0
        End If

        If GenericTools.Preferenze.Item("UltimaChiusuraIVA") IsNot DBNull.Value Then
            Dim annoUltimaChiusura As Integer = CDate(GenericTools.Preferenze.Item("UltimaChiusuraIVA")).Year
            editAnno.Text = annoUltimaChiusura.ToString

            ' Quarterly matching uses exact equality with the quarter-end dates. A stored closing
            ' date that is not a quarter end selects no period.
            If GenericTools.Preferenze.Item("PeriodoIVA") = Lanterex.Enums.Preferenze.PeriodicitàIVA.Trimestrale Then
                If GenericTools.Preferenze.Item("UltimaChiusuraIVA") = CDate("31/03/" & annoUltimaChiusura) Then
                    cboPeriodo.SelectedValue = CInt(PeriodoCombo.Periodi.Trimestre2)
                ElseIf GenericTools.Preferenze.Item("UltimaChiusuraIVA") = CDate("30/06/" & annoUltimaChiusura) Then
                    cboPeriodo.SelectedValue = CInt(PeriodoCombo.Periodi.Trimestre3)
                ElseIf GenericTools.Preferenze.Item("UltimaChiusuraIVA") = CDate("30/09/" & annoUltimaChiusura) Then
                    ' After the third quarter the next period is the last of the year, so the
                    ' carry-forward or refund choice is shown, with its second item preselected.
                    cboPeriodo.SelectedValue = CInt(PeriodoCombo.Periodi.Trimestre4)
                    cboSceltaFineAnno.Visible = True
                    lblSceltaFineAnno.Visible = True
                    cboSceltaFineAnno.SelectedIndex = 1
                ElseIf GenericTools.Preferenze.Item("UltimaChiusuraIVA") = CDate("31/12/" & annoUltimaChiusura) Then
                    cboPeriodo.SelectedValue = CInt(PeriodoCombo.Periodi.Trimestre1)
                    editAnno.Text = (annoUltimaChiusura + 1).ToString
                End If
            Else
                ' Monthly mode selects the month after the last closing. For example, a last
                ' closing in month 5 selects the item whose value is 6. This relies on the monthly
                ' item values equalling month numbers.
                Dim meseUltimaChiusura As Integer = CDate(GenericTools.Preferenze.Item("UltimaChiusuraIVA")).Month
                If meseUltimaChiusura = 11 Then
                    cboPeriodo.SelectedValue = PeriodoCombo.Periodi.Dicembre
                    cboSceltaFineAnno.Visible = True
                    lblSceltaFineAnno.Visible = True
                    cboSceltaFineAnno.SelectedIndex = 1
                ElseIf meseUltimaChiusura = 12 Then
                    cboPeriodo.SelectedValue = PeriodoCombo.Periodi.Gennaio
                    editAnno.Text = (annoUltimaChiusura + 1).ToString
                Else
                    cboPeriodo.SelectedValue = meseUltimaChiusura + 1
                End If
            End If
        Else
            If GenericTools.Preferenze.Item("PeriodoIVA") = Lanterex.Enums.Preferenze.PeriodicitàIVA.Trimestrale Then
                cboPeriodo.SelectedValue = PeriodoCombo.Periodi.Trimestre1
            Else
                cboPeriodo.SelectedValue = PeriodoCombo.Periodi.Gennaio
            End If
            editAnno.Text = Now.Year
        End If
    End Sub

    ''' <summary>
    ''' Runs one settlement for the selected period. Pressing it again discards the previous result
    ''' row.
    ''' </summary>
    Private Sub btnElabora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElabora.Click
        editCredito.Enabled = False

        ' GetData returns a day/month prefix, and the typed year is appended to it. CDate parses
        ' the result with the current culture, so these strings assume day-first order.
        Dim dataInizio As DateTime = CDate(GetData(CType(cboPeriodo.SelectedValue, PeriodoCombo.Periodi), InizioFinePeriodo.Inizio) & editAnno.Text)
        Dim dataFine As DateTime = CDate(GetData(CType(cboPeriodo.SelectedValue, PeriodoCombo.Periodi), InizioFinePeriodo.Fine) & editAnno.Text)

        Dim ultimaChiusura As Object = GenericTools.Preferenze.Item("UltimaChiusuraIVA")
        ' Proceeds without asking when nothing has been closed yet or when the period starts after
        ' the month of the last closing. For example, after a March closing, the second quarter
        ' starts in month 4 and passes; choosing Anno in the same year starts in month 1 and
        ' raises the warning. In that case only Cancel stops the run.
        If ultimaChiusura Is DBNull.Value OrElse dataInizio.Year > CDate(ultimaChiusura).Year OrElse (dataInizio.Year = CDate(ultimaChiusura).Year AndAlso dataInizio.Month > CDate(ultimaChiusura).Month) OrElse MessageBox.Show("Si sta elaborando la chiusura IVA relativa a un periodo già chiuso. Verificare che l'importo 'credito precedente' sia impostato correttamente. Proseguire con l'elaborazione?", "Attenzione", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Cancel Then
            If ConfermiChiusura() Then
                Try
                    ' The data source is emptied first, so it holds a single result row: the one
                    ' created here.
                    Feature.DataSource.Table.Rows.Clear()
                    Dim row As DataRowView = Feature.DataSource.AddNew
                    row.BeginEdit()
                    row("Periodo") = cboPeriodo.Text & " " & editAnno.Text
                    row.EndEdit()

                    ' The row is committed with its Periodo label before being passed in, together
                    ' with the period bounds and the previous credit typed or loaded in
                    ' editCredito.
                    ChiusuraIVA.ElaboraChiusuraIVA(dataInizio, dataFine, CDec(editCredito.Value), row)

                    row.BeginEdit()
                    ' Only one of the two totals is stored: the credit when positive, otherwise
                    ' the debit, with IsCredito recording which one.
                    If ChiusuraIVA.ImpostaACredito > 0 Then
                        row("Importo") = ChiusuraIVA.ImpostaACredito
                        row("IsCredito") = True
                    Else
                        row("Importo") = ChiusuraIVA.ImpostaADebito
                        row("IsCredito") = False
                    End If
                    row.EndEdit()

                    ' Persisting happens only when the closing box was checked and
                    ' ConfermiChiusura got a Yes. The end date becomes the new last closing.
                    If chkEseguiChiusura.CheckState = CheckState.Checked Then
                        GenericTools.Preferenze.BeginEdit()
                        GenericTools.Preferenze.UltimaChiusuraIVA = dataFine

                        ' At year end, asking for a refund resets the carried credit to 0.
                        ' Otherwise, and in every period that is not the year end, the computed
                        ' credit is carried into the next closing.
                        If dataFine = CDate("31/12/" & editAnno.Text) Then
                            If cboSceltaFineAnno.SelectedValue = FineAnno.ChiediRimborso Then
                                GenericTools.Preferenze.CreditoIVAAnnoPrecedente = 0
                            Else
                                GenericTools.Preferenze.CreditoIVAAnnoPrecedente = CDbl(ChiusuraIVA.ImpostaACredito)
                            End If
                        Else
                            GenericTools.Preferenze.CreditoIVAAnnoPrecedente = CDbl(ChiusuraIVA.ImpostaACredito)
                        End If

                        GenericTools.Preferenze.EndEdit()
                        ' Writes the edited preferences back for the company. Without this, the
                        ' next SetChiusura would still see the old closing.
                        GenericTools.UpdateCompany(New DataProvider.DataKeys() {DataProvider.DataKeys.Preferenze})
                    End If
                    ' SetLabel runs before the closing box is reset, so the summary shows whether
                    ' this run was a closing.
                    SetLabel()
                    chkEseguiChiusura.CheckState = CheckState.Unchecked
                    editAcquisto.Value = ChiusuraIVA.ImpostaACredito
                    editVendita.Value = ChiusuraIVA.ImpostaADebito
                    ' The nonzero side is shown in bold: credit when the purchase total is
                    ' positive, otherwise debit.
                    If editAcquisto.Value > 0 Then
                        editAcquisto.Font = New Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
                        editVendita.Font = New Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular)
                    Else
                        editAcquisto.Font = New Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular)
                        editVendita.Font = New Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
                    End If
                    ' Rows with Livello 0 in each summary grid are drawn in bold.
                    Dim fc As New GridEXFormatCondition
                    fc.Column = Me.IVAAcquisti.GridEX.RootTable.Columns("Livello")
                    fc.ConditionOperator = ConditionOperator.Equal
                    fc.Value1 = 0
                    fc.FormatStyle.FontBold = TriState.True
                    IVAAcquisti.GridEX.RootTable.FormatConditions.Add(fc)
                    fc = New GridEXFormatCondition
                    fc.Column = Me.IVAVendite.GridEX.RootTable.Columns("Livello")
                    fc.ConditionOperator = ConditionOperator.Equal
                    fc.Value1 = 0
                    fc.FormatStyle.FontBold = TriState.True
                    IVAVendite.GridEX.RootTable.FormatConditions.Add(fc)
                    IVAAcquisti.GridEX.AutoSizeColumns()
                    IVAVendite.GridEX.AutoSizeColumns()

                    ' Only cash liquidation exposes the per-document lists behind the totals.
                    ' RetrieveStructure rebuilds the grid columns from each new source.
                    If GenericTools.Preferenze.LiquidazioneIVA = Lanterex.Enums.Preferenze.LiquidazioneIVA.Cassa Then
                        gridAcquisto.DataSource = ChiusuraIVA.DocumentiAcquisto
                        gridAcquisto.RetrieveStructure()
                        gridAcquisto.AutoSizeColumns()
                        gridVendita.DataSource = ChiusuraIVA.DocumentiVendita
                        gridVendita.RetrieveStructure()
                        gridVendita.AutoSizeColumns()
                        splitAcquisto.Panel2Collapsed = False
                        splitVendita.Panel2Collapsed = False
                    Else
                        splitAcquisto.Panel2Collapsed = True
                        splitVendita.Panel2Collapsed = True
                    End If
                Catch ex As Exception
                    GenericTools.ShowMessage(ex)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the read-only summary of the parameters used by the last elaboration, reading the
    ''' controls as they stood at that moment.
    ''' </summary>
    Private Sub SetLabel()
        If chkEseguiChiusura.CheckState = CheckState.Checked Then
            lblChiusuraIVA.Text = " Sì"
        Else
            lblChiusuraIVA.Text = " No"
        End If

        ' With no year-end choice selected, the label shows "Nessuna" instead of the combo text.
        If cboSceltaFineAnno.SelectedValue Is Nothing Then
            lblCreditoFineAnno.Text = " Nessuna"
        Else
            lblCreditoFineAnno.Text = " " & cboSceltaFineAnno.Text
        End If
        lblPeriodo.Text = " " & cboPeriodo.Text & " - " & editAnno.Text
        lblCreditoPrecedente.Text = " " & CDec(editCredito.Value).ToString

        If GenericTools.Preferenze.LiquidazioneIVA = Lanterex.Enums.Preferenze.LiquidazioneIVA.Cassa Then
            lblLiquidazione.Text = " Per cassa"
        ElseIf GenericTools.Preferenze.LiquidazioneIVA = Lanterex.Enums.Preferenze.LiquidazioneIVA.Competenza Then
            lblLiquidazione.Text = " Per competenza"
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when a real closing is requested. A plain calculation always
    ''' proceeds.
    ''' </summary>
    Private Function ConfermiChiusura() As Boolean
        If chkEseguiChiusura.CheckState = CheckState.Checked Then
            If MessageBox.Show("Verrà eseguita la chiusura dell'IVA per il periodo selezionato. Eventuali nuove operazioni IVA inserite in date precedenti alla chiusura non avranno più influenza sui conteggi successivi." & Environment.NewLine & Environment.NewLine & "Si vuole eseguire la chiusura?", "Conferma chiusura IVA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then Return True Else Return False
        Else 'Return True in ogni caso.
            Return True
        End If
    End Function

    ''' <summary>
    ''' Recomputes the period that follows the last closing and compares it with the new selection.
    ''' Any change of period also unchecks the closing box. If nothing has been closed yet, nothing
    ''' else is done.
    ''' </summary>
    Private Sub cboPeriodo_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPeriodo.SelectedValueChanged
        Dim row As DataRowView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Preferenze)(0)
        Dim periodoCorrente As Short
        If row("UltimaChiusuraIVA") IsNot DBNull.Value Then
            If row("PeriodoIVA") = Lanterex.Enums.Preferenze.PeriodicitàIVA.Trimestrale Then
                If CDate(row("UltimaChiusuraIVA")).Month = 3 Then
                    periodoCorrente = CType(PeriodoCombo.Periodi.Trimestre2, Short)
                ElseIf CDate(row("UltimaChiusuraIVA")).Month = 6 Then
                    periodoCorrente = CType(PeriodoCombo.Periodi.Trimestre3, Short)
                ElseIf CDate(row("UltimaChiusuraIVA")).Month = 9 Then
                    periodoCorrente = CType(PeriodoCombo.Periodi.Trimestre4, Short)
                ElseIf CDate(row("UltimaChiusuraIVA")).Month = 12 Then
                    periodoCorrente = CType(PeriodoCombo.Periodi.Trimestre1, Short)
                End If
            ElseIf row("PeriodoIVA") = Lanterex.Enums.Preferenze.PeriodicitàIVA.Mensile Then
                ' Monthly wrap: a December closing expects month 1; any other month expects the
                ' next one.
                If CDate(row("UltimaChiusuraIVA")).Month = 12 Then
                    periodoCorrente = 1
                Else
                    periodoCorrente = CType(CDate(row("UltimaChiusuraIVA")).Month + 1, Short)
                End If
            End If
            chkEseguiChiusura.Checked = False
            ' The year-end choice appears only when the selected period is the expected one and is
            ' the last of the year. Any other selection hides it.
            If cboPeriodo.SelectedValue = periodoCorrente Then
                If cboPeriodo.SelectedValue = PeriodoCombo.Periodi.Dicembre OrElse cboPeriodo.SelectedValue = PeriodoCombo.Periodi.Trimestre4 Then
                    cboSceltaFineAnno.Visible = True
                    lblSceltaFineAnno.Visible = True
                    cboSceltaFineAnno.SelectedIndex = 1
                End If
            Else
                cboSceltaFineAnno.Visible = False
                lblSceltaFineAnno.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlocks the previous-credit field for a manual correction. btnElabora_Click locks it again,
    ''' so a correction applies to one run.
    ''' </summary>
    Private Sub btnCorreggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorreggi.Click
        editCredito.Enabled = True
        editCredito.Focus()
    End Sub

    ''' <summary>
    ''' Returns only the "dd/MM/" part of a period bound; the caller appends the year. Anno spans
    ''' from the first-quarter start to the December end.
    ''' </summary>
    Private Function GetData(ByVal periodo As PeriodoCombo.Periodi, ByVal data As InizioFinePeriodo) As String
        If data = InizioFinePeriodo.Inizio Then
            Select Case periodo
                Case PeriodoCombo.Periodi.Anno, PeriodoCombo.Periodi.Trimestre1 : Return "01/01/"
                Case PeriodoCombo.Periodi.Trimestre2 : Return "01/04/"
                Case PeriodoCombo.Periodi.Trimestre3 : Return "01/07/"
                Case PeriodoCombo.Periodi.Trimestre4 : Return "01/10/"
                ' Months use their numeric value padded to two digits. For example, the Maggio
                ' item's value 5 gives "01/05/".
                Case Else : Return "01/" & CInt(periodo).ToString("00") & "/"
            End Select
        ElseIf data = InizioFinePeriodo.Fine Then
            Select Case periodo
                Case PeriodoCombo.Periodi.Trimestre1 : Return "31/03/"
                Case PeriodoCombo.Periodi.Trimestre2 : Return "30/06/"
                Case PeriodoCombo.Periodi.Trimestre3 : Return "30/09/"
                Case PeriodoCombo.Periodi.Trimestre4 : Return "31/12/"
                Case PeriodoCombo.Periodi.Gennaio : Return "31/01/"
                Case PeriodoCombo.Periodi.Febbraio
                    ' February's end depends only on whether the typed year is divisible by 4:
                    ' such a year gives "29/02/", any other gives "28/02/".
                    If CInt(Me.editAnno.Text) Mod 4 = 0 Then
                        Return "29/02/"
                    Else
                        Return "28/02/"
                    End If
                Case PeriodoCombo.Periodi.Marzo : Return "31/03/"
                Case PeriodoCombo.Periodi.Aprile : Return "30/04/"
                Case PeriodoCombo.Periodi.Maggio : Return "31/05/"
                Case PeriodoCombo.Periodi.Giugno : Return "30/06/"
                Case PeriodoCombo.Periodi.Luglio : Return "31/07/"
                Case PeriodoCombo.Periodi.Agosto : Return "31/08/"
                Case PeriodoCombo.Periodi.Settembre : Return "30/09/"
                Case PeriodoCombo.Periodi.Ottobre : Return "31/10/"
                Case PeriodoCombo.Periodi.Novembre : Return "30/11/"
                Case PeriodoCombo.Periodi.Dicembre, PeriodoCombo.Periodi.Anno : Return "31/12/"
            End Select
        End If
    End Function

End Class
End Namespace
