Namespace Forms.DataControls
Partial Class PrimaNotaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'This method is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim cboTipoItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim cboTipoItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim cboTipoItem21 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim cboTipoItem22 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim cboTipoItem23 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim cboTipoItem24 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim cboSoggetto_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrimaNotaDataControl))
    Me.editImportoUscita = New Janus.Windows.GridEX.EditControls.NumericEditBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.cboData = New Janus.Windows.CalendarCombo.CalendarCombo()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.editImportoEntrata = New Janus.Windows.GridEX.EditControls.NumericEditBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.gbDocumento = New Janus.Windows.EditControls.UIGroupBox()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Label15 = New System.Windows.Forms.Label()
    Me.cboDataDocumento = New Janus.Windows.CalendarCombo.CalendarCombo()
    Me.editNumero = New Janus.Windows.GridEX.EditControls.NumericEditBox()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.editNumeroTesto = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.btnScadenza = New Janus.Windows.EditControls.UIButton()
    Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
    Me.cboModalita = New Janus.Windows.EditControls.UIComboBox()
    Me.cboRisorsa = New Janus.Windows.EditControls.UIComboBox()
    Me.cboTipo = New Janus.Windows.EditControls.UIComboBox()
    Me.editDocumentoId = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.editScadenzaId = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.cboSoggetto = New Lanterex.Forms.AnagraficaMultiColumnCombo()
    Me.editRifPagamento = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
    CType(Me.gbDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gbDocumento.SuspendLayout()
    CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gbBackground.SuspendLayout()
    CType(Me.cboSoggetto, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'editImportoUscita
    '
    Me.editImportoUscita.DecimalDigits = 2
    Me.editImportoUscita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editImportoUscita.ForeColor = System.Drawing.Color.Red
    Me.editImportoUscita.Location = New System.Drawing.Point(84, 180)
    Me.editImportoUscita.Name = "editImportoUscita"
    Me.editImportoUscita.Size = New System.Drawing.Size(88, 21)
    Me.editImportoUscita.TabIndex = 7
    Me.editImportoUscita.Text = "0,00"
    Me.editImportoUscita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
    Me.editImportoUscita.Value = 0.0R
    Me.editImportoUscita.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
    Me.editImportoUscita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.Location = New System.Drawing.Point(13, 113)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(38, 13)
    Me.Label3.TabIndex = 136
    Me.Label3.Text = "Note:"
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.BackColor = System.Drawing.Color.Transparent
    Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.Location = New System.Drawing.Point(13, 65)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(54, 13)
    Me.Label11.TabIndex = 137
    Me.Label11.Text = "Risorsa:"
    '
    'cboData
    '
    Me.cboData.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
    Me.cboData.DropDownCalendar.Visible = False
    Me.cboData.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    Me.cboData.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboData.Location = New System.Drawing.Point(84, 36)
    Me.cboData.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Minimum
    Me.cboData.Name = "cboData"
    Me.cboData.NullButtonText = "Nessuna"
    Me.cboData.ShowUpDown = True
    Me.cboData.Size = New System.Drawing.Size(112, 21)
    Me.cboData.TabIndex = 1
    Me.cboData.TodayButtonText = "Oggi"
    Me.cboData.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
    Me.cboData.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.BackColor = System.Drawing.Color.Transparent
    Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(13, 41)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(39, 13)
    Me.Label6.TabIndex = 141
    Me.Label6.Text = "Data:"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(13, 185)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(58, 13)
    Me.Label5.TabIndex = 142
    Me.Label5.Text = "Importo:"
    '
    'editImportoEntrata
    '
    Me.editImportoEntrata.DecimalDigits = 2
    Me.editImportoEntrata.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editImportoEntrata.Location = New System.Drawing.Point(84, 180)
    Me.editImportoEntrata.Name = "editImportoEntrata"
    Me.editImportoEntrata.Size = New System.Drawing.Size(88, 21)
    Me.editImportoEntrata.TabIndex = 7
    Me.editImportoEntrata.Text = "0,00"
    Me.editImportoEntrata.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
    Me.editImportoEntrata.Value = 0.0R
    Me.editImportoEntrata.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
    Me.editImportoEntrata.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(13, 89)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(63, 13)
    Me.Label1.TabIndex = 144
    Me.Label1.Text = "Soggetto:"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Location = New System.Drawing.Point(13, 137)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(59, 13)
    Me.Label2.TabIndex = 146
    Me.Label2.Text = "Rif. pag.:"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.BackColor = System.Drawing.Color.Transparent
    Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(13, 17)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(36, 13)
    Me.Label4.TabIndex = 148
    Me.Label4.Text = "Tipo:"
    '
    'gbDocumento
    '
    Me.gbDocumento.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
    Me.gbDocumento.Controls.Add(Me.Label7)
    Me.gbDocumento.Controls.Add(Me.Label15)
    Me.gbDocumento.Controls.Add(Me.cboDataDocumento)
    Me.gbDocumento.Controls.Add(Me.editNumero)
    Me.gbDocumento.Controls.Add(Me.Label8)
    Me.gbDocumento.Controls.Add(Me.editNumeroTesto)
    Me.gbDocumento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.gbDocumento.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
    Me.gbDocumento.Location = New System.Drawing.Point(-1, 205)
    Me.gbDocumento.Name = "gbDocumento"
    Me.gbDocumento.Size = New System.Drawing.Size(463, 74)
    Me.gbDocumento.TabIndex = 155
    Me.gbDocumento.Text = "Documento di riferimento"
    Me.gbDocumento.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.BackColor = System.Drawing.Color.Transparent
    Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.Location = New System.Drawing.Point(17, 48)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(39, 13)
    Me.Label7.TabIndex = 152
    Me.Label7.Text = "Data:"
    '
    'Label15
    '
    Me.Label15.AutoSize = True
    Me.Label15.BackColor = System.Drawing.Color.Transparent
    Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label15.Location = New System.Drawing.Point(172, 22)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(12, 13)
    Me.Label15.TabIndex = 154
    Me.Label15.Text = "/"
    '
    'cboDataDocumento
    '
    Me.cboDataDocumento.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
    Me.cboDataDocumento.DropDownCalendar.Visible = False
    Me.cboDataDocumento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    Me.cboDataDocumento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboDataDocumento.IsNullDate = True
    Me.cboDataDocumento.Location = New System.Drawing.Point(113, 43)
    Me.cboDataDocumento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Minimum
    Me.cboDataDocumento.Name = "cboDataDocumento"
    Me.cboDataDocumento.NullButtonText = ""
    Me.cboDataDocumento.ShowUpDown = True
    Me.cboDataDocumento.Size = New System.Drawing.Size(120, 21)
    Me.cboDataDocumento.TabIndex = 2
    Me.cboDataDocumento.TodayButtonText = "Oggi"
    Me.cboDataDocumento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    '
    'editNumero
    '
    Me.editNumero.DecimalDigits = 0
    Me.editNumero.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editNumero.Location = New System.Drawing.Point(113, 19)
    Me.editNumero.Name = "editNumero"
    Me.editNumero.Size = New System.Drawing.Size(57, 21)
    Me.editNumero.TabIndex = 0
    Me.editNumero.Text = "0"
    Me.editNumero.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
    Me.editNumero.Value = 0
    Me.editNumero.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
    Me.editNumero.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.BackColor = System.Drawing.Color.Transparent
    Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(17, 22)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(57, 13)
    Me.Label8.TabIndex = 153
    Me.Label8.Text = "Numero:"
    '
    'editNumeroTesto
    '
    Me.editNumeroTesto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editNumeroTesto.Location = New System.Drawing.Point(187, 19)
    Me.editNumeroTesto.MaxLength = 40
    Me.editNumeroTesto.Name = "editNumeroTesto"
    Me.editNumeroTesto.Size = New System.Drawing.Size(256, 21)
    Me.editNumeroTesto.TabIndex = 1
    Me.editNumeroTesto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editNumeroTesto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.BackColor = System.Drawing.Color.Transparent
    Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.Location = New System.Drawing.Point(13, 161)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(59, 13)
    Me.Label9.TabIndex = 157
    Me.Label9.Text = "Modalità:"
    '
    'btnScadenza
    '
    Me.btnScadenza.Enabled = False
    Me.btnScadenza.Location = New System.Drawing.Point(371, 84)
    Me.btnScadenza.Name = "btnScadenza"
    Me.btnScadenza.Size = New System.Drawing.Size(71, 21)
    Me.btnScadenza.TabIndex = 4
    Me.btnScadenza.TabStop = False
    Me.btnScadenza.Text = "&Scadenza"
    Me.btnScadenza.ToolTipText = "Importa scadenza del soggetto selezionato"
    Me.btnScadenza.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
    '
    'gbBackground
    '
    Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
    Me.gbBackground.Controls.Add(Me.cboModalita)
    Me.gbBackground.Controls.Add(Me.cboRisorsa)
    Me.gbBackground.Controls.Add(Me.cboTipo)
    Me.gbBackground.Controls.Add(Me.editDocumentoId)
    Me.gbBackground.Controls.Add(Me.editScadenzaId)
    Me.gbBackground.Controls.Add(Me.btnScadenza)
    Me.gbBackground.Controls.Add(Me.Label9)
    Me.gbBackground.Controls.Add(Me.cboSoggetto)
    Me.gbBackground.Controls.Add(Me.gbDocumento)
    Me.gbBackground.Controls.Add(Me.Label4)
    Me.gbBackground.Controls.Add(Me.editRifPagamento)
    Me.gbBackground.Controls.Add(Me.Label2)
    Me.gbBackground.Controls.Add(Me.Label1)
    Me.gbBackground.Controls.Add(Me.editImportoEntrata)
    Me.gbBackground.Controls.Add(Me.Label5)
    Me.gbBackground.Controls.Add(Me.Label6)
    Me.gbBackground.Controls.Add(Me.cboData)
    Me.gbBackground.Controls.Add(Me.Label11)
    Me.gbBackground.Controls.Add(Me.editNote)
    Me.gbBackground.Controls.Add(Me.Label3)
    Me.gbBackground.Controls.Add(Me.editImportoUscita)
    Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
    Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
    Me.gbBackground.Location = New System.Drawing.Point(0, 0)
    Me.gbBackground.Name = "gbBackground"
    Me.gbBackground.Size = New System.Drawing.Size(462, 290)
    Me.gbBackground.TabIndex = 0
    Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cboModalita
    '
    Me.cboModalita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboModalita.Location = New System.Drawing.Point(84, 156)
    Me.cboModalita.Name = "cboModalita"
    Me.cboModalita.Size = New System.Drawing.Size(185, 21)
    Me.cboModalita.Sorted = True
    Me.cboModalita.TabIndex = 6
    Me.cboModalita.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
    '
    'cboRisorsa
    '
    Me.cboRisorsa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboRisorsa.Location = New System.Drawing.Point(84, 60)
    Me.cboRisorsa.Name = "cboRisorsa"
    Me.cboRisorsa.Size = New System.Drawing.Size(282, 21)
    Me.cboRisorsa.Sorted = True
    Me.cboRisorsa.TabIndex = 2
    Me.cboRisorsa.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
    '
    'cboTipo
    '
    Me.cboTipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    cboTipoItem19.FormatStyle.Alpha = 0
    cboTipoItem19.IsSeparator = False
    cboTipoItem19.Text = "Entrata"
    cboTipoItem19.Value = CType(1, Short)
    cboTipoItem20.FormatStyle.Alpha = 0
    cboTipoItem20.IsSeparator = False
    cboTipoItem20.Text = "Giroconto in entrata"
    cboTipoItem20.Value = CType(3, Short)
    cboTipoItem21.FormatStyle.Alpha = 0
    cboTipoItem21.IsSeparator = False
    cboTipoItem21.Text = "Giroconto in uscita"
    cboTipoItem21.Value = CType(4, Short)
    cboTipoItem22.FormatStyle.Alpha = 0
    cboTipoItem22.IsSeparator = False
    cboTipoItem22.Text = "Saldo iniziale negativo"
    cboTipoItem22.Value = CType(6, Short)
    cboTipoItem23.FormatStyle.Alpha = 0
    cboTipoItem23.IsSeparator = False
    cboTipoItem23.Text = "Saldo iniziale positivo"
    cboTipoItem23.Value = CType(5, Short)
    cboTipoItem24.FormatStyle.Alpha = 0
    cboTipoItem24.IsSeparator = False
    cboTipoItem24.Text = "Uscita"
    cboTipoItem24.Value = CType(2, Short)
    Me.cboTipo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cboTipoItem19, cboTipoItem20, cboTipoItem21, cboTipoItem22, cboTipoItem23, cboTipoItem24})
    Me.cboTipo.Location = New System.Drawing.Point(84, 12)
    Me.cboTipo.Name = "cboTipo"
    Me.cboTipo.Size = New System.Drawing.Size(112, 21)
    Me.cboTipo.Sorted = True
    Me.cboTipo.TabIndex = 0
    Me.cboTipo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
    '
    'editDocumentoId
    '
    Me.editDocumentoId.Location = New System.Drawing.Point(286, 17)
    Me.editDocumentoId.Name = "editDocumentoId"
    Me.editDocumentoId.Size = New System.Drawing.Size(40, 21)
    Me.editDocumentoId.TabIndex = 159
    '
    'editScadenzaId
    '
    Me.editScadenzaId.Location = New System.Drawing.Point(229, 17)
    Me.editScadenzaId.Name = "editScadenzaId"
    Me.editScadenzaId.Size = New System.Drawing.Size(40, 21)
    Me.editScadenzaId.TabIndex = 158
    '
    'cboSoggetto
    '
    cboSoggetto_DesignTimeLayout.LayoutString = resources.GetString("cboSoggetto_DesignTimeLayout.LayoutString")
    Me.cboSoggetto.DesignTimeLayout = cboSoggetto_DesignTimeLayout
    Me.cboSoggetto.Feature = Nothing
    Me.cboSoggetto.GridEX = Nothing
    Me.cboSoggetto.Location = New System.Drawing.Point(84, 84)
    Me.cboSoggetto.Name = "cboSoggetto"
    Me.cboSoggetto.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
    Me.cboSoggetto.ProcessUpDownArrowKeys = True
    Me.cboSoggetto.SelectedIndex = -1
    Me.cboSoggetto.SelectedItem = Nothing
    Me.cboSoggetto.ShouldUpdateDataBase = True
    Me.cboSoggetto.ShowBorders = True
    Me.cboSoggetto.ShowEditButton = True
    Me.cboSoggetto.Size = New System.Drawing.Size(282, 21)
    Me.cboSoggetto.TabIndex = 3
    Me.cboSoggetto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    '
    'editRifPagamento
    '
    Me.editRifPagamento.Location = New System.Drawing.Point(84, 132)
    Me.editRifPagamento.Name = "editRifPagamento"
    Me.editRifPagamento.Size = New System.Drawing.Size(358, 21)
    Me.editRifPagamento.TabIndex = 5
    Me.editRifPagamento.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editRifPagamento.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    '
    'editNote
    '
    Me.editNote.Location = New System.Drawing.Point(84, 108)
    Me.editNote.Name = "editNote"
    Me.editNote.Size = New System.Drawing.Size(358, 21)
    Me.editNote.TabIndex = 4
    Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
    '
    'PrimaNotaDataControl
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.gbBackground)
    Me.Name = "PrimaNotaDataControl"
    Me.Size = New System.Drawing.Size(462, 290)
    CType(Me.gbDocumento, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbDocumento.ResumeLayout(False)
    Me.gbDocumento.PerformLayout()
    CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbBackground.ResumeLayout(False)
    Me.gbBackground.PerformLayout()
    CType(Me.cboSoggetto, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

    Friend WithEvents editImportoUscita As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboData As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents editImportoEntrata As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents gbDocumento As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboDataDocumento As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents editNumero As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents editNumeroTesto As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnScadenza As Janus.Windows.EditControls.UIButton
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboSoggetto As AnagraficaMultiColumnCombo
    Friend WithEvents editRifPagamento As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editDocumentoId As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editScadenzaId As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents cboTipo As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboRisorsa As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboModalita As Janus.Windows.EditControls.UIComboBox
End Class
End Namespace
