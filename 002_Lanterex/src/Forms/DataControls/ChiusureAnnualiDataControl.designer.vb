Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChiusureAnnualiDataControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChiusureAnnualiDataControl))
        Dim cboContoApertura_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim cboContoChiusura_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim cboCausaleApertura_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim cboCausaleChiusura_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim cboContoProfittiPerdite_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim cboCausaleProfittiPerdite_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.gbAmmin = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnAmmin = New Janus.Windows.EditControls.UIButton()
        Me.gbContabile = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboDataApertura = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboDataChiusura = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.gbPatrimoniale = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboContoApertura = New ContiMultiColumnCombo()
        Me.cboContoChiusura = New ContiMultiColumnCombo()
        Me.cboCausaleApertura = New MultiColumnDataBoundCombo()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboCausaleChiusura = New MultiColumnDataBoundCombo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.gbEconomico = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboContoProfittiPerdite = New ContiMultiColumnCombo()
        Me.cboCausaleProfittiPerdite = New MultiColumnDataBoundCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnContabile = New Janus.Windows.EditControls.UIButton()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.gbAmmin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAmmin.SuspendLayout()
        CType(Me.gbContabile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbContabile.SuspendLayout()
        CType(Me.gbPatrimoniale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPatrimoniale.SuspendLayout()
        CType(Me.cboContoApertura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboContoChiusura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCausaleApertura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCausaleChiusura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbEconomico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEconomico.SuspendLayout()
        CType(Me.cboContoProfittiPerdite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCausaleProfittiPerdite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
        Me.gbBackground.Controls.Add(Me.gbAmmin)
        Me.gbBackground.Controls.Add(Me.gbContabile)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(624, 368)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'gbAmmin
        '
        Me.gbAmmin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAmmin.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
        Me.gbAmmin.Controls.Add(Me.Label1)
        Me.gbAmmin.Controls.Add(Me.btnAmmin)
        Me.gbAmmin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAmmin.FrameStyle = Janus.Windows.EditControls.FrameStyle.Bottom
        Me.gbAmmin.Location = New System.Drawing.Point(6, 3)
        Me.gbAmmin.Name = "gbAmmin"
        Me.gbAmmin.Size = New System.Drawing.Size(612, 123)
        Me.gbAmmin.TabIndex = 0
        Me.gbAmmin.Text = "Chiusura Amministrativa"
        Me.gbAmmin.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(601, 74)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'btnAmmin
        '
        Me.btnAmmin.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmmin.Location = New System.Drawing.Point(11, 92)
        Me.btnAmmin.Name = "btnAmmin"
        Me.btnAmmin.Size = New System.Drawing.Size(277, 23)
        Me.btnAmmin.TabIndex = 0
        Me.btnAmmin.Text = "Esegui chiusura AMMINISTRATIVA annuale"
        Me.btnAmmin.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'gbContabile
        '
        Me.gbContabile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbContabile.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
        Me.gbContabile.Controls.Add(Me.Label8)
        Me.gbContabile.Controls.Add(Me.cboDataApertura)
        Me.gbContabile.Controls.Add(Me.Label18)
        Me.gbContabile.Controls.Add(Me.cboDataChiusura)
        Me.gbContabile.Controls.Add(Me.gbPatrimoniale)
        Me.gbContabile.Controls.Add(Me.gbEconomico)
        Me.gbContabile.Controls.Add(Me.Label2)
        Me.gbContabile.Controls.Add(Me.btnContabile)
        Me.gbContabile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbContabile.FrameStyle = Janus.Windows.EditControls.FrameStyle.Bottom
        Me.gbContabile.Location = New System.Drawing.Point(3, 132)
        Me.gbContabile.Name = "gbContabile"
        Me.gbContabile.Size = New System.Drawing.Size(615, 233)
        Me.gbContabile.TabIndex = 1
        Me.gbContabile.Text = "Chiusura Contabile"
        Me.gbContabile.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(282, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 13)
        Me.Label8.TabIndex = 110
        Me.Label8.Text = "Data apertura dei conti:"
        '
        'cboDataApertura
        '
        Me.cboDataApertura.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboDataApertura.DropDownCalendar.Name = ""
        Me.cboDataApertura.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataApertura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataApertura.Location = New System.Drawing.Point(431, 48)
        Me.cboDataApertura.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.IncompleteAllowed
        Me.cboDataApertura.Name = "cboDataApertura"
        Me.cboDataApertura.NullButtonText = "Nessuna"
        Me.cboDataApertura.ShowUpDown = True
        Me.cboDataApertura.Size = New System.Drawing.Size(112, 21)
        Me.cboDataApertura.TabIndex = 1
        Me.cboDataApertura.TodayButtonText = "Oggi"
        Me.cboDataApertura.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataApertura.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(143, 13)
        Me.Label18.TabIndex = 108
        Me.Label18.Text = "Data chiusura dei conti:"
        '
        'cboDataChiusura
        '
        Me.cboDataChiusura.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboDataChiusura.DropDownCalendar.Name = ""
        Me.cboDataChiusura.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataChiusura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataChiusura.Location = New System.Drawing.Point(157, 48)
        Me.cboDataChiusura.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.IncompleteAllowed
        Me.cboDataChiusura.Name = "cboDataChiusura"
        Me.cboDataChiusura.NullButtonText = "Nessuna"
        Me.cboDataChiusura.ShowUpDown = True
        Me.cboDataChiusura.Size = New System.Drawing.Size(112, 21)
        Me.cboDataChiusura.TabIndex = 0
        Me.cboDataChiusura.TodayButtonText = "Oggi"
        Me.cboDataChiusura.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataChiusura.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'gbPatrimoniale
        '
        Me.gbPatrimoniale.BackColor = System.Drawing.Color.Transparent
        Me.gbPatrimoniale.Controls.Add(Me.cboContoApertura)
        Me.gbPatrimoniale.Controls.Add(Me.cboContoChiusura)
        Me.gbPatrimoniale.Controls.Add(Me.cboCausaleApertura)
        Me.gbPatrimoniale.Controls.Add(Me.Label6)
        Me.gbPatrimoniale.Controls.Add(Me.Label7)
        Me.gbPatrimoniale.Controls.Add(Me.cboCausaleChiusura)
        Me.gbPatrimoniale.Controls.Add(Me.Label4)
        Me.gbPatrimoniale.Controls.Add(Me.Label5)
        Me.gbPatrimoniale.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPatrimoniale.FrameStyle = Janus.Windows.EditControls.FrameStyle.Bottom
        Me.gbPatrimoniale.Location = New System.Drawing.Point(312, 75)
        Me.gbPatrimoniale.Name = "gbPatrimoniale"
        Me.gbPatrimoniale.Size = New System.Drawing.Size(300, 127)
        Me.gbPatrimoniale.TabIndex = 3
        Me.gbPatrimoniale.Text = "Stato patrimoniale"
        Me.gbPatrimoniale.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboContoApertura
        '
        cboContoApertura_DesignTimeLayout.LayoutString = resources.GetString("cboContoApertura_DesignTimeLayout.LayoutString")
        Me.cboContoApertura.DesignTimeLayout = cboContoApertura_DesignTimeLayout
        Me.cboContoApertura.Feature = Nothing
        Me.cboContoApertura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboContoApertura.GridEX = Nothing
        Me.cboContoApertura.Location = New System.Drawing.Point(154, 39)
        Me.cboContoApertura.Name = "cboContoApertura"
        Me.cboContoApertura.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboContoApertura.SelectedIndex = -1
        Me.cboContoApertura.SelectedItem = Nothing
        Me.cboContoApertura.ShouldUpdateDataBase = False
        Me.cboContoApertura.ShowBorders = True
        Me.cboContoApertura.ShowEditButton = False
        Me.cboContoApertura.ShowPartitari = False
        Me.cboContoApertura.Size = New System.Drawing.Size(135, 21)
        Me.cboContoApertura.TabIndex = 1
        Me.cboContoApertura.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboContoChiusura
        '
        cboContoChiusura_DesignTimeLayout.LayoutString = resources.GetString("cboContoChiusura_DesignTimeLayout.LayoutString")
        Me.cboContoChiusura.DesignTimeLayout = cboContoChiusura_DesignTimeLayout
        Me.cboContoChiusura.Feature = Nothing
        Me.cboContoChiusura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboContoChiusura.GridEX = Nothing
        Me.cboContoChiusura.Location = New System.Drawing.Point(154, 15)
        Me.cboContoChiusura.Name = "cboContoChiusura"
        Me.cboContoChiusura.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboContoChiusura.SelectedIndex = -1
        Me.cboContoChiusura.SelectedItem = Nothing
        Me.cboContoChiusura.ShouldUpdateDataBase = False
        Me.cboContoChiusura.ShowBorders = True
        Me.cboContoChiusura.ShowEditButton = False
        Me.cboContoChiusura.ShowPartitari = False
        Me.cboContoChiusura.Size = New System.Drawing.Size(135, 21)
        Me.cboContoChiusura.TabIndex = 0
        Me.cboContoChiusura.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboCausaleApertura
        '
        cboCausaleApertura_DesignTimeLayout.LayoutString = resources.GetString("cboCausaleApertura_DesignTimeLayout.LayoutString")
        Me.cboCausaleApertura.DesignTimeLayout = cboCausaleApertura_DesignTimeLayout
        Me.cboCausaleApertura.Feature = Nothing
        Me.cboCausaleApertura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausaleApertura.GridEX = Nothing
        Me.cboCausaleApertura.Location = New System.Drawing.Point(154, 87)
        Me.cboCausaleApertura.Name = "cboCausaleApertura"
        Me.cboCausaleApertura.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
        Me.cboCausaleApertura.SelectedIndex = -1
        Me.cboCausaleApertura.SelectedItem = Nothing
        Me.cboCausaleApertura.ShouldUpdateDataBase = True
        Me.cboCausaleApertura.ShowBorders = True
        Me.cboCausaleApertura.ShowEditButton = True
        Me.cboCausaleApertura.Size = New System.Drawing.Size(135, 21)
        Me.cboCausaleApertura.TabIndex = 3
        Me.cboCausaleApertura.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 13)
        Me.Label6.TabIndex = 147
        Me.Label6.Text = "Causale reg. apertura:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 13)
        Me.Label7.TabIndex = 146
        Me.Label7.Text = "Conto bilancio apertura:"
        '
        'cboCausaleChiusura
        '
        cboCausaleChiusura_DesignTimeLayout.LayoutString = resources.GetString("cboCausaleChiusura_DesignTimeLayout.LayoutString")
        Me.cboCausaleChiusura.DesignTimeLayout = cboCausaleChiusura_DesignTimeLayout
        Me.cboCausaleChiusura.Feature = Nothing
        Me.cboCausaleChiusura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausaleChiusura.GridEX = Nothing
        Me.cboCausaleChiusura.Location = New System.Drawing.Point(154, 63)
        Me.cboCausaleChiusura.Name = "cboCausaleChiusura"
        Me.cboCausaleChiusura.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
        Me.cboCausaleChiusura.SelectedIndex = -1
        Me.cboCausaleChiusura.SelectedItem = Nothing
        Me.cboCausaleChiusura.ShouldUpdateDataBase = True
        Me.cboCausaleChiusura.ShowBorders = True
        Me.cboCausaleChiusura.ShowEditButton = True
        Me.cboCausaleChiusura.Size = New System.Drawing.Size(135, 21)
        Me.cboCausaleChiusura.TabIndex = 2
        Me.cboCausaleChiusura.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 13)
        Me.Label4.TabIndex = 143
        Me.Label4.Text = "Causale reg. chiusura:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 13)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "Conto bilancio chiusura:"
        '
        'gbEconomico
        '
        Me.gbEconomico.BackColor = System.Drawing.Color.Transparent
        Me.gbEconomico.Controls.Add(Me.cboContoProfittiPerdite)
        Me.gbEconomico.Controls.Add(Me.cboCausaleProfittiPerdite)
        Me.gbEconomico.Controls.Add(Me.Label3)
        Me.gbEconomico.Controls.Add(Me.Label51)
        Me.gbEconomico.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEconomico.FrameStyle = Janus.Windows.EditControls.FrameStyle.Bottom
        Me.gbEconomico.Location = New System.Drawing.Point(8, 75)
        Me.gbEconomico.Name = "gbEconomico"
        Me.gbEconomico.Size = New System.Drawing.Size(302, 127)
        Me.gbEconomico.TabIndex = 2
        Me.gbEconomico.Text = "Conto economico"
        Me.gbEconomico.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboContoProfittiPerdite
        '
        cboContoProfittiPerdite_DesignTimeLayout.LayoutString = resources.GetString("cboContoProfittiPerdite_DesignTimeLayout.LayoutString")
        Me.cboContoProfittiPerdite.DesignTimeLayout = cboContoProfittiPerdite_DesignTimeLayout
        Me.cboContoProfittiPerdite.Feature = Nothing
        Me.cboContoProfittiPerdite.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboContoProfittiPerdite.GridEX = Nothing
        Me.cboContoProfittiPerdite.Location = New System.Drawing.Point(150, 15)
        Me.cboContoProfittiPerdite.Name = "cboContoProfittiPerdite"
        Me.cboContoProfittiPerdite.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboContoProfittiPerdite.SelectedIndex = -1
        Me.cboContoProfittiPerdite.SelectedItem = Nothing
        Me.cboContoProfittiPerdite.ShouldUpdateDataBase = False
        Me.cboContoProfittiPerdite.ShowBorders = True
        Me.cboContoProfittiPerdite.ShowEditButton = False
        Me.cboContoProfittiPerdite.ShowPartitari = False
        Me.cboContoProfittiPerdite.Size = New System.Drawing.Size(135, 21)
        Me.cboContoProfittiPerdite.TabIndex = 0
        Me.cboContoProfittiPerdite.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboCausaleProfittiPerdite
        '
        cboCausaleProfittiPerdite_DesignTimeLayout.LayoutString = resources.GetString("cboCausaleProfittiPerdite_DesignTimeLayout.LayoutString")
        Me.cboCausaleProfittiPerdite.DesignTimeLayout = cboCausaleProfittiPerdite_DesignTimeLayout
        Me.cboCausaleProfittiPerdite.Feature = Nothing
        Me.cboCausaleProfittiPerdite.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausaleProfittiPerdite.GridEX = Nothing
        Me.cboCausaleProfittiPerdite.Location = New System.Drawing.Point(150, 39)
        Me.cboCausaleProfittiPerdite.Name = "cboCausaleProfittiPerdite"
        Me.cboCausaleProfittiPerdite.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
        Me.cboCausaleProfittiPerdite.SelectedIndex = -1
        Me.cboCausaleProfittiPerdite.SelectedItem = Nothing
        Me.cboCausaleProfittiPerdite.ShouldUpdateDataBase = True
        Me.cboCausaleProfittiPerdite.ShowBorders = True
        Me.cboCausaleProfittiPerdite.ShowEditButton = True
        Me.cboCausaleProfittiPerdite.Size = New System.Drawing.Size(135, 21)
        Me.cboCausaleProfittiPerdite.TabIndex = 1
        Me.cboCausaleProfittiPerdite.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 13)
        Me.Label3.TabIndex = 143
        Me.Label3.Text = "Causale registrazioni:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(142, 13)
        Me.Label51.TabIndex = 80
        Me.Label51.Text = "Conto profitti e perdite:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(607, 57)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Crea in contabilità le scritture automatiche di chiusura e apertura."
        '
        'btnContabile
        '
        Me.btnContabile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContabile.Location = New System.Drawing.Point(14, 206)
        Me.btnContabile.Name = "btnContabile"
        Me.btnContabile.Size = New System.Drawing.Size(277, 23)
        Me.btnContabile.TabIndex = 0
        Me.btnContabile.TabStop = False
        Me.btnContabile.Text = "Esegui chiusura CONTABILE annuale"
        Me.btnContabile.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ChiusureAnnualiDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "ChiusureAnnualiDataControl"
        Me.Size = New System.Drawing.Size(624, 368)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.gbAmmin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAmmin.ResumeLayout(False)
        CType(Me.gbContabile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbContabile.ResumeLayout(False)
        Me.gbContabile.PerformLayout()
        CType(Me.gbPatrimoniale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPatrimoniale.ResumeLayout(False)
        Me.gbPatrimoniale.PerformLayout()
        CType(Me.cboContoApertura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboContoChiusura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCausaleApertura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCausaleChiusura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbEconomico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEconomico.ResumeLayout(False)
        Me.gbEconomico.PerformLayout()
        CType(Me.cboContoProfittiPerdite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCausaleProfittiPerdite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents gbAmmin As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAmmin As Janus.Windows.EditControls.UIButton
    Friend WithEvents gbContabile As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnContabile As Janus.Windows.EditControls.UIButton
    Friend WithEvents gbEconomico As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents gbPatrimoniale As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboCausaleChiusura As MultiColumnDataBoundCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboCausaleProfittiPerdite As MultiColumnDataBoundCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboCausaleApertura As MultiColumnDataBoundCombo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboDataApertura As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboDataChiusura As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents cboContoProfittiPerdite As ContiMultiColumnCombo
    Friend WithEvents cboContoApertura As ContiMultiColumnCombo
    Friend WithEvents cboContoChiusura As ContiMultiColumnCombo

End Class
End Namespace
