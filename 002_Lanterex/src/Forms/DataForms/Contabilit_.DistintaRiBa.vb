' Adds a command to the RiBa batch form that turns the current batch into one accounting
' registration. The command handler checks that the batch is not yet registered and that the
' selected bank has an account, then calls CreaRegistrazione. That method marks the batch as
' registered and writes a header row with one detail line per source row, plus a closing line on
' the bank account. It also stamps each source row with the presentation date and refreshes the
' affected trees.
Imports Lanterex.Tools
Imports Janus.Windows.UI.CommandBars

Namespace Forms.DataForms

    Partial Public Class DistintaRiBaDataForm

        Public Sub New()
            MyBase.New()

            InitializeComponent()

        End Sub

        ''' <summary>
        ''' The accounting command is appended to the standard toolbar only when the parent feature
        ''' is assigned, after the base class has done its own setup.
        ''' </summary>
        Friend Overrides WriteOnly Property ParentFeature As Features.Feature
            Set(ByVal Value As Features.Feature)

                MyBase.ParentFeature = Value

                tbStandard.Commands.AddSeparator()
                tbStandard.Commands.Add(cmdContabilità)

            End Set
        End Property

        Protected Overrides Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs)

            ' Being Static, the data control is read from mDataControl only on the first click;
            ' later clicks on this form instance reuse that same reference.
            Static RiBa As DataControls.DistintaRiBaDataControl = mDataControl

            If e.Command.Key = cmdContabilità.Key Then

                ' Any state other than Unchecked, including Indeterminate, counts as already
                ' registered and blocks a second registration.
                Select Case RiBa.chkContabilità.CheckState

                    Case CheckState.Unchecked

                        Dim CurrentBanca As DataRowView = RiBa.cboBanca.CurrentRow

                        ' The bank must be flagged as having an account, because CreaRegistrazione
                        ' reads that bank's row from Conti for its closing line.
                        If CType(CurrentBanca("IsInContabilità"), Boolean) = True Then

                            'Creare la registrazione contabile

                            CreaRegistrazione(RiBa, CType(CurrentBanca("Id"), Integer))

                        Else

                            MessageBox.Show("La banca non possiede un conto: creare il conto per questa banca", "Operazione non consentita", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                        End If

                    Case Else

                        MessageBox.Show("Distinta già registrata", "Operazione non consentita", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                End Select

            Else

                ' Every other command key goes to the base handler unchanged.
                MyBase.cmdManager_CommandClick(sender, e)

            End If

        End Sub

        Private Sub CreaRegistrazione(ByVal RiBa As DataControls.DistintaRiBaDataControl, ByVal BancaId As Integer)

            ' The closed-year check runs only when an accounting year is set; answering No returns
            ' before the batch row or any registration row is changed.
            If Not Tools.GenericTools.Preferenze.IsAnnoContabileNull Then

                Dim DataPresentazione As Date = RiBa.cboDataPresentazione.BindableValue

                If (DataPresentazione.Year < Tools.GenericTools.Preferenze.AnnoContabile) Then

                    If (MessageBox.Show("La Registrazione contabile sarebbe relativa a un anno già chiuso contabilmente. Salvare comunque la registrazione contabile (sconsigliato)?", "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No) Then

                        MessageBox.Show("Registrazione contabile non creata.", "Operazione annullata", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub

                    End If

                End If

            End If

            ' The batch is flagged as registered before the registration rows are built, which is
            ' what makes the handler refuse this batch next time.
            With RiBa.Feature.CurrentRow

                If Not .IsEdit Then .BeginEdit()

                .Item("IsContabilità") = True

                .EndEdit()

            End With

            ' The causale id is taken from the first row of the causali feature's view and is
            ' reused for the header name and for every detail line.
            Dim CurrentDistinta As DataRowView = CType(Feature.Features(Features.ExtendedList.CausaliContabili_DistinteRiBa).DataSource, DataView)(0)
            Dim DataCausaliContabili As DataView = CType(Tools.GenericTools.DataProvider.GetData(DataProvider.DataKeys.CausaliContabili), DataView)
            ' DataView.Find searches on the sort key, so the view must be sorted on Id before the
            ' causale lookup below.
            DataCausaliContabili.Sort = "Id"

            With Feature.Features(Features.ExtendedList.RegistrazioniContabili).NewRow

                .BeginEdit()
                .Item("TipoRegistrazione") = Lanterex.Enums.RegistrazioniContabili.Tipo.Normale
                .Item("TipoOperazione") = Lanterex.Enums.RegistrazioniContabili.Operazione.Distinta_RiBa
                .Item("SegnoIVA") = Lanterex.Enums.RegistrazioniContabili.SegnoIVA.NonDefinito
                .Item("Nome") = DataCausaliContabili(DataCausaliContabili.Find(CurrentDistinta.Item("IdCausaleDistinteRiBa")))("Nome")
                .Item("Data") = RiBa.cboDataPresentazione.BindableValue
                .EndEdit()

                Dim ChildRows As DataView = .CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli")
                Dim SourceRows As DataView
                Dim SourceRow As DataRowView
                Dim ChildRow As DataRowView

                ' Without merging, the lines come from the rows shown in the grid; with merging,
                ' they come from Distinte, read while IsAccorpamento is False.
                If RiBa.chkAccorpa.Checked = False Then

                    SourceRows = CType(RiBa.Distinta.GridEX.DataSource, DataView)

                Else

                    Tools.Contabilità.DistinteRiBa.IsAccorpamento = False
                    SourceRows = Tools.Contabilità.DistinteRiBa.Distinte

                End If

                For Each SourceRow In SourceRows

                    ChildRow = ChildRows.AddNew
                    With ChildRow
                        .BeginEdit()
                        .Item("IdCausaleContabile") = CurrentDistinta.Item("IdCausaleDistinteRiBa")
                        .Item("CodiceConto") = SourceRow.Item("Anagrafica.Conto")
                        .Item("Conto") = SourceRow.Item("Conto")
                        .Item("NomeConto") = SourceRow.Item("Anagrafica.RagioneSociale1")
                        .Item("TipoConto") = Lanterex.Enums.PianoDeiConti.TipoConto.ClienteFornitore
                        .Item("SezioneConto") = Lanterex.Enums.PianoDeiConti.Sezione.Dare
                        .Item("PartitaAnno") = SourceRow.Item("PartitaAnno")
                        .Item("PartitaNumero") = SourceRow.Item("PartitaNumero")
                        ' The sign of Importo picks the column and the stored value is always
                        ' positive: 150 gives Avere 150 and Dare 0, while -40 gives Dare 40 and
                        ' Avere 0.
                        If SourceRow.Item("Importo") >= 0 Then

                            .Item("Avere") = SourceRow.Item("Importo")
                            .Item("Dare") = 0

                        Else

                            .Item("Dare") = SourceRow.Item("Importo") * -1
                            .Item("Avere") = 0

                        End If
                        ' IdScadenza ties each detail line back to the source row it came from.
                        .Item("IdScadenza") = SourceRow.Item("Id")
                        .EndEdit()
                        ' Each source row gets the presentation date as its payment date in the
                        ' same pass.
                        SourceRow.BeginEdit()
                        SourceRow("DataPagamento") = RiBa.cboDataPresentazione.BindableValue
                        SourceRow.EndEdit()


                    End With

                Next


                Dim ContoDataView As System.Data.DataView = Tools.GenericTools.DataProvider.GetData(DataProvider.DataKeys.Conti)


                ' The filter keeps the Conti rows for the chosen bank, and only the first match is
                ' used for the closing line.
                ContoDataView.RowFilter = "IdBanca = " & BancaId


                ChildRow = ChildRows.AddNew
                With ChildRow
                    .BeginEdit()
                    .Item("IdCausaleContabile") = CurrentDistinta.Item("IdCausaleDistinteRiBa")
                    .Item("CodiceConto") = ContoDataView(0)("ContoEsteso")
                    .Item("Conto") = ContoDataView(0)("Conto")
                    .Item("NomeConto") = ContoDataView(0)("Nome")
                    .Item("TipoConto") = ContoDataView(0)("TipoConto")
                    .Item("SezioneConto") = ContoDataView(0)("Sezione")
                    ' The closing line puts the whole batch total in Dare on the bank account,
                    ' opposite the per-row lines above.
                    .Item("Dare") = RiBa.editTotale.Value
                    .EndEdit()

                End With

                ' Merging runs only after all the lines are written, with IsAccorpamento switched
                ' back to True.
                If RiBa.chkAccorpa.Checked = True Then
                    Tools.Contabilità.DistinteRiBa.IsAccorpamento = True
                    Tools.Contabilità.DistinteRiBa.AccorpaRiBa()
                End If


                ' Registrations and Scadenze are both refreshed, because both were changed above.
                Tools.GenericTools.UpdateCompanyTree(DataProvider.DataKeys.RegistrazioniContabili)
                Tools.GenericTools.UpdateCompanyTree(DataProvider.DataKeys.Scadenze)

            End With

        End Sub

    End Class

End Namespace
