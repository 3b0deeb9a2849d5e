Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChiusuraIVADataControl
    Inherits DataControl

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChiusuraIVADataControl))
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblLiquidazione = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblAcquisto = New System.Windows.Forms.Label()
        Me.editAcquisto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editVendita = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.lblVendita = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblCreditoPrecedente = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblChiusuraIVA = New System.Windows.Forms.Label()
        Me.lblCreditoFineAnno = New System.Windows.Forms.Label()
        Me.lblPeriodo = New System.Windows.Forms.Label()
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Riepiloghi = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabAcquisto = New Janus.Windows.UI.Tab.UITabPage()
        Me.splitAcquisto = New System.Windows.Forms.SplitContainer()
        Me.IVAAcquisti = New Lanterex.Forms.DataGridWithViews()
        Me.gridAcquisto = New Janus.Windows.GridEX.GridEX()
        Me.tabVendita = New Janus.Windows.UI.Tab.UITabPage()
        Me.splitVendita = New System.Windows.Forms.SplitContainer()
        Me.IVAVendite = New Lanterex.Forms.DataGridWithViews()
        Me.gridVendita = New Janus.Windows.GridEX.GridEX()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboSceltaFineAnno = New Janus.Windows.EditControls.UIComboBox()
        Me.lblSceltaFineAnno = New System.Windows.Forms.Label()
        Me.chkEseguiChiusura = New Janus.Windows.EditControls.UICheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCorreggi = New Janus.Windows.EditControls.UIButton()
        Me.btnElabora = New Janus.Windows.EditControls.UIButton()
        Me.editCredito = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editAnno = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboPeriodo = New Janus.Windows.EditControls.UIComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.Riepiloghi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Riepiloghi.SuspendLayout()
        Me.tabAcquisto.SuspendLayout()
        Me.splitAcquisto.Panel1.SuspendLayout()
        Me.splitAcquisto.Panel2.SuspendLayout()
        Me.splitAcquisto.SuspendLayout()
        CType(Me.gridAcquisto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabVendita.SuspendLayout()
        Me.splitVendita.Panel1.SuspendLayout()
        Me.splitVendita.Panel2.SuspendLayout()
        Me.splitVendita.SuspendLayout()
        CType(Me.gridVendita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.WindowsVista
        Me.gbBackground.Controls.Add(Me.UiGroupBox2)
        Me.gbBackground.Controls.Add(Me.UiGroupBox1)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(683, 436)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.WindowsVista
        Me.UiGroupBox2.Controls.Add(Me.lblLiquidazione)
        Me.UiGroupBox2.Controls.Add(Me.Label9)
        Me.UiGroupBox2.Controls.Add(Me.UiGroupBox3)
        Me.UiGroupBox2.Controls.Add(Me.Label8)
        Me.UiGroupBox2.Controls.Add(Me.lblCreditoPrecedente)
        Me.UiGroupBox2.Controls.Add(Me.Label7)
        Me.UiGroupBox2.Controls.Add(Me.Label6)
        Me.UiGroupBox2.Controls.Add(Me.Label5)
        Me.UiGroupBox2.Controls.Add(Me.lblChiusuraIVA)
        Me.UiGroupBox2.Controls.Add(Me.lblCreditoFineAnno)
        Me.UiGroupBox2.Controls.Add(Me.lblPeriodo)
        Me.UiGroupBox2.Controls.Add(Me.UiGroupBox4)
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox2.Location = New System.Drawing.Point(3, 148)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(677, 282)
        Me.UiGroupBox2.TabIndex = 32
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblLiquidazione
        '
        Me.lblLiquidazione.BackColor = System.Drawing.SystemColors.Info
        Me.lblLiquidazione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLiquidazione.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblLiquidazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLiquidazione.Location = New System.Drawing.Point(183, 36)
        Me.lblLiquidazione.Margin = New System.Windows.Forms.Padding(0)
        Me.lblLiquidazione.Name = "lblLiquidazione"
        Me.lblLiquidazione.Size = New System.Drawing.Size(115, 16)
        Me.lblLiquidazione.TabIndex = 43
        Me.lblLiquidazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 37)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 13)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Metodo di calcolo:"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.WindowsVista
        Me.UiGroupBox3.Controls.Add(Me.lblAcquisto)
        Me.UiGroupBox3.Controls.Add(Me.editAcquisto)
        Me.UiGroupBox3.Controls.Add(Me.editVendita)
        Me.UiGroupBox3.Controls.Add(Me.lblVendita)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(368, 18)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(298, 68)
        Me.UiGroupBox3.TabIndex = 33
        Me.UiGroupBox3.Text = "Credito/Debito"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblAcquisto
        '
        Me.lblAcquisto.BackColor = System.Drawing.Color.Transparent
        Me.lblAcquisto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcquisto.Location = New System.Drawing.Point(6, 18)
        Me.lblAcquisto.Name = "lblAcquisto"
        Me.lblAcquisto.Size = New System.Drawing.Size(156, 16)
        Me.lblAcquisto.TabIndex = 29
        Me.lblAcquisto.Text = "Totale imposta a credito:"
        '
        'editAcquisto
        '
        Me.editAcquisto.DecimalDigits = 2
        Me.editAcquisto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAcquisto.Location = New System.Drawing.Point(183, 17)
        Me.editAcquisto.Name = "editAcquisto"
        Me.editAcquisto.ReadOnly = True
        Me.editAcquisto.Size = New System.Drawing.Size(115, 21)
        Me.editAcquisto.TabIndex = 28
        Me.editAcquisto.Text = "0,00"
        Me.editAcquisto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editAcquisto.Value = 0%
        Me.editAcquisto.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.editAcquisto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editVendita
        '
        Me.editVendita.DecimalDigits = 2
        Me.editVendita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editVendita.Location = New System.Drawing.Point(183, 40)
        Me.editVendita.Name = "editVendita"
        Me.editVendita.ReadOnly = True
        Me.editVendita.Size = New System.Drawing.Size(115, 21)
        Me.editVendita.TabIndex = 30
        Me.editVendita.Text = "0,00"
        Me.editVendita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editVendita.Value = 0%
        Me.editVendita.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.editVendita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'lblVendita
        '
        Me.lblVendita.BackColor = System.Drawing.Color.Transparent
        Me.lblVendita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendita.Location = New System.Drawing.Point(6, 41)
        Me.lblVendita.Name = "lblVendita"
        Me.lblVendita.Size = New System.Drawing.Size(156, 16)
        Me.lblVendita.TabIndex = 31
        Me.lblVendita.Text = "Totale imposta a debito:"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 16)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Chiusura iva:"
        '
        'lblCreditoPrecedente
        '
        Me.lblCreditoPrecedente.BackColor = System.Drawing.SystemColors.Info
        Me.lblCreditoPrecedente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCreditoPrecedente.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblCreditoPrecedente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditoPrecedente.Location = New System.Drawing.Point(183, 93)
        Me.lblCreditoPrecedente.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCreditoPrecedente.Name = "lblCreditoPrecedente"
        Me.lblCreditoPrecedente.Size = New System.Drawing.Size(115, 16)
        Me.lblCreditoPrecedente.TabIndex = 37
        Me.lblCreditoPrecedente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(167, 16)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Scelta credito di fine anno:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(169, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Credito periodo precedente:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 16)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Periodo:"
        '
        'lblChiusuraIVA
        '
        Me.lblChiusuraIVA.BackColor = System.Drawing.SystemColors.Info
        Me.lblChiusuraIVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChiusuraIVA.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblChiusuraIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChiusuraIVA.Location = New System.Drawing.Point(183, 55)
        Me.lblChiusuraIVA.Name = "lblChiusuraIVA"
        Me.lblChiusuraIVA.Size = New System.Drawing.Size(115, 16)
        Me.lblChiusuraIVA.TabIndex = 38
        '
        'lblCreditoFineAnno
        '
        Me.lblCreditoFineAnno.BackColor = System.Drawing.SystemColors.Info
        Me.lblCreditoFineAnno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCreditoFineAnno.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblCreditoFineAnno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditoFineAnno.Location = New System.Drawing.Point(183, 74)
        Me.lblCreditoFineAnno.Name = "lblCreditoFineAnno"
        Me.lblCreditoFineAnno.Size = New System.Drawing.Size(115, 16)
        Me.lblCreditoFineAnno.TabIndex = 36
        '
        'lblPeriodo
        '
        Me.lblPeriodo.BackColor = System.Drawing.SystemColors.Info
        Me.lblPeriodo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblPeriodo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodo.Location = New System.Drawing.Point(183, 17)
        Me.lblPeriodo.Name = "lblPeriodo"
        Me.lblPeriodo.Size = New System.Drawing.Size(115, 16)
        Me.lblPeriodo.TabIndex = 35
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox4.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.WindowsVista
        Me.UiGroupBox4.Controls.Add(Me.Riepiloghi)
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox4.Location = New System.Drawing.Point(-3, 121)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(683, 161)
        Me.UiGroupBox4.TabIndex = 34
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Riepiloghi
        '
        Me.Riepiloghi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Riepiloghi.Location = New System.Drawing.Point(0, 0)
        Me.Riepiloghi.Name = "Riepiloghi"
        Me.Riepiloghi.Size = New System.Drawing.Size(683, 161)
        Me.Riepiloghi.TabIndex = 0
        Me.Riepiloghi.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabAcquisto, Me.tabVendita})
        Me.Riepiloghi.TabStop = False
        Me.Riepiloghi.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabAcquisto
        '
        Me.tabAcquisto.Controls.Add(Me.splitAcquisto)
        Me.tabAcquisto.Key = "tabAcquisto"
        Me.tabAcquisto.Location = New System.Drawing.Point(1, 21)
        Me.tabAcquisto.Name = "tabAcquisto"
        Me.tabAcquisto.Size = New System.Drawing.Size(681, 139)
        Me.tabAcquisto.TabStop = True
        Me.tabAcquisto.Text = "&Acquisto"
        '
        'splitAcquisto
        '
        Me.splitAcquisto.BackColor = System.Drawing.Color.Transparent
        Me.splitAcquisto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitAcquisto.Location = New System.Drawing.Point(0, 0)
        Me.splitAcquisto.Name = "splitAcquisto"
        Me.splitAcquisto.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitAcquisto.Panel1
        '
        Me.splitAcquisto.Panel1.Controls.Add(Me.IVAAcquisti)
        '
        'splitAcquisto.Panel2
        '
        Me.splitAcquisto.Panel2.Controls.Add(Me.gridAcquisto)
        Me.splitAcquisto.Panel2.Padding = New System.Windows.Forms.Padding(4, 0, 22, 0)
        Me.splitAcquisto.Size = New System.Drawing.Size(681, 139)
        Me.splitAcquisto.SplitterDistance = 69
        Me.splitAcquisto.TabIndex = 1
        '
        'IVAAcquisti
        '
        Me.IVAAcquisti.DataSource = Nothing
        Me.IVAAcquisti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IVAAcquisti.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.IVAAcquisti.Location = New System.Drawing.Point(0, 0)
        Me.IVAAcquisti.Name = "IVAAcquisti"
        Me.IVAAcquisti.ReadOnly = False
        Me.IVAAcquisti.Size = New System.Drawing.Size(681, 69)
        Me.IVAAcquisti.TabIndex = 0
        Me.IVAAcquisti.ViewsTag = Nothing
        '
        'gridAcquisto
        '
        Me.gridAcquisto.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gridAcquisto.AllowInsert = False
        Me.gridAcquisto.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gridAcquisto.AlternatingColors = True
        Me.gridAcquisto.BuiltInTextsData = resources.GetString("gridAcquisto.BuiltInTextsData")
        Me.gridAcquisto.ColumnAutoSizeMode = Janus.Windows.GridEX.ColumnAutoSizeMode.DataBoundWidths
        Me.gridAcquisto.DataMember = Nothing
        Me.gridAcquisto.DefaultSearchField = Nothing
        Me.gridAcquisto.DelayEditionOnClick = True
        Me.gridAcquisto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridAcquisto.EmptyRows = True
        Me.gridAcquisto.ExportFile = "Export.xls"
        Me.gridAcquisto.GroupByBoxVisible = False
        Me.gridAcquisto.GroupRowVisualStyle = Janus.Windows.GridEX.GroupRowVisualStyle.Borderless
        Me.gridAcquisto.GroupTotalRowFormatStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridAcquisto.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
        Me.gridAcquisto.Location = New System.Drawing.Point(4, 0)
        Me.gridAcquisto.Name = "gridAcquisto"
        Me.gridAcquisto.ReadOnly = True
        Me.gridAcquisto.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gridAcquisto.SelectionMode = Janus.Windows.GridEX.SelectionMode.RowSelection
        Me.gridAcquisto.Size = New System.Drawing.Size(655, 66)
        Me.gridAcquisto.TabIndex = 0
        Me.gridAcquisto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Me.gridAcquisto.WatermarkImage.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabVendita
        '
        Me.tabVendita.Controls.Add(Me.splitVendita)
        Me.tabVendita.Key = "tabVendita"
        Me.tabVendita.Location = New System.Drawing.Point(1, 21)
        Me.tabVendita.Name = "tabVendita"
        Me.tabVendita.Size = New System.Drawing.Size(681, 139)
        Me.tabVendita.TabStop = True
        Me.tabVendita.Text = "&Vendita"
        '
        'splitVendita
        '
        Me.splitVendita.BackColor = System.Drawing.Color.Transparent
        Me.splitVendita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitVendita.Location = New System.Drawing.Point(0, 0)
        Me.splitVendita.Name = "splitVendita"
        Me.splitVendita.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitVendita.Panel1
        '
        Me.splitVendita.Panel1.Controls.Add(Me.IVAVendite)
        '
        'splitVendita.Panel2
        '
        Me.splitVendita.Panel2.Controls.Add(Me.gridVendita)
        Me.splitVendita.Panel2.Padding = New System.Windows.Forms.Padding(4, 0, 22, 0)
        Me.splitVendita.Size = New System.Drawing.Size(681, 139)
        Me.splitVendita.SplitterDistance = 69
        Me.splitVendita.TabIndex = 1
        '
        'IVAVendite
        '
        Me.IVAVendite.DataSource = Nothing
        Me.IVAVendite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IVAVendite.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.IVAVendite.Location = New System.Drawing.Point(0, 0)
        Me.IVAVendite.Name = "IVAVendite"
        Me.IVAVendite.ReadOnly = False
        Me.IVAVendite.Size = New System.Drawing.Size(681, 69)
        Me.IVAVendite.TabIndex = 0
        Me.IVAVendite.ViewsTag = Nothing
        '
        'gridVendita
        '
        Me.gridVendita.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.gridVendita.AllowInsert = False
        Me.gridVendita.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gridVendita.AlternatingColors = True
        Me.gridVendita.BuiltInTextsData = resources.GetString("gridVendita.BuiltInTextsData")
        Me.gridVendita.ColumnAutoSizeMode = Janus.Windows.GridEX.ColumnAutoSizeMode.DataBoundWidths
        Me.gridVendita.DataMember = Nothing
        Me.gridVendita.DefaultSearchField = Nothing
        Me.gridVendita.DelayEditionOnClick = True
        Me.gridVendita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridVendita.EmptyRows = True
        Me.gridVendita.ExportFile = "Export.xls"
        Me.gridVendita.GroupByBoxVisible = False
        Me.gridVendita.GroupRowVisualStyle = Janus.Windows.GridEX.GroupRowVisualStyle.Borderless
        Me.gridVendita.GroupTotalRowFormatStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridVendita.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
        Me.gridVendita.Location = New System.Drawing.Point(4, 0)
        Me.gridVendita.Name = "gridVendita"
        Me.gridVendita.ReadOnly = True
        Me.gridVendita.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gridVendita.SelectionMode = Janus.Windows.GridEX.SelectionMode.RowSelection
        Me.gridVendita.Size = New System.Drawing.Size(655, 66)
        Me.gridVendita.TabIndex = 1
        Me.gridVendita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Me.gridVendita.WatermarkImage.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.WindowsVista
        Me.UiGroupBox1.Controls.Add(Me.cboSceltaFineAnno)
        Me.UiGroupBox1.Controls.Add(Me.lblSceltaFineAnno)
        Me.UiGroupBox1.Controls.Add(Me.chkEseguiChiusura)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.btnCorreggi)
        Me.UiGroupBox1.Controls.Add(Me.btnElabora)
        Me.UiGroupBox1.Controls.Add(Me.editCredito)
        Me.UiGroupBox1.Controls.Add(Me.editAnno)
        Me.UiGroupBox1.Controls.Add(Me.Label3)
        Me.UiGroupBox1.Controls.Add(Me.cboPeriodo)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(3, 0)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(677, 142)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Impostazioni"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboSceltaFineAnno
        '
        Me.cboSceltaFineAnno.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboSceltaFineAnno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "Riporta su nuovo esercizio"
        UiComboBoxItem9.Value = CType(1, Short)
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "Richiesto rimborso"
        UiComboBoxItem10.Value = CType(2, Short)
        Me.cboSceltaFineAnno.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem9, UiComboBoxItem10})
        Me.cboSceltaFineAnno.Location = New System.Drawing.Point(480, 15)
        Me.cboSceltaFineAnno.Name = "cboSceltaFineAnno"
        Me.cboSceltaFineAnno.Size = New System.Drawing.Size(186, 21)
        Me.cboSceltaFineAnno.TabIndex = 2
        Me.cboSceltaFineAnno.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblSceltaFineAnno
        '
        Me.lblSceltaFineAnno.BackColor = System.Drawing.Color.Transparent
        Me.lblSceltaFineAnno.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblSceltaFineAnno.Location = New System.Drawing.Point(317, 18)
        Me.lblSceltaFineAnno.Name = "lblSceltaFineAnno"
        Me.lblSceltaFineAnno.Size = New System.Drawing.Size(148, 16)
        Me.lblSceltaFineAnno.TabIndex = 29
        Me.lblSceltaFineAnno.Text = "Scelta credito fine anno:"
        '
        'chkEseguiChiusura
        '
        Me.chkEseguiChiusura.BackColor = System.Drawing.Color.Transparent
        Me.chkEseguiChiusura.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.chkEseguiChiusura.Location = New System.Drawing.Point(11, 113)
        Me.chkEseguiChiusura.Name = "chkEseguiChiusura"
        Me.chkEseguiChiusura.Size = New System.Drawing.Size(180, 29)
        Me.chkEseguiChiusura.TabIndex = 6
        Me.chkEseguiChiusura.Text = "Esegui chiusura IVA per questo periodo"
        Me.chkEseguiChiusura.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 30)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Credito periodo precedente:"
        '
        'btnCorreggi
        '
        Me.btnCorreggi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCorreggi.Location = New System.Drawing.Point(226, 73)
        Me.btnCorreggi.Name = "btnCorreggi"
        Me.btnCorreggi.Size = New System.Drawing.Size(61, 21)
        Me.btnCorreggi.TabIndex = 5
        Me.btnCorreggi.Text = "Correggi"
        Me.btnCorreggi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnElabora
        '
        Me.btnElabora.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElabora.Location = New System.Drawing.Point(197, 118)
        Me.btnElabora.Name = "btnElabora"
        Me.btnElabora.Size = New System.Drawing.Size(90, 21)
        Me.btnElabora.TabIndex = 7
        Me.btnElabora.Text = "&Elabora"
        Me.btnElabora.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'editCredito
        '
        Me.editCredito.DecimalDigits = 2
        Me.editCredito.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCredito.Location = New System.Drawing.Point(140, 73)
        Me.editCredito.Name = "editCredito"
        Me.editCredito.Size = New System.Drawing.Size(80, 21)
        Me.editCredito.TabIndex = 4
        Me.editCredito.Text = "0,00"
        Me.editCredito.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editCredito.Value = 0%
        Me.editCredito.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.editCredito.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editAnno
        '
        Me.editAnno.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editAnno.Location = New System.Drawing.Point(140, 38)
        Me.editAnno.MaxLength = 4
        Me.editAnno.Name = "editAnno"
        Me.editAnno.Size = New System.Drawing.Size(41, 21)
        Me.editAnno.TabIndex = 3
        Me.editAnno.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAnno.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(8, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 16)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Anno:"
        '
        'cboPeriodo
        '
        Me.cboPeriodo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboPeriodo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPeriodo.Location = New System.Drawing.Point(140, 15)
        Me.cboPeriodo.Name = "cboPeriodo"
        Me.cboPeriodo.Size = New System.Drawing.Size(147, 21)
        Me.cboPeriodo.TabIndex = 1
        Me.cboPeriodo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 16)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Periodo:"
        '
        'ChiusuraIVADataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "ChiusuraIVADataControl"
        Me.Size = New System.Drawing.Size(683, 436)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        CType(Me.Riepiloghi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Riepiloghi.ResumeLayout(False)
        Me.tabAcquisto.ResumeLayout(False)
        Me.splitAcquisto.Panel1.ResumeLayout(False)
        Me.splitAcquisto.Panel2.ResumeLayout(False)
        Me.splitAcquisto.ResumeLayout(False)
        CType(Me.gridAcquisto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabVendita.ResumeLayout(False)
        Me.splitVendita.Panel1.ResumeLayout(False)
        Me.splitVendita.Panel2.ResumeLayout(False)
        Me.splitVendita.ResumeLayout(False)
        CType(Me.gridVendita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnElabora As Janus.Windows.EditControls.UIButton
    Friend WithEvents cboPeriodo As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents editAnno As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents chkEseguiChiusura As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCorreggi As Janus.Windows.EditControls.UIButton
    Friend WithEvents editCredito As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboSceltaFineAnno As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblSceltaFineAnno As System.Windows.Forms.Label
    Friend WithEvents IVAVendite As DataGridWithViews
    Friend WithEvents IVAAcquisti As DataGridWithViews
    Friend WithEvents Riepiloghi As TabControlWithAutoFocus
    Friend WithEvents tabAcquisto As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabVendita As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lblVendita As System.Windows.Forms.Label
    Friend WithEvents editVendita As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblAcquisto As System.Windows.Forms.Label
    Friend WithEvents editAcquisto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblChiusuraIVA As System.Windows.Forms.Label
    Friend WithEvents lblCreditoPrecedente As System.Windows.Forms.Label
    Friend WithEvents lblCreditoFineAnno As System.Windows.Forms.Label
    Friend WithEvents lblPeriodo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblLiquidazione As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents splitAcquisto As SplitContainer
    Friend WithEvents gridAcquisto As Janus.Windows.GridEX.GridEX
    Friend WithEvents splitVendita As System.Windows.Forms.SplitContainer
    Friend WithEvents gridVendita As Janus.Windows.GridEX.GridEX
End Class
End Namespace
