Namespace Forms.DataControls
Partial Class ScadenzaDataControl
    Inherits Global.Lanterex.Forms.DataControls.DataControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents TabScadenza As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents tabDettaglio As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabNote As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboTipoScadenza As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboModalitàPagamento As Lanterex.Forms.DataBoundCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboDataDocumento As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboDataScadenza As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDataPagamento As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents editPartitaNumero As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents editBanca As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editPagato As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents editPagare As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents editImporto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editBancaAnagrafica As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editPartitaAnno As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboAnagrafica As Lanterex.Forms.AnagraficaDataPanel
    Friend WithEvents editTipoDocumento As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents editNumDoc_Numero As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editNumDoc_Testo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents chkPagataManuale As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkPagata As Janus.Windows.EditControls.UICheckBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.TabScadenza = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabDettaglio = New Janus.Windows.UI.Tab.UITabPage()
        Me.editBanca = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.editPagato = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editPagare = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.editImporto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.editPartitaNumero = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.editPartitaAnno = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDataPagamento = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboDataScadenza = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.chkPagataManuale = New Janus.Windows.EditControls.UICheckBox()
        Me.chkPagata = New Janus.Windows.EditControls.UICheckBox()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.editNumDoc_Numero = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editNumDoc_Testo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTipoDocumento = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboAnagrafica = New Lanterex.Forms.AnagraficaDataPanel()
        Me.editBancaAnagrafica = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboDataDocumento = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboModalitàPagamento = New Lanterex.Forms.DataBoundCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboTipoScadenza = New Janus.Windows.EditControls.UIComboBox()
        Me.tabNote = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabScadenza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabScadenza.SuspendLayout()
        Me.tabDettaglio.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.tabNote.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(624, 304)
        Me.gbBackground.TabIndex = 5
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'TabScadenza
        '
        Me.TabScadenza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabScadenza.Location = New System.Drawing.Point(0, 0)
        Me.TabScadenza.Name = "TabScadenza"
        Me.TabScadenza.Size = New System.Drawing.Size(624, 304)
        Me.TabScadenza.TabIndex = 6
        Me.TabScadenza.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabDettaglio, Me.tabNote})
        Me.TabScadenza.TabStop = False
        Me.TabScadenza.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.OneNote2003
        '
        'tabDettaglio
        '
        Me.tabDettaglio.Controls.Add(Me.editBanca)
        Me.tabDettaglio.Controls.Add(Me.Label13)
        Me.tabDettaglio.Controls.Add(Me.UiGroupBox3)
        Me.tabDettaglio.Controls.Add(Me.UiGroupBox2)
        Me.tabDettaglio.Controls.Add(Me.UiGroupBox1)
        Me.tabDettaglio.Key = "Scadenza"
        Me.tabDettaglio.Location = New System.Drawing.Point(1, 21)
        Me.tabDettaglio.Name = "tabDettaglio"
        Me.tabDettaglio.Size = New System.Drawing.Size(622, 282)
        Me.tabDettaglio.TabStop = True
        Me.tabDettaglio.Text = "&Scadenza"
        '
        'editBanca
        '
        Me.editBanca.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBanca.Location = New System.Drawing.Point(104, 248)
        Me.editBanca.MaxLength = 100
        Me.editBanca.Name = "editBanca"
        Me.editBanca.ReadOnly = True
        Me.editBanca.Size = New System.Drawing.Size(511, 21)
        Me.editBanca.TabIndex = 150
        Me.editBanca.TabStop = False
        Me.editBanca.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editBanca.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 243)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 32)
        Me.Label13.TabIndex = 151
        Me.Label13.Text = "Banca di presentazione:"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.Label10)
        Me.UiGroupBox3.Controls.Add(Me.editPagato)
        Me.UiGroupBox3.Controls.Add(Me.Label9)
        Me.UiGroupBox3.Controls.Add(Me.editPagare)
        Me.UiGroupBox3.Controls.Add(Me.Label7)
        Me.UiGroupBox3.Controls.Add(Me.editImporto)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(367, 160)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(249, 82)
        Me.UiGroupBox3.TabIndex = 2
        Me.UiGroupBox3.Text = "Importi"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 150
        Me.Label10.Text = "Pagato:"
        '
        'editPagato
        '
        Me.editPagato.DecimalDigits = 2
        Me.editPagato.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPagato.Location = New System.Drawing.Point(104, 38)
        Me.editPagato.Name = "editPagato"
        Me.editPagato.ReadOnly = True
        Me.editPagato.Size = New System.Drawing.Size(144, 21)
        Me.editPagato.TabIndex = 1
        Me.editPagato.Text = "0,00"
        Me.editPagato.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editPagato.Value = 0R
        Me.editPagato.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.editPagato.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 148
        Me.Label9.Text = "Da pagare:"
        '
        'editPagare
        '
        Me.editPagare.DecimalDigits = 2
        Me.editPagare.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPagare.Location = New System.Drawing.Point(104, 61)
        Me.editPagare.Name = "editPagare"
        Me.editPagare.ReadOnly = True
        Me.editPagare.Size = New System.Drawing.Size(144, 21)
        Me.editPagare.TabIndex = 2
        Me.editPagare.Text = "0,00"
        Me.editPagare.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editPagare.Value = 0R
        Me.editPagare.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.editPagare.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 146
        Me.Label7.Text = "Importo:"
        '
        'editImporto
        '
        Me.editImporto.DecimalDigits = 2
        Me.editImporto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editImporto.Location = New System.Drawing.Point(104, 15)
        Me.editImporto.Name = "editImporto"
        Me.editImporto.Size = New System.Drawing.Size(144, 21)
        Me.editImporto.TabIndex = 0
        Me.editImporto.Text = "0,00"
        Me.editImporto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editImporto.Value = 0R
        Me.editImporto.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.editImporto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.Label12)
        Me.UiGroupBox2.Controls.Add(Me.editPartitaNumero)
        Me.UiGroupBox2.Controls.Add(Me.Label11)
        Me.UiGroupBox2.Controls.Add(Me.editPartitaAnno)
        Me.UiGroupBox2.Controls.Add(Me.Label6)
        Me.UiGroupBox2.Controls.Add(Me.cboDataPagamento)
        Me.UiGroupBox2.Controls.Add(Me.Label3)
        Me.UiGroupBox2.Controls.Add(Me.cboDataScadenza)
        Me.UiGroupBox2.Controls.Add(Me.chkPagataManuale)
        Me.UiGroupBox2.Controls.Add(Me.chkPagata)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox2.Location = New System.Drawing.Point(0, 160)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(360, 82)
        Me.UiGroupBox2.TabIndex = 1
        Me.UiGroupBox2.Text = "Dettagli"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(153, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 13)
        Me.Label12.TabIndex = 149
        Me.Label12.Text = "/"
        '
        'editPartitaNumero
        '
        Me.editPartitaNumero.DecimalDigits = 0
        Me.editPartitaNumero.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPartitaNumero.Location = New System.Drawing.Point(165, 61)
        Me.editPartitaNumero.Name = "editPartitaNumero"
        Me.editPartitaNumero.Size = New System.Drawing.Size(59, 21)
        Me.editPartitaNumero.TabIndex = 3
        Me.editPartitaNumero.Text = "0"
        Me.editPartitaNumero.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editPartitaNumero.Value = 0
        Me.editPartitaNumero.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.editPartitaNumero.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 147
        Me.Label11.Text = "Partita:"
        '
        'editPartitaAnno
        '
        Me.editPartitaAnno.DecimalDigits = 0
        Me.editPartitaAnno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPartitaAnno.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.None
        Me.editPartitaAnno.Location = New System.Drawing.Point(104, 61)
        Me.editPartitaAnno.Name = "editPartitaAnno"
        Me.editPartitaAnno.Size = New System.Drawing.Size(48, 21)
        Me.editPartitaAnno.TabIndex = 2
        Me.editPartitaAnno.Text = "0"
        Me.editPartitaAnno.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editPartitaAnno.Value = CType(0, Short)
        Me.editPartitaAnno.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
        Me.editPartitaAnno.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "Data pag.:"
        '
        'cboDataPagamento
        '
        Me.cboDataPagamento.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataPagamento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataPagamento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataPagamento.Location = New System.Drawing.Point(104, 38)
        Me.cboDataPagamento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Loose
        Me.cboDataPagamento.Name = "cboDataPagamento"
        Me.cboDataPagamento.Nullable = True
        Me.cboDataPagamento.NullButtonText = "Nessuna"
        Me.cboDataPagamento.ShowNullButton = True
        Me.cboDataPagamento.ShowUpDown = True
        Me.cboDataPagamento.Size = New System.Drawing.Size(120, 21)
        Me.cboDataPagamento.TabIndex = 1
        Me.cboDataPagamento.TodayButtonText = "Oggi"
        Me.cboDataPagamento.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataPagamento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "Data scadenza:"
        '
        'cboDataScadenza
        '
        Me.cboDataScadenza.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataScadenza.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataScadenza.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataScadenza.Location = New System.Drawing.Point(104, 15)
        Me.cboDataScadenza.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Loose
        Me.cboDataScadenza.Name = "cboDataScadenza"
        Me.cboDataScadenza.NullButtonText = ""
        Me.cboDataScadenza.ShowUpDown = True
        Me.cboDataScadenza.Size = New System.Drawing.Size(120, 21)
        Me.cboDataScadenza.TabIndex = 0
        Me.cboDataScadenza.TodayButtonText = "Oggi"
        Me.cboDataScadenza.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataScadenza.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'chkPagataManuale
        '
        Me.chkPagataManuale.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPagataManuale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPagataManuale.ForeColor = System.Drawing.Color.Red
        Me.chkPagataManuale.Location = New System.Drawing.Point(250, 17)
        Me.chkPagataManuale.Name = "chkPagataManuale"
        Me.chkPagataManuale.Size = New System.Drawing.Size(94, 16)
        Me.chkPagataManuale.TabIndex = 4
        Me.chkPagataManuale.Text = "Pagata"
        Me.chkPagataManuale.VisualStyle = Janus.Windows.UI.VisualStyle.Standard
        '
        'chkPagata
        '
        Me.chkPagata.AutoCheck = False
        Me.chkPagata.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPagata.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPagata.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPagata.Location = New System.Drawing.Point(250, 17)
        Me.chkPagata.Name = "chkPagata"
        Me.chkPagata.Size = New System.Drawing.Size(94, 16)
        Me.chkPagata.TabIndex = 152
        Me.chkPagata.Text = "Pagata:"
        Me.chkPagata.VisualStyle = Janus.Windows.UI.VisualStyle.Standard
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.Label15)
        Me.UiGroupBox1.Controls.Add(Me.editNumDoc_Numero)
        Me.UiGroupBox1.Controls.Add(Me.editNumDoc_Testo)
        Me.UiGroupBox1.Controls.Add(Me.editTipoDocumento)
        Me.UiGroupBox1.Controls.Add(Me.Label14)
        Me.UiGroupBox1.Controls.Add(Me.cboAnagrafica)
        Me.UiGroupBox1.Controls.Add(Me.editBancaAnagrafica)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.cboDataDocumento)
        Me.UiGroupBox1.Controls.Add(Me.Label5)
        Me.UiGroupBox1.Controls.Add(Me.cboModalitàPagamento)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.Label8)
        Me.UiGroupBox1.Controls.Add(Me.cboTipoScadenza)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 8)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(624, 152)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Generale"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(168, 87)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(12, 13)
        Me.Label15.TabIndex = 142
        Me.Label15.Text = "/"
        '
        'editNumDoc_Numero
        '
        Me.editNumDoc_Numero.DecimalDigits = 0
        Me.editNumDoc_Numero.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNumDoc_Numero.Location = New System.Drawing.Point(104, 84)
        Me.editNumDoc_Numero.Name = "editNumDoc_Numero"
        Me.editNumDoc_Numero.Size = New System.Drawing.Size(57, 21)
        Me.editNumDoc_Numero.TabIndex = 5
        Me.editNumDoc_Numero.Text = "0"
        Me.editNumDoc_Numero.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editNumDoc_Numero.Value = 0
        Me.editNumDoc_Numero.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.editNumDoc_Numero.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editNumDoc_Testo
        '
        Me.editNumDoc_Testo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNumDoc_Testo.Location = New System.Drawing.Point(184, 84)
        Me.editNumDoc_Testo.MaxLength = 40
        Me.editNumDoc_Testo.Name = "editNumDoc_Testo"
        Me.editNumDoc_Testo.Size = New System.Drawing.Size(157, 21)
        Me.editNumDoc_Testo.TabIndex = 6
        Me.editNumDoc_Testo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNumDoc_Testo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editTipoDocumento
        '
        Me.editTipoDocumento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTipoDocumento.Location = New System.Drawing.Point(104, 107)
        Me.editTipoDocumento.MaxLength = 45
        Me.editTipoDocumento.Name = "editTipoDocumento"
        Me.editTipoDocumento.ReadOnly = True
        Me.editTipoDocumento.Size = New System.Drawing.Size(237, 21)
        Me.editTipoDocumento.TabIndex = 138
        Me.editTipoDocumento.TabStop = False
        Me.editTipoDocumento.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editTipoDocumento.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 110)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 16)
        Me.Label14.TabIndex = 139
        Me.Label14.Text = "Tipo doc.:"
        '
        'cboAnagrafica
        '
        Me.cboAnagrafica.AllowEdit = True
        Me.cboAnagrafica.BackColor = System.Drawing.SystemColors.Control
        Me.cboAnagrafica.BindableValue = Nothing
        Me.cboAnagrafica.Feature = Nothing
        Me.cboAnagrafica.Location = New System.Drawing.Point(360, 15)
        Me.cboAnagrafica.Name = "cboAnagrafica"
        Me.cboAnagrafica.ReadOnly = False
        Me.cboAnagrafica.Size = New System.Drawing.Size(256, 89)
        Me.cboAnagrafica.TabIndex = 1
        '
        'editBancaAnagrafica
        '
        Me.editBancaAnagrafica.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBancaAnagrafica.Location = New System.Drawing.Point(104, 130)
        Me.editBancaAnagrafica.MaxLength = 0
        Me.editBancaAnagrafica.Multiline = True
        Me.editBancaAnagrafica.Name = "editBancaAnagrafica"
        Me.editBancaAnagrafica.ReadOnly = True
        Me.editBancaAnagrafica.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editBancaAnagrafica.Size = New System.Drawing.Size(512, 21)
        Me.editBancaAnagrafica.TabIndex = 136
        Me.editBancaAnagrafica.TabStop = False
        Me.editBancaAnagrafica.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editBancaAnagrafica.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 133)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 137
        Me.Label1.Text = "Banca:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 134
        Me.Label4.Text = "Data doc.:"
        '
        'cboDataDocumento
        '
        Me.cboDataDocumento.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataDocumento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataDocumento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataDocumento.Location = New System.Drawing.Point(104, 61)
        Me.cboDataDocumento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Loose
        Me.cboDataDocumento.Name = "cboDataDocumento"
        Me.cboDataDocumento.NullButtonText = ""
        Me.cboDataDocumento.ShowUpDown = True
        Me.cboDataDocumento.Size = New System.Drawing.Size(120, 21)
        Me.cboDataDocumento.TabIndex = 4
        Me.cboDataDocumento.TodayButtonText = "Oggi"
        Me.cboDataDocumento.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataDocumento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 135
        Me.Label5.Text = "Numero doc.:"
        '
        'cboModalitàPagamento
        '
        Me.cboModalitàPagamento.Feature = Nothing
        Me.cboModalitàPagamento.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboModalitàPagamento.Location = New System.Drawing.Point(104, 38)
        Me.cboModalitàPagamento.Name = "cboModalitàPagamento"
        Me.cboModalitàPagamento.Size = New System.Drawing.Size(237, 21)
        Me.cboModalitàPagamento.Sorted = True
        Me.cboModalitàPagamento.TabIndex = 3
        Me.cboModalitàPagamento.UpdateDataBase = True
        Me.cboModalitàPagamento.VisualStyle = Janus.Windows.UI.VisualStyle.Standard
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "Modalità pag.:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 13)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "Tipo scadenza:"
        '
        'cboTipoScadenza
        '
        Me.cboTipoScadenza.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipoScadenza.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Incasso cliente"
        UiComboBoxItem1.Value = CType(1, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Pagamento cliente"
        UiComboBoxItem2.Value = CType(2, Short)
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Incasso fornitore"
        UiComboBoxItem3.Value = CType(3, Short)
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Pagamento fornitore"
        UiComboBoxItem4.Value = CType(4, Short)
        Me.cboTipoScadenza.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4})
        Me.cboTipoScadenza.Location = New System.Drawing.Point(104, 15)
        Me.cboTipoScadenza.Name = "cboTipoScadenza"
        Me.cboTipoScadenza.Size = New System.Drawing.Size(145, 21)
        Me.cboTipoScadenza.TabIndex = 2
        Me.cboTipoScadenza.VisualStyle = Janus.Windows.UI.VisualStyle.Standard
        '
        'tabNote
        '
        Me.tabNote.Controls.Add(Me.UiGroupBox4)
        Me.tabNote.Key = "Note"
        Me.tabNote.Location = New System.Drawing.Point(1, 21)
        Me.tabNote.Name = "tabNote"
        Me.tabNote.Size = New System.Drawing.Size(622, 282)
        Me.tabNote.TabStop = True
        Me.tabNote.Text = "&Note"
        Me.tabNote.Visible = False
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.editNote)
        Me.UiGroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(622, 282)
        Me.UiGroupBox4.TabIndex = 0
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
        Me.editNote.Size = New System.Drawing.Size(622, 261)
        Me.editNote.TabIndex = 2
        Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'ScadenzaDataControl
        '
        Me.Controls.Add(Me.TabScadenza)
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "ScadenzaDataControl"
        Me.Size = New System.Drawing.Size(624, 304)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabScadenza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabScadenza.ResumeLayout(False)
        Me.tabDettaglio.ResumeLayout(False)
        Me.tabDettaglio.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.tabNote.ResumeLayout(False)
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
