Imports Lanterex.Forms

Namespace Forms.DataControls

  Partial Class ModelloContabileDataControl
    Inherits DataControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
      If disposing Then
        If Not (components Is Nothing) Then
          components.Dispose()
        End If
      End If
      MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabModelliContabili As TabControlWithAutoFocus
    Friend WithEvents TabGenerale As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents cboConto As ContiMultiColumnCombo
    Friend WithEvents gbOperazione As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboPartita As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboSegnoIVA As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboRegistroIva As DataBoundCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboOperazione As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents editCodice As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboCausaleContabile As MultiColumnDataBoundCombo
    Friend WithEvents TabDettagli As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Dettagli As DataGridWithViews
    Friend WithEvents chkAttivo As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents cboRegistrazione As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container()
      Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModelloContabileDataControl))
      Dim UiComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem21 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem22 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim UiComboBoxItem23 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
      Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
      Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
      Me.tabModelliContabili = New TabControlWithAutoFocus(Me.components)
      Me.TabGenerale = New Janus.Windows.UI.Tab.UITabPage()
      Me.cboConto = New ContiMultiColumnCombo()
      Me.gbOperazione = New Janus.Windows.EditControls.UIGroupBox()
      Me.Label7 = New System.Windows.Forms.Label()
      Me.cboRegistrazione = New Janus.Windows.EditControls.UIComboBox()
      Me.cboPartita = New Janus.Windows.EditControls.UIComboBox()
      Me.Label6 = New System.Windows.Forms.Label()
      Me.cboSegnoIVA = New Janus.Windows.EditControls.UIComboBox()
      Me.Label5 = New System.Windows.Forms.Label()
      Me.cboRegistroIva = New DataBoundCombo()
      Me.Label2 = New System.Windows.Forms.Label()
      Me.cboOperazione = New Janus.Windows.EditControls.UIComboBox()
      Me.Label4 = New System.Windows.Forms.Label()
      Me.editCodice = New Janus.Windows.GridEX.EditControls.EditBox()
      Me.Label1 = New System.Windows.Forms.Label()
      Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
      Me.Label3 = New System.Windows.Forms.Label()
      Me.cboCausaleContabile = New MultiColumnDataBoundCombo()
      Me.chkAttivo = New Janus.Windows.EditControls.UICheckBox()
      Me.TabDettagli = New Janus.Windows.UI.Tab.UITabPage()
      Me.Dettagli = New DataGridWithViews()
      CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.tabModelliContabili, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.tabModelliContabili.SuspendLayout()
      Me.TabGenerale.SuspendLayout()
      CType(Me.cboConto, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.gbOperazione, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.gbOperazione.SuspendLayout()
      CType(Me.cboCausaleContabile, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.TabDettagli.SuspendLayout()
      Me.SuspendLayout()
      '
      'gbBackground
      '
      Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
      Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
      Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
      Me.gbBackground.Location = New System.Drawing.Point(0, 0)
      Me.gbBackground.Name = "gbBackground"
      Me.gbBackground.Size = New System.Drawing.Size(504, 296)
      Me.gbBackground.TabIndex = 0
      Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
      '
      'tabModelliContabili
      '
      Me.tabModelliContabili.Dock = System.Windows.Forms.DockStyle.Fill
      Me.tabModelliContabili.Location = New System.Drawing.Point(0, 0)
      Me.tabModelliContabili.Name = "tabModelliContabili"
      Me.tabModelliContabili.Size = New System.Drawing.Size(504, 296)
      Me.tabModelliContabili.TabIndex = 5
      Me.tabModelliContabili.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.TabGenerale, Me.TabDettagli})
      Me.tabModelliContabili.TabStop = False
      Me.tabModelliContabili.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
      '
      'TabGenerale
      '
      Me.TabGenerale.Controls.Add(Me.cboConto)
      Me.TabGenerale.Controls.Add(Me.gbOperazione)
      Me.TabGenerale.Controls.Add(Me.editCodice)
      Me.TabGenerale.Controls.Add(Me.Label1)
      Me.TabGenerale.Controls.Add(Me.editNome)
      Me.TabGenerale.Controls.Add(Me.Label3)
      Me.TabGenerale.Controls.Add(Me.cboCausaleContabile)
      Me.TabGenerale.Controls.Add(Me.chkAttivo)
      Me.TabGenerale.Key = "Generale"
      Me.TabGenerale.Location = New System.Drawing.Point(1, 21)
      Me.TabGenerale.Name = "TabGenerale"
      Me.TabGenerale.Size = New System.Drawing.Size(502, 274)
      Me.TabGenerale.TabStop = True
      Me.TabGenerale.Text = "&Generale"
      '
      'cboConto
      '
      Me.cboConto.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
      GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
      Me.cboConto.DesignTimeLayout = GridEXLayout1
      Me.cboConto.Feature = Nothing
      Me.cboConto.GridEX = Nothing
      Me.cboConto.Location = New System.Drawing.Point(184, 248)
      Me.cboConto.Name = "cboConto"
      Me.cboConto.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
      Me.cboConto.SelectedIndex = -1
      Me.cboConto.SelectedItem = Nothing
      Me.cboConto.ShouldUpdateDataBase = False
      Me.cboConto.ShowBorders = False
      Me.cboConto.ShowEditButton = False
      Me.cboConto.ShowPartitari = True
      Me.cboConto.Size = New System.Drawing.Size(128, 19)
      Me.cboConto.TabIndex = 138
      Me.cboConto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
      Me.cboConto.Visible = False
      Me.cboConto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
      '
      'gbOperazione
      '
      Me.gbOperazione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.gbOperazione.BackColor = System.Drawing.Color.Transparent
      Me.gbOperazione.Controls.Add(Me.Label7)
      Me.gbOperazione.Controls.Add(Me.cboRegistrazione)
      Me.gbOperazione.Controls.Add(Me.cboPartita)
      Me.gbOperazione.Controls.Add(Me.Label6)
      Me.gbOperazione.Controls.Add(Me.cboSegnoIVA)
      Me.gbOperazione.Controls.Add(Me.Label5)
      Me.gbOperazione.Controls.Add(Me.cboRegistroIva)
      Me.gbOperazione.Controls.Add(Me.Label2)
      Me.gbOperazione.Controls.Add(Me.cboOperazione)
      Me.gbOperazione.Controls.Add(Me.Label4)
      Me.gbOperazione.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.gbOperazione.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
      Me.gbOperazione.Location = New System.Drawing.Point(0, 87)
      Me.gbOperazione.Name = "gbOperazione"
      Me.gbOperazione.Size = New System.Drawing.Size(496, 145)
      Me.gbOperazione.TabIndex = 136
      Me.gbOperazione.Text = "Operazioni"
      Me.gbOperazione.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
      '
      'Label7
      '
      Me.Label7.BackColor = System.Drawing.Color.Transparent
      Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label7.Location = New System.Drawing.Point(8, 41)
      Me.Label7.Name = "Label7"
      Me.Label7.Size = New System.Drawing.Size(115, 17)
      Me.Label7.TabIndex = 122
      Me.Label7.Text = "Tipo registrazione:"
      '
      'cboRegistrazione
      '
      Me.cboRegistrazione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
      Me.cboRegistrazione.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.cboRegistrazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      UiComboBoxItem13.FormatStyle.Alpha = 0
      UiComboBoxItem13.IsSeparator = False
      UiComboBoxItem13.Text = "Acquisto"
      UiComboBoxItem13.Value = CType(1, Short)
      UiComboBoxItem14.FormatStyle.Alpha = 0
      UiComboBoxItem14.IsSeparator = False
      UiComboBoxItem14.Text = "Vendita"
      UiComboBoxItem14.Value = CType(2, Short)
      UiComboBoxItem15.FormatStyle.Alpha = 0
      UiComboBoxItem15.IsSeparator = False
      UiComboBoxItem15.Text = "Contabile"
      UiComboBoxItem15.Value = CType(3, Short)
      Me.cboRegistrazione.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem13, UiComboBoxItem14, UiComboBoxItem15})
      Me.cboRegistrazione.Location = New System.Drawing.Point(123, 38)
      Me.cboRegistrazione.Name = "cboRegistrazione"
      Me.cboRegistrazione.Size = New System.Drawing.Size(141, 21)
      Me.cboRegistrazione.TabIndex = 1
      Me.cboRegistrazione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
      '
      'cboPartita
      '
      Me.cboPartita.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
      Me.cboPartita.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.cboPartita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      UiComboBoxItem16.FormatStyle.Alpha = 0
      UiComboBoxItem16.IsSeparator = False
      UiComboBoxItem16.Text = "Chiude"
      UiComboBoxItem16.Value = CType(1, Short)
      UiComboBoxItem17.FormatStyle.Alpha = 0
      UiComboBoxItem17.IsSeparator = False
      UiComboBoxItem17.Text = "Apre"
      UiComboBoxItem17.Value = CType(2, Short)
      UiComboBoxItem18.FormatStyle.Alpha = 0
      UiComboBoxItem18.IsSeparator = False
      UiComboBoxItem18.Text = "Ignora"
      UiComboBoxItem18.Value = CType(3, Short)
      Me.cboPartita.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem16, UiComboBoxItem17, UiComboBoxItem18})
      Me.cboPartita.Location = New System.Drawing.Point(123, 107)
      Me.cboPartita.Name = "cboPartita"
      Me.cboPartita.Size = New System.Drawing.Size(141, 21)
      Me.cboPartita.TabIndex = 4
      Me.cboPartita.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
      '
      'Label6
      '
      Me.Label6.BackColor = System.Drawing.Color.Transparent
      Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label6.Location = New System.Drawing.Point(8, 110)
      Me.Label6.Name = "Label6"
      Me.Label6.Size = New System.Drawing.Size(112, 17)
      Me.Label6.TabIndex = 120
      Me.Label6.Text = "Azione partita:"
      '
      'cboSegnoIVA
      '
      Me.cboSegnoIVA.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
      Me.cboSegnoIVA.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.cboSegnoIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      UiComboBoxItem19.FormatStyle.Alpha = 0
      UiComboBoxItem19.IsSeparator = False
      UiComboBoxItem19.Text = "Positivo"
      UiComboBoxItem19.Value = CType(1, Short)
      UiComboBoxItem20.FormatStyle.Alpha = 0
      UiComboBoxItem20.IsSeparator = False
      UiComboBoxItem20.Text = "Negativo"
      UiComboBoxItem20.Value = CType(-1, Short)
      Me.cboSegnoIVA.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem19, UiComboBoxItem20})
      Me.cboSegnoIVA.Location = New System.Drawing.Point(123, 84)
      Me.cboSegnoIVA.Name = "cboSegnoIVA"
      Me.cboSegnoIVA.Size = New System.Drawing.Size(141, 21)
      Me.cboSegnoIVA.TabIndex = 3
      Me.cboSegnoIVA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
      '
      'Label5
      '
      Me.Label5.BackColor = System.Drawing.Color.Transparent
      Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label5.Location = New System.Drawing.Point(8, 87)
      Me.Label5.Name = "Label5"
      Me.Label5.Size = New System.Drawing.Size(112, 17)
      Me.Label5.TabIndex = 117
      Me.Label5.Text = "Segno IVA:"
      '
      'cboRegistroIva
      '
      Me.cboRegistroIva.Feature = Nothing
      Me.cboRegistroIva.Font = New System.Drawing.Font("Verdana", 8.25!)
      Me.cboRegistroIva.Location = New System.Drawing.Point(123, 61)
      Me.cboRegistroIva.Name = "cboRegistroIva"
      Me.cboRegistroIva.Size = New System.Drawing.Size(141, 21)
      Me.cboRegistroIva.Sorted = True
      Me.cboRegistroIva.TabIndex = 2
      Me.cboRegistroIva.UpdateDataBase = True
      Me.cboRegistroIva.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
      '
      'Label2
      '
      Me.Label2.BackColor = System.Drawing.Color.Transparent
      Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label2.Location = New System.Drawing.Point(8, 64)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(112, 17)
      Me.Label2.TabIndex = 115
      Me.Label2.Text = "Registro IVA:"
      '
      'cboOperazione
      '
      Me.cboOperazione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
      Me.cboOperazione.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.cboOperazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      UiComboBoxItem21.FormatStyle.Alpha = 0
      UiComboBoxItem21.IsSeparator = False
      UiComboBoxItem21.Text = "Apertura"
      UiComboBoxItem21.Value = CType(1, Short)
      UiComboBoxItem22.FormatStyle.Alpha = 0
      UiComboBoxItem22.IsSeparator = False
      UiComboBoxItem22.Text = "Chiusura"
      UiComboBoxItem22.Value = CType(2, Short)
      UiComboBoxItem23.FormatStyle.Alpha = 0
      UiComboBoxItem23.IsSeparator = False
      UiComboBoxItem23.Text = "Normale"
      UiComboBoxItem23.Value = CType(3, Short)
      Me.cboOperazione.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem21, UiComboBoxItem22, UiComboBoxItem23})
      Me.cboOperazione.Location = New System.Drawing.Point(123, 15)
      Me.cboOperazione.Name = "cboOperazione"
      Me.cboOperazione.Size = New System.Drawing.Size(141, 21)
      Me.cboOperazione.TabIndex = 0
      Me.cboOperazione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
      '
      'Label4
      '
      Me.Label4.BackColor = System.Drawing.Color.Transparent
      Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label4.Location = New System.Drawing.Point(8, 18)
      Me.Label4.Name = "Label4"
      Me.Label4.Size = New System.Drawing.Size(112, 17)
      Me.Label4.TabIndex = 113
      Me.Label4.Text = "Tipo operazione:"
      '
      'editCodice
      '
      Me.editCodice.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.editCodice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.editCodice.Location = New System.Drawing.Point(123, 15)
      Me.editCodice.MaxLength = 10
      Me.editCodice.Name = "editCodice"
      Me.editCodice.Size = New System.Drawing.Size(80, 21)
      Me.editCodice.TabIndex = 1
      Me.editCodice.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
      Me.editCodice.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
      '
      'Label1
      '
      Me.Label1.BackColor = System.Drawing.Color.Transparent
      Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label1.Location = New System.Drawing.Point(8, 41)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(88, 16)
      Me.Label1.TabIndex = 135
      Me.Label1.Text = "Nome:"
      '
      'editNome
      '
      Me.editNome.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.editNome.Location = New System.Drawing.Point(123, 38)
      Me.editNome.MaxLength = 50
      Me.editNome.Name = "editNome"
      Me.editNome.Size = New System.Drawing.Size(216, 21)
      Me.editNome.TabIndex = 2
      Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
      Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
      '
      'Label3
      '
      Me.Label3.BackColor = System.Drawing.Color.Transparent
      Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label3.Location = New System.Drawing.Point(8, 18)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(88, 16)
      Me.Label3.TabIndex = 133
      Me.Label3.Text = "Codice:"
      '
      'cboCausaleContabile
      '
      Me.cboCausaleContabile.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.cboCausaleContabile.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
      GridEXLayout2.LayoutString = resources.GetString("GridEXLayout2.LayoutString")
      Me.cboCausaleContabile.DesignTimeLayout = GridEXLayout2
      Me.cboCausaleContabile.Feature = Nothing
      Me.cboCausaleContabile.GridEX = Nothing
      Me.cboCausaleContabile.Location = New System.Drawing.Point(32, 248)
      Me.cboCausaleContabile.Name = "cboCausaleContabile"
      Me.cboCausaleContabile.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
      Me.cboCausaleContabile.SelectedIndex = -1
      Me.cboCausaleContabile.SelectedItem = Nothing
      Me.cboCausaleContabile.ShouldUpdateDataBase = True
      Me.cboCausaleContabile.ShowBorders = False
      Me.cboCausaleContabile.ShowEditButton = True
      Me.cboCausaleContabile.Size = New System.Drawing.Size(100, 19)
      Me.cboCausaleContabile.TabIndex = 122
      Me.cboCausaleContabile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
      Me.cboCausaleContabile.Visible = False
      Me.cboCausaleContabile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
      '
      'chkAttivo
      '
      Me.chkAttivo.BackColor = System.Drawing.Color.Transparent
      Me.chkAttivo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.chkAttivo.Checked = True
      Me.chkAttivo.CheckState = System.Windows.Forms.CheckState.Checked
      Me.chkAttivo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.chkAttivo.Location = New System.Drawing.Point(10, 64)
      Me.chkAttivo.Name = "chkAttivo"
      Me.chkAttivo.Size = New System.Drawing.Size(127, 16)
      Me.chkAttivo.TabIndex = 3
      Me.chkAttivo.Text = "Attivo:"
      Me.chkAttivo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
      '
      'TabDettagli
      '
      Me.TabDettagli.Controls.Add(Me.Dettagli)
      Me.TabDettagli.Key = "Dettagli"
      Me.TabDettagli.Location = New System.Drawing.Point(1, 22)
      Me.TabDettagli.Name = "TabDettagli"
      Me.TabDettagli.Size = New System.Drawing.Size(502, 273)
      Me.TabDettagli.TabStop = True
      Me.TabDettagli.Text = "&Dettagli"
      Me.TabDettagli.Visible = False
      '
      'Dettagli
      '
      Me.Dettagli.DataSource = Nothing
      Me.Dettagli.Dock = System.Windows.Forms.DockStyle.Fill
      Me.Dettagli.Location = New System.Drawing.Point(0, 0)
      Me.Dettagli.Name = "Dettagli"
      Me.Dettagli.ReadOnly = False
      Me.Dettagli.Size = New System.Drawing.Size(502, 273)
      Me.Dettagli.TabIndex = 0
      Me.Dettagli.ViewsTag = Nothing
      '
      'ModelloContabileDataControl
      '
      Me.Controls.Add(Me.tabModelliContabili)
      Me.Controls.Add(Me.gbBackground)
      Me.Name = "ModelloContabileDataControl"
      Me.Size = New System.Drawing.Size(504, 296)
      CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.tabModelliContabili, System.ComponentModel.ISupportInitialize).EndInit()
      Me.tabModelliContabili.ResumeLayout(False)
      Me.TabGenerale.ResumeLayout(False)
      Me.TabGenerale.PerformLayout()
      CType(Me.cboConto, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.gbOperazione, System.ComponentModel.ISupportInitialize).EndInit()
      Me.gbOperazione.ResumeLayout(False)
      CType(Me.cboCausaleContabile, System.ComponentModel.ISupportInitialize).EndInit()
      Me.TabDettagli.ResumeLayout(False)
      Me.ResumeLayout(False)

    End Sub

  End Class

End Namespace
