' Provides the year-end closing panel. Its administrative close moves each client and supplier
' record's current-year turnover and unpaid counters into previous-year fields and then zeroes
' them. The other routines build the accounting closing and reopening registrations. The
' constructor presets the closing and opening dates from the accounting-year preference and shows
' the accounting section only under an accounting licence, while OnDataSourceChanged binds the
' account and causal combos to the feature collection and runs again whenever Features is set.
' ValidateChiusuraContabile checks the dates and the six combo choices that ChiusuraEconomico and
' ChiusuraPatrimoniale read; both routines scan the closing year's ledger details sorted by
' account, group them by the first five characters of the account code, and add registration rows
' through the RegistrazioniContabili feature and its detail child view.
Imports Lanterex.Forms.UIManager
Imports Lanterex.Tools
Imports Lanterex.Data
Imports Lanterex.Forms
Imports Lanterex.Licensing
Imports Lanterex.Data.DataProvider.DataKeys
Imports Lanterex.Strings
Imports Janus.Windows.GridEX

Namespace Forms.DataControls
Public Class ChiusureAnnualiDataControl

    ''' <summary>
    ''' Backing field for PersistData. It starts True, so the administrative group stays enabled
    ''' unless a caller switches persistence off.
    ''' </summary>
    Private mPersistData As Boolean = True

    ''' <summary>
    ''' Assigning the collection rebinds every combo at once through OnDataSourceChanged, which sets
    ''' their Feature again. Assign it before the user picks accounts or causals.
    ''' </summary>
    Friend WriteOnly Property Features As Lanterex.Features.FeaturesCollection
        Set(ByVal value As Lanterex.Features.FeaturesCollection)
            mFeatures = value
            OnDataSourceChanged()
        End Set
    End Property

    '''<summary>Se TRUE abilita la persistenza dei dati</summary>
    Friend Property PersistData() As Boolean
        Get
            Return mPersistData
        End Get
        Set(ByVal Value As Boolean)
            ' Only the administrative closing group depends on this flag; the accounting group
            ' stays as the constructor left it.
            mPersistData = Value

            If mPersistData = False Then
                Me.gbAmmin.Enabled = False
            Else
                Me.gbAmmin.Enabled = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing until Features is set. OnDataSourceChanged and both closing routines fall back to
    ''' the shared Feature.Features while it is still Nothing.
    ''' </summary>
    Private mFeatures As Lanterex.Features.FeaturesCollection

    Private Sub btnAmmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmmin.Click
        ' The default button is No, so pressing Enter alone cancels. Clients are processed and
        ' passed to UpdateCompany before suppliers, so if the supplier step fails, the client
        ' changes have already been handed over.
        If MessageBox.Show("Attenzione! Confermi la chiusura amministrativa? Le informazioni dell'anno corrente relative al fatturato di ogni anagrafica verranno azzerate.", "Chiusura Amministrativa", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Try
                GenericTools.ShowMessage("Chiusura amministrativa in corso...")
                ' GetData returns the view whose rows ChiusuraAmministrativa edits in place.
                ' UpdateCompany is then called with the same key, and False as its second
                ' argument, to push those edits back.
                Dim dv As DataView = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.SchedeClienti)
                ChiusuraAmministrativa(dv)
                GenericTools.DataProvider.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.SchedeClienti, False)

                dv = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.SchedeFornitori)
                ChiusuraAmministrativa(dv)
                GenericTools.DataProvider.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.SchedeFornitori, False)

                MessageBox.Show("Chiusura amministrativa eseguita.")

                GenericTools.ShowMessage()
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies each current-year counter to its previous-year column before zeroing it; if the copy
    ''' came second, the current values would be lost. Example: FatturatoAnnoCorrente 1500 and
    ''' NumeroInsolutiAnnoCorrente 2 become FatturatoAnnoPrecedente 1500 and
    ''' NumeroInsolutiAnnoPrecedente 2, and both current fields become 0. A second run in the same
    ''' year copies those zeros over the previous-year values. An empty view changes nothing.
    ''' </summary>
    Private Sub ChiusuraAmministrativa(ByVal dv As DataView)
        For Each dvr As DataRowView In dv
            dvr.Item("FatturatoAnnoPrecedente") = dvr.Item("FatturatoAnnoCorrente")
            dvr.Item("FattureAnnoPrecedente") = dvr.Item("FattureAnnoCorrente")
            dvr.Item("InsolutiAnnoPrecedente") = dvr.Item("InsolutiAnnoCorrente")
            dvr.Item("NumeroInsolutiAnnoPrecedente") = dvr.Item("NumeroInsolutiAnnoCorrente")
            dvr.Item("FatturatoAnnoCorrente") = 0
            dvr.Item("FattureAnnoCorrente") = 0
            dvr.Item("InsolutiAnnoCorrente") = 0
            dvr.Item("NumeroInsolutiAnnoCorrente") = 0
        Next
    End Sub

    ''' <summary>
    ''' Rebinds the lookup combos. The three account combos share the PianoDeiConti feature; the
    ''' three causal combos use Causali, with Id as the value and Codice as the display text.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()
        MyBase.OnDataSourceChanged()
        If mFeatures Is Nothing Then mFeatures = Feature.Features

        Dim fea As Lanterex.Features.Feature = CType(mFeatures(Lanterex.Features.ExtendedList.PianoDeiConti), Lanterex.Features.Feature)
        cboContoProfittiPerdite.Feature = fea
        cboContoApertura.Feature = fea
        cboContoChiusura.Feature = fea

        With cboCausaleProfittiPerdite
            .DisplayMember = "Codice"
            .Feature = CType(mFeatures(Lanterex.Features.ExtendedList.Causali), Lanterex.Features.Feature)
            .ValueMember = "Id"

            ' RetrieveStructure generates columns from the source, and Columns.Clear then discards
            ' them, so the drop-down shows only Codice and Nome, sorted by Codice. The opening and
            ' closing causal combos below repeat the same setup.
            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                .Columns.Clear()
                Dim gec As Janus.Windows.GridEX.GridEXColumn

                gec = New Janus.Windows.GridEX.GridEXColumn()
                gec.Key = "Codice"
                gec.Caption = "Codice"
                gec.DataMember = "Codice"
                .Columns.Add(gec)

                gec = New Janus.Windows.GridEX.GridEXColumn()
                gec.Key = "Nome"
                gec.Caption = "Nome"
                gec.DataMember = "Nome"
                .Columns.Add(gec)

                .SortKeys.Clear()
                .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("Codice")))
            End With
        End With

        With cboCausaleApertura
            .DisplayMember = "Codice"
            .Feature = CType(mFeatures(Lanterex.Features.ExtendedList.Causali), Lanterex.Features.Feature)
            .ValueMember = "Id"

            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                .Columns.Clear()
                Dim gec As Janus.Windows.GridEX.GridEXColumn

                gec = New Janus.Windows.GridEX.GridEXColumn()
                gec.Key = "Codice"
                gec.Caption = "Codice"
                gec.DataMember = "Codice"
                .Columns.Add(gec)

                gec = New Janus.Windows.GridEX.GridEXColumn()
                gec.Key = "Nome"
                gec.Caption = "Nome"
                gec.DataMember = "Nome"
                .Columns.Add(gec)

                .SortKeys.Clear()
                .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("Codice")))
            End With
        End With

        With cboCausaleChiusura
            .DisplayMember = "Codice"
            .Feature = CType(mFeatures(Lanterex.Features.ExtendedList.Causali), Lanterex.Features.Feature)
            .ValueMember = "Id"

            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                .Columns.Clear()
                Dim gec As Janus.Windows.GridEX.GridEXColumn

                gec = New Janus.Windows.GridEX.GridEXColumn()
                gec.Key = "Codice"
                gec.Caption = "Codice"
                gec.DataMember = "Codice"
                .Columns.Add(gec)

                gec = New Janus.Windows.GridEX.GridEXColumn()
                gec.Key = "Nome"
                gec.Caption = "Nome"
                gec.DataMember = "Nome"
                .Columns.Add(gec)

                .SortKeys.Clear()
                .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("Codice")))
            End With
        End With
    End Sub

    Public Sub New()
        InitializeComponent()

        Dim anno As Integer
        Dim annoSuccessivo As Integer
        ' With AnnoContabile = N, the closing date defaults to 31 December N and the opening date
        ' to 2 January N+1. Without the preference, N is the current year minus 1, so closing
        ' falls on 31 December of last year and opening on 2 January of this year.
        If Not GenericTools.Preferenze.IsAnnoContabileNull Then
            anno = GenericTools.Preferenze.AnnoContabile
            annoSuccessivo = GenericTools.Preferenze.AnnoContabile + 1
        Else
            anno = Now.Year - 1
            annoSuccessivo = Now.Year
        End If

        'Chiusura amministrativa
        gbAmmin.Enabled = True

        'Chiusura contabile
        If License.Modules(Lanterex.Licensing.ApplicationModulesList.Contabilita).Active OrElse License.Modules(Lanterex.Licensing.ApplicationModulesList.ContabilitaLight).Active Then
            ' The accounting closing group appears only when the Contabilita or ContabilitaLight
            ' module licence is active. Otherwise the group stays hidden and its dates are not
            ' preset.
            gbContabile.Visible = True
            cboDataChiusura.Value = New Date(anno, 12, 31)
            cboDataApertura.Value = New Date(annoSuccessivo, 1, 2)
        Else
            gbContabile.Visible = False
        End If

        ' The accounting button's handler is attached in code here rather than through a Handles
        ' clause.
        AddHandler btnContabile.Click, AddressOf btnContabile_Click
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, which beeps, shows a message,
    ''' focuses the offending control and returns False. The result is True only when every required
    ''' combo has a value. The date checks against AnnoContabile apply only when that preference is
    ''' set.
    ''' </summary>
    Private Function ValidateChiusuraContabile() As Boolean
        If GenericTools.Preferenze.IsAnnoContabileNull = False Then
            'Verifichiamo che la data di chiusura coincida con l'anno di gestione contabile corrente
            If cboDataChiusura.Value.Year <> GenericTools.Preferenze.AnnoContabile Then
                Beep()

                MessageBox.Show("L'anno di chiusura dei conti non corrisponde all'anno di gestione contabile corrente.", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                cboDataChiusura.Focus()
                Return False

            ElseIf cboDataApertura.Value.Year - GenericTools.Preferenze.AnnoContabile <> 1 Then
                Beep()

                MessageBox.Show(String.Format("L'anno di apertura dei conti dovrebbe essere il {0}", GenericTools.Preferenze.AnnoContabile + 1), "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                cboDataApertura.Focus()
                Return False
            End If
        End If

        If cboDataApertura.Value.Year - cboDataChiusura.Value.Year <> 1 Then
            Beep()

            MessageBox.Show("L'anno di apertura dovrebbe essere successivo a quello di chiusura conti .", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboDataChiusura.Focus()
        End If

        ' Required selections are checked in this order: profit-and-loss account, its causal,
        ' closing account, opening account, closing causal, opening causal. The closing routines
        ' read each of them through Value or CurrentRow.
        If cboContoProfittiPerdite.Value Is Nothing Then
            Beep()

            MessageBox.Show("E' necessario indicare il conto 'Profitti e Perdite' da usare per la chiusura del Conto Economico.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboContoProfittiPerdite.Focus()

            Return False

        ElseIf cboCausaleProfittiPerdite.Value Is Nothing Then
            Beep()

            MessageBox.Show("E' necessario indicare la causale contabile da usare nelle relative al Conto Economico.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboCausaleProfittiPerdite.Focus()

            Return False

        ElseIf cboContoChiusura.Value Is Nothing Then
            Beep()

            MessageBox.Show("E' necessario indicare il conto di chiusura da usare durante la chiusura dello Stato Patrimoniale.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboContoChiusura.Focus()

            Return False

        ElseIf cboContoApertura.Value Is Nothing Then
            Beep()

            MessageBox.Show("E' necessario indicare il conto di apertura da usare durante la riapertura dello Stato Patrimoniale.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboContoApertura.Focus()

            Return False

        ElseIf cboCausaleChiusura.Value Is Nothing Then
            Beep()

            MessageBox.Show("E' necessario indicare la causale contabile da usare nelle registrazioni di chiusura dello Stato Patrimoniale.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboCausaleChiusura.Focus()

            Return False

        ElseIf cboCausaleApertura.Value Is Nothing Then
            Beep()

            MessageBox.Show("E' necessario indicare la causale contabile da usare nelle registrazioni di riapertura dello Stato Patrimoniale.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboCausaleApertura.Focus()

            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Builds closing registrations for details whose SezioneConto is 3 or 4. Each five-character
    ''' account prefix gets one registration. It holds one detail per account that reverses that
    ''' account's year balance, plus a final detail on the profit-and-loss account carrying the
    ''' group's net. Rows are created through rc.NewRow and the detail child view; no save call is
    ''' made here.
    ''' </summary>
    Private Sub ChiusuraEconomico()
        Cursor.Current = Cursors.WaitCursor
        Dim rc As Lanterex.Features.RegistrazioniContabili
        Dim dw As DataView
        Dim dwc As DataView
        Dim dwf As String
        Dim dws As String
        Dim drv As DataRowView
        ' Row selected in the profit-and-loss combo. Its Conto, ContoEsteso, Nome, TipoConto and
        ' Sezione fill each group's balancing detail.
        Dim dRow As DataRowView = cboContoProfittiPerdite.CurrentRow
        Dim drc As DataRowView = Nothing
        Dim drx As DataRowView

        If mFeatures Is Nothing Then
            mFeatures = Feature.Features
        End If

        Try
            rc = mFeatures(Lanterex.Features.ExtendedList.RegistrazioniContabili)
            GenericTools.ShowMessage("Chiusura Conto Economico in corso...")

            ' The year bounds come only from the closing date's year, so every detail from 1
            ' January to 31 December of that year is included, whatever day is picked.
            Dim dInizio As New Date(cboDataChiusura.Value.Year, 1, 1)
            Dim dFine As New Date(cboDataChiusura.Value.Year, 12, 31)

            dwf = "TipoOperazione <> {4} AND DataRegistrazione >= #{0}# AND DataRegistrazione <= #{1}# AND (SezioneConto = '{2}' OR SezioneConto = '{3}')"
            ' The placeholders resolve to TipoOperazione <> 2 and SezioneConto '3' or '4'. Dates
            ' are written as MM/dd/yyyy inside # because DataView filter expressions read date
            ' literals in that form.
            dwf = String.Format(dwf, Strings.Format(dInizio, "MM/dd/yyyy"), Strings.Format(dFine, "MM/dd/yyyy"), "3", "4", "2")

            dws = "Conto, DataRegistrazione"
            ' Sorting by Conto and then DataRegistrazione keeps rows of the same account next to
            ' each other, which both the prefix grouping and the inner summing loop rely on.
            ' CurrentRows leaves out deleted details.
            dwc = New DataView(GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabiliDettagli, dwf, dws, DataViewRowState.CurrentRows)

            ' When no detail matches the filter, the routine creates nothing.
            If dwc.Count > 0 Then
                Dim cRif As String = ""
                Dim cTmp As String
                Dim i As Integer = 0
                Dim nTmp As String
                Dim dTmp As Decimal
                Dim dSaldoA As Decimal
                Dim dSaldoD As Decimal
                Dim dSaldoC As Decimal

                Do
                    drc = dwc(i)
                    ' The grouping key is the first five characters of Conto. A code shorter than
                    ' five characters throws, and the Catch wraps that in an ApplicationException.
                    cTmp = drc.Item("Conto").ToString.Substring(0, 5)

                    If cTmp <> cRif Then
                        ' A prefix change means the previous group is finished. Its balancing
                        ' detail is appended to dw, which is still the child view of the previous
                        ' header, before drv is replaced. On the first row cRif is empty, so this
                        ' step is skipped.
                        If String.IsNullOrEmpty(cRif) = False Then
                            'Creiamo la registrazione di chiusura del conto economico precedente
                            drx = dw.AddNew
                            drx.BeginEdit()
                            drx.Item("Conto") = dRow.Item("Conto")
                            drx.Item("CodiceConto") = dRow.Item("ContoEsteso")
                            drx.Item("NomeConto") = dRow.Item("Nome")
                            drx.Item("TipoConto") = dRow.Item("TipoConto")
                            drx.Item("SezioneConto") = dRow.Item("Sezione")
                            drx.Item("IdCausaleContabile") = cboCausaleProfittiPerdite.Value

                            ' The profit-and-loss detail takes the group's net. A positive dSaldoC
                            ' goes to Dare, a negative one goes to Avere as a positive amount, and
                            ' zero writes Dare 0.
                            If dSaldoC >= 0 Then
                                drx.Item("Dare") = dSaldoC
                            ElseIf dSaldoC < 0 Then
                                drx.Item("Avere") = dSaldoC * -1
                            End If
                            drx.EndEdit()
                        End If

                        'Passiamo al conto successivo
                        cRif = cTmp

                        'Inzializiamo una nuova registrazione contabile
                        drv = rc.NewRow()
                        drv.Item("Data") = cboDataChiusura.Value
                        drv.Item("Nome") = "Chiusura conto " & cTmp.Trim

                        drv.Item("TipoRegistrazione") = Lanterex.Enums.RegistrazioniContabili.Tipo.Libera
                        drv.Item("TipoOperazione") = Lanterex.Enums.RegistrazioniContabili.Operazione.Chiusura
                        ' A registration number is requested from rc for the closing date each
                        ' time a new group header is created.
                        drv.Item("NumeroRegistrazione") = rc.GetNextNumeroRegistrazione(cboDataChiusura.Value)

                        dSaldoC = 0

                    End If

                    ' The child view over the FK relation exposes the current header's details;
                    ' AddNew on it creates detail rows linked to drv.
                    dw = drv.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli")

                    'Inseriamo la registrazione di chiusura del mastro
                    drx = dw.AddNew
                    drx.BeginEdit()
                    drx.Item("Conto") = drc.Item("Conto")
                    drx.Item("CodiceConto") = drc.Item("CodiceConto")
                    drx.Item("NomeConto") = drc.Item("NomeConto")
                    drx.Item("TipoConto") = drc.Item("TipoConto")
                    drx.Item("SezioneConto") = drc.Item("SezioneConto")
                    drx.Item("IdCausaleContabile") = cboCausaleProfittiPerdite.Value

                    nTmp = CType(drc.Item("Conto"), String)

                    dSaldoD = 0
                    dSaldoA = 0
                    ' Sums Dare and Avere over consecutive rows that share the full Conto. At
                    ' least one row is always consumed. i ends on the first row of the next
                    ' account, or at Count, which also ends the outer loop.
                    Do
                        dSaldoD += dwc(i)("Dare")
                        dSaldoA += dwc(i)("Avere")
                        i += 1
                    Loop While i < dwc.Count AndAlso nTmp = dwc(i)("Conto")

                    ' The reversal uses dTmp = Dare - Avere. Example: Dare 1000 and Avere 250 give
                    ' 750, written as Avere 750 and adding 750 to dSaldoC. Dare 200 and Avere 500
                    ' give -300, written as Dare 300 and subtracting 300. A group holding only
                    ' those two accounts ends with dSaldoC 450, posted as Dare 450 on the
                    ' profit-and-loss account.
                    dTmp = dSaldoD - dSaldoA
                    If dTmp > 0 Then
                        drx.Item("Dare") = 0
                        drx.Item("Avere") = dTmp
                        dSaldoC += dTmp

                    ElseIf dTmp < 0 Then
                        drx.Item("Avere") = 0
                        drx.Item("Dare") = dTmp * -1
                        dSaldoC -= drx.Item("Dare")
                    End If

                    drx.EndEdit()

                Loop While i < dwc.Count

                'Creiamo la registrazione di chiusura del conto economico precedente
                If String.IsNullOrEmpty(cRif) = False Then
                    drx = dw.AddNew
                    drx.BeginEdit()
                    drx.Item("Conto") = dRow.Item("Conto")
                    drx.Item("CodiceConto") = dRow.Item("ContoEsteso")
                    drx.Item("NomeConto") = dRow.Item("Nome")
                    drx.Item("TipoConto") = dRow.Item("TipoConto")
                    drx.Item("SezioneConto") = dRow.Item("Sezione")
                    drx.Item("IdCausaleContabile") = cboCausaleProfittiPerdite.Value

                    If dSaldoC >= 0 Then
                        drx.Item("Dare") = dSaldoC
                    ElseIf dSaldoC < 0 Then
                        drx.Item("Avere") = dSaldoC * -1
                    End If
                    drx.EndEdit()
                End If
            End If

        Catch ex As Exception
            ' Any failure is rethrown with the original exception as the inner exception and a
            ' message naming the economic closing.
            Throw New ApplicationException("Si è verificato un errore durante l'elaborazione delle registrazioni di chiusura del Conto Economico", ex)

        Finally
            ' Finally clears the status message and restores the cursor whether the routine
            ' succeeds or fails.
            GenericTools.ShowMessage()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same scan as ChiusuraEconomico but for SezioneConto 1 or 2, and gives each
    ''' five-character prefix two registrations: a closing one dated from cboDataChiusura and a
    ''' reopening one dated from cboDataApertura. Each account with a non-zero balance is reversed
    ''' in the closing registration and restated in the reopening one. The group's net then goes to
    ''' the chosen closing account and, with the sides swapped, to the opening account.
    ''' </summary>
    Private Sub ChiusuraPatrimoniale()
        Cursor.Current = Cursors.WaitCursor
        Dim rc As Lanterex.Features.RegistrazioniContabili
        Dim dwc As DataView
        Dim drv As DataView
        Dim drx As DataView
        Dim dwf As String
        Dim dws As String
        Dim drCh As DataRowView
        Dim drAp As DataRowView
        Dim dRow As DataRowView
        ' Rows selected in the closing and opening account combos. They supply the account fields
        ' of each group's balancing details.
        Dim drCh_ As DataRowView = cboContoChiusura.CurrentRow
        Dim drAp_ As DataRowView = cboContoApertura.CurrentRow
        Dim drc As DataRowView = Nothing

        If mFeatures Is Nothing Then
            mFeatures = Feature.Features
        End If

        Try
            rc = mFeatures(Lanterex.Features.ExtendedList.RegistrazioniContabili)
            GenericTools.ShowMessage("Chiusura Stato Patrimoniale in corso...")

            Dim dInizio As New Date(cboDataChiusura.Value.Year, 1, 1)
            Dim dFine As New Date(cboDataChiusura.Value.Year, 12, 31)

            dwf = "TipoOperazione <> {4} AND DataRegistrazione >= #{0}# AND DataRegistrazione <= #{1}# AND (SezioneConto = '{2}' OR SezioneConto = '{3}')"
            ' The placeholders resolve to TipoOperazione <> 2 and SezioneConto '1' or '2'; dates
            ' use the same # MM/dd/yyyy literal form.
            dwf = String.Format(dwf, Strings.Format(dInizio, "MM/dd/yyyy"), Strings.Format(dFine, "MM/dd/yyyy"), "1", "2", "2")

            dws = "Conto, DataRegistrazione"
            dwc = New DataView(GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabiliDettagli, dwf, dws, DataViewRowState.CurrentRows)

            If dwc.Count > 0 Then
                Dim cRif As String = ""
                Dim cTmp As String
                Dim i As Integer = 0
                Dim nTmp As String
                Dim dTmp As Decimal
                Dim dSaldoA As Decimal
                Dim dSaldoD As Decimal
                Dim dSaldoC As Decimal
                Dim TipoConto As String

                Do
                    drc = dwc(i)
                    cTmp = drc.Item("Conto").ToString.Substring(0, 5)

                    If cTmp <> cRif Then
                        If String.IsNullOrEmpty(cRif) = False Then
                            ' Balancing details are written only when the group's net is non-zero.
                            ' Example: dSaldoC 450 puts Dare 450 on the closing account and Avere
                            ' 450 on the opening account; dSaldoC -120 puts Avere 120 and Dare 120
                            ' respectively.
                            If dSaldoC <> 0 Then
                                'Creiamo la registrazione di chiusura del conto precedente
                                dRow = drv.AddNew
                                dRow.BeginEdit()
                                dRow.Item("Conto") = drCh_.Item("Conto")
                                dRow.Item("CodiceConto") = drCh_.Item("ContoEsteso")
                                dRow.Item("NomeConto") = drCh_.Item("Nome")
                                dRow.Item("TipoConto") = drCh_.Item("TipoConto")
                                dRow.Item("SezioneConto") = drCh_.Item("Sezione")
                                dRow.Item("IdCausaleContabile") = cboCausaleChiusura.Value

                                If dSaldoC > 0 Then
                                    dRow.Item("Dare") = dSaldoC
                                ElseIf dSaldoC < 0 Then
                                    dRow.Item("Avere") = dSaldoC * -1
                                End If

                                dRow.EndEdit()

                                'Rirgistriamo lo stesso importo nel conto di riapertura
                                dRow = drx.AddNew
                                dRow.BeginEdit()
                                dRow.Item("Conto") = drAp_.Item("Conto")
                                dRow.Item("CodiceConto") = drAp_.Item("ContoEsteso")
                                dRow.Item("NomeConto") = drAp_.Item("Nome")
                                dRow.Item("TipoConto") = drAp_.Item("TipoConto")
                                dRow.Item("SezioneConto") = drAp_.Item("Sezione")
                                dRow.Item("IdCausaleContabile") = cboCausaleApertura.Value

                                If dSaldoC > 0 Then
                                    dRow.Item("Avere") = dSaldoC
                                ElseIf dSaldoC < 0 Then
                                    dRow.Item("Dare") = dSaldoC * -1
                                End If

                                dRow.EndEdit()
                            End If

                            ' A header whose child view is still empty is deleted; this happens
                            ' when every account in the group netted to zero. Setting drCh and
                            ' drAp to Nothing makes the next group create fresh headers.
                            If drv.Count = 0 Then
                                'Se non sono state create registrazioni per questo conto le rimuoviamo
                                drCh.Delete()
                            End If
                            If drx.Count = 0 Then
                                drAp.Delete()
                            End If
                            drCh = Nothing
                            drAp = Nothing
                        End If

                        'Passiamo al conto successivo
                        cRif = cTmp

                        TipoConto = CType(drc.Item("TipoConto"), String)
                        dSaldoC = 0
                    End If

                    ' Headers are created on demand. The Nothing check means each prefix gets them
                    ' once, on the group's first row.
                    If drCh Is Nothing Then
                        'Inzializiamo una nuova registrazione contabile
                        drCh = rc.NewRow()
                        drCh.Item("Data") = cboDataChiusura.Value
                        drCh.Item("Nome") = "Chiusura conto " & cTmp.Trim
                        drCh.Item("TipoRegistrazione") = Lanterex.Enums.RegistrazioniContabili.Tipo.Libera
                        drCh.Item("TipoOperazione") = Lanterex.Enums.RegistrazioniContabili.Operazione.Chiusura
                        ' Closing and reopening numbers are requested separately, each for its own
                        ' date.
                        drCh.Item("NumeroRegistrazione") = rc.GetNextNumeroRegistrazione(cboDataChiusura.Value)
                        drv = drCh.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli")
                    End If

                    If drAp Is Nothing Then
                        'Inzializiamo una nuova registrazione contabile
                        drAp = rc.NewRow()
                        drAp.Item("Data") = cboDataApertura.Value
                        drAp.Item("Nome") = "Apertura conto " & cTmp.Trim
                        drAp.Item("TipoRegistrazione") = Lanterex.Enums.RegistrazioniContabili.Tipo.Libera
                        drAp.Item("TipoOperazione") = Lanterex.Enums.RegistrazioniContabili.Operazione.Riapertura
                        drAp.Item("NumeroRegistrazione") = rc.GetNextNumeroRegistrazione(cboDataApertura.Value)
                        drx = drAp.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli")
                    End If

                    nTmp = CType(drc.Item("Conto"), String)

                    dSaldoD = 0
                    dSaldoA = 0
                    Do
                        dSaldoD += dwc(i)("Dare")
                        dSaldoA += dwc(i)("Avere")
                        i += 1
                    Loop While i < dwc.Count AndAlso nTmp = dwc(i)("Conto")

                    dTmp = dSaldoD - dSaldoA
                    ' Accounts whose Dare and Avere cancel out produce no detail in either
                    ' registration.
                    If dTmp <> 0 Then
                        'Inseriamo la registrazione di chiusura del conto
                        dRow = drv.AddNew
                        dRow.BeginEdit()
                        dRow("Conto") = drc("Conto")
                        dRow("CodiceConto") = drc("CodiceConto")
                        dRow("NomeConto") = drc("NomeConto")
                        dRow("TipoConto") = drc("TipoConto")
                        dRow("SezioneConto") = drc("SezioneConto")
                        dRow("IdCausaleContabile") = cboCausaleChiusura.Value
                        ' The closing side reverses the balance and updates dSaldoC as in the
                        ' economic closing. The reopening side below restores the original side: a
                        ' Dare - Avere of 750 is closed as Avere 750 and reopened as Dare 750.
                        If dTmp > 0 Then
                            dRow.Item("Dare") = 0
                            dRow.Item("Avere") = dTmp
                            dSaldoC += dTmp
                        ElseIf dTmp < 0 Then
                            dRow.Item("Avere") = 0
                            dRow.Item("Dare") = dTmp * -1
                            dSaldoC -= dRow.Item("Dare")
                        End If
                        dRow.EndEdit()

                        'Inseriamo la registrazione di riapertura del conto
                        dRow = drx.AddNew
                        dRow.BeginEdit()
                        dRow("Conto") = drc("Conto")
                        dRow("CodiceConto") = drc("CodiceConto")
                        dRow("NomeConto") = drc("NomeConto")
                        dRow("TipoConto") = drc("TipoConto")
                        dRow("SezioneConto") = drc("SezioneConto")
                        dRow("IdCausaleContabile") = cboCausaleApertura.Value
                        If dTmp > 0 Then
                            dRow.Item("Avere") = 0
                            dRow.Item("Dare") = dTmp
                        ElseIf dTmp < 0 Then
                            dRow.Item("Dare") = 0
                            dRow.Item("Avere") = dTmp * -1
                        End If
                        dRow.EndEdit()

                    End If

                Loop While i < dwc.Count

                'Creiamo la registrazione di chiusura dell'ultimo conto
                If String.IsNullOrEmpty(cRif) = False Then
                    If dSaldoC <> 0 Then
                    dRow = drv.AddNew
                    dRow.BeginEdit()
                    dRow.Item("Conto") = drCh_.Item("Conto")
                    dRow.Item("CodiceConto") = drCh_.Item("ContoEsteso")
                    dRow.Item("NomeConto") = drCh_.Item("Nome")
                    dRow.Item("TipoConto") = drCh_.Item("TipoConto")
                    dRow.Item("SezioneConto") = drCh_.Item("Sezione")
                    dRow.Item("IdCausaleContabile") = cboCausaleChiusura.Value

                    If dSaldoC > 0 Then
                        dRow.Item("Dare") = dSaldoC
                    ElseIf dSaldoC < 0 Then
                        dRow.Item("Avere") = dSaldoC * -1
                    End If

                    dRow.EndEdit()

                    'Registriamo lo stesso importo nel conto di riapertura
                    dRow = drx.AddNew
                    dRow.BeginEdit()
                    dRow.Item("Conto") = drAp_.Item("Conto")
                    dRow.Item("CodiceConto") = drAp_.Item("ContoEsteso")
                    dRow.Item("NomeConto") = drAp_.Item("Nome")
                    dRow.Item("TipoConto") = drAp_.Item("TipoConto")
                    dRow.Item("SezioneConto") = drAp_.Item("Sezione")
                    dRow.Item("IdCausaleContabile") = cboCausaleApertura.Value

                    If dSaldoC > 0 Then
                        dRow.Item("Avere") = dSaldoC
                    ElseIf dSaldoC < 0 Then
                        dRow.Item("Dare") = dSaldoC * -1
                    End If

                    dRow.EndEdit()
                    End If

                    If drv.Count = 0 Then
                        'Se non sono state create registrazioni per questo conto le rimuoviamo
                        drCh.Delete()
                    End If
                    If drx.Count = 0 Then
                        drAp.Delete()
                    End If

                    drCh = Nothing
                    drAp = Nothing

                End If

            End If

        Catch ex As Exception
            ' A failure is rethrown with the original exception as the inner exception and a
            ' message naming the balance-sheet closing and reopening.
            Throw New ApplicationException("Si è verificato un errore durante l'elaborazione delle registrazioni di chiusura e riapertura dello Stato Patrimoniale", ex)

        Finally
            GenericTools.ShowMessage()
            Cursor.Current = Cursors.Default
        End Try
    End Sub
End Class
End Namespace
