Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BancaDataControl
    Inherits DataControls.DataControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabBanca = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabBancaAnagrafica = New Janus.Windows.UI.Tab.UITabPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.editSito = New Lanterex.Forms.URLEditBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboTipo = New Janus.Windows.EditControls.UIComboBox()
        Me.gbBanca = New Janus.Windows.EditControls.UIGroupBox()
        Me.editCINEUR = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.editIBAN = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editFax = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editSwift = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.editTelefono2 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editCINPaese = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTelefono1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.editPr = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editCap = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.editLocalità = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editCIN = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.editCC = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editCAB = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editIndirizzo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.editABI = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tabContatti = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editContatto2Email = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.editContatto2Tel2 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.editContatto2Tel1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.editContatto2Incarico = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.editContatto2Nome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editContatto1Email = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.editContatto1Tel2 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.editContatto1Tel1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.editContatto1Incarico = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.editContatto1Nome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label18 = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabBanca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBanca.SuspendLayout()
        Me.tabBancaAnagrafica.SuspendLayout()
        CType(Me.gbBanca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBanca.SuspendLayout()
        Me.tabContatti.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ExplorerBarBackground
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(557, 330)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabBanca
        '
        Me.tabBanca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBanca.Location = New System.Drawing.Point(0, 0)
        Me.tabBanca.Name = "tabBanca"
        Me.tabBanca.Size = New System.Drawing.Size(557, 330)
        Me.tabBanca.TabIndex = 6
        Me.tabBanca.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabBancaAnagrafica, Me.tabContatti})
        Me.tabBanca.TabStop = False
        Me.tabBanca.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VisualStudio2005
        '
        'tabBancaAnagrafica
        '
        Me.tabBancaAnagrafica.Controls.Add(Me.Label26)
        Me.tabBancaAnagrafica.Controls.Add(Me.editSito)
        Me.tabBancaAnagrafica.Controls.Add(Me.Label7)
        Me.tabBancaAnagrafica.Controls.Add(Me.cboTipo)
        Me.tabBancaAnagrafica.Controls.Add(Me.gbBanca)
        Me.tabBancaAnagrafica.Controls.Add(Me.editNome)
        Me.tabBancaAnagrafica.Controls.Add(Me.Label3)
        Me.tabBancaAnagrafica.Key = "tabBancaAnagrafica"
        Me.tabBancaAnagrafica.Location = New System.Drawing.Point(1, 21)
        Me.tabBancaAnagrafica.Name = "tabBancaAnagrafica"
        Me.tabBancaAnagrafica.Size = New System.Drawing.Size(555, 308)
        Me.tabBancaAnagrafica.TabStop = True
        Me.tabBancaAnagrafica.Text = "&Risorsa"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label26.Location = New System.Drawing.Point(8, 271)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(74, 13)
        Me.Label26.TabIndex = 117
        Me.Label26.Text = "Sito Online:"
        '
        'editSito
        '
        Me.editSito.ButtonImageIndex = 0
        Me.editSito.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Image
        Me.editSito.Location = New System.Drawing.Point(83, 266)
        Me.editSito.MaxLength = 50
        Me.editSito.Name = "editSito"
        Me.editSito.Size = New System.Drawing.Size(297, 22)
        Me.editSito.TabIndex = 15
        Me.editSito.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label7.Location = New System.Drawing.Point(8, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 16)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "Tipo:"
        '
        'cboTipo
        '
        Me.cboTipo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Banca"
        UiComboBoxItem1.Value = 1
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Cassa contanti"
        UiComboBoxItem2.Value = 2
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Carta di credito"
        UiComboBoxItem3.Value = 3
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Altro"
        UiComboBoxItem4.Value = 4
        Me.cboTipo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4})
        Me.cboTipo.Location = New System.Drawing.Point(85, 12)
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.Size = New System.Drawing.Size(124, 21)
        Me.cboTipo.TabIndex = 0
        Me.cboTipo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2013
        '
        'gbBanca
        '
        Me.gbBanca.BackColor = System.Drawing.Color.Transparent
        Me.gbBanca.Controls.Add(Me.editCINEUR)
        Me.gbBanca.Controls.Add(Me.Label77)
        Me.gbBanca.Controls.Add(Me.editIBAN)
        Me.gbBanca.Controls.Add(Me.editFax)
        Me.gbBanca.Controls.Add(Me.editSwift)
        Me.gbBanca.Controls.Add(Me.Label8)
        Me.gbBanca.Controls.Add(Me.Label15)
        Me.gbBanca.Controls.Add(Me.editTelefono2)
        Me.gbBanca.Controls.Add(Me.editCINPaese)
        Me.gbBanca.Controls.Add(Me.editTelefono1)
        Me.gbBanca.Controls.Add(Me.Label14)
        Me.gbBanca.Controls.Add(Me.editPr)
        Me.gbBanca.Controls.Add(Me.editCap)
        Me.gbBanca.Controls.Add(Me.Label13)
        Me.gbBanca.Controls.Add(Me.editLocalità)
        Me.gbBanca.Controls.Add(Me.editCIN)
        Me.gbBanca.Controls.Add(Me.Label6)
        Me.gbBanca.Controls.Add(Me.Label12)
        Me.gbBanca.Controls.Add(Me.Label5)
        Me.gbBanca.Controls.Add(Me.editCC)
        Me.gbBanca.Controls.Add(Me.Label4)
        Me.gbBanca.Controls.Add(Me.Label11)
        Me.gbBanca.Controls.Add(Me.Label2)
        Me.gbBanca.Controls.Add(Me.editCAB)
        Me.gbBanca.Controls.Add(Me.editIndirizzo)
        Me.gbBanca.Controls.Add(Me.Label10)
        Me.gbBanca.Controls.Add(Me.editABI)
        Me.gbBanca.Controls.Add(Me.Label1)
        Me.gbBanca.Controls.Add(Me.Label9)
        Me.gbBanca.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbBanca.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbBanca.Location = New System.Drawing.Point(0, 62)
        Me.gbBanca.Name = "gbBanca"
        Me.gbBanca.Size = New System.Drawing.Size(549, 213)
        Me.gbBanca.TabIndex = 2
        Me.gbBanca.Text = "Banca"
        Me.gbBanca.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editCINEUR
        '
        Me.editCINEUR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCINEUR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCINEUR.Location = New System.Drawing.Point(351, 133)
        Me.editCINEUR.MaxLength = 2
        Me.editCINEUR.Name = "editCINEUR"
        Me.editCINEUR.Size = New System.Drawing.Size(29, 21)
        Me.editCINEUR.TabIndex = 12
        Me.editCINEUR.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCINEUR.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(6, 162)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(41, 13)
        Me.Label77.TabIndex = 116
        Me.Label77.Text = "IBAN:"
        '
        'editIBAN
        '
        Me.editIBAN.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.editIBAN.ButtonText = "Elabora"
        Me.editIBAN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editIBAN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIBAN.Location = New System.Drawing.Point(83, 157)
        Me.editIBAN.MaxLength = 34
        Me.editIBAN.Name = "editIBAN"
        Me.editIBAN.Size = New System.Drawing.Size(297, 21)
        Me.editIBAN.TabIndex = 13
        Me.editIBAN.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editIBAN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editFax
        '
        Me.editFax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editFax.Location = New System.Drawing.Point(361, 61)
        Me.editFax.MaxLength = 25
        Me.editFax.Name = "editFax"
        Me.editFax.Size = New System.Drawing.Size(110, 21)
        Me.editFax.TabIndex = 6
        Me.editFax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editFax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editSwift
        '
        Me.editSwift.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editSwift.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSwift.Location = New System.Drawing.Point(83, 180)
        Me.editSwift.MaxLength = 15
        Me.editSwift.Name = "editSwift"
        Me.editSwift.Size = New System.Drawing.Size(297, 21)
        Me.editSwift.TabIndex = 14
        Me.editSwift.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editSwift.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(323, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 104
        Me.Label8.Text = "Fax:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label15.Location = New System.Drawing.Point(6, 185)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 13)
        Me.Label15.TabIndex = 114
        Me.Label15.Text = "BIC/SWIFT:"
        '
        'editTelefono2
        '
        Me.editTelefono2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTelefono2.Location = New System.Drawing.Point(203, 61)
        Me.editTelefono2.MaxLength = 25
        Me.editTelefono2.Name = "editTelefono2"
        Me.editTelefono2.Size = New System.Drawing.Size(110, 21)
        Me.editTelefono2.TabIndex = 5
        Me.editTelefono2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editTelefono2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editCINPaese
        '
        Me.editCINPaese.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCINPaese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCINPaese.Location = New System.Drawing.Point(242, 133)
        Me.editCINPaese.MaxLength = 2
        Me.editCINPaese.Name = "editCINPaese"
        Me.editCINPaese.Size = New System.Drawing.Size(29, 21)
        Me.editCINPaese.TabIndex = 11
        Me.editCINPaese.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCINPaese.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTelefono1
        '
        Me.editTelefono1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTelefono1.Location = New System.Drawing.Point(83, 61)
        Me.editTelefono1.MaxLength = 25
        Me.editTelefono1.Name = "editTelefono1"
        Me.editTelefono1.Size = New System.Drawing.Size(110, 21)
        Me.editTelefono1.TabIndex = 4
        Me.editTelefono1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editTelefono1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label14.Location = New System.Drawing.Point(164, 138)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 13)
        Me.Label14.TabIndex = 112
        Me.Label14.Text = "CIN Paese:"
        '
        'editPr
        '
        Me.editPr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPr.Location = New System.Drawing.Point(509, 38)
        Me.editPr.MaxLength = 3
        Me.editPr.Name = "editPr"
        Me.editPr.Size = New System.Drawing.Size(37, 21)
        Me.editPr.TabIndex = 3
        Me.editPr.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPr.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editCap
        '
        Me.editCap.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCap.Location = New System.Drawing.Point(361, 38)
        Me.editCap.MaxLength = 8
        Me.editCap.Name = "editCap"
        Me.editCap.Size = New System.Drawing.Size(63, 21)
        Me.editCap.TabIndex = 2
        Me.editCap.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCap.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(285, 138)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 13)
        Me.Label13.TabIndex = 110
        Me.Label13.Text = "CIN EUR:"
        '
        'editLocalità
        '
        Me.editLocalità.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editLocalità.Location = New System.Drawing.Point(83, 38)
        Me.editLocalità.MaxLength = 40
        Me.editLocalità.Name = "editLocalità"
        Me.editLocalità.Size = New System.Drawing.Size(230, 21)
        Me.editLocalità.TabIndex = 1
        Me.editLocalità.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editLocalità.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editCIN
        '
        Me.editCIN.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.editCIN.ButtonText = "Elabora"
        Me.editCIN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCIN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCIN.Location = New System.Drawing.Point(83, 133)
        Me.editCIN.MaxLength = 1
        Me.editCIN.Name = "editCIN"
        Me.editCIN.Size = New System.Drawing.Size(75, 21)
        Me.editCIN.TabIndex = 10
        Me.editCIN.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCIN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label6.Location = New System.Drawing.Point(6, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 97
        Me.Label6.Tag = ""
        Me.Label6.Text = "Telefoni:"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label12.Location = New System.Drawing.Point(6, 138)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 16)
        Me.Label12.TabIndex = 108
        Me.Label12.Text = "CIN:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(439, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "Provincia:"
        '
        'editCC
        '
        Me.editCC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCC.Location = New System.Drawing.Point(83, 109)
        Me.editCC.MaxLength = 20
        Me.editCC.Name = "editCC"
        Me.editCC.Size = New System.Drawing.Size(167, 21)
        Me.editCC.TabIndex = 9
        Me.editCC.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCC.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(323, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "CAP:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label11.Location = New System.Drawing.Point(6, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 106
        Me.Label11.Text = "CC:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(6, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 16)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "Località:"
        '
        'editCAB
        '
        Me.editCAB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCAB.Location = New System.Drawing.Point(175, 85)
        Me.editCAB.MaxLength = 10
        Me.editCAB.Name = "editCAB"
        Me.editCAB.Size = New System.Drawing.Size(75, 21)
        Me.editCAB.TabIndex = 8
        Me.editCAB.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCAB.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editIndirizzo
        '
        Me.editIndirizzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIndirizzo.Location = New System.Drawing.Point(83, 15)
        Me.editIndirizzo.MaxLength = 60
        Me.editIndirizzo.Name = "editIndirizzo"
        Me.editIndirizzo.Size = New System.Drawing.Size(230, 21)
        Me.editIndirizzo.TabIndex = 0
        Me.editIndirizzo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editIndirizzo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(160, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 13)
        Me.Label10.TabIndex = 104
        Me.Label10.Text = "-"
        '
        'editABI
        '
        Me.editABI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editABI.Location = New System.Drawing.Point(83, 85)
        Me.editABI.MaxLength = 10
        Me.editABI.Name = "editABI"
        Me.editABI.Size = New System.Drawing.Size(75, 21)
        Me.editABI.TabIndex = 7
        Me.editABI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editABI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 16)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Indirizzo:"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label9.Location = New System.Drawing.Point(6, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 16)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "ABI-CAB:"
        '
        'editNome
        '
        Me.editNome.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNome.Location = New System.Drawing.Point(85, 35)
        Me.editNome.MaxLength = 60
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(463, 21)
        Me.editNome.TabIndex = 1
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(8, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 92
        Me.Label3.Text = "Nome:"
        '
        'tabContatti
        '
        Me.tabContatti.Controls.Add(Me.UiGroupBox4)
        Me.tabContatti.Controls.Add(Me.UiGroupBox3)
        Me.tabContatti.Key = "tabContatti"
        Me.tabContatti.Location = New System.Drawing.Point(1, 21)
        Me.tabContatti.Name = "tabContatti"
        Me.tabContatti.Size = New System.Drawing.Size(555, 277)
        Me.tabContatti.TabStop = True
        Me.tabContatti.Text = "&Contatti"
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.editContatto2Email)
        Me.UiGroupBox4.Controls.Add(Me.Label21)
        Me.UiGroupBox4.Controls.Add(Me.editContatto2Tel2)
        Me.UiGroupBox4.Controls.Add(Me.Label22)
        Me.UiGroupBox4.Controls.Add(Me.editContatto2Tel1)
        Me.UiGroupBox4.Controls.Add(Me.Label23)
        Me.UiGroupBox4.Controls.Add(Me.editContatto2Incarico)
        Me.UiGroupBox4.Controls.Add(Me.Label24)
        Me.UiGroupBox4.Controls.Add(Me.editContatto2Nome)
        Me.UiGroupBox4.Controls.Add(Me.Label25)
        Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox4.Location = New System.Drawing.Point(3, 140)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(549, 136)
        Me.UiGroupBox4.TabIndex = 3
        Me.UiGroupBox4.Text = "Contatto 2"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editContatto2Email
        '
        Me.editContatto2Email.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto2Email.Location = New System.Drawing.Point(104, 107)
        Me.editContatto2Email.MaxLength = 50
        Me.editContatto2Email.Name = "editContatto2Email"
        Me.editContatto2Email.Size = New System.Drawing.Size(321, 21)
        Me.editContatto2Email.TabIndex = 5
        Me.editContatto2Email.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto2Email.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label21.Location = New System.Drawing.Point(6, 110)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 16)
        Me.Label21.TabIndex = 122
        Me.Label21.Text = "Email:"
        '
        'editContatto2Tel2
        '
        Me.editContatto2Tel2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto2Tel2.Location = New System.Drawing.Point(104, 84)
        Me.editContatto2Tel2.MaxLength = 25
        Me.editContatto2Tel2.Name = "editContatto2Tel2"
        Me.editContatto2Tel2.Size = New System.Drawing.Size(189, 21)
        Me.editContatto2Tel2.TabIndex = 4
        Me.editContatto2Tel2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto2Tel2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label22.Location = New System.Drawing.Point(6, 87)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 16)
        Me.Label22.TabIndex = 120
        Me.Label22.Text = "Telefono 2:"
        '
        'editContatto2Tel1
        '
        Me.editContatto2Tel1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto2Tel1.Location = New System.Drawing.Point(104, 61)
        Me.editContatto2Tel1.MaxLength = 25
        Me.editContatto2Tel1.Name = "editContatto2Tel1"
        Me.editContatto2Tel1.Size = New System.Drawing.Size(189, 21)
        Me.editContatto2Tel1.TabIndex = 3
        Me.editContatto2Tel1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto2Tel1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label23.Location = New System.Drawing.Point(6, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 16)
        Me.Label23.TabIndex = 118
        Me.Label23.Text = "Telefono 1:"
        '
        'editContatto2Incarico
        '
        Me.editContatto2Incarico.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto2Incarico.Location = New System.Drawing.Point(104, 38)
        Me.editContatto2Incarico.MaxLength = 40
        Me.editContatto2Incarico.Name = "editContatto2Incarico"
        Me.editContatto2Incarico.Size = New System.Drawing.Size(321, 21)
        Me.editContatto2Incarico.TabIndex = 2
        Me.editContatto2Incarico.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto2Incarico.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label24.Location = New System.Drawing.Point(6, 41)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 16)
        Me.Label24.TabIndex = 116
        Me.Label24.Text = "Incarico:"
        '
        'editContatto2Nome
        '
        Me.editContatto2Nome.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto2Nome.Location = New System.Drawing.Point(104, 15)
        Me.editContatto2Nome.MaxLength = 60
        Me.editContatto2Nome.Name = "editContatto2Nome"
        Me.editContatto2Nome.Size = New System.Drawing.Size(442, 21)
        Me.editContatto2Nome.TabIndex = 1
        Me.editContatto2Nome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto2Nome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label25.Location = New System.Drawing.Point(6, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "Nome:"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.editContatto1Email)
        Me.UiGroupBox3.Controls.Add(Me.Label20)
        Me.UiGroupBox3.Controls.Add(Me.editContatto1Tel2)
        Me.UiGroupBox3.Controls.Add(Me.Label19)
        Me.UiGroupBox3.Controls.Add(Me.editContatto1Tel1)
        Me.UiGroupBox3.Controls.Add(Me.Label16)
        Me.UiGroupBox3.Controls.Add(Me.editContatto1Incarico)
        Me.UiGroupBox3.Controls.Add(Me.Label17)
        Me.UiGroupBox3.Controls.Add(Me.editContatto1Nome)
        Me.UiGroupBox3.Controls.Add(Me.Label18)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(3, 5)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(552, 140)
        Me.UiGroupBox3.TabIndex = 2
        Me.UiGroupBox3.Text = "Contatto 1"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editContatto1Email
        '
        Me.editContatto1Email.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto1Email.Location = New System.Drawing.Point(104, 107)
        Me.editContatto1Email.MaxLength = 50
        Me.editContatto1Email.Name = "editContatto1Email"
        Me.editContatto1Email.Size = New System.Drawing.Size(321, 21)
        Me.editContatto1Email.TabIndex = 5
        Me.editContatto1Email.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto1Email.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label20.Location = New System.Drawing.Point(6, 110)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 16)
        Me.Label20.TabIndex = 112
        Me.Label20.Text = "Email:"
        '
        'editContatto1Tel2
        '
        Me.editContatto1Tel2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto1Tel2.Location = New System.Drawing.Point(104, 84)
        Me.editContatto1Tel2.MaxLength = 25
        Me.editContatto1Tel2.Name = "editContatto1Tel2"
        Me.editContatto1Tel2.Size = New System.Drawing.Size(189, 21)
        Me.editContatto1Tel2.TabIndex = 4
        Me.editContatto1Tel2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto1Tel2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label19.Location = New System.Drawing.Point(6, 87)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 16)
        Me.Label19.TabIndex = 110
        Me.Label19.Text = "Telefono 2:"
        '
        'editContatto1Tel1
        '
        Me.editContatto1Tel1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto1Tel1.Location = New System.Drawing.Point(104, 61)
        Me.editContatto1Tel1.MaxLength = 25
        Me.editContatto1Tel1.Name = "editContatto1Tel1"
        Me.editContatto1Tel1.Size = New System.Drawing.Size(189, 21)
        Me.editContatto1Tel1.TabIndex = 3
        Me.editContatto1Tel1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto1Tel1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label16.Location = New System.Drawing.Point(6, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 16)
        Me.Label16.TabIndex = 108
        Me.Label16.Text = "Telefono 1:"
        '
        'editContatto1Incarico
        '
        Me.editContatto1Incarico.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto1Incarico.Location = New System.Drawing.Point(104, 38)
        Me.editContatto1Incarico.MaxLength = 40
        Me.editContatto1Incarico.Name = "editContatto1Incarico"
        Me.editContatto1Incarico.Size = New System.Drawing.Size(321, 21)
        Me.editContatto1Incarico.TabIndex = 2
        Me.editContatto1Incarico.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto1Incarico.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label17.Location = New System.Drawing.Point(6, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 16)
        Me.Label17.TabIndex = 106
        Me.Label17.Text = "Incarico:"
        '
        'editContatto1Nome
        '
        Me.editContatto1Nome.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editContatto1Nome.Location = New System.Drawing.Point(104, 15)
        Me.editContatto1Nome.MaxLength = 60
        Me.editContatto1Nome.Name = "editContatto1Nome"
        Me.editContatto1Nome.Size = New System.Drawing.Size(442, 21)
        Me.editContatto1Nome.TabIndex = 1
        Me.editContatto1Nome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editContatto1Nome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label18.Location = New System.Drawing.Point(6, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 16)
        Me.Label18.TabIndex = 105
        Me.Label18.Text = "Nome:"
        '
        'BancaDataControl
        '
        Me.Controls.Add(Me.tabBanca)
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "BancaDataControl"
        Me.Size = New System.Drawing.Size(557, 330)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabBanca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBanca.ResumeLayout(False)
        Me.tabBancaAnagrafica.ResumeLayout(False)
        Me.tabBancaAnagrafica.PerformLayout()
        CType(Me.gbBanca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBanca.ResumeLayout(False)
        Me.gbBanca.PerformLayout()
        Me.tabContatti.ResumeLayout(False)
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabBanca As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents tabBancaAnagrafica As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents gbBanca As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editFax As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents editTelefono2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTelefono1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editPr As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editCap As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editLocalità As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editIndirizzo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents editSwift As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents editCINPaese As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents editCIN As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents editCC As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents editCAB As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editABI As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tabContatti As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editContatto2Email As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents editContatto2Tel2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents editContatto2Tel1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents editContatto2Incarico As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents editContatto2Nome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editContatto1Email As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents editContatto1Tel2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents editContatto1Tel1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents editContatto1Incarico As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents editContatto1Nome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents editIBAN As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboTipo As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents editCINEUR As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents editSito As Lanterex.Forms.URLEditBox
End Class
End Namespace
