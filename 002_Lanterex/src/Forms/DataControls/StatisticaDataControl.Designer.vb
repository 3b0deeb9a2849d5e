Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatisticaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'DataControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim cboGruppo3_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StatisticaDataControl))
        Dim cboGruppo2_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim cboGruppo1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim UiComboBoxItem25 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem26 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem27 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem28 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem29 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem30 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem31 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem32 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem33 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem34 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem35 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem36 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem37 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem38 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem39 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem40 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem41 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem42 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem43 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem44 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem45 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem46 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem47 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem48 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem49 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem50 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem51 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem52 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem53 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem54 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem55 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem56 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem57 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem58 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem59 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem60 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem61 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem62 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem63 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem64 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem65 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem66 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem67 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem68 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem69 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem70 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem71 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem72 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem73 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem74 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem75 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem76 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem77 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem78 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabStat = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabImpostazioni = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnElabora = New Janus.Windows.EditControls.UIButton()
        Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboGruppo3 = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tvGruppo3 = New System.Windows.Forms.TreeView()
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboGruppo2 = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tvGruppo2 = New System.Windows.Forms.TreeView()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboGruppo1 = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tvGruppo1 = New System.Windows.Forms.TreeView()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboSceltaStatistica = New Janus.Windows.EditControls.UIComboBox()
        Me.btnFiltri = New Janus.Windows.EditControls.UIButton()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboAnno = New Janus.Windows.EditControls.UIComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboPeriodo = New Lanterex.Forms.PeriodoCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboDataDal = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.cboDataAl = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tabElaborazione = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnExpand = New Janus.Windows.EditControls.UIButton()
        Me.grdStat = New Janus.Windows.GridEX.GridEX()
        Me.grdStatFiltri = New Janus.Windows.GridEX.GridEX()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabStat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStat.SuspendLayout()
        Me.tabImpostazioni.SuspendLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox5.SuspendLayout()
        CType(Me.cboGruppo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.cboGruppo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.cboGruppo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        Me.tabElaborazione.SuspendLayout()
        CType(Me.grdStat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdStatFiltri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(632, 367)
        Me.gbBackground.TabIndex = 5
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabStat
        '
        Me.tabStat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabStat.Location = New System.Drawing.Point(0, 0)
        Me.tabStat.Name = "tabStat"
        Me.tabStat.Size = New System.Drawing.Size(632, 367)
        Me.tabStat.TabIndex = 157
        Me.tabStat.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabImpostazioni, Me.tabElaborazione})
        Me.tabStat.TabStop = False
        Me.tabStat.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabImpostazioni
        '
        Me.tabImpostazioni.Controls.Add(Me.btnElabora)
        Me.tabImpostazioni.Controls.Add(Me.UiGroupBox5)
        Me.tabImpostazioni.Controls.Add(Me.UiGroupBox4)
        Me.tabImpostazioni.Controls.Add(Me.UiGroupBox3)
        Me.tabImpostazioni.Controls.Add(Me.UiGroupBox1)
        Me.tabImpostazioni.Controls.Add(Me.btnFiltri)
        Me.tabImpostazioni.Controls.Add(Me.UiGroupBox2)
        Me.tabImpostazioni.Key = "tabImpostazioni"
        Me.tabImpostazioni.Location = New System.Drawing.Point(1, 21)
        Me.tabImpostazioni.Name = "tabImpostazioni"
        Me.tabImpostazioni.Size = New System.Drawing.Size(630, 345)
        Me.tabImpostazioni.TabStop = True
        Me.tabImpostazioni.Text = "&Impostazioni"
        '
        'btnElabora
        '
        Me.btnElabora.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnElabora.Location = New System.Drawing.Point(469, 317)
        Me.btnElabora.Name = "btnElabora"
        Me.btnElabora.Size = New System.Drawing.Size(131, 21)
        Me.btnElabora.TabIndex = 15
        Me.btnElabora.Text = "&Elabora la statistica"
        Me.btnElabora.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox5.Controls.Add(Me.cboGruppo3)
        Me.UiGroupBox5.Controls.Add(Me.Label4)
        Me.UiGroupBox5.Controls.Add(Me.tvGruppo3)
        Me.UiGroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox5.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox5.Location = New System.Drawing.Point(421, 127)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Size = New System.Drawing.Size(203, 185)
        Me.UiGroupBox5.TabIndex = 5
        Me.UiGroupBox5.Text = "Raggruppamento 3"
        Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboGruppo3
        '
        cboGruppo3_DesignTimeLayout.LayoutString = resources.GetString("cboGruppo3_DesignTimeLayout.LayoutString")
        Me.cboGruppo3.DesignTimeLayout = cboGruppo3_DesignTimeLayout
        Me.cboGruppo3.Feature = Nothing
        Me.cboGruppo3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGruppo3.GridEX = Nothing
        Me.cboGruppo3.Location = New System.Drawing.Point(23, 21)
        Me.cboGruppo3.Name = "cboGruppo3"
        Me.cboGruppo3.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboGruppo3.ProcessUpDownArrowKeys = True
        Me.cboGruppo3.SelectedIndex = -1
        Me.cboGruppo3.SelectedItem = Nothing
        Me.cboGruppo3.ShouldUpdateDataBase = False
        Me.cboGruppo3.ShowBorders = True
        Me.cboGruppo3.ShowEditButton = False
        Me.cboGruppo3.Size = New System.Drawing.Size(173, 21)
        Me.cboGruppo3.TabIndex = 13
        Me.cboGruppo3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboGruppo3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(20, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 16)
        Me.Label4.TabIndex = 158
        Me.Label4.Text = "Scelta dettagli gruppo:"
        '
        'tvGruppo3
        '
        Me.tvGruppo3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tvGruppo3.CheckBoxes = True
        Me.tvGruppo3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.tvGruppo3.Location = New System.Drawing.Point(23, 68)
        Me.tvGruppo3.Name = "tvGruppo3"
        Me.tvGruppo3.ShowLines = False
        Me.tvGruppo3.Size = New System.Drawing.Size(173, 116)
        Me.tvGruppo3.TabIndex = 14
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.cboGruppo2)
        Me.UiGroupBox4.Controls.Add(Me.Label3)
        Me.UiGroupBox4.Controls.Add(Me.tvGruppo2)
        Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox4.Location = New System.Drawing.Point(212, 127)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(203, 185)
        Me.UiGroupBox4.TabIndex = 4
        Me.UiGroupBox4.Text = "Raggruppamento 2"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboGruppo2
        '
        cboGruppo2_DesignTimeLayout.LayoutString = resources.GetString("cboGruppo2_DesignTimeLayout.LayoutString")
        Me.cboGruppo2.DesignTimeLayout = cboGruppo2_DesignTimeLayout
        Me.cboGruppo2.Feature = Nothing
        Me.cboGruppo2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGruppo2.GridEX = Nothing
        Me.cboGruppo2.Location = New System.Drawing.Point(23, 21)
        Me.cboGruppo2.Name = "cboGruppo2"
        Me.cboGruppo2.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboGruppo2.ProcessUpDownArrowKeys = True
        Me.cboGruppo2.SelectedIndex = -1
        Me.cboGruppo2.SelectedItem = Nothing
        Me.cboGruppo2.ShouldUpdateDataBase = False
        Me.cboGruppo2.ShowBorders = True
        Me.cboGruppo2.ShowEditButton = False
        Me.cboGruppo2.Size = New System.Drawing.Size(173, 21)
        Me.cboGruppo2.TabIndex = 10
        Me.cboGruppo2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboGruppo2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(20, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 16)
        Me.Label3.TabIndex = 157
        Me.Label3.Text = "Scelta dettagli gruppo:"
        '
        'tvGruppo2
        '
        Me.tvGruppo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tvGruppo2.CheckBoxes = True
        Me.tvGruppo2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.tvGruppo2.Location = New System.Drawing.Point(23, 68)
        Me.tvGruppo2.Name = "tvGruppo2"
        Me.tvGruppo2.ShowLines = False
        Me.tvGruppo2.Size = New System.Drawing.Size(173, 116)
        Me.tvGruppo2.TabIndex = 12
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.cboGruppo1)
        Me.UiGroupBox3.Controls.Add(Me.Label1)
        Me.UiGroupBox3.Controls.Add(Me.tvGruppo1)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(3, 127)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(203, 185)
        Me.UiGroupBox3.TabIndex = 3
        Me.UiGroupBox3.Text = "Raggruppamento 1"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboGruppo1
        '
        cboGruppo1_DesignTimeLayout.LayoutString = resources.GetString("cboGruppo1_DesignTimeLayout.LayoutString")
        Me.cboGruppo1.DesignTimeLayout = cboGruppo1_DesignTimeLayout
        Me.cboGruppo1.Feature = Nothing
        Me.cboGruppo1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGruppo1.GridEX = Nothing
        Me.cboGruppo1.Location = New System.Drawing.Point(23, 21)
        Me.cboGruppo1.Name = "cboGruppo1"
        Me.cboGruppo1.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboGruppo1.ProcessUpDownArrowKeys = True
        Me.cboGruppo1.SelectedIndex = -1
        Me.cboGruppo1.SelectedItem = Nothing
        Me.cboGruppo1.ShouldUpdateDataBase = False
        Me.cboGruppo1.ShowBorders = True
        Me.cboGruppo1.ShowEditButton = False
        Me.cboGruppo1.Size = New System.Drawing.Size(173, 21)
        Me.cboGruppo1.TabIndex = 8
        Me.cboGruppo1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboGruppo1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(20, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 16)
        Me.Label1.TabIndex = 156
        Me.Label1.Text = "Scelta dettagli gruppo:"
        '
        'tvGruppo1
        '
        Me.tvGruppo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tvGruppo1.CheckBoxes = True
        Me.tvGruppo1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.tvGruppo1.LineColor = System.Drawing.Color.White
        Me.tvGruppo1.Location = New System.Drawing.Point(23, 68)
        Me.tvGruppo1.Name = "tvGruppo1"
        Me.tvGruppo1.ShowLines = False
        Me.tvGruppo1.Size = New System.Drawing.Size(173, 116)
        Me.tvGruppo1.TabIndex = 9
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.editNome)
        Me.UiGroupBox1.Controls.Add(Me.Label8)
        Me.UiGroupBox1.Controls.Add(Me.cboSceltaStatistica)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(345, 69)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Impostazioni"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "Nome:"
        '
        'editNome
        '
        Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNome.Location = New System.Drawing.Point(104, 15)
        Me.editNome.MaxLength = 60
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(233, 21)
        Me.editNome.TabIndex = 1
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "Statistica su:"
        '
        'cboSceltaStatistica
        '
        Me.cboSceltaStatistica.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboSceltaStatistica.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSceltaStatistica.Location = New System.Drawing.Point(104, 38)
        Me.cboSceltaStatistica.Name = "cboSceltaStatistica"
        Me.cboSceltaStatistica.Size = New System.Drawing.Size(233, 21)
        Me.cboSceltaStatistica.TabIndex = 2
        Me.cboSceltaStatistica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnFiltri
        '
        Me.btnFiltri.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnFiltri.Location = New System.Drawing.Point(15, 87)
        Me.btnFiltri.Name = "btnFiltri"
        Me.btnFiltri.Size = New System.Drawing.Size(62, 21)
        Me.btnFiltri.TabIndex = 2
        Me.btnFiltri.Text = "&Filtri"
        Me.btnFiltri.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.cboAnno)
        Me.UiGroupBox2.Controls.Add(Me.Label7)
        Me.UiGroupBox2.Controls.Add(Me.cboPeriodo)
        Me.UiGroupBox2.Controls.Add(Me.Label5)
        Me.UiGroupBox2.Controls.Add(Me.cboDataDal)
        Me.UiGroupBox2.Controls.Add(Me.cboDataAl)
        Me.UiGroupBox2.Controls.Add(Me.Label18)
        Me.UiGroupBox2.Controls.Add(Me.Label6)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox2.Location = New System.Drawing.Point(354, 3)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(273, 108)
        Me.UiGroupBox2.TabIndex = 1
        Me.UiGroupBox2.Text = "Periodo"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboAnno
        '
        Me.cboAnno.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboAnno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnno.Location = New System.Drawing.Point(104, 38)
        Me.cboAnno.Name = "cboAnno"
        Me.cboAnno.Size = New System.Drawing.Size(75, 21)
        Me.cboAnno.TabIndex = 4
        Me.cboAnno.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 17)
        Me.Label7.TabIndex = 156
        Me.Label7.Text = "Anno:"
        '
        'cboPeriodo
        '
        Me.cboPeriodo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboPeriodo.Font = New System.Drawing.Font("Verdana", 8.25!)
        UiComboBoxItem25.DataRow = 16
        UiComboBoxItem25.FormatStyle.Alpha = 0
        UiComboBoxItem25.IsSeparator = False
        UiComboBoxItem25.Text = "Scelta libera"
        UiComboBoxItem25.Value = 13
        UiComboBoxItem26.DataRow = 17
        UiComboBoxItem26.FormatStyle.Alpha = 0
        UiComboBoxItem26.IsSeparator = False
        UiComboBoxItem26.Text = "Anno"
        UiComboBoxItem26.Value = 14
        UiComboBoxItem27.DataRow = 0
        UiComboBoxItem27.FormatStyle.Alpha = 0
        UiComboBoxItem27.IsSeparator = False
        UiComboBoxItem27.Text = "1° Trimestre"
        UiComboBoxItem27.Value = 15
        UiComboBoxItem28.DataRow = 1
        UiComboBoxItem28.FormatStyle.Alpha = 0
        UiComboBoxItem28.IsSeparator = False
        UiComboBoxItem28.Text = "2° Trimestre"
        UiComboBoxItem28.Value = 16
        UiComboBoxItem29.DataRow = 2
        UiComboBoxItem29.FormatStyle.Alpha = 0
        UiComboBoxItem29.IsSeparator = False
        UiComboBoxItem29.Text = "3° Trimestre"
        UiComboBoxItem29.Value = 17
        UiComboBoxItem30.DataRow = 3
        UiComboBoxItem30.FormatStyle.Alpha = 0
        UiComboBoxItem30.IsSeparator = False
        UiComboBoxItem30.Text = "4° Trimestre"
        UiComboBoxItem30.Value = 18
        UiComboBoxItem31.DataRow = 4
        UiComboBoxItem31.FormatStyle.Alpha = 0
        UiComboBoxItem31.IsSeparator = False
        UiComboBoxItem31.Text = "Gennaio"
        UiComboBoxItem31.Value = 1
        UiComboBoxItem32.DataRow = 5
        UiComboBoxItem32.FormatStyle.Alpha = 0
        UiComboBoxItem32.IsSeparator = False
        UiComboBoxItem32.Text = "Febbraio"
        UiComboBoxItem32.Value = 2
        UiComboBoxItem33.DataRow = 6
        UiComboBoxItem33.FormatStyle.Alpha = 0
        UiComboBoxItem33.IsSeparator = False
        UiComboBoxItem33.Text = "Marzo"
        UiComboBoxItem33.Value = 3
        UiComboBoxItem34.DataRow = 7
        UiComboBoxItem34.FormatStyle.Alpha = 0
        UiComboBoxItem34.IsSeparator = False
        UiComboBoxItem34.Text = "Aprile"
        UiComboBoxItem34.Value = 4
        UiComboBoxItem35.DataRow = 8
        UiComboBoxItem35.FormatStyle.Alpha = 0
        UiComboBoxItem35.IsSeparator = False
        UiComboBoxItem35.Text = "Maggio"
        UiComboBoxItem35.Value = 5
        UiComboBoxItem36.DataRow = 9
        UiComboBoxItem36.FormatStyle.Alpha = 0
        UiComboBoxItem36.IsSeparator = False
        UiComboBoxItem36.Text = "Giugno"
        UiComboBoxItem36.Value = 6
        UiComboBoxItem37.DataRow = 10
        UiComboBoxItem37.FormatStyle.Alpha = 0
        UiComboBoxItem37.IsSeparator = False
        UiComboBoxItem37.Text = "Luglio"
        UiComboBoxItem37.Value = 7
        UiComboBoxItem38.DataRow = 11
        UiComboBoxItem38.FormatStyle.Alpha = 0
        UiComboBoxItem38.IsSeparator = False
        UiComboBoxItem38.Text = "Agosto"
        UiComboBoxItem38.Value = 8
        UiComboBoxItem39.DataRow = 12
        UiComboBoxItem39.FormatStyle.Alpha = 0
        UiComboBoxItem39.IsSeparator = False
        UiComboBoxItem39.Text = "Settembre"
        UiComboBoxItem39.Value = 9
        UiComboBoxItem40.DataRow = 13
        UiComboBoxItem40.FormatStyle.Alpha = 0
        UiComboBoxItem40.IsSeparator = False
        UiComboBoxItem40.Text = "Ottobre"
        UiComboBoxItem40.Value = 10
        UiComboBoxItem41.DataRow = 14
        UiComboBoxItem41.FormatStyle.Alpha = 0
        UiComboBoxItem41.IsSeparator = False
        UiComboBoxItem41.Text = "Novembre"
        UiComboBoxItem41.Value = 11
        UiComboBoxItem42.DataRow = 15
        UiComboBoxItem42.FormatStyle.Alpha = 0
        UiComboBoxItem42.IsSeparator = False
        UiComboBoxItem42.Text = "Dicembre"
        UiComboBoxItem42.Value = 12
        UiComboBoxItem43.DataRow = 16
        UiComboBoxItem43.FormatStyle.Alpha = 0
        UiComboBoxItem43.IsSeparator = False
        UiComboBoxItem43.Text = "Scelta libera"
        UiComboBoxItem43.Value = 13
        UiComboBoxItem44.DataRow = 17
        UiComboBoxItem44.FormatStyle.Alpha = 0
        UiComboBoxItem44.IsSeparator = False
        UiComboBoxItem44.Text = "Anno"
        UiComboBoxItem44.Value = 14
        UiComboBoxItem45.DataRow = 0
        UiComboBoxItem45.FormatStyle.Alpha = 0
        UiComboBoxItem45.IsSeparator = False
        UiComboBoxItem45.Text = "1° Trimestre"
        UiComboBoxItem45.Value = 15
        UiComboBoxItem46.DataRow = 1
        UiComboBoxItem46.FormatStyle.Alpha = 0
        UiComboBoxItem46.IsSeparator = False
        UiComboBoxItem46.Text = "2° Trimestre"
        UiComboBoxItem46.Value = 16
        UiComboBoxItem47.DataRow = 2
        UiComboBoxItem47.FormatStyle.Alpha = 0
        UiComboBoxItem47.IsSeparator = False
        UiComboBoxItem47.Text = "3° Trimestre"
        UiComboBoxItem47.Value = 17
        UiComboBoxItem48.DataRow = 3
        UiComboBoxItem48.FormatStyle.Alpha = 0
        UiComboBoxItem48.IsSeparator = False
        UiComboBoxItem48.Text = "4° Trimestre"
        UiComboBoxItem48.Value = 18
        UiComboBoxItem49.DataRow = 4
        UiComboBoxItem49.FormatStyle.Alpha = 0
        UiComboBoxItem49.IsSeparator = False
        UiComboBoxItem49.Text = "Gennaio"
        UiComboBoxItem49.Value = 1
        UiComboBoxItem50.DataRow = 5
        UiComboBoxItem50.FormatStyle.Alpha = 0
        UiComboBoxItem50.IsSeparator = False
        UiComboBoxItem50.Text = "Febbraio"
        UiComboBoxItem50.Value = 2
        UiComboBoxItem51.DataRow = 6
        UiComboBoxItem51.FormatStyle.Alpha = 0
        UiComboBoxItem51.IsSeparator = False
        UiComboBoxItem51.Text = "Marzo"
        UiComboBoxItem51.Value = 3
        UiComboBoxItem52.DataRow = 7
        UiComboBoxItem52.FormatStyle.Alpha = 0
        UiComboBoxItem52.IsSeparator = False
        UiComboBoxItem52.Text = "Aprile"
        UiComboBoxItem52.Value = 4
        UiComboBoxItem53.DataRow = 8
        UiComboBoxItem53.FormatStyle.Alpha = 0
        UiComboBoxItem53.IsSeparator = False
        UiComboBoxItem53.Text = "Maggio"
        UiComboBoxItem53.Value = 5
        UiComboBoxItem54.DataRow = 9
        UiComboBoxItem54.FormatStyle.Alpha = 0
        UiComboBoxItem54.IsSeparator = False
        UiComboBoxItem54.Text = "Giugno"
        UiComboBoxItem54.Value = 6
        UiComboBoxItem55.DataRow = 10
        UiComboBoxItem55.FormatStyle.Alpha = 0
        UiComboBoxItem55.IsSeparator = False
        UiComboBoxItem55.Text = "Luglio"
        UiComboBoxItem55.Value = 7
        UiComboBoxItem56.DataRow = 11
        UiComboBoxItem56.FormatStyle.Alpha = 0
        UiComboBoxItem56.IsSeparator = False
        UiComboBoxItem56.Text = "Agosto"
        UiComboBoxItem56.Value = 8
        UiComboBoxItem57.DataRow = 12
        UiComboBoxItem57.FormatStyle.Alpha = 0
        UiComboBoxItem57.IsSeparator = False
        UiComboBoxItem57.Text = "Settembre"
        UiComboBoxItem57.Value = 9
        UiComboBoxItem58.DataRow = 13
        UiComboBoxItem58.FormatStyle.Alpha = 0
        UiComboBoxItem58.IsSeparator = False
        UiComboBoxItem58.Text = "Ottobre"
        UiComboBoxItem58.Value = 10
        UiComboBoxItem59.DataRow = 14
        UiComboBoxItem59.FormatStyle.Alpha = 0
        UiComboBoxItem59.IsSeparator = False
        UiComboBoxItem59.Text = "Novembre"
        UiComboBoxItem59.Value = 11
        UiComboBoxItem60.DataRow = 15
        UiComboBoxItem60.FormatStyle.Alpha = 0
        UiComboBoxItem60.IsSeparator = False
        UiComboBoxItem60.Text = "Dicembre"
        UiComboBoxItem60.Value = 12
        UiComboBoxItem61.DataRow = 16
        UiComboBoxItem61.FormatStyle.Alpha = 0
        UiComboBoxItem61.IsSeparator = False
        UiComboBoxItem61.Text = "Scelta libera"
        UiComboBoxItem61.Value = 13
        UiComboBoxItem62.DataRow = 17
        UiComboBoxItem62.FormatStyle.Alpha = 0
        UiComboBoxItem62.IsSeparator = False
        UiComboBoxItem62.Text = "Anno"
        UiComboBoxItem62.Value = 14
        UiComboBoxItem63.DataRow = 0
        UiComboBoxItem63.FormatStyle.Alpha = 0
        UiComboBoxItem63.IsSeparator = False
        UiComboBoxItem63.Text = "1° Trimestre"
        UiComboBoxItem63.Value = 15
        UiComboBoxItem64.DataRow = 1
        UiComboBoxItem64.FormatStyle.Alpha = 0
        UiComboBoxItem64.IsSeparator = False
        UiComboBoxItem64.Text = "2° Trimestre"
        UiComboBoxItem64.Value = 16
        UiComboBoxItem65.DataRow = 2
        UiComboBoxItem65.FormatStyle.Alpha = 0
        UiComboBoxItem65.IsSeparator = False
        UiComboBoxItem65.Text = "3° Trimestre"
        UiComboBoxItem65.Value = 17
        UiComboBoxItem66.DataRow = 3
        UiComboBoxItem66.FormatStyle.Alpha = 0
        UiComboBoxItem66.IsSeparator = False
        UiComboBoxItem66.Text = "4° Trimestre"
        UiComboBoxItem66.Value = 18
        UiComboBoxItem67.DataRow = 4
        UiComboBoxItem67.FormatStyle.Alpha = 0
        UiComboBoxItem67.IsSeparator = False
        UiComboBoxItem67.Text = "Gennaio"
        UiComboBoxItem67.Value = 1
        UiComboBoxItem68.DataRow = 5
        UiComboBoxItem68.FormatStyle.Alpha = 0
        UiComboBoxItem68.IsSeparator = False
        UiComboBoxItem68.Text = "Febbraio"
        UiComboBoxItem68.Value = 2
        UiComboBoxItem69.DataRow = 6
        UiComboBoxItem69.FormatStyle.Alpha = 0
        UiComboBoxItem69.IsSeparator = False
        UiComboBoxItem69.Text = "Marzo"
        UiComboBoxItem69.Value = 3
        UiComboBoxItem70.DataRow = 7
        UiComboBoxItem70.FormatStyle.Alpha = 0
        UiComboBoxItem70.IsSeparator = False
        UiComboBoxItem70.Text = "Aprile"
        UiComboBoxItem70.Value = 4
        UiComboBoxItem71.DataRow = 8
        UiComboBoxItem71.FormatStyle.Alpha = 0
        UiComboBoxItem71.IsSeparator = False
        UiComboBoxItem71.Text = "Maggio"
        UiComboBoxItem71.Value = 5
        UiComboBoxItem72.DataRow = 9
        UiComboBoxItem72.FormatStyle.Alpha = 0
        UiComboBoxItem72.IsSeparator = False
        UiComboBoxItem72.Text = "Giugno"
        UiComboBoxItem72.Value = 6
        UiComboBoxItem73.DataRow = 10
        UiComboBoxItem73.FormatStyle.Alpha = 0
        UiComboBoxItem73.IsSeparator = False
        UiComboBoxItem73.Text = "Luglio"
        UiComboBoxItem73.Value = 7
        UiComboBoxItem74.DataRow = 11
        UiComboBoxItem74.FormatStyle.Alpha = 0
        UiComboBoxItem74.IsSeparator = False
        UiComboBoxItem74.Text = "Agosto"
        UiComboBoxItem74.Value = 8
        UiComboBoxItem75.DataRow = 12
        UiComboBoxItem75.FormatStyle.Alpha = 0
        UiComboBoxItem75.IsSeparator = False
        UiComboBoxItem75.Text = "Settembre"
        UiComboBoxItem75.Value = 9
        UiComboBoxItem76.DataRow = 13
        UiComboBoxItem76.FormatStyle.Alpha = 0
        UiComboBoxItem76.IsSeparator = False
        UiComboBoxItem76.Text = "Ottobre"
        UiComboBoxItem76.Value = 10
        UiComboBoxItem77.DataRow = 14
        UiComboBoxItem77.FormatStyle.Alpha = 0
        UiComboBoxItem77.IsSeparator = False
        UiComboBoxItem77.Text = "Novembre"
        UiComboBoxItem77.Value = 11
        UiComboBoxItem78.DataRow = 15
        UiComboBoxItem78.FormatStyle.Alpha = 0
        UiComboBoxItem78.IsSeparator = False
        UiComboBoxItem78.Text = "Dicembre"
        UiComboBoxItem78.Value = 12
        Me.cboPeriodo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem25, UiComboBoxItem26, UiComboBoxItem27, UiComboBoxItem28, UiComboBoxItem29, UiComboBoxItem30, UiComboBoxItem31, UiComboBoxItem32, UiComboBoxItem33, UiComboBoxItem34, UiComboBoxItem35, UiComboBoxItem36, UiComboBoxItem37, UiComboBoxItem38, UiComboBoxItem39, UiComboBoxItem40, UiComboBoxItem41, UiComboBoxItem42, UiComboBoxItem43, UiComboBoxItem44, UiComboBoxItem45, UiComboBoxItem46, UiComboBoxItem47, UiComboBoxItem48, UiComboBoxItem49, UiComboBoxItem50, UiComboBoxItem51, UiComboBoxItem52, UiComboBoxItem53, UiComboBoxItem54, UiComboBoxItem55, UiComboBoxItem56, UiComboBoxItem57, UiComboBoxItem58, UiComboBoxItem59, UiComboBoxItem60, UiComboBoxItem61, UiComboBoxItem62, UiComboBoxItem63, UiComboBoxItem64, UiComboBoxItem65, UiComboBoxItem66, UiComboBoxItem67, UiComboBoxItem68, UiComboBoxItem69, UiComboBoxItem70, UiComboBoxItem71, UiComboBoxItem72, UiComboBoxItem73, UiComboBoxItem74, UiComboBoxItem75, UiComboBoxItem76, UiComboBoxItem77, UiComboBoxItem78})
        Me.cboPeriodo.Location = New System.Drawing.Point(104, 15)
        Me.cboPeriodo.Name = "cboPeriodo"
        Me.cboPeriodo.Size = New System.Drawing.Size(159, 21)
        Me.cboPeriodo.TabIndex = 3
        Me.cboPeriodo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(8, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 16)
        Me.Label5.TabIndex = 154
        Me.Label5.Text = "Periodo:"
        '
        'cboDataDal
        '
        Me.cboDataDal.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataDal.DropDownCalendar.Name = ""
        Me.cboDataDal.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataDal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataDal.Location = New System.Drawing.Point(104, 61)
        Me.cboDataDal.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Strong
        Me.cboDataDal.Name = "cboDataDal"
        Me.cboDataDal.NullButtonText = ""
        Me.cboDataDal.ShowUpDown = True
        Me.cboDataDal.Size = New System.Drawing.Size(112, 21)
        Me.cboDataDal.TabIndex = 5
        Me.cboDataDal.TodayButtonText = "Oggi"
        Me.cboDataDal.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
        Me.cboDataDal.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'cboDataAl
        '
        Me.cboDataAl.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataAl.DropDownCalendar.Name = ""
        Me.cboDataAl.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataAl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataAl.Location = New System.Drawing.Point(104, 84)
        Me.cboDataAl.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Strong
        Me.cboDataAl.Name = "cboDataAl"
        Me.cboDataAl.NullButtonText = ""
        Me.cboDataAl.ShowUpDown = True
        Me.cboDataAl.Size = New System.Drawing.Size(112, 21)
        Me.cboDataAl.TabIndex = 6
        Me.cboDataAl.TodayButtonText = "Oggi"
        Me.cboDataAl.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
        Me.cboDataAl.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 17)
        Me.Label18.TabIndex = 151
        Me.Label18.Text = "Calcola dal:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 17)
        Me.Label6.TabIndex = 152
        Me.Label6.Text = "al:"
        '
        'tabElaborazione
        '
        Me.tabElaborazione.Controls.Add(Me.btnExpand)
        Me.tabElaborazione.Controls.Add(Me.grdStat)
        Me.tabElaborazione.Controls.Add(Me.grdStatFiltri)
        Me.tabElaborazione.Key = "tabElaborazione"
        Me.tabElaborazione.Location = New System.Drawing.Point(1, 22)
        Me.tabElaborazione.Name = "tabElaborazione"
        Me.tabElaborazione.Size = New System.Drawing.Size(630, 344)
        Me.tabElaborazione.TabStop = True
        Me.tabElaborazione.Text = "&Elaborazione"
        '
        'btnExpand
        '
        Me.btnExpand.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.DropDown
        Me.btnExpand.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnExpand.Location = New System.Drawing.Point(15, 10)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(127, 21)
        Me.btnExpand.TabIndex = 157
        Me.btnExpand.Text = "Espandi/Collassa"
        Me.btnExpand.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'grdStat
        '
        Me.grdStat.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.grdStat.AllowInsert = False
        Me.grdStat.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdStat.AlternatingColors = True
        Me.grdStat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdStat.BuiltInTextsData = resources.GetString("grdStat.BuiltInTextsData")
        Me.grdStat.DataMember = Nothing
        Me.grdStat.DefaultSearchField = Nothing
        Me.grdStat.DelayEditionOnClick = True
        Me.grdStat.EmptyRows = True
        Me.grdStat.ExportFile = "Export.xls"
        Me.grdStat.GroupByBoxVisible = False
        Me.grdStat.GroupRowVisualStyle = Janus.Windows.GridEX.GroupRowVisualStyle.Outlook2003
        Me.grdStat.GroupTotalRowFormatStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grdStat.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
        Me.grdStat.Location = New System.Drawing.Point(0, 37)
        Me.grdStat.Name = "grdStat"
        Me.grdStat.ReadOnly = True
        Me.grdStat.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdStat.SelectionMode = Janus.Windows.GridEX.SelectionMode.SingleSelection
        Me.grdStat.Size = New System.Drawing.Size(630, 307)
        Me.grdStat.TabIndex = 152
        Me.grdStat.Tag = ""
        Me.grdStat.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdStat.WatermarkImage.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdStatFiltri
        '
        Me.grdStatFiltri.AllowCardSizing = False
        Me.grdStatFiltri.AllowColumnDrag = False
        Me.grdStatFiltri.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.grdStatFiltri.AllowInsert = False
        Me.grdStatFiltri.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdStatFiltri.AlternatingColors = True
        Me.grdStatFiltri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdStatFiltri.BuiltInTextsData = resources.GetString("grdStatFiltri.BuiltInTextsData")
        Me.grdStatFiltri.DataMember = Nothing
        Me.grdStatFiltri.DefaultSearchField = Nothing
        Me.grdStatFiltri.DelayEditionOnClick = True
        Me.grdStatFiltri.EmptyRows = True
        Me.grdStatFiltri.ExportFile = "Export.xls"
        Me.grdStatFiltri.GroupRowVisualStyle = Janus.Windows.GridEX.GroupRowVisualStyle.Outlook2003
        Me.grdStatFiltri.GroupTotalRowFormatStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grdStatFiltri.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
        Me.grdStatFiltri.Location = New System.Drawing.Point(0, 37)
        Me.grdStatFiltri.Name = "grdStatFiltri"
        Me.grdStatFiltri.ReadOnly = True
        Me.grdStatFiltri.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdStatFiltri.SelectionMode = Janus.Windows.GridEX.SelectionMode.SingleSelection
        Me.grdStatFiltri.Size = New System.Drawing.Size(630, 307)
        Me.grdStatFiltri.TabIndex = 153
        Me.grdStatFiltri.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdStatFiltri.WatermarkImage.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatisticaDataControl
        '
        Me.Controls.Add(Me.tabStat)
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "StatisticaDataControl"
        Me.Size = New System.Drawing.Size(632, 367)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabStat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStat.ResumeLayout(False)
        Me.tabImpostazioni.ResumeLayout(False)
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        CType(Me.cboGruppo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        CType(Me.cboGruppo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.cboGruppo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        Me.tabElaborazione.ResumeLayout(False)
        CType(Me.grdStat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdStatFiltri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabStat As TabControlWithAutoFocus
    Friend WithEvents tabImpostazioni As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox5 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tvGruppo3 As System.Windows.Forms.TreeView
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tvGruppo2 As System.Windows.Forms.TreeView
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tvGruppo1 As System.Windows.Forms.TreeView
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnFiltri As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboDataDal As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents cboDataAl As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tabElaborazione As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents cboSceltaStatistica As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents btnElabora As Janus.Windows.EditControls.UIButton
    Friend WithEvents grdStat As Janus.Windows.GridEX.GridEX
    Friend WithEvents grdStatFiltri As Janus.Windows.GridEX.GridEX
    Friend WithEvents cboPeriodo As PeriodoCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboAnno As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboGruppo1 As Lanterex.Forms.MultiColumnDataBoundCombo
    Friend WithEvents cboGruppo3 As Lanterex.Forms.MultiColumnDataBoundCombo
    Friend WithEvents cboGruppo2 As Lanterex.Forms.MultiColumnDataBoundCombo
    Friend WithEvents btnExpand As Janus.Windows.EditControls.UIButton
End Class
End Namespace
