Namespace Forms.DataControls
Partial Public Class RegistrazioneContabileDataControl
	Inherits DataControl

	'NOTA: la procedura che segue è richiesta da Progettazione componenti
	'Può essere modificata in Progettazione componenti.  
	'Non modificarla nell'editor del codice.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
		Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
		Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegistrazioneContabileDataControl))
		Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
		Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
		Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
		Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
		Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
		Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
		Dim GridEXLayout4 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim GridEXLayout10 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim GridEXLayout11 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim GridEXLayout6 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim GridEXLayout5 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim GridEXLayout7 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
		Me.gbGenerale = New Janus.Windows.EditControls.UIGroupBox()
		Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
		Me.cboRegistroIva = New Lanterex.Forms.DataBoundCombo()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.cboSegnoIVA = New Janus.Windows.EditControls.UIComboBox()
		Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
		Me.cboDataCompetenza = New Janus.Windows.CalendarCombo.CalendarCombo()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.cboData = New Janus.Windows.CalendarCombo.CalendarCombo()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.cboDataDocumento = New Janus.Windows.CalendarCombo.CalendarCombo()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.editNumDoc_Numero = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.editNumDoc_Testo = New Janus.Windows.GridEX.EditControls.EditBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.cboPagamento = New Lanterex.Forms.MultiColumnDataBoundCombo()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.editProtocollo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.cboTipoRegistrazione = New Janus.Windows.EditControls.UIComboBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.cboTipoOperazione = New Janus.Windows.EditControls.UIComboBox()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.editNumeroRegistrazione = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.cboAnagrafica = New Lanterex.Forms.AnagraficaDataPanel()
		Me.cboModello = New Lanterex.Forms.MultiColumnDataBoundCombo()
		Me.TabRegistrazione = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
		Me.tabGenerale = New Janus.Windows.UI.Tab.UITabPage()
		Me.cboEmissione = New Lanterex.Forms.MultiColumnDataBoundCombo()
		Me.cboContoAnagrafica = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
		Me.cboScadenza = New Lanterex.Forms.MultiColumnDataBoundCombo()
		Me.cboPartita = New Lanterex.Forms.MultiColumnDataBoundCombo()
		Me.cboCausaleIVA = New Lanterex.Forms.MultiColumnDataBoundCombo()
		Me.cboCausaleContabile = New Lanterex.Forms.MultiColumnDataBoundCombo()
		Me.cboConto = New Lanterex.Forms.ContiMultiColumnCombo()
		Me.tabDettagli = New Janus.Windows.UI.Tab.UITabPage()
		Me.tabIVA = New Janus.Windows.UI.Tab.UITabPage()
		Me.tabNote = New Janus.Windows.UI.Tab.UITabPage()
		Me.gbNote = New Janus.Windows.EditControls.UIGroupBox()
		Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
		Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
		Me.gbIVA = New Janus.Windows.EditControls.UIGroupBox()
		Me.Label21 = New System.Windows.Forms.Label()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.editTotDetraibile = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.IVA = New Lanterex.Forms.DataGridWithViews()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.editTotImponibile = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.editTotIndetraibile = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.Label20 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.editTotImposta = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.editTotale = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.gbDettagli = New Janus.Windows.EditControls.UIGroupBox()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.editScoAvere = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.Dettagli = New Lanterex.Forms.DataGridWithViews()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.editTotaleDare = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.editScoDare = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.editTotaleAvere = New Janus.Windows.GridEX.EditControls.NumericEditBox()
		Me.Label13 = New System.Windows.Forms.Label()
		CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gbBackground.SuspendLayout()
		CType(Me.gbGenerale, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gbGenerale.SuspendLayout()
		CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.UiGroupBox3.SuspendLayout()
		CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.UiGroupBox2.SuspendLayout()
		CType(Me.cboPagamento, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.UiGroupBox5.SuspendLayout()
		CType(Me.cboModello, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TabRegistrazione, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabRegistrazione.SuspendLayout()
		Me.tabGenerale.SuspendLayout()
		CType(Me.cboEmissione, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboContoAnagrafica, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboScadenza, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboPartita, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboCausaleIVA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboCausaleContabile, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboConto, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.gbNote, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gbNote.SuspendLayout()
		CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.UiGroupBox4.SuspendLayout()
		CType(Me.gbIVA, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gbIVA.SuspendLayout()
		CType(Me.gbDettagli, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gbDettagli.SuspendLayout()
		Me.SuspendLayout()
		'
		'gbBackground
		'
		Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
		Me.gbBackground.Controls.Add(Me.gbGenerale)
		Me.gbBackground.Controls.Add(Me.TabRegistrazione)
		Me.gbBackground.Controls.Add(Me.gbNote)
		Me.gbBackground.Controls.Add(Me.gbIVA)
		Me.gbBackground.Controls.Add(Me.gbDettagli)
		Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
		Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
		Me.gbBackground.Location = New System.Drawing.Point(0, 0)
		Me.gbBackground.Name = "gbBackground"
		Me.gbBackground.Size = New System.Drawing.Size(624, 325)
		Me.gbBackground.TabIndex = 0
		Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'gbGenerale
		'
		Me.gbGenerale.BackColor = System.Drawing.SystemColors.ControlLight
		Me.gbGenerale.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Control
		Me.gbGenerale.Controls.Add(Me.UiGroupBox3)
		Me.gbGenerale.Controls.Add(Me.UiGroupBox2)
		Me.gbGenerale.Controls.Add(Me.UiGroupBox5)
		Me.gbGenerale.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
		Me.gbGenerale.Location = New System.Drawing.Point(1, 29)
		Me.gbGenerale.Name = "gbGenerale"
		Me.gbGenerale.Size = New System.Drawing.Size(616, 276)
		Me.gbGenerale.TabIndex = 136
		Me.gbGenerale.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'UiGroupBox3
		'
		Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
		Me.UiGroupBox3.Controls.Add(Me.cboRegistroIva)
		Me.UiGroupBox3.Controls.Add(Me.Label2)
		Me.UiGroupBox3.Controls.Add(Me.Label7)
		Me.UiGroupBox3.Controls.Add(Me.cboSegnoIVA)
		Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
		Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Bottom
		Me.UiGroupBox3.Location = New System.Drawing.Point(361, 117)
		Me.UiGroupBox3.Name = "UiGroupBox3"
		Me.UiGroupBox3.Size = New System.Drawing.Size(254, 72)
		Me.UiGroupBox3.TabIndex = 6
		Me.UiGroupBox3.Text = "Registro IVA"
		Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'cboRegistroIva
		'
		Me.cboRegistroIva.Feature = Nothing
		Me.cboRegistroIva.Font = New System.Drawing.Font("Verdana", 8.25!)
		Me.cboRegistroIva.Location = New System.Drawing.Point(104, 15)
		Me.cboRegistroIva.Name = "cboRegistroIva"
		Me.cboRegistroIva.Size = New System.Drawing.Size(141, 21)
		Me.cboRegistroIva.Sorted = True
		Me.cboRegistroIva.TabIndex = 1
		Me.cboRegistroIva.UpdateDataBase = True
		Me.cboRegistroIva.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(8, 18)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(88, 17)
		Me.Label2.TabIndex = 121
		Me.Label2.Text = "Registro IVA:"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(8, 41)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(73, 13)
		Me.Label7.TabIndex = 131
		Me.Label7.Text = "Segno IVA:"
		'
		'cboSegnoIVA
		'
		Me.cboSegnoIVA.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
		Me.cboSegnoIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		UIComboBoxItem1.FormatStyle.Alpha = 0
		UIComboBoxItem1.IsSeparator = False
		UIComboBoxItem1.Text = "Positivo"
		UIComboBoxItem1.Value = CType(1, Short)
		UIComboBoxItem2.FormatStyle.Alpha = 0
		UIComboBoxItem2.IsSeparator = False
		UIComboBoxItem2.Text = "Negativo"
		UIComboBoxItem2.Value = CType(-1, Short)
		Me.cboSegnoIVA.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2})
		Me.cboSegnoIVA.Location = New System.Drawing.Point(104, 38)
		Me.cboSegnoIVA.Name = "cboSegnoIVA"
		Me.cboSegnoIVA.Size = New System.Drawing.Size(112, 21)
		Me.cboSegnoIVA.TabIndex = 2
		Me.cboSegnoIVA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
		'
		'UiGroupBox2
		'
		Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
		Me.UiGroupBox2.Controls.Add(Me.cboDataCompetenza)
		Me.UiGroupBox2.Controls.Add(Me.Label22)
		Me.UiGroupBox2.Controls.Add(Me.cboData)
		Me.UiGroupBox2.Controls.Add(Me.Label4)
		Me.UiGroupBox2.Controls.Add(Me.cboDataDocumento)
		Me.UiGroupBox2.Controls.Add(Me.Label18)
		Me.UiGroupBox2.Controls.Add(Me.Label10)
		Me.UiGroupBox2.Controls.Add(Me.editNumDoc_Numero)
		Me.UiGroupBox2.Controls.Add(Me.Label5)
		Me.UiGroupBox2.Controls.Add(Me.editNumDoc_Testo)
		Me.UiGroupBox2.Controls.Add(Me.Label1)
		Me.UiGroupBox2.Controls.Add(Me.cboPagamento)
		Me.UiGroupBox2.Controls.Add(Me.Label11)
		Me.UiGroupBox2.Controls.Add(Me.editProtocollo)
		Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
		Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Bottom
		Me.UiGroupBox2.Location = New System.Drawing.Point(6, 119)
		Me.UiGroupBox2.Name = "UiGroupBox2"
		Me.UiGroupBox2.Size = New System.Drawing.Size(352, 157)
		Me.UiGroupBox2.TabIndex = 5
		Me.UiGroupBox2.Text = "Dati generali"
		Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'cboDataCompetenza
		'
		Me.cboDataCompetenza.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
		Me.cboDataCompetenza.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
		Me.cboDataCompetenza.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboDataCompetenza.Location = New System.Drawing.Point(124, 62)
		Me.cboDataCompetenza.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Month
		Me.cboDataCompetenza.Name = "cboDataCompetenza"
		Me.cboDataCompetenza.Nullable = True
		Me.cboDataCompetenza.NullButtonText = "Nessuna"
		Me.cboDataCompetenza.ShowNullButton = True
		Me.cboDataCompetenza.ShowUpDown = True
		Me.cboDataCompetenza.Size = New System.Drawing.Size(112, 21)
		Me.cboDataCompetenza.TabIndex = 3
		Me.cboDataCompetenza.TodayButtonText = "Oggi"
		Me.cboDataCompetenza.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
		Me.cboDataCompetenza.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
		'
		'Label22
		'
		Me.Label22.AutoSize = True
		Me.Label22.BackColor = System.Drawing.Color.Transparent
		Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.Location = New System.Drawing.Point(8, 65)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(112, 13)
		Me.Label22.TabIndex = 139
		Me.Label22.Text = "Data competenza:"
		'
		'cboData
		'
		Me.cboData.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
		Me.cboData.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
		Me.cboData.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboData.Location = New System.Drawing.Point(124, 15)
		Me.cboData.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Month
		Me.cboData.Name = "cboData"
		Me.cboData.NullButtonText = ""
		Me.cboData.ShowNullButton = True
		Me.cboData.ShowUpDown = True
		Me.cboData.Size = New System.Drawing.Size(112, 21)
		Me.cboData.TabIndex = 1
		Me.cboData.TodayButtonText = "Oggi"
		Me.cboData.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
		Me.cboData.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(8, 18)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(117, 13)
		Me.Label4.TabIndex = 112
		Me.Label4.Text = "Data registrazione:"
		'
		'cboDataDocumento
		'
		Me.cboDataDocumento.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
		Me.cboDataDocumento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
		Me.cboDataDocumento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboDataDocumento.Location = New System.Drawing.Point(124, 38)
		Me.cboDataDocumento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Month
		Me.cboDataDocumento.Name = "cboDataDocumento"
		Me.cboDataDocumento.Nullable = True
		Me.cboDataDocumento.NullButtonText = "Nessuna"
		Me.cboDataDocumento.ShowNullButton = True
		Me.cboDataDocumento.ShowUpDown = True
		Me.cboDataDocumento.Size = New System.Drawing.Size(112, 21)
		Me.cboDataDocumento.TabIndex = 2
		Me.cboDataDocumento.TodayButtonText = "Oggi"
		Me.cboDataDocumento.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
		Me.cboDataDocumento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.Location = New System.Drawing.Point(8, 41)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(106, 13)
		Me.Label18.TabIndex = 111
		Me.Label18.Text = "Data documento:"
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(183, 88)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(12, 13)
		Me.Label10.TabIndex = 118
		Me.Label10.Text = "/"
		'
		'editNumDoc_Numero
		'
		Me.editNumDoc_Numero.DecimalDigits = 0
		Me.editNumDoc_Numero.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editNumDoc_Numero.Location = New System.Drawing.Point(124, 85)
		Me.editNumDoc_Numero.Name = "editNumDoc_Numero"
		Me.editNumDoc_Numero.Size = New System.Drawing.Size(57, 21)
		Me.editNumDoc_Numero.TabIndex = 4
		Me.editNumDoc_Numero.Text = "0"
		Me.editNumDoc_Numero.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editNumDoc_Numero.Value = 0
		Me.editNumDoc_Numero.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
		Me.editNumDoc_Numero.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(8, 89)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(88, 17)
		Me.Label5.TabIndex = 113
		Me.Label5.Text = "Numero doc.:"
		'
		'editNumDoc_Testo
		'
		Me.editNumDoc_Testo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editNumDoc_Testo.Location = New System.Drawing.Point(196, 85)
		Me.editNumDoc_Testo.MaxLength = 40
		Me.editNumDoc_Testo.Name = "editNumDoc_Testo"
		Me.editNumDoc_Testo.Size = New System.Drawing.Size(153, 21)
		Me.editNumDoc_Testo.TabIndex = 5
		Me.editNumDoc_Testo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.editNumDoc_Testo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(8, 112)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(72, 17)
		Me.Label1.TabIndex = 115
		Me.Label1.Text = "Protocollo:"
		'
		'cboPagamento
		'
		GridEXLayout1.LayoutString = resources.GetString("cboPagamento_DesignTimeLayout.LayoutString")
		Me.cboPagamento.DesignTimeLayout = GridEXLayout1
		Me.cboPagamento.Feature = Nothing
		Me.cboPagamento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboPagamento.GridEX = Nothing
		Me.cboPagamento.Location = New System.Drawing.Point(124, 132)
		Me.cboPagamento.Name = "cboPagamento"
		Me.cboPagamento.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
		Me.cboPagamento.ProcessUpDownArrowKeys = True
		Me.cboPagamento.SelectedIndex = -1
		Me.cboPagamento.SelectedItem = Nothing
		Me.cboPagamento.ShouldUpdateDataBase = True
		Me.cboPagamento.ShowBorders = True
		Me.cboPagamento.ShowEditButton = True
		Me.cboPagamento.Size = New System.Drawing.Size(217, 21)
		Me.cboPagamento.TabIndex = 7
		Me.cboPagamento.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.cboPagamento.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.Location = New System.Drawing.Point(8, 135)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(88, 17)
		Me.Label11.TabIndex = 137
		Me.Label11.Text = "Pagamento:"
		'
		'editProtocollo
		'
		Me.editProtocollo.DecimalDigits = 0
		Me.editProtocollo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editProtocollo.Location = New System.Drawing.Point(124, 108)
		Me.editProtocollo.Name = "editProtocollo"
		Me.editProtocollo.Size = New System.Drawing.Size(57, 21)
		Me.editProtocollo.TabIndex = 6
		Me.editProtocollo.Text = "0"
		Me.editProtocollo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editProtocollo.Value = 0
		Me.editProtocollo.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
		Me.editProtocollo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'UiGroupBox5
		'
		Me.UiGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
		Me.UiGroupBox5.Controls.Add(Me.Label8)
		Me.UiGroupBox5.Controls.Add(Me.cboTipoRegistrazione)
		Me.UiGroupBox5.Controls.Add(Me.Label3)
		Me.UiGroupBox5.Controls.Add(Me.cboTipoOperazione)
		Me.UiGroupBox5.Controls.Add(Me.Label9)
		Me.UiGroupBox5.Controls.Add(Me.editNumeroRegistrazione)
		Me.UiGroupBox5.Controls.Add(Me.Label6)
		Me.UiGroupBox5.Controls.Add(Me.cboAnagrafica)
		Me.UiGroupBox5.Controls.Add(Me.cboModello)
		Me.UiGroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
		Me.UiGroupBox5.FrameStyle = Janus.Windows.EditControls.FrameStyle.Bottom
		Me.UiGroupBox5.Location = New System.Drawing.Point(3, -1)
		Me.UiGroupBox5.Name = "UiGroupBox5"
		Me.UiGroupBox5.Size = New System.Drawing.Size(614, 112)
		Me.UiGroupBox5.TabIndex = 4
		Me.UiGroupBox5.Text = "Registrazione"
		Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(8, 18)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(114, 13)
		Me.Label8.TabIndex = 124
		Me.Label8.Text = "Tipo registrazione:"
		'
		'cboTipoRegistrazione
		'
		Me.cboTipoRegistrazione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
		Me.cboTipoRegistrazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		UIComboBoxItem3.FormatStyle.Alpha = 0
		UIComboBoxItem3.IsSeparator = False
		UIComboBoxItem3.Text = "Acquisto"
		UIComboBoxItem3.Value = CType(1, Short)
		UIComboBoxItem4.FormatStyle.Alpha = 0
		UIComboBoxItem4.IsSeparator = False
		UIComboBoxItem4.Text = "Vendita"
		UIComboBoxItem4.Value = CType(2, Short)
		UIComboBoxItem5.FormatStyle.Alpha = 0
		UIComboBoxItem5.IsSeparator = False
		UIComboBoxItem5.Text = "Contabile"
		UIComboBoxItem5.Value = CType(3, Short)
		Me.cboTipoRegistrazione.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5})
		Me.cboTipoRegistrazione.Location = New System.Drawing.Point(127, 15)
		Me.cboTipoRegistrazione.Name = "cboTipoRegistrazione"
		Me.cboTipoRegistrazione.Size = New System.Drawing.Size(112, 21)
		Me.cboTipoRegistrazione.TabIndex = 1
		Me.cboTipoRegistrazione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(8, 41)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(103, 13)
		Me.Label3.TabIndex = 125
		Me.Label3.Text = "Tipo operazione:"
		'
		'cboTipoOperazione
		'
		Me.cboTipoOperazione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
		Me.cboTipoOperazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		UIComboBoxItem6.FormatStyle.Alpha = 0
		UIComboBoxItem6.IsSeparator = False
		UIComboBoxItem6.Text = "Apertura"
		UIComboBoxItem6.Value = CType(1, Short)
		UIComboBoxItem7.FormatStyle.Alpha = 0
		UIComboBoxItem7.IsSeparator = False
		UIComboBoxItem7.Text = "Chiusura"
		UIComboBoxItem7.Value = CType(2, Short)
		UIComboBoxItem8.FormatStyle.Alpha = 0
		UIComboBoxItem8.IsSeparator = False
		UIComboBoxItem8.Text = "Normale"
		UIComboBoxItem8.Value = CType(3, Short)
		Me.cboTipoOperazione.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8})
		Me.cboTipoOperazione.Location = New System.Drawing.Point(127, 38)
		Me.cboTipoOperazione.Name = "cboTipoOperazione"
		Me.cboTipoOperazione.Size = New System.Drawing.Size(112, 21)
		Me.cboTipoOperazione.TabIndex = 2
		Me.cboTipoOperazione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(8, 64)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(84, 13)
		Me.Label9.TabIndex = 132
		Me.Label9.Text = "Numero reg.:"
		'
		'editNumeroRegistrazione
		'
		Me.editNumeroRegistrazione.DecimalDigits = 0
		Me.editNumeroRegistrazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editNumeroRegistrazione.Location = New System.Drawing.Point(127, 61)
		Me.editNumeroRegistrazione.Name = "editNumeroRegistrazione"
		Me.editNumeroRegistrazione.ReadOnly = True
		Me.editNumeroRegistrazione.Size = New System.Drawing.Size(72, 21)
		Me.editNumeroRegistrazione.TabIndex = 133
		Me.editNumeroRegistrazione.TabStop = False
		Me.editNumeroRegistrazione.Text = "0"
		Me.editNumeroRegistrazione.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editNumeroRegistrazione.Value = 0
		Me.editNumeroRegistrazione.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
		Me.editNumeroRegistrazione.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(8, 87)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(92, 15)
		Me.Label6.TabIndex = 128
		Me.Label6.Text = "Modello/Desc.:"
		'
		'cboAnagrafica
		'
		Me.cboAnagrafica.AllowEdit = True
		Me.cboAnagrafica.BackColor = System.Drawing.SystemColors.Control
		Me.cboAnagrafica.BindableValue = Nothing
		Me.cboAnagrafica.Feature = Nothing
		Me.cboAnagrafica.Location = New System.Drawing.Point(352, 15)
		Me.cboAnagrafica.Name = "cboAnagrafica"
		Me.cboAnagrafica.ReadOnly = False
		Me.cboAnagrafica.Size = New System.Drawing.Size(256, 89)
		Me.cboAnagrafica.TabIndex = 3
		'
		'cboModello
		'
		GridEXLayout4.LayoutString = resources.GetString("cboModello_DesignTimeLayout.LayoutString")
		Me.cboModello.DesignTimeLayout = GridEXLayout4
		Me.cboModello.Feature = Nothing
		Me.cboModello.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboModello.GridEX = Nothing
		Me.cboModello.Location = New System.Drawing.Point(127, 84)
		Me.cboModello.Name = "cboModello"
		Me.cboModello.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
		Me.cboModello.ProcessUpDownArrowKeys = True
		Me.cboModello.SelectedIndex = -1
		Me.cboModello.SelectedItem = Nothing
		Me.cboModello.ShouldUpdateDataBase = False
		Me.cboModello.ShowBorders = True
		Me.cboModello.ShowEditButton = False
		Me.cboModello.Size = New System.Drawing.Size(214, 21)
		Me.cboModello.TabIndex = 138
		Me.cboModello.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.cboModello.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'TabRegistrazione
		'
		Me.TabRegistrazione.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TabRegistrazione.Location = New System.Drawing.Point(0, 0)
		Me.TabRegistrazione.MultiLine = True
		Me.TabRegistrazione.Name = "TabRegistrazione"
		Me.TabRegistrazione.Size = New System.Drawing.Size(624, 325)
		Me.TabRegistrazione.TabIndex = 135
		Me.TabRegistrazione.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabGenerale, Me.tabDettagli, Me.tabIVA, Me.tabNote})
		Me.TabRegistrazione.TabStop = False
		Me.TabRegistrazione.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
		'
		'tabGenerale
		'
		Me.tabGenerale.Controls.Add(Me.cboEmissione)
		Me.tabGenerale.Controls.Add(Me.cboContoAnagrafica)
		Me.tabGenerale.Controls.Add(Me.cboScadenza)
		Me.tabGenerale.Controls.Add(Me.cboPartita)
		Me.tabGenerale.Controls.Add(Me.cboCausaleIVA)
		Me.tabGenerale.Controls.Add(Me.cboCausaleContabile)
		Me.tabGenerale.Controls.Add(Me.cboConto)
		Me.tabGenerale.Key = "Generale"
		Me.tabGenerale.Location = New System.Drawing.Point(1, 21)
		Me.tabGenerale.Name = "tabGenerale"
		Me.tabGenerale.Size = New System.Drawing.Size(622, 303)
		Me.tabGenerale.TabStop = True
		Me.tabGenerale.Text = "&Generale"
		'
		'cboEmissione
		'
		Me.cboEmissione.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
		GridEXLayout2.LayoutString = resources.GetString("cboEmissione_DesignTimeLayout.LayoutString")
		Me.cboEmissione.DesignTimeLayout = GridEXLayout2
		Me.cboEmissione.Feature = Nothing
		Me.cboEmissione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboEmissione.GridEX = Nothing
		Me.cboEmissione.Location = New System.Drawing.Point(252, 142)
		Me.cboEmissione.Name = "cboEmissione"
		Me.cboEmissione.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
		Me.cboEmissione.ProcessUpDownArrowKeys = True
		Me.cboEmissione.SelectedIndex = -1
		Me.cboEmissione.SelectedItem = Nothing
		Me.cboEmissione.ShouldUpdateDataBase = False
		Me.cboEmissione.ShowBorders = False
		Me.cboEmissione.ShowEditButton = False
		Me.cboEmissione.Size = New System.Drawing.Size(119, 19)
		Me.cboEmissione.TabIndex = 146
		Me.cboEmissione.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.cboEmissione.Visible = False
		Me.cboEmissione.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'cboContoAnagrafica
		'
		Me.cboContoAnagrafica.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
		GridEXLayout3.LayoutString = resources.GetString("cboContoAnagrafica_DesignTimeLayout.LayoutString")
		Me.cboContoAnagrafica.DesignTimeLayout = GridEXLayout3
		Me.cboContoAnagrafica.Location = New System.Drawing.Point(396, 272)
		Me.cboContoAnagrafica.Name = "cboContoAnagrafica"
		Me.cboContoAnagrafica.SelectedIndex = -1
		Me.cboContoAnagrafica.SelectedItem = Nothing
		Me.cboContoAnagrafica.Size = New System.Drawing.Size(116, 19)
		Me.cboContoAnagrafica.TabIndex = 145
		Me.cboContoAnagrafica.Visible = False
		Me.cboContoAnagrafica.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'cboScadenza
		'
		Me.cboScadenza.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
		GridEXLayout10.LayoutString = resources.GetString("cboScadenza_DesignTimeLayout.LayoutString")
		Me.cboScadenza.DesignTimeLayout = GridEXLayout10
		Me.cboScadenza.Feature = Nothing
		Me.cboScadenza.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboScadenza.GridEX = Nothing
		Me.cboScadenza.Location = New System.Drawing.Point(392, 248)
		Me.cboScadenza.Name = "cboScadenza"
		Me.cboScadenza.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
		Me.cboScadenza.ProcessUpDownArrowKeys = True
		Me.cboScadenza.SelectedIndex = -1
		Me.cboScadenza.SelectedItem = Nothing
		Me.cboScadenza.ShouldUpdateDataBase = False
		Me.cboScadenza.ShowBorders = False
		Me.cboScadenza.ShowEditButton = False
		Me.cboScadenza.Size = New System.Drawing.Size(119, 19)
		Me.cboScadenza.TabIndex = 144
		Me.cboScadenza.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.cboScadenza.Visible = False
		Me.cboScadenza.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'cboPartita
		'
		Me.cboPartita.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
		GridEXLayout11.LayoutString = resources.GetString("cboPartita_DesignTimeLayout.LayoutString")
		Me.cboPartita.DesignTimeLayout = GridEXLayout11
		Me.cboPartita.Feature = Nothing
		Me.cboPartita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboPartita.GridEX = Nothing
		Me.cboPartita.Location = New System.Drawing.Point(384, 224)
		Me.cboPartita.Name = "cboPartita"
		Me.cboPartita.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
		Me.cboPartita.ProcessUpDownArrowKeys = True
		Me.cboPartita.SelectedIndex = -1
		Me.cboPartita.SelectedItem = Nothing
		Me.cboPartita.ShouldUpdateDataBase = False
		Me.cboPartita.ShowBorders = False
		Me.cboPartita.ShowEditButton = False
		Me.cboPartita.Size = New System.Drawing.Size(119, 19)
		Me.cboPartita.TabIndex = 143
		Me.cboPartita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.cboPartita.Visible = False
		Me.cboPartita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'cboCausaleIVA
		'
		Me.cboCausaleIVA.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
		GridEXLayout6.LayoutString = resources.GetString("cboCausaleIVA_DesignTimeLayout.LayoutString")
		Me.cboCausaleIVA.DesignTimeLayout = GridEXLayout6
		Me.cboCausaleIVA.Feature = Nothing
		Me.cboCausaleIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboCausaleIVA.GridEX = Nothing
		Me.cboCausaleIVA.Location = New System.Drawing.Point(504, 200)
		Me.cboCausaleIVA.Name = "cboCausaleIVA"
		Me.cboCausaleIVA.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
		Me.cboCausaleIVA.ProcessUpDownArrowKeys = True
		Me.cboCausaleIVA.SelectedIndex = -1
		Me.cboCausaleIVA.SelectedItem = Nothing
		Me.cboCausaleIVA.ShouldUpdateDataBase = True
		Me.cboCausaleIVA.ShowBorders = False
		Me.cboCausaleIVA.ShowEditButton = True
		Me.cboCausaleIVA.Size = New System.Drawing.Size(120, 19)
		Me.cboCausaleIVA.TabIndex = 142
		Me.cboCausaleIVA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.cboCausaleIVA.Visible = False
		Me.cboCausaleIVA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'cboCausaleContabile
		'
		Me.cboCausaleContabile.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
		GridEXLayout5.LayoutString = resources.GetString("cboCausaleContabile_DesignTimeLayout.LayoutString")
		Me.cboCausaleContabile.DesignTimeLayout = GridEXLayout5
		Me.cboCausaleContabile.Feature = Nothing
		Me.cboCausaleContabile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboCausaleContabile.GridEX = Nothing
		Me.cboCausaleContabile.Location = New System.Drawing.Point(512, 224)
		Me.cboCausaleContabile.Name = "cboCausaleContabile"
		Me.cboCausaleContabile.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
		Me.cboCausaleContabile.ProcessUpDownArrowKeys = True
		Me.cboCausaleContabile.SelectedIndex = -1
		Me.cboCausaleContabile.SelectedItem = Nothing
		Me.cboCausaleContabile.ShouldUpdateDataBase = True
		Me.cboCausaleContabile.ShowBorders = False
		Me.cboCausaleContabile.ShowEditButton = True
		Me.cboCausaleContabile.Size = New System.Drawing.Size(120, 19)
		Me.cboCausaleContabile.TabIndex = 141
		Me.cboCausaleContabile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.cboCausaleContabile.Visible = False
		Me.cboCausaleContabile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'cboConto
		'
		Me.cboConto.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
		GridEXLayout7.LayoutString = resources.GetString("cboConto_DesignTimeLayout.LayoutString")
		Me.cboConto.DesignTimeLayout = GridEXLayout7
		Me.cboConto.Feature = Nothing
		Me.cboConto.GridEX = Nothing
		Me.cboConto.Location = New System.Drawing.Point(392, 200)
		Me.cboConto.Name = "cboConto"
		Me.cboConto.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
		Me.cboConto.ProcessUpDownArrowKeys = True
		Me.cboConto.SelectedIndex = -1
		Me.cboConto.SelectedItem = Nothing
		Me.cboConto.ShouldUpdateDataBase = False
		Me.cboConto.ShowBorders = False
		Me.cboConto.ShowEditButton = False
		Me.cboConto.ShowPartitari = False
		Me.cboConto.Size = New System.Drawing.Size(112, 19)
		Me.cboConto.TabIndex = 140
		Me.cboConto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.cboConto.Visible = False
		Me.cboConto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'tabDettagli
		'
		Me.tabDettagli.Key = "Dettagli"
		Me.tabDettagli.Location = New System.Drawing.Point(1, 21)
		Me.tabDettagli.Name = "tabDettagli"
		Me.tabDettagli.Size = New System.Drawing.Size(622, 303)
		Me.tabDettagli.TabStop = True
		Me.tabDettagli.Text = "&Dettagli"
		'
		'tabIVA
		'
		Me.tabIVA.Key = "IVA"
		Me.tabIVA.Location = New System.Drawing.Point(1, 21)
		Me.tabIVA.Name = "tabIVA"
		Me.tabIVA.Size = New System.Drawing.Size(622, 266)
		Me.tabIVA.TabStop = True
		Me.tabIVA.Text = "&IVA"
		'
		'tabNote
		'
		Me.tabNote.Key = "Note"
		Me.tabNote.Location = New System.Drawing.Point(1, 21)
		Me.tabNote.Name = "tabNote"
		Me.tabNote.Size = New System.Drawing.Size(622, 266)
		Me.tabNote.TabStop = True
		Me.tabNote.Text = "&Note"
		Me.tabNote.Visible = False
		'
		'gbNote
		'
		Me.gbNote.BackColor = System.Drawing.SystemColors.ControlLight
		Me.gbNote.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Control
		Me.gbNote.Controls.Add(Me.UiGroupBox4)
		Me.gbNote.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
		Me.gbNote.Location = New System.Drawing.Point(1, 29)
		Me.gbNote.Name = "gbNote"
		Me.gbNote.Size = New System.Drawing.Size(616, 276)
		Me.gbNote.TabIndex = 139
		Me.gbNote.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'UiGroupBox4
		'
		Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
		Me.UiGroupBox4.Controls.Add(Me.editNote)
		Me.UiGroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
		Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
		Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Bottom
		Me.UiGroupBox4.Location = New System.Drawing.Point(0, 0)
		Me.UiGroupBox4.Name = "UiGroupBox4"
		Me.UiGroupBox4.Size = New System.Drawing.Size(616, 276)
		Me.UiGroupBox4.TabIndex = 2
		Me.UiGroupBox4.Text = "Note"
		Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'editNote
		'
		Me.editNote.AcceptsReturn = True
		Me.editNote.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editNote.Dock = System.Windows.Forms.DockStyle.Fill
		Me.editNote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editNote.Location = New System.Drawing.Point(0, 18)
		Me.editNote.Multiline = True
		Me.editNote.Name = "editNote"
		Me.editNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.editNote.Size = New System.Drawing.Size(616, 255)
		Me.editNote.TabIndex = 1
		Me.editNote.Text = "note"
		Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
		Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'gbIVA
		'
		Me.gbIVA.BackColor = System.Drawing.SystemColors.ControlLight
		Me.gbIVA.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Control
		Me.gbIVA.Controls.Add(Me.Label21)
		Me.gbIVA.Controls.Add(Me.Label19)
		Me.gbIVA.Controls.Add(Me.editTotDetraibile)
		Me.gbIVA.Controls.Add(Me.IVA)
		Me.gbIVA.Controls.Add(Me.Label16)
		Me.gbIVA.Controls.Add(Me.editTotImponibile)
		Me.gbIVA.Controls.Add(Me.editTotIndetraibile)
		Me.gbIVA.Controls.Add(Me.Label20)
		Me.gbIVA.Controls.Add(Me.Label17)
		Me.gbIVA.Controls.Add(Me.editTotImposta)
		Me.gbIVA.Controls.Add(Me.editTotale)
		Me.gbIVA.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
		Me.gbIVA.Location = New System.Drawing.Point(1, 29)
		Me.gbIVA.Name = "gbIVA"
		Me.gbIVA.Size = New System.Drawing.Size(616, 276)
		Me.gbIVA.TabIndex = 138
		Me.gbIVA.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.Color.Transparent
		Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.Location = New System.Drawing.Point(253, 15)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(120, 17)
		Me.Label21.TabIndex = 150
		Me.Label21.Text = "Totale detraibile:"
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.Color.Transparent
		Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.Location = New System.Drawing.Point(11, 38)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(104, 17)
		Me.Label19.TabIndex = 144
		Me.Label19.Text = "Totale imposta:"
		'
		'editTotDetraibile
		'
		Me.editTotDetraibile.DecimalDigits = 2
		Me.editTotDetraibile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editTotDetraibile.Location = New System.Drawing.Point(383, 12)
		Me.editTotDetraibile.Name = "editTotDetraibile"
		Me.editTotDetraibile.ReadOnly = True
		Me.editTotDetraibile.Size = New System.Drawing.Size(80, 21)
		Me.editTotDetraibile.TabIndex = 151
		Me.editTotDetraibile.Text = "0,00"
		Me.editTotDetraibile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editTotDetraibile.Value = 0R
		Me.editTotDetraibile.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Decimal]
		Me.editTotDetraibile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'IVA
		'
		Me.IVA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.IVA.DataSource = Nothing
		Me.IVA.Location = New System.Drawing.Point(0, 85)
		Me.IVA.Name = "IVA"
		Me.IVA.ReadOnly = False
		Me.IVA.Size = New System.Drawing.Size(617, 182)
		Me.IVA.TabIndex = 0
		Me.IVA.ViewsTag = Nothing
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.Location = New System.Drawing.Point(253, 38)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(120, 17)
		Me.Label16.TabIndex = 148
		Me.Label16.Text = "Totale indetraibile:"
		'
		'editTotImponibile
		'
		Me.editTotImponibile.DecimalDigits = 2
		Me.editTotImponibile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editTotImponibile.Location = New System.Drawing.Point(133, 12)
		Me.editTotImponibile.Name = "editTotImponibile"
		Me.editTotImponibile.ReadOnly = True
		Me.editTotImponibile.Size = New System.Drawing.Size(80, 21)
		Me.editTotImponibile.TabIndex = 143
		Me.editTotImponibile.Text = "0,00"
		Me.editTotImponibile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editTotImponibile.Value = 0R
		Me.editTotImponibile.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Decimal]
		Me.editTotImponibile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'editTotIndetraibile
		'
		Me.editTotIndetraibile.DecimalDigits = 2
		Me.editTotIndetraibile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editTotIndetraibile.Location = New System.Drawing.Point(383, 35)
		Me.editTotIndetraibile.Name = "editTotIndetraibile"
		Me.editTotIndetraibile.ReadOnly = True
		Me.editTotIndetraibile.Size = New System.Drawing.Size(80, 21)
		Me.editTotIndetraibile.TabIndex = 149
		Me.editTotIndetraibile.Text = "0,00"
		Me.editTotIndetraibile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editTotIndetraibile.Value = 0R
		Me.editTotIndetraibile.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Decimal]
		Me.editTotIndetraibile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.Color.Transparent
		Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.Location = New System.Drawing.Point(11, 15)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(112, 17)
		Me.Label20.TabIndex = 142
		Me.Label20.Text = "Totale Imponibile:"
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.Color.Transparent
		Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.Location = New System.Drawing.Point(11, 61)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(119, 17)
		Me.Label17.TabIndex = 146
		Me.Label17.Text = "Totale:"
		'
		'editTotImposta
		'
		Me.editTotImposta.DecimalDigits = 2
		Me.editTotImposta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editTotImposta.Location = New System.Drawing.Point(133, 35)
		Me.editTotImposta.Name = "editTotImposta"
		Me.editTotImposta.ReadOnly = True
		Me.editTotImposta.Size = New System.Drawing.Size(80, 21)
		Me.editTotImposta.TabIndex = 145
		Me.editTotImposta.Text = "0,00"
		Me.editTotImposta.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editTotImposta.Value = 0R
		Me.editTotImposta.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Decimal]
		Me.editTotImposta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'editTotale
		'
		Me.editTotale.DecimalDigits = 2
		Me.editTotale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editTotale.Location = New System.Drawing.Point(133, 57)
		Me.editTotale.Name = "editTotale"
		Me.editTotale.ReadOnly = True
		Me.editTotale.Size = New System.Drawing.Size(80, 21)
		Me.editTotale.TabIndex = 147
		Me.editTotale.Text = "0,00"
		Me.editTotale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editTotale.Value = 0R
		Me.editTotale.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Decimal]
		Me.editTotale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'gbDettagli
		'
		Me.gbDettagli.BackColor = System.Drawing.SystemColors.ControlLight
		Me.gbDettagli.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Control
		Me.gbDettagli.Controls.Add(Me.Label14)
		Me.gbDettagli.Controls.Add(Me.Label12)
		Me.gbDettagli.Controls.Add(Me.editScoAvere)
		Me.gbDettagli.Controls.Add(Me.Dettagli)
		Me.gbDettagli.Controls.Add(Me.Label15)
		Me.gbDettagli.Controls.Add(Me.editTotaleDare)
		Me.gbDettagli.Controls.Add(Me.editScoDare)
		Me.gbDettagli.Controls.Add(Me.editTotaleAvere)
		Me.gbDettagli.Controls.Add(Me.Label13)
		Me.gbDettagli.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
		Me.gbDettagli.Location = New System.Drawing.Point(1, 29)
		Me.gbDettagli.Name = "gbDettagli"
		Me.gbDettagli.Size = New System.Drawing.Size(616, 292)
		Me.gbDettagli.TabIndex = 137
		Me.gbDettagli.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(195, 26)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(131, 17)
		Me.Label14.TabIndex = 150
		Me.Label14.Text = "Scostamento avere:"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.Location = New System.Drawing.Point(11, 3)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(80, 17)
		Me.Label12.TabIndex = 144
		Me.Label12.Text = "Totale dare:"
		'
		'editScoAvere
		'
		Me.editScoAvere.DecimalDigits = 2
		Me.editScoAvere.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editScoAvere.Location = New System.Drawing.Point(331, 23)
		Me.editScoAvere.Name = "editScoAvere"
		Me.editScoAvere.ReadOnly = True
		Me.editScoAvere.Size = New System.Drawing.Size(80, 21)
		Me.editScoAvere.TabIndex = 151
		Me.editScoAvere.Text = "0,00"
		Me.editScoAvere.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editScoAvere.Value = 0R
		Me.editScoAvere.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Decimal]
		Me.editScoAvere.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'Dettagli
		'
		Me.Dettagli.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Dettagli.DataSource = Nothing
		Me.Dettagli.Location = New System.Drawing.Point(0, 48)
		Me.Dettagli.Name = "Dettagli"
		Me.Dettagli.ReadOnly = False
		Me.Dettagli.Size = New System.Drawing.Size(617, 245)
		Me.Dettagli.TabIndex = 143
		Me.Dettagli.ViewsTag = Nothing
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.Transparent
		Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(195, 3)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(119, 17)
		Me.Label15.TabIndex = 148
		Me.Label15.Text = "Scostamento dare:"
		'
		'editTotaleDare
		'
		Me.editTotaleDare.DecimalDigits = 2
		Me.editTotaleDare.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editTotaleDare.Location = New System.Drawing.Point(106, 0)
		Me.editTotaleDare.Name = "editTotaleDare"
		Me.editTotaleDare.ReadOnly = True
		Me.editTotaleDare.Size = New System.Drawing.Size(80, 21)
		Me.editTotaleDare.TabIndex = 145
		Me.editTotaleDare.Text = "0,00"
		Me.editTotaleDare.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editTotaleDare.Value = 0R
		Me.editTotaleDare.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Decimal]
		Me.editTotaleDare.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'editScoDare
		'
		Me.editScoDare.DecimalDigits = 2
		Me.editScoDare.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editScoDare.Location = New System.Drawing.Point(331, 0)
		Me.editScoDare.Name = "editScoDare"
		Me.editScoDare.ReadOnly = True
		Me.editScoDare.Size = New System.Drawing.Size(80, 21)
		Me.editScoDare.TabIndex = 149
		Me.editScoDare.Text = "0,00"
		Me.editScoDare.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editScoDare.Value = 0R
		Me.editScoDare.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Decimal]
		Me.editScoDare.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'editTotaleAvere
		'
		Me.editTotaleAvere.DecimalDigits = 2
		Me.editTotaleAvere.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editTotaleAvere.Location = New System.Drawing.Point(106, 23)
		Me.editTotaleAvere.Name = "editTotaleAvere"
		Me.editTotaleAvere.ReadOnly = True
		Me.editTotaleAvere.Size = New System.Drawing.Size(80, 21)
		Me.editTotaleAvere.TabIndex = 147
		Me.editTotaleAvere.Text = "0,00"
		Me.editTotaleAvere.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
		Me.editTotaleAvere.Value = 0R
		Me.editTotaleAvere.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Decimal]
		Me.editTotaleAvere.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.Location = New System.Drawing.Point(11, 26)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(92, 17)
		Me.Label13.TabIndex = 146
		Me.Label13.Text = "Totale avere:"
		'
		'RegistrazioneContabileDataControl
		'
		Me.Controls.Add(Me.gbBackground)
		Me.Name = "RegistrazioneContabileDataControl"
		Me.Size = New System.Drawing.Size(624, 325)
		CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gbBackground.ResumeLayout(False)
		CType(Me.gbGenerale, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gbGenerale.ResumeLayout(False)
		CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.UiGroupBox3.ResumeLayout(False)
		Me.UiGroupBox3.PerformLayout()
		CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.UiGroupBox2.ResumeLayout(False)
		Me.UiGroupBox2.PerformLayout()
		CType(Me.cboPagamento, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
		Me.UiGroupBox5.ResumeLayout(False)
		Me.UiGroupBox5.PerformLayout()
		CType(Me.cboModello, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TabRegistrazione, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabRegistrazione.ResumeLayout(False)
		Me.tabGenerale.ResumeLayout(False)
		Me.tabGenerale.PerformLayout()
		CType(Me.cboEmissione, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboContoAnagrafica, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboScadenza, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboPartita, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboCausaleIVA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboCausaleContabile, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboConto, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gbNote, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gbNote.ResumeLayout(False)
		CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
		Me.UiGroupBox4.ResumeLayout(False)
		Me.UiGroupBox4.PerformLayout()
		CType(Me.gbIVA, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gbIVA.ResumeLayout(False)
		Me.gbIVA.PerformLayout()
		CType(Me.gbDettagli, System.ComponentModel.ISupportInitialize).EndInit()
		Me.gbDettagli.ResumeLayout(False)
		Me.gbDettagli.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

End Class
End Namespace
