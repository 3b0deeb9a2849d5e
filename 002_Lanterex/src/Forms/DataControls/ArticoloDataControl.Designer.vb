Namespace Forms.DataControls
    Partial Class ArticoloDataControl
        Inherits Lanterex.Forms.DataControls.DataControl

        'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
            Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
            Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
            Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
            Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
            Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
            Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
            Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
            Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArticoloDataControl))
            Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
            Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
            Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox
            Me.UiPanelManager = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
            Me.tabArticoli = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
            Me.TabGenerale = New Janus.Windows.UI.Tab.UITabPage
            Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox
            Me.chkInternet = New Janus.Windows.EditControls.UICheckBox
            Me.chkComposto = New Janus.Windows.EditControls.UICheckBox
            Me.chkAttivo = New Janus.Windows.EditControls.UICheckBox
            Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
            Me.chkUMIntera = New Janus.Windows.EditControls.UICheckBox
            Me.Label23 = New System.Windows.Forms.Label
            Me.editUMInventario = New Janus.Windows.GridEX.EditControls.EditBox
            Me.Label20 = New System.Windows.Forms.Label
            Me.Label21 = New System.Windows.Forms.Label
            Me.editUMMovimenti = New Janus.Windows.GridEX.EditControls.EditBox
            Me.editUMFattore = New Janus.Windows.GridEX.EditControls.NumericEditBox
            Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
            Me.editCostoUltimo = New Janus.Windows.GridEX.EditControls.NumericEditBox
            Me.Label19 = New System.Windows.Forms.Label
            Me.editCostoMedio = New Janus.Windows.GridEX.EditControls.NumericEditBox
            Me.Label22 = New System.Windows.Forms.Label
            Me.gbGiacenza = New Janus.Windows.EditControls.UIGroupBox
            Me.editGiacenza = New Janus.Windows.GridEX.EditControls.NumericEditBox
            Me.Label17 = New System.Windows.Forms.Label
            Me.editDisponibili = New Janus.Windows.GridEX.EditControls.NumericEditBox
            Me.Label10 = New System.Windows.Forms.Label
            Me.gbPrincipale = New Janus.Windows.EditControls.UIGroupBox
            Me.cboTaglia = New Lanterex.Forms.DataBoundCombo
            Me.Label16 = New System.Windows.Forms.Label
            Me.cboReparto = New Lanterex.Forms.DataBoundCombo
            Me.Label14 = New System.Windows.Forms.Label
            Me.cboCausaleIVA = New Lanterex.Forms.DataBoundCombo
            Me.Label15 = New System.Windows.Forms.Label
            Me.cboProduttore = New Lanterex.Forms.DataBoundCombo
            Me.Label8 = New System.Windows.Forms.Label
            Me.cboMarca = New Lanterex.Forms.DataBoundCombo
            Me.Label13 = New System.Windows.Forms.Label
            Me.cboGruppo = New Lanterex.Forms.DataBoundCombo
            Me.Label12 = New System.Windows.Forms.Label
            Me.cboCategoria = New Lanterex.Forms.DataBoundCombo
            Me.Label11 = New System.Windows.Forms.Label
            Me.Label7 = New System.Windows.Forms.Label
            Me.editCodiceProduttore = New Janus.Windows.GridEX.EditControls.EditBox
            Me.Label6 = New System.Windows.Forms.Label
            Me.editCodiceFornitore = New Janus.Windows.GridEX.EditControls.EditBox
            Me.cboContesto = New Janus.Windows.EditControls.UIComboBox
            Me.Label5 = New System.Windows.Forms.Label
            Me.cboGestione = New Janus.Windows.EditControls.UIComboBox
            Me.Label4 = New System.Windows.Forms.Label
            Me.Label3 = New System.Windows.Forms.Label
            Me.Label18 = New System.Windows.Forms.Label
            Me.cboDataInserimento = New Janus.Windows.CalendarCombo.CalendarCombo
            Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox
            Me.Label1 = New System.Windows.Forms.Label
            Me.editBarcode = New Janus.Windows.GridEX.EditControls.EditBox
            Me.Label2 = New System.Windows.Forms.Label
            Me.editCodice = New Janus.Windows.GridEX.EditControls.EditBox
            Me.Label9 = New System.Windows.Forms.Label
            Me.editNomeBreve = New Janus.Windows.GridEX.EditControls.EditBox
            Me.DataBoundImage = New Lanterex.Forms.DataBoundImage
            Me.TabGiacenze = New Janus.Windows.UI.Tab.UITabPage
            Me.grdGiacenze = New Lanterex.Forms.DataGridWithViews
            Me.tabComponenti = New Janus.Windows.UI.Tab.UITabPage
            Me.cboArticolo = New Lanterex.Forms.MultiColumnDataBoundCombo
            Me.grdComponenti = New Lanterex.Forms.DataGridWithViews
            Me.tabNote = New Janus.Windows.UI.Tab.UITabPage
            Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox
            Me.tabPianoConti = New Janus.Windows.UI.Tab.UITabPage
            Me.cboContoVendita = New Lanterex.Forms.ContiMultiColumnCombo
            Me.cboContoAcquisto = New Lanterex.Forms.ContiMultiColumnCombo
            Me.Label25 = New System.Windows.Forms.Label
            Me.Label24 = New System.Windows.Forms.Label
            Me.tabPdf = New Janus.Windows.UI.Tab.UITabPage
            Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox
            Me.PdfBrowser = New Lanterex.PdfBrowser
            CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.UiPanelManager, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.tabArticoli, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.tabArticoli.SuspendLayout()
            Me.TabGenerale.SuspendLayout()
            CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.UiGroupBox3.SuspendLayout()
            CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.UiGroupBox2.SuspendLayout()
            CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.UiGroupBox1.SuspendLayout()
            CType(Me.gbGiacenza, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.gbGiacenza.SuspendLayout()
            CType(Me.gbPrincipale, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.gbPrincipale.SuspendLayout()
            Me.TabGiacenze.SuspendLayout()
            Me.tabComponenti.SuspendLayout()
            CType(Me.cboArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.tabNote.SuspendLayout()
            Me.tabPianoConti.SuspendLayout()
            CType(Me.cboContoVendita, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.cboContoAcquisto, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.tabPdf.SuspendLayout()
            CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.UiGroupBox4.SuspendLayout()
            Me.SuspendLayout()
            '
            'gbBackground
            '
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.None
            Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
            Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
            Me.gbBackground.Location = New System.Drawing.Point(3, 3)
            Me.gbBackground.Name = "gbBackground"
            Me.gbBackground.Size = New System.Drawing.Size(624, 354)
            Me.gbBackground.TabIndex = 0
            Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'UiPanelManager
            '
            Me.UiPanelManager.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(250, Byte), Integer))
            Me.UiPanelManager.ContainerControl = Me
            '
            'tabArticoli
            '
            Me.tabArticoli.Dock = System.Windows.Forms.DockStyle.Fill
            Me.tabArticoli.Location = New System.Drawing.Point(3, 3)
            Me.tabArticoli.Name = "tabArticoli"
            Me.tabArticoli.Size = New System.Drawing.Size(624, 354)
            Me.tabArticoli.TabIndex = 4
            Me.tabArticoli.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.TabGenerale, Me.TabGiacenze, Me.tabComponenti, Me.tabNote, Me.tabPianoConti, Me.tabPdf})
            Me.tabArticoli.TabStop = False
            Me.tabArticoli.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.OneNote
            '
            'TabGenerale
            '
            Me.TabGenerale.Controls.Add(Me.UiGroupBox3)
            Me.TabGenerale.Controls.Add(Me.UiGroupBox2)
            Me.TabGenerale.Controls.Add(Me.UiGroupBox1)
            Me.TabGenerale.Controls.Add(Me.gbGiacenza)
            Me.TabGenerale.Controls.Add(Me.gbPrincipale)
            Me.TabGenerale.Controls.Add(Me.DataBoundImage)
            Me.TabGenerale.Key = "Articolo"
            Me.TabGenerale.Location = New System.Drawing.Point(1, 21)
            Me.TabGenerale.Name = "TabGenerale"
            Me.TabGenerale.Size = New System.Drawing.Size(622, 332)
            Me.TabGenerale.TabStop = True
            Me.TabGenerale.Text = "&Articolo"
            '
            'UiGroupBox3
            '
            Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox3.Controls.Add(Me.chkInternet)
            Me.UiGroupBox3.Controls.Add(Me.chkComposto)
            Me.UiGroupBox3.Controls.Add(Me.chkAttivo)
            Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
            Me.UiGroupBox3.Location = New System.Drawing.Point(484, 263)
            Me.UiGroupBox3.Name = "UiGroupBox3"
            Me.UiGroupBox3.Size = New System.Drawing.Size(129, 71)
            Me.UiGroupBox3.TabIndex = 2
            Me.UiGroupBox3.Text = "Flags"
            Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'chkInternet
            '
            Me.chkInternet.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkInternet.Location = New System.Drawing.Point(8, 32)
            Me.chkInternet.Name = "chkInternet"
            Me.chkInternet.Size = New System.Drawing.Size(71, 16)
            Me.chkInternet.TabIndex = 1
            Me.chkInternet.Text = "Internet"
            Me.chkInternet.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'chkComposto
            '
            Me.chkComposto.BackColor = System.Drawing.Color.Transparent
            Me.chkComposto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkComposto.Location = New System.Drawing.Point(8, 16)
            Me.chkComposto.Name = "chkComposto"
            Me.chkComposto.Size = New System.Drawing.Size(80, 16)
            Me.chkComposto.TabIndex = 0
            Me.chkComposto.Text = "Composto"
            Me.chkComposto.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'chkAttivo
            '
            Me.chkAttivo.Checked = True
            Me.chkAttivo.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkAttivo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkAttivo.Location = New System.Drawing.Point(8, 48)
            Me.chkAttivo.Name = "chkAttivo"
            Me.chkAttivo.Size = New System.Drawing.Size(56, 16)
            Me.chkAttivo.TabIndex = 2
            Me.chkAttivo.Text = "Attivo"
            Me.chkAttivo.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'UiGroupBox2
            '
            Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox2.Controls.Add(Me.chkUMIntera)
            Me.UiGroupBox2.Controls.Add(Me.Label23)
            Me.UiGroupBox2.Controls.Add(Me.editUMInventario)
            Me.UiGroupBox2.Controls.Add(Me.Label20)
            Me.UiGroupBox2.Controls.Add(Me.Label21)
            Me.UiGroupBox2.Controls.Add(Me.editUMMovimenti)
            Me.UiGroupBox2.Controls.Add(Me.editUMFattore)
            Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
            Me.UiGroupBox2.Location = New System.Drawing.Point(149, 263)
            Me.UiGroupBox2.Name = "UiGroupBox2"
            Me.UiGroupBox2.Size = New System.Drawing.Size(331, 71)
            Me.UiGroupBox2.TabIndex = 1
            Me.UiGroupBox2.Text = "Unità di misura"
            Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'chkUMIntera
            '
            Me.chkUMIntera.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.chkUMIntera.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.chkUMIntera.Location = New System.Drawing.Point(134, 41)
            Me.chkUMIntera.Name = "chkUMIntera"
            Me.chkUMIntera.Size = New System.Drawing.Size(150, 16)
            Me.chkUMIntera.TabIndex = 3
            Me.chkUMIntera.Text = "Arrotonda all'intero:"
            Me.chkUMIntera.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label23
            '
            Me.Label23.BackColor = System.Drawing.Color.Transparent
            Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label23.Location = New System.Drawing.Point(7, 41)
            Me.Label23.Name = "Label23"
            Me.Label23.Size = New System.Drawing.Size(73, 16)
            Me.Label23.TabIndex = 53
            Me.Label23.Text = "Inventario:"
            '
            'editUMInventario
            '
            Me.editUMInventario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editUMInventario.Location = New System.Drawing.Point(81, 38)
            Me.editUMInventario.MaxLength = 15
            Me.editUMInventario.Name = "editUMInventario"
            Me.editUMInventario.Size = New System.Drawing.Size(40, 21)
            Me.editUMInventario.TabIndex = 1
            Me.editUMInventario.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editUMInventario.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label20
            '
            Me.Label20.BackColor = System.Drawing.Color.Transparent
            Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label20.Location = New System.Drawing.Point(134, 18)
            Me.Label20.Name = "Label20"
            Me.Label20.Size = New System.Drawing.Size(130, 16)
            Me.Label20.TabIndex = 51
            Me.Label20.Text = "Fattore di conv.:"
            '
            'Label21
            '
            Me.Label21.BackColor = System.Drawing.Color.Transparent
            Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label21.Location = New System.Drawing.Point(8, 18)
            Me.Label21.Name = "Label21"
            Me.Label21.Size = New System.Drawing.Size(72, 16)
            Me.Label21.TabIndex = 50
            Me.Label21.Text = "Movimenti:"
            '
            'editUMMovimenti
            '
            Me.editUMMovimenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editUMMovimenti.Location = New System.Drawing.Point(81, 15)
            Me.editUMMovimenti.MaxLength = 15
            Me.editUMMovimenti.Name = "editUMMovimenti"
            Me.editUMMovimenti.Size = New System.Drawing.Size(40, 21)
            Me.editUMMovimenti.TabIndex = 0
            Me.editUMMovimenti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editUMMovimenti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'editUMFattore
            '
            Me.editUMFattore.DecimalDigits = 2
            Me.editUMFattore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editUMFattore.Location = New System.Drawing.Point(270, 15)
            Me.editUMFattore.Name = "editUMFattore"
            Me.editUMFattore.Size = New System.Drawing.Size(54, 21)
            Me.editUMFattore.TabIndex = 2
            Me.editUMFattore.Text = "0,00"
            Me.editUMFattore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
            Me.editUMFattore.Value = New Decimal(New Integer() {0, 0, 0, 0})
            Me.editUMFattore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'UiGroupBox1
            '
            Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox1.Controls.Add(Me.editCostoUltimo)
            Me.UiGroupBox1.Controls.Add(Me.Label19)
            Me.UiGroupBox1.Controls.Add(Me.editCostoMedio)
            Me.UiGroupBox1.Controls.Add(Me.Label22)
            Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
            Me.UiGroupBox1.Location = New System.Drawing.Point(4, 263)
            Me.UiGroupBox1.Name = "UiGroupBox1"
            Me.UiGroupBox1.Size = New System.Drawing.Size(136, 71)
            Me.UiGroupBox1.TabIndex = 5
            Me.UiGroupBox1.Text = "Costi"
            Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'editCostoUltimo
            '
            Me.editCostoUltimo.DecimalDigits = 2
            Me.editCostoUltimo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editCostoUltimo.Location = New System.Drawing.Point(58, 38)
            Me.editCostoUltimo.Name = "editCostoUltimo"
            Me.editCostoUltimo.Size = New System.Drawing.Size(70, 21)
            Me.editCostoUltimo.TabIndex = 1
            Me.editCostoUltimo.Text = "0,00"
            Me.editCostoUltimo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
            Me.editCostoUltimo.Value = New Decimal(New Integer() {0, 0, 0, 0})
            Me.editCostoUltimo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label19
            '
            Me.Label19.BackColor = System.Drawing.Color.Transparent
            Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label19.Location = New System.Drawing.Point(8, 41)
            Me.Label19.Name = "Label19"
            Me.Label19.Size = New System.Drawing.Size(68, 16)
            Me.Label19.TabIndex = 134
            Me.Label19.Text = "Ultimo:"
            '
            'editCostoMedio
            '
            Me.editCostoMedio.DecimalDigits = 2
            Me.editCostoMedio.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editCostoMedio.Location = New System.Drawing.Point(58, 15)
            Me.editCostoMedio.Name = "editCostoMedio"
            Me.editCostoMedio.Size = New System.Drawing.Size(70, 21)
            Me.editCostoMedio.TabIndex = 0
            Me.editCostoMedio.Text = "0,00"
            Me.editCostoMedio.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
            Me.editCostoMedio.Value = New Decimal(New Integer() {0, 0, 0, 0})
            Me.editCostoMedio.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label22
            '
            Me.Label22.BackColor = System.Drawing.Color.Transparent
            Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label22.Location = New System.Drawing.Point(8, 18)
            Me.Label22.Name = "Label22"
            Me.Label22.Size = New System.Drawing.Size(68, 16)
            Me.Label22.TabIndex = 132
            Me.Label22.Text = "Medio:"
            '
            'gbGiacenza
            '
            Me.gbGiacenza.BackColor = System.Drawing.Color.Transparent
            Me.gbGiacenza.Controls.Add(Me.editGiacenza)
            Me.gbGiacenza.Controls.Add(Me.Label17)
            Me.gbGiacenza.Controls.Add(Me.editDisponibili)
            Me.gbGiacenza.Controls.Add(Me.Label10)
            Me.gbGiacenza.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.gbGiacenza.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
            Me.gbGiacenza.Location = New System.Drawing.Point(4, 198)
            Me.gbGiacenza.Name = "gbGiacenza"
            Me.gbGiacenza.Size = New System.Drawing.Size(136, 65)
            Me.gbGiacenza.TabIndex = 4
            Me.gbGiacenza.Text = "Giacenza"
            Me.gbGiacenza.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'editGiacenza
            '
            Me.editGiacenza.DecimalDigits = 3
            Me.editGiacenza.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editGiacenza.Location = New System.Drawing.Point(58, 38)
            Me.editGiacenza.Name = "editGiacenza"
            Me.editGiacenza.ReadOnly = True
            Me.editGiacenza.Size = New System.Drawing.Size(70, 21)
            Me.editGiacenza.TabIndex = 1
            Me.editGiacenza.TabStop = False
            Me.editGiacenza.Text = "0,000"
            Me.editGiacenza.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
            Me.editGiacenza.Value = New Decimal(New Integer() {0, 0, 0, 0})
            Me.editGiacenza.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label17
            '
            Me.Label17.AutoSize = True
            Me.Label17.BackColor = System.Drawing.Color.Transparent
            Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label17.Location = New System.Drawing.Point(8, 41)
            Me.Label17.Name = "Label17"
            Me.Label17.Size = New System.Drawing.Size(50, 13)
            Me.Label17.TabIndex = 134
            Me.Label17.Text = "Giacen."
            '
            'editDisponibili
            '
            Me.editDisponibili.DecimalDigits = 3
            Me.editDisponibili.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editDisponibili.Location = New System.Drawing.Point(58, 15)
            Me.editDisponibili.Name = "editDisponibili"
            Me.editDisponibili.ReadOnly = True
            Me.editDisponibili.Size = New System.Drawing.Size(70, 21)
            Me.editDisponibili.TabIndex = 0
            Me.editDisponibili.TabStop = False
            Me.editDisponibili.Text = "0,000"
            Me.editDisponibili.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
            Me.editDisponibili.Value = New Decimal(New Integer() {0, 0, 0, 0})
            Me.editDisponibili.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label10
            '
            Me.Label10.AutoSize = True
            Me.Label10.BackColor = System.Drawing.Color.Transparent
            Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label10.Location = New System.Drawing.Point(8, 18)
            Me.Label10.Name = "Label10"
            Me.Label10.Size = New System.Drawing.Size(50, 13)
            Me.Label10.TabIndex = 132
            Me.Label10.Text = "Dispon."
            '
            'gbPrincipale
            '
            Me.gbPrincipale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.gbPrincipale.BackColor = System.Drawing.Color.Transparent
            Me.gbPrincipale.Controls.Add(Me.cboTaglia)
            Me.gbPrincipale.Controls.Add(Me.Label16)
            Me.gbPrincipale.Controls.Add(Me.cboReparto)
            Me.gbPrincipale.Controls.Add(Me.Label14)
            Me.gbPrincipale.Controls.Add(Me.cboCausaleIVA)
            Me.gbPrincipale.Controls.Add(Me.Label15)
            Me.gbPrincipale.Controls.Add(Me.cboProduttore)
            Me.gbPrincipale.Controls.Add(Me.Label8)
            Me.gbPrincipale.Controls.Add(Me.cboMarca)
            Me.gbPrincipale.Controls.Add(Me.Label13)
            Me.gbPrincipale.Controls.Add(Me.cboGruppo)
            Me.gbPrincipale.Controls.Add(Me.Label12)
            Me.gbPrincipale.Controls.Add(Me.cboCategoria)
            Me.gbPrincipale.Controls.Add(Me.Label11)
            Me.gbPrincipale.Controls.Add(Me.Label7)
            Me.gbPrincipale.Controls.Add(Me.editCodiceProduttore)
            Me.gbPrincipale.Controls.Add(Me.Label6)
            Me.gbPrincipale.Controls.Add(Me.editCodiceFornitore)
            Me.gbPrincipale.Controls.Add(Me.cboContesto)
            Me.gbPrincipale.Controls.Add(Me.Label5)
            Me.gbPrincipale.Controls.Add(Me.cboGestione)
            Me.gbPrincipale.Controls.Add(Me.Label4)
            Me.gbPrincipale.Controls.Add(Me.Label3)
            Me.gbPrincipale.Controls.Add(Me.Label18)
            Me.gbPrincipale.Controls.Add(Me.cboDataInserimento)
            Me.gbPrincipale.Controls.Add(Me.editNome)
            Me.gbPrincipale.Controls.Add(Me.Label1)
            Me.gbPrincipale.Controls.Add(Me.editBarcode)
            Me.gbPrincipale.Controls.Add(Me.Label2)
            Me.gbPrincipale.Controls.Add(Me.editCodice)
            Me.gbPrincipale.Controls.Add(Me.Label9)
            Me.gbPrincipale.Controls.Add(Me.editNomeBreve)
            Me.gbPrincipale.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
            Me.gbPrincipale.Location = New System.Drawing.Point(152, 8)
            Me.gbPrincipale.Name = "gbPrincipale"
            Me.gbPrincipale.Size = New System.Drawing.Size(466, 251)
            Me.gbPrincipale.TabIndex = 0
            Me.gbPrincipale.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'cboTaglia
            '
            Me.cboTaglia.Feature = Nothing
            Me.cboTaglia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboTaglia.Location = New System.Drawing.Point(105, 222)
            Me.cboTaglia.Name = "cboTaglia"
            Me.cboTaglia.Size = New System.Drawing.Size(137, 21)
            Me.cboTaglia.Sorted = True
            Me.cboTaglia.TabIndex = 15
            Me.cboTaglia.UpdateDataBase = True
            Me.cboTaglia.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label16
            '
            Me.Label16.BackColor = System.Drawing.Color.Transparent
            Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label16.Location = New System.Drawing.Point(8, 225)
            Me.Label16.Name = "Label16"
            Me.Label16.Size = New System.Drawing.Size(99, 17)
            Me.Label16.TabIndex = 123
            Me.Label16.Text = "Taglia:"
            '
            'cboReparto
            '
            Me.cboReparto.Feature = Nothing
            Me.cboReparto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboReparto.Location = New System.Drawing.Point(320, 199)
            Me.cboReparto.Name = "cboReparto"
            Me.cboReparto.Size = New System.Drawing.Size(141, 21)
            Me.cboReparto.Sorted = True
            Me.cboReparto.TabIndex = 14
            Me.cboReparto.UpdateDataBase = True
            Me.cboReparto.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label14
            '
            Me.Label14.BackColor = System.Drawing.Color.Transparent
            Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label14.Location = New System.Drawing.Point(245, 202)
            Me.Label14.Name = "Label14"
            Me.Label14.Size = New System.Drawing.Size(67, 17)
            Me.Label14.TabIndex = 120
            Me.Label14.Text = "Reparto:"
            '
            'cboCausaleIVA
            '
            Me.cboCausaleIVA.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            Me.cboCausaleIVA.Feature = Nothing
            Me.cboCausaleIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboCausaleIVA.Location = New System.Drawing.Point(105, 199)
            Me.cboCausaleIVA.Name = "cboCausaleIVA"
            Me.cboCausaleIVA.Size = New System.Drawing.Size(137, 21)
            Me.cboCausaleIVA.Sorted = True
            Me.cboCausaleIVA.TabIndex = 13
            Me.cboCausaleIVA.UpdateDataBase = False
            Me.cboCausaleIVA.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label15
            '
            Me.Label15.BackColor = System.Drawing.Color.Transparent
            Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label15.Location = New System.Drawing.Point(8, 202)
            Me.Label15.Name = "Label15"
            Me.Label15.Size = New System.Drawing.Size(99, 17)
            Me.Label15.TabIndex = 119
            Me.Label15.Text = "Causale IVA:"
            '
            'cboProduttore
            '
            Me.cboProduttore.Feature = Nothing
            Me.cboProduttore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboProduttore.Location = New System.Drawing.Point(320, 176)
            Me.cboProduttore.Name = "cboProduttore"
            Me.cboProduttore.Size = New System.Drawing.Size(141, 21)
            Me.cboProduttore.Sorted = True
            Me.cboProduttore.TabIndex = 12
            Me.cboProduttore.UpdateDataBase = True
            Me.cboProduttore.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label8
            '
            Me.Label8.BackColor = System.Drawing.Color.Transparent
            Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label8.Location = New System.Drawing.Point(245, 179)
            Me.Label8.Name = "Label8"
            Me.Label8.Size = New System.Drawing.Size(78, 17)
            Me.Label8.TabIndex = 12
            Me.Label8.Text = "Produttore:"
            '
            'cboMarca
            '
            Me.cboMarca.Feature = Nothing
            Me.cboMarca.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboMarca.Location = New System.Drawing.Point(105, 176)
            Me.cboMarca.Name = "cboMarca"
            Me.cboMarca.Size = New System.Drawing.Size(137, 21)
            Me.cboMarca.Sorted = True
            Me.cboMarca.TabIndex = 11
            Me.cboMarca.UpdateDataBase = True
            Me.cboMarca.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label13
            '
            Me.Label13.BackColor = System.Drawing.Color.Transparent
            Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label13.Location = New System.Drawing.Point(8, 179)
            Me.Label13.Name = "Label13"
            Me.Label13.Size = New System.Drawing.Size(99, 17)
            Me.Label13.TabIndex = 115
            Me.Label13.Text = "Marca:"
            '
            'cboGruppo
            '
            Me.cboGruppo.Feature = Nothing
            Me.cboGruppo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboGruppo.Location = New System.Drawing.Point(320, 153)
            Me.cboGruppo.Name = "cboGruppo"
            Me.cboGruppo.Size = New System.Drawing.Size(141, 21)
            Me.cboGruppo.Sorted = True
            Me.cboGruppo.TabIndex = 10
            Me.cboGruppo.UpdateDataBase = True
            Me.cboGruppo.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label12
            '
            Me.Label12.BackColor = System.Drawing.Color.Transparent
            Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label12.Location = New System.Drawing.Point(245, 156)
            Me.Label12.Name = "Label12"
            Me.Label12.Size = New System.Drawing.Size(71, 17)
            Me.Label12.TabIndex = 112
            Me.Label12.Text = "Gruppo:"
            '
            'cboCategoria
            '
            Me.cboCategoria.Feature = Nothing
            Me.cboCategoria.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cboCategoria.Location = New System.Drawing.Point(105, 153)
            Me.cboCategoria.Name = "cboCategoria"
            Me.cboCategoria.Size = New System.Drawing.Size(137, 21)
            Me.cboCategoria.Sorted = True
            Me.cboCategoria.TabIndex = 9
            Me.cboCategoria.UpdateDataBase = True
            Me.cboCategoria.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label11
            '
            Me.Label11.BackColor = System.Drawing.Color.Transparent
            Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label11.Location = New System.Drawing.Point(8, 156)
            Me.Label11.Name = "Label11"
            Me.Label11.Size = New System.Drawing.Size(99, 17)
            Me.Label11.TabIndex = 111
            Me.Label11.Text = "Categoria:"
            '
            'Label7
            '
            Me.Label7.BackColor = System.Drawing.Color.Transparent
            Me.Label7.Location = New System.Drawing.Point(245, 110)
            Me.Label7.Name = "Label7"
            Me.Label7.Size = New System.Drawing.Size(73, 16)
            Me.Label7.TabIndex = 108
            Me.Label7.Text = "Cod.prod.:"
            '
            'editCodiceProduttore
            '
            Me.editCodiceProduttore.Location = New System.Drawing.Point(320, 107)
            Me.editCodiceProduttore.MaxLength = 30
            Me.editCodiceProduttore.Name = "editCodiceProduttore"
            Me.editCodiceProduttore.Size = New System.Drawing.Size(141, 21)
            Me.editCodiceProduttore.TabIndex = 6
            Me.editCodiceProduttore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editCodiceProduttore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label6
            '
            Me.Label6.BackColor = System.Drawing.Color.Transparent
            Me.Label6.Location = New System.Drawing.Point(8, 110)
            Me.Label6.Name = "Label6"
            Me.Label6.Size = New System.Drawing.Size(92, 16)
            Me.Label6.TabIndex = 106
            Me.Label6.Text = "Cod. fornitore:"
            '
            'editCodiceFornitore
            '
            Me.editCodiceFornitore.Location = New System.Drawing.Point(105, 107)
            Me.editCodiceFornitore.MaxLength = 30
            Me.editCodiceFornitore.Name = "editCodiceFornitore"
            Me.editCodiceFornitore.Size = New System.Drawing.Size(137, 21)
            Me.editCodiceFornitore.TabIndex = 5
            Me.editCodiceFornitore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editCodiceFornitore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'cboContesto
            '
            Me.cboContesto.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            UIComboBoxItem1.FormatStyle.Alpha = 0
            UIComboBoxItem1.IsSeparator = False
            UIComboBoxItem1.Text = "Sempre"
            UIComboBoxItem1.Value = CType(1, Short)
            UIComboBoxItem2.FormatStyle.Alpha = 0
            UIComboBoxItem2.IsSeparator = False
            UIComboBoxItem2.Text = "Vendite"
            UIComboBoxItem2.Value = CType(2, Short)
            UIComboBoxItem3.FormatStyle.Alpha = 0
            UIComboBoxItem3.IsSeparator = False
            UIComboBoxItem3.Text = "Acquisti"
            UIComboBoxItem3.Value = CType(3, Short)
            UIComboBoxItem4.FormatStyle.Alpha = 0
            UIComboBoxItem4.IsSeparator = False
            UIComboBoxItem4.Text = "Mai"
            UIComboBoxItem4.Value = CType(4, Short)
            Me.cboContesto.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4})
            Me.cboContesto.Location = New System.Drawing.Point(320, 130)
            Me.cboContesto.Name = "cboContesto"
            Me.cboContesto.Size = New System.Drawing.Size(141, 21)
            Me.cboContesto.TabIndex = 8
            Me.cboContesto.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label5
            '
            Me.Label5.BackColor = System.Drawing.Color.Transparent
            Me.Label5.Location = New System.Drawing.Point(245, 133)
            Me.Label5.Name = "Label5"
            Me.Label5.Size = New System.Drawing.Size(71, 17)
            Me.Label5.TabIndex = 104
            Me.Label5.Text = "Contesto:"
            '
            'cboGestione
            '
            Me.cboGestione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
            UIComboBoxItem5.FormatStyle.Alpha = 0
            UIComboBoxItem5.IsSeparator = False
            UIComboBoxItem5.Text = "Normale"
            UIComboBoxItem5.Value = CType(1, Short)
            UIComboBoxItem6.FormatStyle.Alpha = 0
            UIComboBoxItem6.IsSeparator = False
            UIComboBoxItem6.Text = "Taglie e colori"
            UIComboBoxItem6.Value = CType(2, Short)
            UIComboBoxItem7.FormatStyle.Alpha = 0
            UIComboBoxItem7.IsSeparator = False
            UIComboBoxItem7.Text = "Numeri di serie"
            UIComboBoxItem7.Value = CType(3, Short)
            UIComboBoxItem8.FormatStyle.Alpha = 0
            UIComboBoxItem8.IsSeparator = False
            UIComboBoxItem8.Text = "Lotti"
            UIComboBoxItem8.Value = CType(4, Short)
            Me.cboGestione.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8})
            Me.cboGestione.Location = New System.Drawing.Point(105, 130)
            Me.cboGestione.Name = "cboGestione"
            Me.cboGestione.Size = New System.Drawing.Size(137, 21)
            Me.cboGestione.TabIndex = 7
            Me.cboGestione.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
            '
            'Label4
            '
            Me.Label4.BackColor = System.Drawing.Color.Transparent
            Me.Label4.Location = New System.Drawing.Point(8, 133)
            Me.Label4.Name = "Label4"
            Me.Label4.Size = New System.Drawing.Size(80, 17)
            Me.Label4.TabIndex = 102
            Me.Label4.Text = "Gestione:"
            '
            'Label3
            '
            Me.Label3.BackColor = System.Drawing.Color.Transparent
            Me.Label3.Location = New System.Drawing.Point(8, 64)
            Me.Label3.Name = "Label3"
            Me.Label3.Size = New System.Drawing.Size(88, 16)
            Me.Label3.TabIndex = 99
            Me.Label3.Text = "Nome:"
            '
            'Label18
            '
            Me.Label18.BackColor = System.Drawing.Color.Transparent
            Me.Label18.Location = New System.Drawing.Point(245, 87)
            Me.Label18.Name = "Label18"
            Me.Label18.Size = New System.Drawing.Size(70, 17)
            Me.Label18.TabIndex = 98
            Me.Label18.Text = "Inserito il:"
            '
            'cboDataInserimento
            '
            Me.cboDataInserimento.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
            Me.cboDataInserimento.DropDownCalendar.Name = ""
            Me.cboDataInserimento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
            Me.cboDataInserimento.Location = New System.Drawing.Point(320, 84)
            Me.cboDataInserimento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Strict
            Me.cboDataInserimento.Name = "cboDataInserimento"
            Me.cboDataInserimento.NullButtonText = "Nessuna"
            Me.cboDataInserimento.ShowNullButton = True
            Me.cboDataInserimento.ShowUpDown = True
            Me.cboDataInserimento.Size = New System.Drawing.Size(141, 21)
            Me.cboDataInserimento.TabIndex = 4
            Me.cboDataInserimento.TodayButtonText = "Oggi"
            Me.cboDataInserimento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
            '
            'editNome
            '
            Me.editNome.Location = New System.Drawing.Point(105, 61)
            Me.editNome.MaxLength = 254
            Me.editNome.Name = "editNome"
            Me.editNome.Size = New System.Drawing.Size(358, 21)
            Me.editNome.TabIndex = 2
            Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label1
            '
            Me.Label1.BackColor = System.Drawing.Color.Transparent
            Me.Label1.Location = New System.Drawing.Point(8, 41)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(57, 16)
            Me.Label1.TabIndex = 89
            Me.Label1.Text = "Barcode:"
            '
            'editBarcode
            '
            Me.editBarcode.Location = New System.Drawing.Point(105, 38)
            Me.editBarcode.MaxLength = 128
            Me.editBarcode.Name = "editBarcode"
            Me.editBarcode.Size = New System.Drawing.Size(358, 21)
            Me.editBarcode.TabIndex = 1
            Me.editBarcode.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editBarcode.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label2
            '
            Me.Label2.BackColor = System.Drawing.Color.Transparent
            Me.Label2.Location = New System.Drawing.Point(8, 18)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(56, 16)
            Me.Label2.TabIndex = 92
            Me.Label2.Text = "Codice:"
            '
            'editCodice
            '
            Me.editCodice.Location = New System.Drawing.Point(105, 15)
            Me.editCodice.MaxLength = 30
            Me.editCodice.Name = "editCodice"
            Me.editCodice.Size = New System.Drawing.Size(137, 21)
            Me.editCodice.TabIndex = 0
            Me.editCodice.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editCodice.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label9
            '
            Me.Label9.BackColor = System.Drawing.Color.Transparent
            Me.Label9.Location = New System.Drawing.Point(8, 87)
            Me.Label9.Name = "Label9"
            Me.Label9.Size = New System.Drawing.Size(92, 16)
            Me.Label9.TabIndex = 94
            Me.Label9.Text = "Nome breve:"
            '
            'editNomeBreve
            '
            Me.editNomeBreve.Location = New System.Drawing.Point(105, 84)
            Me.editNomeBreve.MaxLength = 25
            Me.editNomeBreve.Name = "editNomeBreve"
            Me.editNomeBreve.Size = New System.Drawing.Size(137, 21)
            Me.editNomeBreve.TabIndex = 3
            Me.editNomeBreve.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editNomeBreve.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'DataBoundImage
            '
            Me.DataBoundImage.BackColor = System.Drawing.SystemColors.Control
            Me.DataBoundImage.Location = New System.Drawing.Point(4, 14)
            Me.DataBoundImage.Name = "DataBoundImage"
            Me.DataBoundImage.ReadOnly = False
            Me.DataBoundImage.Size = New System.Drawing.Size(136, 184)
            Me.DataBoundImage.TabIndex = 3
            '
            'TabGiacenze
            '
            Me.TabGiacenze.Controls.Add(Me.grdGiacenze)
            Me.TabGiacenze.Key = "Giacenze"
            Me.TabGiacenze.Location = New System.Drawing.Point(1, 22)
            Me.TabGiacenze.Name = "TabGiacenze"
            Me.TabGiacenze.Size = New System.Drawing.Size(622, 331)
            Me.TabGiacenze.TabStop = True
            Me.TabGiacenze.Text = "&Giacenze"
            Me.TabGiacenze.Visible = False
            '
            'grdGiacenze
            '
            Me.grdGiacenze.DataSource = Nothing
            Me.grdGiacenze.Dock = System.Windows.Forms.DockStyle.Fill
            Me.grdGiacenze.Location = New System.Drawing.Point(0, 0)
            Me.grdGiacenze.Name = "grdGiacenze"
            Me.grdGiacenze.ReadOnly = False
            Me.grdGiacenze.Size = New System.Drawing.Size(622, 331)
            Me.grdGiacenze.TabIndex = 3
            Me.grdGiacenze.ViewsTag = Nothing
            '
            'tabComponenti
            '
            Me.tabComponenti.Controls.Add(Me.cboArticolo)
            Me.tabComponenti.Controls.Add(Me.grdComponenti)
            Me.tabComponenti.Key = "Componenti"
            Me.tabComponenti.Location = New System.Drawing.Point(1, 22)
            Me.tabComponenti.Name = "tabComponenti"
            Me.tabComponenti.Size = New System.Drawing.Size(622, 331)
            Me.tabComponenti.TabStop = True
            Me.tabComponenti.Text = "&Componenti"
            '
            'cboArticolo
            '
            Me.cboArticolo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cboArticolo.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
            GridEXLayout1.LayoutString = resources.GetString("cboArticolo_DesignTimeLayout.LayoutString")
            Me.cboArticolo.DesignTimeLayout = GridEXLayout1
            Me.cboArticolo.Feature = Nothing
            Me.cboArticolo.GridEX = Nothing
            Me.cboArticolo.Location = New System.Drawing.Point(267, 156)
            Me.cboArticolo.Name = "cboArticolo"
            Me.cboArticolo.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
            Me.cboArticolo.ProcessUpDownArrowKeys = True
            Me.cboArticolo.SelectedIndex = -1
            Me.cboArticolo.SelectedItem = Nothing
            Me.cboArticolo.ShouldUpdateDataBase = True
            Me.cboArticolo.ShowBorders = False
            Me.cboArticolo.ShowEditButton = True
            Me.cboArticolo.Size = New System.Drawing.Size(88, 19)
            Me.cboArticolo.TabIndex = 16
            Me.cboArticolo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboArticolo.Visible = False
            Me.cboArticolo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'grdComponenti
            '
            Me.grdComponenti.DataSource = Nothing
            Me.grdComponenti.Dock = System.Windows.Forms.DockStyle.Fill
            Me.grdComponenti.Location = New System.Drawing.Point(0, 0)
            Me.grdComponenti.Name = "grdComponenti"
            Me.grdComponenti.ReadOnly = False
            Me.grdComponenti.Size = New System.Drawing.Size(622, 331)
            Me.grdComponenti.TabIndex = 1
            Me.grdComponenti.ViewsTag = Nothing
            '
            'tabNote
            '
            Me.tabNote.Controls.Add(Me.editNote)
            Me.tabNote.Key = "Note"
            Me.tabNote.Location = New System.Drawing.Point(1, 21)
            Me.tabNote.Name = "tabNote"
            Me.tabNote.Size = New System.Drawing.Size(622, 332)
            Me.tabNote.TabStop = True
            Me.tabNote.Text = "&Note"
            Me.tabNote.Visible = False
            '
            'editNote
            '
            Me.editNote.AcceptsReturn = True
            Me.editNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.editNote.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editNote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.editNote.Location = New System.Drawing.Point(7, 13)
            Me.editNote.Multiline = True
            Me.editNote.Name = "editNote"
            Me.editNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.editNote.Size = New System.Drawing.Size(610, 308)
            Me.editNote.TabIndex = 0
            Me.editNote.Text = "note"
            Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'tabPianoConti
            '
            Me.tabPianoConti.Controls.Add(Me.cboContoVendita)
            Me.tabPianoConti.Controls.Add(Me.cboContoAcquisto)
            Me.tabPianoConti.Controls.Add(Me.Label25)
            Me.tabPianoConti.Controls.Add(Me.Label24)
            Me.tabPianoConti.Key = "PianoConti"
            Me.tabPianoConti.Location = New System.Drawing.Point(1, 22)
            Me.tabPianoConti.Name = "tabPianoConti"
            Me.tabPianoConti.Size = New System.Drawing.Size(622, 331)
            Me.tabPianoConti.TabStop = True
            Me.tabPianoConti.Text = "&Piano dei conti"
            '
            'cboContoVendita
            '
            GridEXLayout2.LayoutString = resources.GetString("cboContoVendita_DesignTimeLayout.LayoutString")
            Me.cboContoVendita.DesignTimeLayout = GridEXLayout2
            Me.cboContoVendita.Feature = Nothing
            Me.cboContoVendita.GridEX = Nothing
            Me.cboContoVendita.Location = New System.Drawing.Point(105, 11)
            Me.cboContoVendita.Name = "cboContoVendita"
            Me.cboContoVendita.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboContoVendita.ProcessUpDownArrowKeys = True
            Me.cboContoVendita.SelectedIndex = -1
            Me.cboContoVendita.SelectedItem = Nothing
            Me.cboContoVendita.ShouldUpdateDataBase = False
            Me.cboContoVendita.ShowBorders = True
            Me.cboContoVendita.ShowEditButton = False
            Me.cboContoVendita.ShowPartitari = False
            Me.cboContoVendita.Size = New System.Drawing.Size(143, 21)
            Me.cboContoVendita.TabIndex = 1
            Me.cboContoVendita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboContoVendita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'cboContoAcquisto
            '
            GridEXLayout3.LayoutString = resources.GetString("cboContoAcquisto_DesignTimeLayout.LayoutString")
            Me.cboContoAcquisto.DesignTimeLayout = GridEXLayout3
            Me.cboContoAcquisto.Feature = Nothing
            Me.cboContoAcquisto.GridEX = Nothing
            Me.cboContoAcquisto.Location = New System.Drawing.Point(105, 34)
            Me.cboContoAcquisto.Name = "cboContoAcquisto"
            Me.cboContoAcquisto.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
            Me.cboContoAcquisto.ProcessUpDownArrowKeys = True
            Me.cboContoAcquisto.SelectedIndex = -1
            Me.cboContoAcquisto.SelectedItem = Nothing
            Me.cboContoAcquisto.ShouldUpdateDataBase = False
            Me.cboContoAcquisto.ShowBorders = True
            Me.cboContoAcquisto.ShowEditButton = False
            Me.cboContoAcquisto.ShowPartitari = False
            Me.cboContoAcquisto.Size = New System.Drawing.Size(143, 21)
            Me.cboContoAcquisto.TabIndex = 0
            Me.cboContoAcquisto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
            Me.cboContoAcquisto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
            '
            'Label25
            '
            Me.Label25.BackColor = System.Drawing.Color.Transparent
            Me.Label25.Location = New System.Drawing.Point(8, 14)
            Me.Label25.Name = "Label25"
            Me.Label25.Size = New System.Drawing.Size(96, 16)
            Me.Label25.TabIndex = 94
            Me.Label25.Text = "Conto vendite:"
            '
            'Label24
            '
            Me.Label24.BackColor = System.Drawing.Color.Transparent
            Me.Label24.Location = New System.Drawing.Point(8, 37)
            Me.Label24.Name = "Label24"
            Me.Label24.Size = New System.Drawing.Size(96, 16)
            Me.Label24.TabIndex = 93
            Me.Label24.Text = "Conto acquisti:"
            '
            'tabPdf
            '
            Me.tabPdf.Controls.Add(Me.UiGroupBox4)
            Me.tabPdf.Key = "Pdf"
            Me.tabPdf.Location = New System.Drawing.Point(1, 22)
            Me.tabPdf.Name = "tabPdf"
            Me.tabPdf.Size = New System.Drawing.Size(622, 331)
            Me.tabPdf.TabStop = True
            Me.tabPdf.Text = "&PDF"
            '
            'UiGroupBox4
            '
            Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
            Me.UiGroupBox4.Controls.Add(Me.PdfBrowser)
            Me.UiGroupBox4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
            Me.UiGroupBox4.Location = New System.Drawing.Point(0, 8)
            Me.UiGroupBox4.Name = "UiGroupBox4"
            Me.UiGroupBox4.Size = New System.Drawing.Size(619, 74)
            Me.UiGroupBox4.TabIndex = 0
            Me.UiGroupBox4.Text = "PDF del documento"
            Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
            '
            'PdfBrowser
            '
            Me.PdfBrowser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.PdfBrowser.BackColor = System.Drawing.Color.Transparent
            Me.PdfBrowser.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.PdfBrowser.Location = New System.Drawing.Point(0, 12)
            Me.PdfBrowser.Name = "PdfBrowser"
            Me.PdfBrowser.Size = New System.Drawing.Size(619, 59)
            Me.PdfBrowser.TabIndex = 2
            '
            'ArticoloDataControl
            '
            Me.Controls.Add(Me.tabArticoli)
            Me.Controls.Add(Me.gbBackground)
            Me.Name = "ArticoloDataControl"
            Me.Size = New System.Drawing.Size(630, 360)
            CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.UiPanelManager, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.tabArticoli, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabArticoli.ResumeLayout(False)
            Me.TabGenerale.ResumeLayout(False)
            CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
            Me.UiGroupBox3.ResumeLayout(False)
            CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
            Me.UiGroupBox2.ResumeLayout(False)
            Me.UiGroupBox2.PerformLayout()
            CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.UiGroupBox1.ResumeLayout(False)
            Me.UiGroupBox1.PerformLayout()
            CType(Me.gbGiacenza, System.ComponentModel.ISupportInitialize).EndInit()
            Me.gbGiacenza.ResumeLayout(False)
            Me.gbGiacenza.PerformLayout()
            CType(Me.gbPrincipale, System.ComponentModel.ISupportInitialize).EndInit()
            Me.gbPrincipale.ResumeLayout(False)
            Me.gbPrincipale.PerformLayout()
            Me.TabGiacenze.ResumeLayout(False)
            Me.tabComponenti.ResumeLayout(False)
            Me.tabComponenti.PerformLayout()
            CType(Me.cboArticolo, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabNote.ResumeLayout(False)
            Me.tabNote.PerformLayout()
            Me.tabPianoConti.ResumeLayout(False)
            Me.tabPianoConti.PerformLayout()
            CType(Me.cboContoVendita, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.cboContoAcquisto, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabPdf.ResumeLayout(False)
            CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
            Me.UiGroupBox4.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

        Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents UiPanelManager As Janus.Windows.UI.Dock.UIPanelManager
        Friend WithEvents TabGenerale As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents chkInternet As Janus.Windows.EditControls.UICheckBox
        Friend WithEvents chkAttivo As Janus.Windows.EditControls.UICheckBox
        Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents chkUMIntera As Janus.Windows.EditControls.UICheckBox
        Friend WithEvents Label23 As System.Windows.Forms.Label
        Friend WithEvents editUMInventario As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label20 As System.Windows.Forms.Label
        Friend WithEvents Label21 As System.Windows.Forms.Label
        Friend WithEvents editUMMovimenti As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents editUMFattore As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents editCostoUltimo As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents Label19 As System.Windows.Forms.Label
        Friend WithEvents editCostoMedio As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents Label22 As System.Windows.Forms.Label
        Friend WithEvents gbGiacenza As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents editGiacenza As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents Label17 As System.Windows.Forms.Label
        Friend WithEvents editDisponibili As Janus.Windows.GridEX.EditControls.NumericEditBox
        Friend WithEvents Label10 As System.Windows.Forms.Label
        Friend WithEvents gbPrincipale As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents cboTaglia As Lanterex.Forms.DataBoundCombo
        Friend WithEvents Label16 As System.Windows.Forms.Label
        Friend WithEvents cboReparto As Lanterex.Forms.DataBoundCombo
        Friend WithEvents Label14 As System.Windows.Forms.Label
        Friend WithEvents cboCausaleIVA As Lanterex.Forms.DataBoundCombo
        Friend WithEvents Label15 As System.Windows.Forms.Label
        Friend WithEvents cboProduttore As Lanterex.Forms.DataBoundCombo
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents cboMarca As Lanterex.Forms.DataBoundCombo
        Friend WithEvents Label13 As System.Windows.Forms.Label
        Friend WithEvents cboGruppo As Lanterex.Forms.DataBoundCombo
        Friend WithEvents Label12 As System.Windows.Forms.Label
        Friend WithEvents cboCategoria As Lanterex.Forms.DataBoundCombo
        Friend WithEvents Label11 As System.Windows.Forms.Label
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents editCodiceProduttore As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents editCodiceFornitore As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents cboContesto As Janus.Windows.EditControls.UIComboBox
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents cboGestione As Janus.Windows.EditControls.UIComboBox
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label18 As System.Windows.Forms.Label
        Friend WithEvents cboDataInserimento As Janus.Windows.CalendarCombo.CalendarCombo
        Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents editBarcode As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents editCodice As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents Label9 As System.Windows.Forms.Label
        Friend WithEvents editNomeBreve As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents DataBoundImage As Lanterex.Forms.DataBoundImage
        Friend WithEvents TabGiacenze As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents grdGiacenze As Lanterex.Forms.DataGridWithViews
        Friend WithEvents tabNote As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
        Friend WithEvents chkComposto As Janus.Windows.EditControls.UICheckBox
        Friend WithEvents tabComponenti As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents tabArticoli As Lanterex.Forms.TabControlWithAutoFocus
        Friend WithEvents grdComponenti As Lanterex.Forms.DataGridWithViews
        Friend WithEvents cboArticolo As Lanterex.Forms.MultiColumnDataBoundCombo
        Friend WithEvents tabPianoConti As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents cboContoAcquisto As Lanterex.Forms.ContiMultiColumnCombo
        Friend WithEvents cboContoVendita As Lanterex.Forms.ContiMultiColumnCombo
        Friend WithEvents Label24 As System.Windows.Forms.Label
        Friend WithEvents tabPdf As Janus.Windows.UI.Tab.UITabPage
        Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
        Friend WithEvents PdfBrowser As Lanterex.PdfBrowser
        Friend WithEvents Label25 As Label
    End Class

End Namespace
