' Lets the user pick a VAT register, a period and a starting sequence number, then runs the
' register processing and shows its detail and summary grids. The constructor loads the registers
' into a combo, sets the period combo to the current month number, binds both grids to the
' Contabilità.RegistroIVA tables and formats them through SetControls. Picking a period fills the
' from/to date combos, which btnElabora_Click passes to ElaboraRegistro together with the register
' row and starting number, and it then re-reads both grids. cboProgressivo switches
' editProgressivo between locked automatic mode and an editable starting number.
Imports Lanterex.Data
Imports Lanterex.Forms
Imports Lanterex.Tools
Imports Janus.Windows.GridEX
Namespace Forms.DataControls
Public Class RegistroIvaElaborazioneDataControl

#Region " Enum "
    ''' <summary>
    ''' The values are compared with cboProgressivo.SelectedValue in both the click handler and the
    ''' cboProgressivo handler.
    ''' </summary>
    Public Enum ProgressivoIniziale As Integer
        Automatico = 1
        CominciaDa = 2
    End Enum
#End Region

#Region " Costruttori "
    Public Sub New()

        ' Chiamata richiesta da Windows Form Designer.
        InitializeComponent()

        'Carica i registri iva
        Dim registri As DataProvider.ADataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.RegistriIva)

        ' The combo shows each register's Nome and yields its Id as SelectedValue, which
        ' btnElabora_Click later looks up with Find.
        Me.cboRegistroIVA.DataSource = registri
        Me.cboRegistroIVA.ValueMember = "Id"
        Me.cboRegistroIVA.DisplayMember = "Nome"

        ' The first register is preselected only when the list is not empty; with none,
        ' SelectedValue stays unset and the click handler shows a warning instead of processing.
        If registri.Count > 0 Then
            Me.cboRegistroIVA.SelectedValue = registri(0)("Id")
        End If

        ' Setting the period can fire cboPeriodo_SelectedValueChanged, which fills the two date
        ' combos.
        cboPeriodo.SelectedValue = Now.Month

        ' The dates start locked; only the SceltaLibera period unlocks them.
        Me.cboDataDal.ReadOnly = True
        Me.cboDataAl.ReadOnly = True

        Me.grdRegistro.SetDataBinding(Contabilità.RegistroIVA.Dettagli, "DettagliRegistriIVA")
        Me.grdRiepilogo.SetDataBinding(Contabilità.RegistroIVA.Riepilogo, "RiepilogoRegistriIVA")

        ' SetControls looks up columns by name, so it runs after both grids are bound.
        SetControls()


    End Sub
#End Region

#Region " Metodi Privati "
    ''' <summary>
    ''' Makes both grids read-only with no group box and no automatic sorting. It adds a total row
    ''' to the summary grid and a bold format condition to the detail grid.
    ''' </summary>
    Private Sub SetControls()

        With Me.grdRegistro.GridEX
            .GroupByBoxVisible = False
            .ReadOnly = True
            .AutomaticSort = False
        End With

        ' riepilogo registri
        With Me.grdRiepilogo.GridEX
            .GroupByBoxVisible = False
            .ReadOnly = True
            .AutomaticSort = False
            ' The total row shows the sum of each of the five amount columns, formatted with the
            ' "c" currency format of the current culture.
            .TotalRow = InheritableBoolean.True
            With .RootTable
                ' formattaziome colonna imponibile
                .Columns("Imponibile").AggregateFunction = AggregateFunction.Sum
                .Columns("Imponibile").TotalFormatMode = FormatMode.UseIFormattable
                .Columns("Imponibile").TotalFormatString = "c"
                ' formattaziome colonna detraibile
                .Columns("Detraibile").AggregateFunction = AggregateFunction.Sum
                .Columns("Detraibile").TotalFormatMode = FormatMode.UseIFormattable
                .Columns("Detraibile").TotalFormatString = "c"
                ' formattaziome colonna non detraibile
                .Columns("NonDetraibile").AggregateFunction = AggregateFunction.Sum
                .Columns("NonDetraibile").TotalFormatMode = FormatMode.UseIFormattable
                .Columns("NonDetraibile").TotalFormatString = "c"
                ' formattaziome colonna imposta
                .Columns("Imposta").AggregateFunction = AggregateFunction.Sum
                .Columns("Imposta").TotalFormatMode = FormatMode.UseIFormattable
                .Columns("Imposta").TotalFormatString = "c"
                ' formattaziome colonna totale
                .Columns("Totale").AggregateFunction = AggregateFunction.Sum
                .Columns("Totale").TotalFormatMode = FormatMode.UseIFormattable
                .Columns("Totale").TotalFormatString = "c"
            End With
        End With

        ' Detail rows whose Progressivo column equals True are drawn in bold.
        Dim fcStampare As GridEXFormatCondition _
          = New GridEXFormatCondition(Me.grdRegistro.GridEX.RootTable.Columns("Progressivo"), ConditionOperator.Equal, True)
        fcStampare.FormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.grdRegistro.GridEX.RootTable.FormatConditions.Add(fcStampare)

    End Sub
#End Region

#Region " EventHandlers "
    ''' <summary>
    ''' Validates the inputs, works out the starting number, finds the selected register row and
    ''' runs the processing. Any exception is caught and shown through GenericTools.ShowMessage.
    ''' </summary>
    Private Sub btnElabora_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElabora.Click
        If Me.cboRegistroIVA.SelectedValue IsNot Nothing Then
            Dim numeroProgressivoIniziale As Integer
            If CType(cboProgressivo.SelectedValue, Integer) = ProgressivoIniziale.CominciaDa Then
                ' The check runs only when the field is editable, which the cboProgressivo handler
                ' makes it in CominciaDa mode; an empty or non-positive value stops here with a
                ' warning.
                If Not Me.editProgressivo.ReadOnly Then
                    If (Me.editProgressivo.Value Is Nothing) OrElse Me.editProgressivo.Value <= 0 Then
                        Beep()
                        MessageBox.Show("Indicare il numero progressivo iniziale oppure impostarlo in modalità Automatica", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Me.editProgressivo.Focus()
                        Exit Sub
                    End If
                End If
                ' The entered number is passed minus one. For example, 50 becomes 49, and 1
                ' becomes 0, the same value automatic mode passes.
                numeroProgressivoIniziale = Me.editProgressivo.Value - 1
            Else
                ' In Automatico mode, or with any other selection, 0 is passed.
                numeroProgressivoIniziale = 0
            End If

            Dim registri As DataProvider.ADataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.RegistriIva)
            ' Sorting by Id is required for Find, which searches on the sort key and returns the
            ' row index, or -1 when the selected Id is not present; in that case nothing is
            ' processed and no message is shown.
            registri.Sort = "Id"
            Dim id As Integer = registri.Find(Me.cboRegistroIVA.SelectedValue)
            If id <> -1 Then
                Try
                    Cursor.Current = Cursors.WaitCursor
                    GenericTools.ShowMessage("Elaborazione Registro IVA in corso...")
                    ' Receives the whole register row, the two dates as currently shown in the
                    ' date combos and the computed starting number.
                    Contabilità.RegistroIVA.ElaboraRegistro(registri(id), cboDataDal.BindableValue, cboDataAl.BindableValue, numeroProgressivoIniziale)
                    ' Both grids are re-read so they show the data just produced by the
                    ' processing.
                    Me.grdRegistro.RetrieveData()
                    Me.grdRiepilogo.RetrieveData()
                    GenericTools.ShowMessage("Registro IVA elaborato.")
                    Cursor.Current = Cursors.Default
                Catch ex As Exception
                    ' The cursor is restored on the failure path as well, since the success path's
                    ' reset is skipped when an exception is thrown.
                    Cursor.Current = Cursors.Default
                    GenericTools.ShowMessage(ex)
                End Try
            End If
        Else
            ' Reached when no register is selected, for example when the register list is empty.
            GenericTools.ShowMessage("Occorre richiamare un registro iva.", GenericTools.MessageType.WarningMessage, True)
        End If
    End Sub

    ''' <summary>
    ''' Relocks both dates and then sets the first and last day of the chosen period in the current
    ''' year. The dd/MM/yyyy text is converted with CType, which parses using the current culture.
    ''' Values that match no case leave the dates unchanged but locked.
    ''' </summary>
    Private Sub cboPeriodo_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboPeriodo.SelectedValueChanged
        Me.cboDataDal.ReadOnly = True
        Me.cboDataAl.ReadOnly = True
        Select Case CInt(cboPeriodo.SelectedValue)
            Case PeriodoCombo.Periodi.Trimestre1
                cboDataDal.BindableValue = CType("01/01/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/03/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Trimestre2
                cboDataDal.BindableValue = CType("01/04/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("30/06/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Trimestre3
                cboDataDal.BindableValue = CType("01/07/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("30/09/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Trimestre4
                cboDataDal.BindableValue = CType("01/10/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/12/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Gennaio
                cboDataDal.BindableValue = CType("01/01/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/01/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Febbraio
                cboDataDal.BindableValue = CType("01/02/" & Now.Year, Date)
                ' A year divisible by 4 ends February on the 29th; any other year ends it on the
                ' 28th.
                If Now.Year Mod 4 = 0 Then
                    cboDataAl.BindableValue = CType("29/02/" & Now.Year, Date)
                Else
                    cboDataAl.BindableValue = CType("28/02/" & Now.Year, Date)
                End If
            Case PeriodoCombo.Periodi.Marzo
                cboDataDal.BindableValue = CType("01/03/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/03/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Aprile
                cboDataDal.BindableValue = CType("01/04/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("30/04/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Maggio
                cboDataDal.BindableValue = CType("01/05/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/05/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Giugno
                cboDataDal.BindableValue = CType("01/06/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("30/06/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Luglio
                cboDataDal.BindableValue = CType("01/07/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/07/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Agosto
                cboDataDal.BindableValue = CType("01/08/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/08/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Settembre
                cboDataDal.BindableValue = CType("01/09/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("30/09/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Ottobre
                cboDataDal.BindableValue = CType("01/10/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/10/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Novembre
                cboDataDal.BindableValue = CType("01/11/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("30/11/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Dicembre
                cboDataDal.BindableValue = CType("01/12/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/12/" & Now.Year, Date)
            Case PeriodoCombo.Periodi.Anno
                cboDataDal.BindableValue = CType("01/01/" & Now.Year, Date)
                cboDataAl.BindableValue = CType("31/12/" & Now.Year, Date)
            ' Free choice runs from 1 January to the current moment and is the only case that
            ' unlocks both date combos for editing.
            Case PeriodoCombo.Periodi.SceltaLibera
                cboDataDal.BindableValue = CType("01/01/" & Now.Year, Date)
                cboDataAl.BindableValue = Now
                cboDataDal.ReadOnly = False
                cboDataAl.ReadOnly = False
            Case Else
        End Select
    End Sub


    ''' <summary>
    ''' Automatico locks and clears the start field. CominciaDa unlocks it, proposes 1 and moves
    ''' focus there so the user can type the number that btnElabora_Click will check.
    ''' </summary>
    Private Sub cboProgressivo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProgressivo.SelectedIndexChanged
        If CType(cboProgressivo.SelectedValue, Integer) = ProgressivoIniziale.Automatico Then
            Me.editProgressivo.ReadOnly = True
            Me.editProgressivo.Value = Nothing
        ElseIf CType(cboProgressivo.SelectedValue, Integer) = ProgressivoIniziale.CominciaDa Then
            Me.editProgressivo.ReadOnly = False
            Me.editProgressivo.Value = 1
            editProgressivo.Focus()
        End If
    End Sub

#End Region

End Class
End Namespace
