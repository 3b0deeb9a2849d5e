Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ElencoClientiFornitoriDataControl
    Inherits DataControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ElencoClientiFornitoriDataControl))
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabGenerale = New TabControlWithAutoFocus(Me.components)
        Me.tabImpostazioni = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnElenco = New Janus.Windows.EditControls.UIButton()
        Me.mnuElenco = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.cmdApri = New Janus.Windows.UI.CommandBars.UICommand("cmdApri")
        Me.cmdSalva = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdElabora = New Janus.Windows.UI.CommandBars.UICommand("cmdElabora")
        Me.cmdEsporta = New Janus.Windows.UI.CommandBars.UICommand("cmdEsporta")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.cmdApri1 = New Janus.Windows.UI.CommandBars.UICommand("cmdApri")
        Me.cmdSalva1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdElabora1 = New Janus.Windows.UI.CommandBars.UICommand("cmdElabora")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdEsporta1 = New Janus.Windows.UI.CommandBars.UICommand("cmdEsporta")
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboPredisposta = New Janus.Windows.EditControls.UIComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboDataImpegno = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.editCAF = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.editCFIntermediario = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkFornitori = New Janus.Windows.EditControls.UICheckBox()
        Me.chkClienti = New Janus.Windows.EditControls.UICheckBox()
        Me.editAnno = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboPersona = New Janus.Windows.EditControls.UIComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editCognome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.editDenominazione = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editPartitaIVA = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editCodiceFiscale = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.tabClienti = New Janus.Windows.UI.Tab.UITabPage()
        Me.lblClienti = New System.Windows.Forms.Label()
        Me.grdClienti = New Janus.Windows.GridEX.GridEX()
        Me.grdStatFiltri = New Janus.Windows.GridEX.GridEX()
        Me.tabFornitori = New Janus.Windows.UI.Tab.UITabPage()
        Me.lblFornitori = New System.Windows.Forms.Label()
        Me.gridFornitori = New Janus.Windows.GridEX.GridEX()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.tabGenerale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGenerale.SuspendLayout()
        Me.tabImpostazioni.SuspendLayout()
        CType(Me.mnuElenco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.tabClienti.SuspendLayout()
        CType(Me.grdClienti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdStatFiltri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFornitori.SuspendLayout()
        CType(Me.gridFornitori, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.tabGenerale)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(624, 368)
        Me.gbBackground.TabIndex = 1
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabGenerale
        '
        Me.tabGenerale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabGenerale.Location = New System.Drawing.Point(0, 0)
        Me.tabGenerale.Name = "tabGenerale"
        Me.tabGenerale.Size = New System.Drawing.Size(624, 368)
        Me.tabGenerale.TabIndex = 158
        Me.tabGenerale.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabImpostazioni, Me.tabClienti, Me.tabFornitori})
        Me.tabGenerale.TabStop = False
        Me.tabGenerale.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabImpostazioni
        '
        Me.tabImpostazioni.Controls.Add(Me.btnElenco)
        Me.tabImpostazioni.Controls.Add(Me.UiGroupBox2)
        Me.tabImpostazioni.Controls.Add(Me.UiGroupBox3)
        Me.tabImpostazioni.Controls.Add(Me.UiGroupBox1)
        Me.tabImpostazioni.Key = "Impostazioni"
        Me.tabImpostazioni.Location = New System.Drawing.Point(1, 21)
        Me.tabImpostazioni.Name = "tabImpostazioni"
        Me.tabImpostazioni.Size = New System.Drawing.Size(622, 346)
        Me.tabImpostazioni.TabStop = True
        Me.tabImpostazioni.Text = "&Impostazioni"
        '
        'btnElenco
        '
        Me.btnElenco.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.DropDown
        Me.btnElenco.DropDownContextMenu = Me.mnuElenco
        Me.btnElenco.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnElenco.Location = New System.Drawing.Point(19, 317)
        Me.btnElenco.Name = "btnElenco"
        Me.btnElenco.Size = New System.Drawing.Size(192, 21)
        Me.btnElenco.TabIndex = 7
        Me.btnElenco.Text = "Elenco Clienti e Fornitori"
        Me.btnElenco.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'mnuElenco
        '
        Me.mnuElenco.CommandManager = Me.cmdManager
        Me.mnuElenco.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdApri1, Me.cmdSalva1, Me.Separator1, Me.cmdElabora1, Me.Separator2, Me.cmdEsporta1})
        Me.mnuElenco.Key = "Elenco"
        Me.mnuElenco.UseThemes = Janus.Windows.UI.InheritableBoolean.[True]
        Me.mnuElenco.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdManager
        '
        Me.cmdManager.AlwaysShowFullMenus = True
        Me.cmdManager.BottomRebar = Me.BottomRebar1
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdApri, Me.cmdSalva, Me.cmdElabora, Me.cmdEsporta})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.mnuElenco})
        Me.cmdManager.Id = New System.Guid("6438fd51-8cdb-4245-8730-9982d1dd5899")
        Me.cmdManager.LeftRebar = Me.LeftRebar1
        Me.cmdManager.RightRebar = Me.RightRebar1
        Me.cmdManager.TopRebar = Me.TopRebar1
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.cmdManager
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'cmdApri
        '
        Me.cmdApri.Key = "cmdApri"
        Me.cmdApri.Name = "cmdApri"
        Me.cmdApri.Text = "&Apri elenco salvato in precedenza..."
        '
        'cmdSalva
        '
        Me.cmdSalva.Key = "cmdSalva"
        Me.cmdSalva.Name = "cmdSalva"
        Me.cmdSalva.Text = "&Salva elenco..."
        '
        'cmdElabora
        '
        Me.cmdElabora.Key = "cmdElabora"
        Me.cmdElabora.Name = "cmdElabora"
        Me.cmdElabora.Text = "&Elabora elenco"
        '
        'cmdEsporta
        '
        Me.cmdEsporta.Key = "cmdEsporta"
        Me.cmdEsporta.Name = "cmdEsporta"
        Me.cmdEsporta.Text = "Esporta elenco nel formato '&Agenzia delle Entrate'"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.cmdManager
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.cmdManager
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandManager = Me.cmdManager
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(624, 0)
        '
        'cmdApri1
        '
        Me.cmdApri1.Key = "cmdApri"
        Me.cmdApri1.Name = "cmdApri1"
        '
        'cmdSalva1
        '
        Me.cmdSalva1.Key = "cmdSalva"
        Me.cmdSalva1.Name = "cmdSalva1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'cmdElabora1
        '
        Me.cmdElabora1.Key = "cmdElabora"
        Me.cmdElabora1.Name = "cmdElabora1"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'cmdEsporta1
        '
        Me.cmdEsporta1.Key = "cmdEsporta"
        Me.cmdEsporta1.Name = "cmdEsporta1"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.cboPredisposta)
        Me.UiGroupBox2.Controls.Add(Me.Label18)
        Me.UiGroupBox2.Controls.Add(Me.cboDataImpegno)
        Me.UiGroupBox2.Controls.Add(Me.Label10)
        Me.UiGroupBox2.Controls.Add(Me.Label7)
        Me.UiGroupBox2.Controls.Add(Me.editCAF)
        Me.UiGroupBox2.Controls.Add(Me.Label6)
        Me.UiGroupBox2.Controls.Add(Me.Label5)
        Me.UiGroupBox2.Controls.Add(Me.editCFIntermediario)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox2.Location = New System.Drawing.Point(3, 188)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(606, 123)
        Me.UiGroupBox2.TabIndex = 2
        Me.UiGroupBox2.Text = "Impegno alla presentazione telematica"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboPredisposta
        '
        Me.cboPredisposta.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboPredisposta.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboPredisposta.Font = New System.Drawing.Font("Verdana", 8.25!)
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = ""
        UIComboBoxItem1.Value = CShort(0)
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Comunicazione predisposta dal contribuente"
        UIComboBoxItem2.Value = CShort(1)
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Comunicazione predisposta da chi effettua l'invio"
        UIComboBoxItem3.Value = CShort(2)
        Me.cboPredisposta.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3})
        Me.cboPredisposta.Location = New System.Drawing.Point(185, 74)
        Me.cboPredisposta.Name = "cboPredisposta"
        Me.cboPredisposta.Size = New System.Drawing.Size(343, 21)
        Me.cboPredisposta.TabIndex = 151
        Me.cboPredisposta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(13, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 13)
        Me.Label18.TabIndex = 150
        Me.Label18.Text = "Data dell'impegno:"
        '
        'cboDataImpegno
        '
        Me.cboDataImpegno.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataImpegno.DropDownCalendar.Name = ""
        Me.cboDataImpegno.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.cboDataImpegno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataImpegno.IsNullDate = True
        Me.cboDataImpegno.Location = New System.Drawing.Point(185, 101)
        Me.cboDataImpegno.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.None
        Me.cboDataImpegno.Name = "cboDataImpegno"
        Me.cboDataImpegno.Nullable = True
        Me.cboDataImpegno.NullButtonText = "Nessuna"
        Me.cboDataImpegno.ShowNullButton = True
        Me.cboDataImpegno.ShowUpDown = True
        Me.cboDataImpegno.Size = New System.Drawing.Size(110, 21)
        Me.cboDataImpegno.TabIndex = 3
        Me.cboDataImpegno.TodayButtonText = "Oggi"
        Me.cboDataImpegno.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 13)
        Me.Label10.TabIndex = 142
        Me.Label10.Text = "Autore comunicazione:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(325, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 13)
        Me.Label7.TabIndex = 148
        Me.Label7.Text = "Numero iscr. albo C.A.F.:"
        '
        'editCAF
        '
        Me.editCAF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCAF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCAF.Location = New System.Drawing.Point(479, 47)
        Me.editCAF.MaxLength = 5
        Me.editCAF.Name = "editCAF"
        Me.editCAF.Size = New System.Drawing.Size(49, 21)
        Me.editCAF.TabIndex = 1
        Me.editCAF.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCAF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(563, 13)
        Me.Label6.TabIndex = 146
        Me.Label6.Text = "La sezione deve essere compilata esclusivamente in caso di presentazione tramite i" & _
    "ntermediario."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(171, 13)
        Me.Label5.TabIndex = 132
        Me.Label5.Text = "Codice fiscale intermediario:"
        '
        'editCFIntermediario
        '
        Me.editCFIntermediario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCFIntermediario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCFIntermediario.Location = New System.Drawing.Point(185, 47)
        Me.editCFIntermediario.MaxLength = 16
        Me.editCFIntermediario.Name = "editCFIntermediario"
        Me.editCFIntermediario.Size = New System.Drawing.Size(131, 21)
        Me.editCFIntermediario.TabIndex = 0
        Me.editCFIntermediario.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCFIntermediario.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.chkFornitori)
        Me.UiGroupBox3.Controls.Add(Me.chkClienti)
        Me.UiGroupBox3.Controls.Add(Me.editAnno)
        Me.UiGroupBox3.Controls.Add(Me.Label9)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(3, 135)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(606, 53)
        Me.UiGroupBox3.TabIndex = 1
        Me.UiGroupBox3.Text = "Presentazione"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkFornitori
        '
        Me.chkFornitori.AutoSize = True
        Me.chkFornitori.Checked = True
        Me.chkFornitori.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFornitori.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFornitori.Location = New System.Drawing.Point(328, 24)
        Me.chkFornitori.Name = "chkFornitori"
        Me.chkFornitori.Size = New System.Drawing.Size(103, 18)
        Me.chkFornitori.TabIndex = 2
        Me.chkFornitori.Text = "Elenco fornitori"
        Me.chkFornitori.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkClienti
        '
        Me.chkClienti.AutoSize = True
        Me.chkClienti.Checked = True
        Me.chkClienti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClienti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkClienti.Location = New System.Drawing.Point(216, 24)
        Me.chkClienti.Name = "chkClienti"
        Me.chkClienti.Size = New System.Drawing.Size(91, 18)
        Me.chkClienti.TabIndex = 1
        Me.chkClienti.Text = "Elenco clienti"
        Me.chkClienti.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'editAnno
        '
        Me.editAnno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editAnno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAnno.Location = New System.Drawing.Point(135, 21)
        Me.editAnno.MaxLength = 4
        Me.editAnno.Name = "editAnno"
        Me.editAnno.Size = New System.Drawing.Size(41, 21)
        Me.editAnno.TabIndex = 0
        Me.editAnno.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAnno.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 13)
        Me.Label9.TabIndex = 142
        Me.Label9.Text = "Anno di riferimento:"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.cboPersona)
        Me.UiGroupBox1.Controls.Add(Me.Label8)
        Me.UiGroupBox1.Controls.Add(Me.editNome)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.editCognome)
        Me.UiGroupBox1.Controls.Add(Me.Label3)
        Me.UiGroupBox1.Controls.Add(Me.editDenominazione)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.editPartitaIVA)
        Me.UiGroupBox1.Controls.Add(Me.Label76)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.editCodiceFiscale)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(609, 132)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Soggetto a cui si reiferisce la comunicazione"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboPersona
        '
        Me.cboPersona.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboPersona.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboPersona.Font = New System.Drawing.Font("Verdana", 8.25!)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Persona fisica"
        UIComboBoxItem4.Value = False
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Altra persona"
        UIComboBoxItem5.Value = True
        Me.cboPersona.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem4, UIComboBoxItem5})
        Me.cboPersona.Location = New System.Drawing.Point(115, 19)
        Me.cboPersona.Name = "cboPersona"
        Me.cboPersona.Size = New System.Drawing.Size(130, 21)
        Me.cboPersona.TabIndex = 0
        Me.cboPersona.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(315, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 13)
        Me.Label8.TabIndex = 140
        Me.Label8.Text = "Nome:"
        '
        'editNome
        '
        Me.editNome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNome.Location = New System.Drawing.Point(366, 73)
        Me.editNome.MaxLength = 25
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(192, 21)
        Me.editNome.TabIndex = 4
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 138
        Me.Label4.Text = "Cognome:"
        '
        'editCognome
        '
        Me.editCognome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCognome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCognome.Location = New System.Drawing.Point(115, 73)
        Me.editCognome.MaxLength = 26
        Me.editCognome.Name = "editCognome"
        Me.editCognome.Size = New System.Drawing.Size(192, 21)
        Me.editCognome.TabIndex = 3
        Me.editCognome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCognome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "Denominazione:"
        '
        'editDenominazione
        '
        Me.editDenominazione.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editDenominazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDenominazione.Location = New System.Drawing.Point(115, 100)
        Me.editDenominazione.MaxLength = 70
        Me.editDenominazione.Name = "editDenominazione"
        Me.editDenominazione.Size = New System.Drawing.Size(482, 21)
        Me.editDenominazione.TabIndex = 5
        Me.editDenominazione.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editDenominazione.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(286, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 134
        Me.Label1.Text = "Partita IVA:"
        '
        'editPartitaIVA
        '
        Me.editPartitaIVA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editPartitaIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPartitaIVA.Location = New System.Drawing.Point(366, 46)
        Me.editPartitaIVA.MaxLength = 11
        Me.editPartitaIVA.Name = "editPartitaIVA"
        Me.editPartitaIVA.Size = New System.Drawing.Size(131, 21)
        Me.editPartitaIVA.TabIndex = 2
        Me.editPartitaIVA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPartitaIVA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(13, 24)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(65, 17)
        Me.Label76.TabIndex = 132
        Me.Label76.Text = "Tipologia:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "Codice fiscale:"
        '
        'editCodiceFiscale
        '
        Me.editCodiceFiscale.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCodiceFiscale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCodiceFiscale.Location = New System.Drawing.Point(115, 46)
        Me.editCodiceFiscale.MaxLength = 16
        Me.editCodiceFiscale.Name = "editCodiceFiscale"
        Me.editCodiceFiscale.Size = New System.Drawing.Size(131, 21)
        Me.editCodiceFiscale.TabIndex = 1
        Me.editCodiceFiscale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodiceFiscale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'tabClienti
        '
        Me.tabClienti.Controls.Add(Me.lblClienti)
        Me.tabClienti.Controls.Add(Me.grdClienti)
        Me.tabClienti.Controls.Add(Me.grdStatFiltri)
        Me.tabClienti.Key = "Clienti"
        Me.tabClienti.Location = New System.Drawing.Point(1, 21)
        Me.tabClienti.Name = "tabClienti"
        Me.tabClienti.Size = New System.Drawing.Size(622, 346)
        Me.tabClienti.TabStop = True
        Me.tabClienti.Text = "Elenco &Clienti"
        '
        'lblClienti
        '
        Me.lblClienti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblClienti.BackColor = System.Drawing.Color.Transparent
        Me.lblClienti.ForeColor = System.Drawing.Color.Red
        Me.lblClienti.Location = New System.Drawing.Point(3, 10)
        Me.lblClienti.Name = "lblClienti"
        Me.lblClienti.Size = New System.Drawing.Size(616, 24)
        Me.lblClienti.TabIndex = 159
        '
        'grdClienti
        '
        Me.grdClienti.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdClienti.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdClienti.AllowInsert = True
        Me.grdClienti.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdClienti.AlternatingColors = True
        Me.grdClienti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdClienti.BuiltInTextsData = resources.GetString("grdClienti.BuiltInTextsData")
        Me.grdClienti.DataMember = Nothing
        Me.grdClienti.DefaultSearchField = Nothing
        Me.grdClienti.DelayEditionOnClick = True
        Me.grdClienti.EmptyRows = True
        Me.grdClienti.GroupByBoxVisible = False
        Me.grdClienti.Location = New System.Drawing.Point(0, 37)
        Me.grdClienti.Name = "grdClienti"
        Me.grdClienti.ReadOnly = False
        Me.grdClienti.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdClienti.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.grdClienti.Size = New System.Drawing.Size(622, 309)
        Me.grdClienti.TabIndex = 152
        Me.grdClienti.Tag = ""
        Me.grdClienti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'grdStatFiltri
        '
        Me.grdStatFiltri.AllowCardSizing = False
        Me.grdStatFiltri.AllowColumnDrag = False
        Me.grdStatFiltri.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.grdStatFiltri.AllowInsert = False
        Me.grdStatFiltri.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdStatFiltri.AlternatingColors = True
        Me.grdStatFiltri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdStatFiltri.BuiltInTextsData = resources.GetString("grdStatFiltri.BuiltInTextsData")
        Me.grdStatFiltri.DataMember = Nothing
        Me.grdStatFiltri.DefaultSearchField = Nothing
        Me.grdStatFiltri.DelayEditionOnClick = True
        Me.grdStatFiltri.EmptyRows = True
        Me.grdStatFiltri.Location = New System.Drawing.Point(0, 37)
        Me.grdStatFiltri.Name = "grdStatFiltri"
        Me.grdStatFiltri.ReadOnly = True
        Me.grdStatFiltri.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdStatFiltri.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.grdStatFiltri.Size = New System.Drawing.Size(622, 309)
        Me.grdStatFiltri.TabIndex = 153
        Me.grdStatFiltri.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'tabFornitori
        '
        Me.tabFornitori.Controls.Add(Me.lblFornitori)
        Me.tabFornitori.Controls.Add(Me.gridFornitori)
        Me.tabFornitori.Key = "Fornitori"
        Me.tabFornitori.Location = New System.Drawing.Point(1, 21)
        Me.tabFornitori.Name = "tabFornitori"
        Me.tabFornitori.Size = New System.Drawing.Size(622, 346)
        Me.tabFornitori.TabStop = True
        Me.tabFornitori.Text = "Elenco &Fornitori"
        '
        'lblFornitori
        '
        Me.lblFornitori.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFornitori.BackColor = System.Drawing.Color.Transparent
        Me.lblFornitori.ForeColor = System.Drawing.Color.Red
        Me.lblFornitori.Location = New System.Drawing.Point(3, 10)
        Me.lblFornitori.Name = "lblFornitori"
        Me.lblFornitori.Size = New System.Drawing.Size(616, 24)
        Me.lblFornitori.TabIndex = 160
        '
        'gridFornitori
        '
        Me.gridFornitori.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gridFornitori.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gridFornitori.AllowInsert = True
        Me.gridFornitori.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gridFornitori.AlternatingColors = True
        Me.gridFornitori.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridFornitori.BuiltInTextsData = resources.GetString("gridFornitori.BuiltInTextsData")
        Me.gridFornitori.DataMember = Nothing
        Me.gridFornitori.DefaultSearchField = Nothing
        Me.gridFornitori.DelayEditionOnClick = True
        Me.gridFornitori.EmptyRows = True
        Me.gridFornitori.GroupByBoxVisible = False
        Me.gridFornitori.Location = New System.Drawing.Point(0, 35)
        Me.gridFornitori.Name = "gridFornitori"
        Me.gridFornitori.ReadOnly = False
        Me.gridFornitori.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gridFornitori.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.gridFornitori.Size = New System.Drawing.Size(622, 309)
        Me.gridFornitori.TabIndex = 153
        Me.gridFornitori.Tag = ""
        Me.gridFornitori.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'ElencoClientiFornitoriDataControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbBackground)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "ElencoClientiFornitoriDataControl"
        Me.Size = New System.Drawing.Size(624, 368)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.tabGenerale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGenerale.ResumeLayout(False)
        Me.tabImpostazioni.ResumeLayout(False)
        CType(Me.mnuElenco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.tabClienti.ResumeLayout(False)
        CType(Me.grdClienti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdStatFiltri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFornitori.ResumeLayout(False)
        CType(Me.gridFornitori, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabGenerale As TabControlWithAutoFocus
    Friend WithEvents tabImpostazioni As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editCodiceFiscale As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents tabClienti As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdClienti As Janus.Windows.GridEX.GridEX
    Friend WithEvents grdStatFiltri As Janus.Windows.GridEX.GridEX
    Friend WithEvents tabFornitori As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editPartitaIVA As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents editDenominazione As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents editCognome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editAnno As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkFornitori As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkClienti As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents editCAF As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents editCFIntermediario As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboDataImpegno As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents cboPredisposta As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboPersona As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents gridFornitori As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblClienti As System.Windows.Forms.Label
    Friend WithEvents lblFornitori As System.Windows.Forms.Label
    Friend WithEvents btnElenco As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdApri As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalva As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdElabora As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEsporta As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents mnuElenco As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdApri1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalva1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdElabora1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEsporta1 As Janus.Windows.UI.CommandBars.UICommand
End Class
End Namespace
