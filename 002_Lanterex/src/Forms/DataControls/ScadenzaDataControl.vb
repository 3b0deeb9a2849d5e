' Provides a data-entry control for a single due-date record, binding its combos, date pickers,
' numeric and text editors and two "paid" checkboxes to columns of the data source.
' OnDataSourceChanged builds the bindings, and CurrentRowChanged picks which paid checkbox is in
' front and reachable by Tab. OnAllowEditChanged switches the editors between editable and
' read-only, and ValidateData checks the required fields before a save.
Imports Lanterex.Licensing

Namespace Forms.DataControls
Public Class ScadenzaDataControl
    Inherits DataControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub OnDataSourceChanged()
        ' Bindings and lookup settings are made only when a data provider exists. Otherwise the
        ' base handler runs with no bindings added.
        If Lanterex.Tools.GenericTools.DataProvider IsNot Nothing Then
            ' Display and value members are set before SelectedValue is bound, so the bound Id
            ' matches the combo's value column.
            With cboModalitàPagamento
                .DisplayMember = "Nome"
                .ValueMember = "Id"
                .Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.ModalitàPagamento)
            End With
            AddBinding(cboModalitàPagamento, "SelectedValue", "IdModalitàPagamento")
            AddBinding(cboAnagrafica.cboAnagrafica, "Value", "IdAnagrafica")
            cboAnagrafica.Feature = Me.Feature.Features(Lanterex.Features.ExtendedList.Anagrafiche)
            AddBinding(cboTipoScadenza, "SelectedValue", "TipoScadenza")
            AddBinding(cboDataDocumento, "BindableValue", "DocumentoData")
            AddBinding(cboDataPagamento, "BindableValue", "DataPagamento")
            AddBinding(cboDataScadenza, "BindableValue", "DataScadenza")
            AddBinding(editPartitaAnno, "Value", "PartitaAnno")
            AddBinding(editPartitaNumero, "Value", "PartitaNumero")
            AddBinding(editImporto, "Value", "Importo")
            AddBinding(editPagato, "Value", "ImportoPagato")
            AddBinding(editPagare, "Value", "ImportoDaPagare")
            AddBinding(editTipoDocumento, "Text", "TipoDocumento")
            AddBinding(editNote, "Text", "Note")
            AddBinding(editBanca, "Text", "BancaPresentazione")
            AddBinding(editBancaAnagrafica, "Text", "BancaAnagrafica")
            AddBinding(editNumDoc_Numero, "Value", "DocumentoNumeroParteNumerica")
            AddBinding(editNumDoc_Testo, "Text", "DocumentoNumeroParteTesto")
            AddBinding(chkPagataManuale, "BindableValue", "IsPagataManualmente")
            AddBinding(chkPagata, "BindableValue", "IsPagata")
        End If
        ' The base handler is called only after all bindings have been added.
        MyBase.OnDataSourceChanged()
    End Sub

    Protected Overrides Sub CurrentRowChanged(row As DataRowView)
        MyBase.CurrentRowChanged(row)
        ' If either licensed module is active, a preference chooses the checkbox. Otherwise the
        ' manual checkbox is always used.
        If License.Modules(ApplicationModulesList.CienteQuavaBex_gestionale).Active OrElse License.Modules(ApplicationModulesList.CienteLanvarel_Fisconline).Active Then
            'Carica parametro IsPagatoManuale
            Static ParametriAbi As DataRowView
            ' Static locals are initialised once per instance. The preferences view is therefore
            ' read on the first row change only, and later row changes reuse it.
            Static SP As DataView = Lanterex.Tools.GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Preferenze)
            ' The layout changes only when exactly one preference row exists. With zero or several
            ' rows, the checkboxes keep their previous order and tab stops.
            If SP.Count = 1 Then
                ParametriAbi = SP(0)
                If ParametriAbi.Item("IsPagatoManuale") Then
                    ' Only the front checkbox gets a tab stop, so keyboard focus never reaches the
                    ' one behind it.
                    chkPagataManuale.BringToFront()
                    chkPagataManuale.TabStop = True
                    chkPagata.TabStop = False
                Else
                    chkPagata.BringToFront()
                    chkPagata.TabStop = True
                    chkPagataManuale.TabStop = False
                End If
            End If
        Else
            chkPagataManuale.BringToFront()
            chkPagataManuale.TabStop = True
            chkPagata.TabStop = False
        End If
    End Sub

    Protected Overrides Sub OnAllowEditChanged()
        cboTipoScadenza.ReadOnly = Not AllowEdit
        cboDataPagamento.ReadOnly = Not AllowEdit
        cboDataScadenza.ReadOnly = Not AllowEdit
        cboDataDocumento.ReadOnly = Not AllowEdit
        editBanca.ReadOnly = Not AllowEdit
        editBancaAnagrafica.ReadOnly = Not AllowEdit
        editNumDoc_Numero.ReadOnly = Not AllowEdit
        editNumDoc_Testo.ReadOnly = Not AllowEdit
        editImporto.ReadOnly = Not AllowEdit
        editNote.ReadOnly = Not AllowEdit
        editPartitaAnno.ReadOnly = Not AllowEdit
        editPartitaNumero.ReadOnly = Not AllowEdit
        cboAnagrafica.ReadOnly = Not AllowEdit
        cboModalitàPagamento.ReadOnly = Not AllowEdit
        ' The manual-paid checkbox is locked through AutoCheck instead of ReadOnly, so clicks do
        ' not toggle it while editing is off.
        chkPagataManuale.AutoCheck = AllowEdit
    End Sub
    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If
    End Sub

    Friend Overrides Function ValidateData() As Boolean
        ' The checks run in order and stop at the first failure. Each failure shows a message,
        ' moves focus to the empty field and returns False, so a missing name is reported before a
        ' missing due date.
        If cboAnagrafica.BindableValue Is DBNull.Value Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboAnagrafica.Focus()
            Return False
        End If

        If cboDataScadenza.BindableValue Is DBNull.Value Then
            MessageBox.Show("E' necessario indicare una data di scadenza.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboDataScadenza.Focus()
            Return False
        End If

        Return True
    End Function

    Public Overrides ReadOnly Property DisplayField As String
        Get
            ' Returns the name of the column used to label the record.
            Return "Intestazione"
        End Get
    End Property
End Class
End Namespace
