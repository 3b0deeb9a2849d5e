Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListinoDataControl
  Inherits DataControl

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
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListinoDataControl))
    Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
    Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim UIComboBoxItem22 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim UIComboBoxItem23 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Dim UIComboBoxItem24 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
    Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
    Me.cboPrestazione = New Lanterex.Forms.MultiColumnDataBoundCombo()
    Me.cboArt1 = New Lanterex.Forms.MultiColumnDataBoundCombo()
    Me.gbGridEX = New Janus.Windows.EditControls.UIGroupBox()
    Me.btnDuplica = New Janus.Windows.EditControls.UIButton()
    Me.btnModifica = New Janus.Windows.EditControls.UIButton()
    Me.btnAggiungi = New Janus.Windows.EditControls.UIButton()
    Me.Prezzi = New Lanterex.Forms.DataGridWithViews()
    Me.gbListino = New Janus.Windows.EditControls.UIGroupBox()
    Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
    Me.cboFornitore = New Lanterex.Forms.AnagraficaDataPanel()
    Me.cboTipoListino = New Janus.Windows.EditControls.UIComboBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.cboValidoAl = New Janus.Windows.CalendarCombo.CalendarCombo()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.cboValidoDal = New Janus.Windows.CalendarCombo.CalendarCombo()
    Me.Label18 = New System.Windows.Forms.Label()
    Me.cboDataInserimento = New Janus.Windows.CalendarCombo.CalendarCombo()
    Me.cboValuta = New Lanterex.Forms.DataBoundCombo()
    Me.lblFornitore = New System.Windows.Forms.Label()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.gbPrezzi = New Janus.Windows.EditControls.UIGroupBox()
    Me.cboIVA = New Janus.Windows.EditControls.UIComboBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label20 = New System.Windows.Forms.Label()
    Me.editRicarico = New Janus.Windows.GridEX.EditControls.NumericEditBox()
    Me.cboPrezzo = New Janus.Windows.EditControls.UIComboBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.tabListini = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
    Me.tabListino = New Janus.Windows.UI.Tab.UITabPage()
    Me.tabPrezzi = New Janus.Windows.UI.Tab.UITabPage()
    Me.tabNote = New Janus.Windows.UI.Tab.UITabPage()
    Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
    CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gbBackground.SuspendLayout()
    CType(Me.cboPrestazione, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboArt1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.gbGridEX, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gbGridEX.SuspendLayout()
    CType(Me.gbListino, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gbListino.SuspendLayout()
    CType(Me.gbPrezzi, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gbPrezzi.SuspendLayout()
    CType(Me.tabListini, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabListini.SuspendLayout()
    Me.tabNote.SuspendLayout()
    Me.SuspendLayout()
    '
    'gbBackground
    '
    Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
    Me.gbBackground.Controls.Add(Me.cboPrestazione)
    Me.gbBackground.Controls.Add(Me.cboArt1)
    Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
    Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
    Me.gbBackground.Location = New System.Drawing.Point(0, 0)
    Me.gbBackground.Name = "gbBackground"
    Me.gbBackground.Size = New System.Drawing.Size(624, 368)
    Me.gbBackground.TabIndex = 0
    Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cboPrestazione
    '
    Me.cboPrestazione.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cboPrestazione.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
    GridEXLayout1.LayoutString = resources.GetString("cboPrestazione_DesignTimeLayout.LayoutString")
    Me.cboPrestazione.DesignTimeLayout = GridEXLayout1
    Me.cboPrestazione.Feature = Nothing
    Me.cboPrestazione.GridEX = Nothing
    Me.cboPrestazione.Location = New System.Drawing.Point(157, 388)
    Me.cboPrestazione.Name = "cboPrestazione"
    Me.cboPrestazione.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
    Me.cboPrestazione.ProcessUpDownArrowKeys = True
    Me.cboPrestazione.SelectedIndex = -1
    Me.cboPrestazione.SelectedItem = Nothing
    Me.cboPrestazione.ShouldUpdateDataBase = True
    Me.cboPrestazione.ShowBorders = False
    Me.cboPrestazione.ShowEditButton = True
    Me.cboPrestazione.Size = New System.Drawing.Size(0, 19)
    Me.cboPrestazione.TabIndex = 138
    Me.cboPrestazione.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.cboPrestazione.Visible = False
    Me.cboPrestazione.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'cboArt1
    '
    Me.cboArt1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cboArt1.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
    GridEXLayout2.LayoutString = resources.GetString("cboArt1_DesignTimeLayout.LayoutString")
    Me.cboArt1.DesignTimeLayout = GridEXLayout2
    Me.cboArt1.Feature = Nothing
    Me.cboArt1.GridEX = Nothing
    Me.cboArt1.Location = New System.Drawing.Point(17, 388)
    Me.cboArt1.Name = "cboArt1"
    Me.cboArt1.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
    Me.cboArt1.ProcessUpDownArrowKeys = True
    Me.cboArt1.SelectedIndex = -1
    Me.cboArt1.SelectedItem = Nothing
    Me.cboArt1.ShouldUpdateDataBase = True
    Me.cboArt1.ShowBorders = False
    Me.cboArt1.ShowEditButton = True
    Me.cboArt1.Size = New System.Drawing.Size(0, 19)
    Me.cboArt1.TabIndex = 12
    Me.cboArt1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.cboArt1.Visible = False
    Me.cboArt1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'gbGridEX
    '
    Me.gbGridEX.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelGradient
    Me.gbGridEX.Controls.Add(Me.btnDuplica)
    Me.gbGridEX.Controls.Add(Me.btnModifica)
    Me.gbGridEX.Controls.Add(Me.btnAggiungi)
    Me.gbGridEX.Controls.Add(Me.Prezzi)
    Me.gbGridEX.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
    Me.gbGridEX.Location = New System.Drawing.Point(1, 21)
    Me.gbGridEX.Name = "gbGridEX"
    Me.gbGridEX.Size = New System.Drawing.Size(622, 346)
    Me.gbGridEX.TabIndex = 139
    Me.gbGridEX.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'btnDuplica
    '
    Me.btnDuplica.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnDuplica.Location = New System.Drawing.Point(247, 319)
    Me.btnDuplica.Name = "btnDuplica"
    Me.btnDuplica.Size = New System.Drawing.Size(109, 24)
    Me.btnDuplica.TabIndex = 8
    Me.btnDuplica.Text = "Duplica/Importa"
    Me.btnDuplica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
    '
    'btnModifica
    '
    Me.btnModifica.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnModifica.Location = New System.Drawing.Point(132, 319)
    Me.btnModifica.Name = "btnModifica"
    Me.btnModifica.Size = New System.Drawing.Size(109, 24)
    Me.btnModifica.TabIndex = 7
    Me.btnModifica.Text = "Modifica prezzi"
    Me.btnModifica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
    '
    'btnAggiungi
    '
    Me.btnAggiungi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnAggiungi.Location = New System.Drawing.Point(22, 319)
    Me.btnAggiungi.Name = "btnAggiungi"
    Me.btnAggiungi.Size = New System.Drawing.Size(104, 24)
    Me.btnAggiungi.TabIndex = 6
    Me.btnAggiungi.Text = "Aggiungi gruppo"
    Me.btnAggiungi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
    '
    'Prezzi
    '
    Me.Prezzi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Prezzi.DataSource = Nothing
    Me.Prezzi.Location = New System.Drawing.Point(0, 0)
    Me.Prezzi.Name = "Prezzi"
    Me.Prezzi.ReadOnly = False
    Me.Prezzi.Size = New System.Drawing.Size(622, 313)
    Me.Prezzi.TabIndex = 5
    Me.Prezzi.ViewsTag = Nothing
    '
    'gbListino
    '
    Me.gbListino.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelGradient
    Me.gbListino.Controls.Add(Me.editNome)
    Me.gbListino.Controls.Add(Me.cboFornitore)
    Me.gbListino.Controls.Add(Me.cboTipoListino)
    Me.gbListino.Controls.Add(Me.Label1)
    Me.gbListino.Controls.Add(Me.Label17)
    Me.gbListino.Controls.Add(Me.cboValidoAl)
    Me.gbListino.Controls.Add(Me.Label10)
    Me.gbListino.Controls.Add(Me.cboValidoDal)
    Me.gbListino.Controls.Add(Me.Label18)
    Me.gbListino.Controls.Add(Me.cboDataInserimento)
    Me.gbListino.Controls.Add(Me.cboValuta)
    Me.gbListino.Controls.Add(Me.lblFornitore)
    Me.gbListino.Controls.Add(Me.Label13)
    Me.gbListino.Controls.Add(Me.gbPrezzi)
    Me.gbListino.Controls.Add(Me.Label3)
    Me.gbListino.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
    Me.gbListino.Location = New System.Drawing.Point(1, 21)
    Me.gbListino.Name = "gbListino"
    Me.gbListino.Size = New System.Drawing.Size(622, 346)
    Me.gbListino.TabIndex = 0
    Me.gbListino.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'editNome
    '
    Me.editNome.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editNome.Location = New System.Drawing.Point(125, 3)
    Me.editNome.MaxLength = 40
    Me.editNome.Name = "editNome"
    Me.editNome.Size = New System.Drawing.Size(348, 21)
    Me.editNome.TabIndex = 138
    Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'cboFornitore
    '
    Me.cboFornitore.AllowEdit = True
    Me.cboFornitore.BackColor = System.Drawing.SystemColors.Control
    Me.cboFornitore.BindableValue = Nothing
    Me.cboFornitore.Feature = Nothing
    Me.cboFornitore.Location = New System.Drawing.Point(125, 179)
    Me.cboFornitore.Name = "cboFornitore"
    Me.cboFornitore.ReadOnly = False
    Me.cboFornitore.Size = New System.Drawing.Size(271, 72)
    Me.cboFornitore.TabIndex = 145
    '
    'cboTipoListino
    '
    Me.cboTipoListino.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cboTipoListino.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboTipoListino.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    UIComboBoxItem1.FormatStyle.Alpha = 0
    UIComboBoxItem1.IsSeparator = False
    UIComboBoxItem1.Text = "Listino clienti"
    UIComboBoxItem1.Value = CType(1, Short)
    UIComboBoxItem12.FormatStyle.Alpha = 0
    UIComboBoxItem12.IsSeparator = False
    UIComboBoxItem12.Text = "Listino fornitori"
    UIComboBoxItem12.Value = CType(2, Short)
    Me.cboTipoListino.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem12})
    Me.cboTipoListino.Location = New System.Drawing.Point(125, 26)
    Me.cboTipoListino.Name = "cboTipoListino"
    Me.cboTipoListino.ReadOnly = True
    Me.cboTipoListino.Size = New System.Drawing.Size(141, 21)
    Me.cboTipoListino.TabIndex = 139
    Me.cboTipoListino.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(11, 29)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(88, 17)
    Me.Label1.TabIndex = 151
    Me.Label1.Text = "Tipo listino:"
    '
    'Label17
    '
    Me.Label17.BackColor = System.Drawing.Color.Transparent
    Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.Location = New System.Drawing.Point(275, 75)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(48, 17)
    Me.Label17.TabIndex = 149
    Me.Label17.Text = "fino al:"
    '
    'cboValidoAl
    '
    Me.cboValidoAl.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
    Me.cboValidoAl.DropDownCalendar.Name = ""
    Me.cboValidoAl.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    Me.cboValidoAl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboValidoAl.Location = New System.Drawing.Point(332, 72)
    Me.cboValidoAl.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.SelectOnError
    Me.cboValidoAl.Name = "cboValidoAl"
    Me.cboValidoAl.NullButtonText = "Nessuna"
    Me.cboValidoAl.ShowNullButton = True
    Me.cboValidoAl.ShowUpDown = True
    Me.cboValidoAl.Size = New System.Drawing.Size(141, 21)
    Me.cboValidoAl.TabIndex = 142
    Me.cboValidoAl.TodayButtonText = "Oggi"
    Me.cboValidoAl.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    '
    'Label10
    '
    Me.Label10.BackColor = System.Drawing.Color.Transparent
    Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.Location = New System.Drawing.Point(11, 75)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(69, 17)
    Me.Label10.TabIndex = 148
    Me.Label10.Text = "Valido dal:"
    '
    'cboValidoDal
    '
    Me.cboValidoDal.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
    Me.cboValidoDal.DropDownCalendar.Name = ""
    Me.cboValidoDal.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    Me.cboValidoDal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboValidoDal.Location = New System.Drawing.Point(125, 72)
    Me.cboValidoDal.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.SelectOnError
    Me.cboValidoDal.Name = "cboValidoDal"
    Me.cboValidoDal.NullButtonText = "Nessuna"
    Me.cboValidoDal.ShowNullButton = True
    Me.cboValidoDal.ShowUpDown = True
    Me.cboValidoDal.Size = New System.Drawing.Size(141, 21)
    Me.cboValidoDal.TabIndex = 141
    Me.cboValidoDal.TodayButtonText = "Oggi"
    Me.cboValidoDal.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    '
    'Label18
    '
    Me.Label18.BackColor = System.Drawing.Color.Transparent
    Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label18.Location = New System.Drawing.Point(11, 52)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(63, 17)
    Me.Label18.TabIndex = 147
    Me.Label18.Text = "Creato il:"
    '
    'cboDataInserimento
    '
    Me.cboDataInserimento.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
    Me.cboDataInserimento.DropDownCalendar.Name = ""
    Me.cboDataInserimento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    Me.cboDataInserimento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboDataInserimento.Location = New System.Drawing.Point(125, 49)
    Me.cboDataInserimento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.SelectOnError
    Me.cboDataInserimento.Name = "cboDataInserimento"
    Me.cboDataInserimento.NullButtonText = "Nessuna"
    Me.cboDataInserimento.ShowNullButton = True
    Me.cboDataInserimento.ShowUpDown = True
    Me.cboDataInserimento.Size = New System.Drawing.Size(141, 21)
    Me.cboDataInserimento.TabIndex = 140
    Me.cboDataInserimento.TodayButtonText = "Oggi"
    Me.cboDataInserimento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
    '
    'cboValuta
    '
    Me.cboValuta.Feature = Nothing
    Me.cboValuta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboValuta.Location = New System.Drawing.Point(125, 95)
    Me.cboValuta.Name = "cboValuta"
    Me.cboValuta.Size = New System.Drawing.Size(141, 21)
    Me.cboValuta.Sorted = True
    Me.cboValuta.TabIndex = 143
    Me.cboValuta.UpdateDataBase = True
    Me.cboValuta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
    '
    'lblFornitore
    '
    Me.lblFornitore.BackColor = System.Drawing.Color.Transparent
    Me.lblFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblFornitore.Location = New System.Drawing.Point(11, 182)
    Me.lblFornitore.Name = "lblFornitore"
    Me.lblFornitore.Size = New System.Drawing.Size(107, 17)
    Me.lblFornitore.TabIndex = 152
    Me.lblFornitore.Text = "Fornitore:"
    '
    'Label13
    '
    Me.Label13.BackColor = System.Drawing.Color.Transparent
    Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.Location = New System.Drawing.Point(11, 98)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(99, 17)
    Me.Label13.TabIndex = 150
    Me.Label13.Text = "Valuta:"
    '
    'gbPrezzi
    '
    Me.gbPrezzi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.gbPrezzi.BackColor = System.Drawing.Color.Transparent
    Me.gbPrezzi.Controls.Add(Me.cboIVA)
    Me.gbPrezzi.Controls.Add(Me.Label5)
    Me.gbPrezzi.Controls.Add(Me.Label20)
    Me.gbPrezzi.Controls.Add(Me.editRicarico)
    Me.gbPrezzi.Controls.Add(Me.cboPrezzo)
    Me.gbPrezzi.Controls.Add(Me.Label4)
    Me.gbPrezzi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.gbPrezzi.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
    Me.gbPrezzi.Location = New System.Drawing.Point(3, 118)
    Me.gbPrezzi.Name = "gbPrezzi"
    Me.gbPrezzi.Size = New System.Drawing.Size(752, 63)
    Me.gbPrezzi.TabIndex = 144
    Me.gbPrezzi.Text = "Prezzi"
    Me.gbPrezzi.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cboIVA
    '
    Me.cboIVA.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cboIVA.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    UIComboBoxItem2.FormatStyle.Alpha = 0
    UIComboBoxItem2.IsSeparator = False
    UIComboBoxItem2.Text = "Inclusa"
    UIComboBoxItem2.Value = True
    UIComboBoxItem3.FormatStyle.Alpha = 0
    UIComboBoxItem3.IsSeparator = False
    UIComboBoxItem3.Text = "Esclusa"
    UIComboBoxItem3.Value = False
    Me.cboIVA.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem2, UIComboBoxItem3})
    Me.cboIVA.Location = New System.Drawing.Point(122, 38)
    Me.cboIVA.Name = "cboIVA"
    Me.cboIVA.Size = New System.Drawing.Size(141, 21)
    Me.cboIVA.TabIndex = 2
    Me.cboIVA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(8, 41)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(115, 17)
    Me.Label5.TabIndex = 117
    Me.Label5.Text = "I prezzi sono IVA:"
    '
    'Label20
    '
    Me.Label20.BackColor = System.Drawing.Color.Transparent
    Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label20.Location = New System.Drawing.Point(326, 18)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(57, 16)
    Me.Label20.TabIndex = 115
    Me.Label20.Text = "Ricarico:"
    '
    'editRicarico
    '
    Me.editRicarico.DecimalDigits = 2
    Me.editRicarico.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.editRicarico.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
    Me.editRicarico.Location = New System.Drawing.Point(383, 15)
    Me.editRicarico.Name = "editRicarico"
    Me.editRicarico.Size = New System.Drawing.Size(62, 21)
    Me.editRicarico.TabIndex = 1
    Me.editRicarico.Text = "0,00%"
    Me.editRicarico.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
    Me.editRicarico.Value = New Decimal(New Integer() {0, 0, 0, 0})
    Me.editRicarico.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'cboPrezzo
    '
    Me.cboPrezzo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cboPrezzo.DropListFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboPrezzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    UIComboBoxItem4.FormatStyle.Alpha = 0
    UIComboBoxItem4.IsSeparator = False
    UIComboBoxItem4.Text = "Manuale"
    UIComboBoxItem4.Value = CType(1, Short)
    UIComboBoxItem5.FormatStyle.Alpha = 0
    UIComboBoxItem5.IsSeparator = False
    UIComboBoxItem5.Text = "Su costo ultimo (per listino)"
    UIComboBoxItem5.Value = CType(2, Short)
    UIComboBoxItem22.FormatStyle.Alpha = 0
    UIComboBoxItem22.IsSeparator = False
    UIComboBoxItem22.Text = "Su costo ultimo (per articolo)"
    UIComboBoxItem22.Value = CType(3, Short)
    UIComboBoxItem23.FormatStyle.Alpha = 0
    UIComboBoxItem23.IsSeparator = False
    UIComboBoxItem23.Text = "Su costo medio (per listino)"
    UIComboBoxItem23.Value = CType(4, Short)
    UIComboBoxItem24.FormatStyle.Alpha = 0
    UIComboBoxItem24.IsSeparator = False
    UIComboBoxItem24.Text = "Su costo medio (per articolo)"
    UIComboBoxItem24.Value = CType(5, Short)
    Me.cboPrezzo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem22, UIComboBoxItem23, UIComboBoxItem24})
    Me.cboPrezzo.Location = New System.Drawing.Point(122, 15)
    Me.cboPrezzo.Name = "cboPrezzo"
    Me.cboPrezzo.Size = New System.Drawing.Size(198, 21)
    Me.cboPrezzo.TabIndex = 0
    Me.cboPrezzo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.Color.Transparent
    Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(8, 18)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(115, 17)
    Me.Label4.TabIndex = 113
    Me.Label4.Text = "Calcolo dei prezzi:"
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(11, 6)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(88, 16)
    Me.Label3.TabIndex = 146
    Me.Label3.Text = "Nome:"
    '
    'tabListini
    '
    Me.tabListini.Dock = System.Windows.Forms.DockStyle.Fill
    Me.tabListini.Location = New System.Drawing.Point(0, 0)
    Me.tabListini.Name = "tabListini"
    Me.tabListini.Size = New System.Drawing.Size(624, 368)
    Me.tabListini.TabIndex = 6
    Me.tabListini.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabListino, Me.tabPrezzi, Me.tabNote})
    Me.tabListini.TabStop = False
    Me.tabListini.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
    '
    'tabListino
    '
    Me.tabListino.Key = "Listino"
    Me.tabListino.Location = New System.Drawing.Point(1, 21)
    Me.tabListino.Name = "tabListino"
    Me.tabListino.Size = New System.Drawing.Size(622, 346)
    Me.tabListino.TabStop = True
    Me.tabListino.Text = "&Listino"
    '
    'tabPrezzi
    '
    Me.tabPrezzi.Key = "Prezzi"
    Me.tabPrezzi.Location = New System.Drawing.Point(1, 21)
    Me.tabPrezzi.Name = "tabPrezzi"
    Me.tabPrezzi.Size = New System.Drawing.Size(622, 346)
    Me.tabPrezzi.TabStop = True
    Me.tabPrezzi.Text = "&Prezzi"
    Me.tabPrezzi.Visible = False
    '
    'tabNote
    '
    Me.tabNote.Controls.Add(Me.editNote)
    Me.tabNote.Key = "Note"
    Me.tabNote.Location = New System.Drawing.Point(1, 21)
    Me.tabNote.Name = "tabNote"
    Me.tabNote.Size = New System.Drawing.Size(622, 346)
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
    Me.editNote.Size = New System.Drawing.Size(604, 324)
    Me.editNote.TabIndex = 1
    Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
    Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'ListinoDataControl
    '
    Me.Controls.Add(Me.tabListini)
    Me.Controls.Add(Me.gbBackground)
    Me.Controls.Add(Me.gbGridEX)
    Me.Controls.Add(Me.gbListino)
    Me.Name = "ListinoDataControl"
    Me.Size = New System.Drawing.Size(624, 368)
    CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbBackground.ResumeLayout(False)
    Me.gbBackground.PerformLayout()
    CType(Me.cboPrestazione, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboArt1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gbGridEX, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbGridEX.ResumeLayout(False)
    CType(Me.gbListino, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbListino.ResumeLayout(False)
    Me.gbListino.PerformLayout()
    CType(Me.gbPrezzi, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbPrezzi.ResumeLayout(False)
    Me.gbPrezzi.PerformLayout()
    CType(Me.tabListini, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tabListini.ResumeLayout(False)
    Me.tabNote.ResumeLayout(False)
    Me.tabNote.PerformLayout()
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
  Friend WithEvents tabListini As TabControlWithAutoFocus
  Friend WithEvents tabListino As Janus.Windows.UI.Tab.UITabPage
  Friend WithEvents tabPrezzi As Janus.Windows.UI.Tab.UITabPage
  Friend WithEvents tabNote As Janus.Windows.UI.Tab.UITabPage
  Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
  Friend WithEvents cboArt1 As MultiColumnDataBoundCombo
  Friend WithEvents gbListino As Janus.Windows.EditControls.UIGroupBox
  Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
  Friend WithEvents cboFornitore As AnagraficaDataPanel
  Friend WithEvents cboTipoListino As Janus.Windows.EditControls.UIComboBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label17 As System.Windows.Forms.Label
  Friend WithEvents cboValidoAl As Janus.Windows.CalendarCombo.CalendarCombo
  Friend WithEvents Label10 As System.Windows.Forms.Label
  Friend WithEvents cboValidoDal As Janus.Windows.CalendarCombo.CalendarCombo
  Friend WithEvents Label18 As System.Windows.Forms.Label
  Friend WithEvents cboDataInserimento As Janus.Windows.CalendarCombo.CalendarCombo
  Friend WithEvents cboValuta As DataBoundCombo
  Friend WithEvents lblFornitore As System.Windows.Forms.Label
  Friend WithEvents Label13 As System.Windows.Forms.Label
  Friend WithEvents gbPrezzi As Janus.Windows.EditControls.UIGroupBox
  Friend WithEvents cboIVA As Janus.Windows.EditControls.UIComboBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label20 As System.Windows.Forms.Label
  Friend WithEvents editRicarico As Janus.Windows.GridEX.EditControls.NumericEditBox
  Friend WithEvents cboPrezzo As Janus.Windows.EditControls.UIComboBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents gbGridEX As Janus.Windows.EditControls.UIGroupBox
  Friend WithEvents Prezzi As DataGridWithViews
  Friend WithEvents btnAggiungi As Janus.Windows.EditControls.UIButton
  Friend WithEvents btnModifica As Janus.Windows.EditControls.UIButton
  Friend WithEvents btnDuplica As Janus.Windows.EditControls.UIButton
  Friend WithEvents cboPrestazione As MultiColumnDataBoundCombo

End Class
End Namespace
