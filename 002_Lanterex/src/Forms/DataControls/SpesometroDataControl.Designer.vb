Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpesometroDataControl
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpesometroDataControl))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabSpesometro = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabDocumenti = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdDocumenti = New Janus.Windows.GridEX.GridEX()
        Me.salva = New Janus.Windows.EditControls.UIButton()
        Me.carica = New Janus.Windows.EditControls.UIButton()
        Me.elabora = New Janus.Windows.EditControls.UIButton()
        Me.tabGenerale = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabImpostazioni = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.periodo = New Janus.Windows.EditControls.UIComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tipologiaComunicazione = New Janus.Windows.EditControls.UIComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.anno = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label9 = New System.Windows.Forms.Label()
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
        Me.nazione = New Janus.Windows.EditControls.UIComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.tabSpesometro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSpesometro.SuspendLayout()
        Me.tabDocumenti.SuspendLayout()
        CType(Me.grdDocumenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabGenerale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGenerale.SuspendLayout()
        Me.tabImpostazioni.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.mnuElenco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.tabSpesometro)
        Me.gbBackground.Controls.Add(Me.salva)
        Me.gbBackground.Controls.Add(Me.carica)
        Me.gbBackground.Controls.Add(Me.elabora)
        Me.gbBackground.Controls.Add(Me.tabGenerale)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(624, 591)
        Me.gbBackground.TabIndex = 1
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabSpesometro
        '
        Me.tabSpesometro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSpesometro.Location = New System.Drawing.Point(0, 168)
        Me.tabSpesometro.Name = "tabSpesometro"
        Me.tabSpesometro.Size = New System.Drawing.Size(624, 423)
        Me.tabSpesometro.TabIndex = 4
        Me.tabSpesometro.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabDocumenti})
        Me.tabSpesometro.TabStop = False
        Me.tabSpesometro.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabDocumenti
        '
        Me.tabDocumenti.Controls.Add(Me.grdDocumenti)
        Me.tabDocumenti.Key = "Documenti"
        Me.tabDocumenti.Location = New System.Drawing.Point(1, 21)
        Me.tabDocumenti.Name = "tabDocumenti"
        Me.tabDocumenti.Size = New System.Drawing.Size(622, 401)
        Me.tabDocumenti.TabStop = True
        Me.tabDocumenti.Text = "Documenti"
        '
        'grdDocumenti
        '
        Me.grdDocumenti.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdDocumenti.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdDocumenti.AllowInsert = True
        Me.grdDocumenti.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdDocumenti.AlternatingColors = True
        Me.grdDocumenti.AutoEdit = True
        Me.grdDocumenti.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.grdDocumenti.BuiltInTextsData = resources.GetString("grdDocumenti.BuiltInTextsData")
        Me.grdDocumenti.CellToolTip = Janus.Windows.GridEX.CellToolTip.Data
        Me.grdDocumenti.DataMember = Nothing
        Me.grdDocumenti.DefaultSearchField = Nothing
        Me.grdDocumenti.DelayEditionOnClick = True
        Me.grdDocumenti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdDocumenti.EmptyRows = True
        Me.grdDocumenti.ExportFile = "Export.xls"
        Me.grdDocumenti.GroupByBoxVisible = False
        Me.grdDocumenti.GroupRowVisualStyle = Janus.Windows.GridEX.GroupRowVisualStyle.UseFormatStyle
        Me.grdDocumenti.GroupTotalRowFormatStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grdDocumenti.GroupTotals = Janus.Windows.GridEX.GroupTotals.ExpandedRows
        Me.grdDocumenti.Location = New System.Drawing.Point(0, 0)
        Me.grdDocumenti.Name = "grdDocumenti"
        Me.grdDocumenti.ReadOnly = False
        Me.grdDocumenti.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdDocumenti.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.grdDocumenti.Size = New System.Drawing.Size(622, 401)
        Me.grdDocumenti.TabIndex = 154
        Me.grdDocumenti.Tag = ""
        Me.grdDocumenti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdDocumenti.WatermarkImage.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'salva
        '
        Me.salva.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Button
        Me.salva.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.salva.Location = New System.Drawing.Point(284, 137)
        Me.salva.Name = "salva"
        Me.salva.Size = New System.Drawing.Size(134, 25)
        Me.salva.TabIndex = 3
        Me.salva.Text = "&Salva su file"
        Me.salva.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'carica
        '
        Me.carica.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Button
        Me.carica.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.carica.Location = New System.Drawing.Point(144, 137)
        Me.carica.Name = "carica"
        Me.carica.Size = New System.Drawing.Size(134, 25)
        Me.carica.TabIndex = 2
        Me.carica.Text = "&Carica da file"
        Me.carica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'elabora
        '
        Me.elabora.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Button
        Me.elabora.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.elabora.Location = New System.Drawing.Point(4, 137)
        Me.elabora.Name = "elabora"
        Me.elabora.Size = New System.Drawing.Size(134, 25)
        Me.elabora.TabIndex = 1
        Me.elabora.Text = "&Elabora"
        Me.elabora.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'tabGenerale
        '
        Me.tabGenerale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabGenerale.Location = New System.Drawing.Point(0, 0)
        Me.tabGenerale.Name = "tabGenerale"
        Me.tabGenerale.Size = New System.Drawing.Size(624, 131)
        Me.tabGenerale.TabIndex = 0
        Me.tabGenerale.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabImpostazioni})
        Me.tabGenerale.TabStop = False
        Me.tabGenerale.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabImpostazioni
        '
        Me.tabImpostazioni.Controls.Add(Me.UiGroupBox3)
        Me.tabImpostazioni.Key = "Impostazioni"
        Me.tabImpostazioni.Location = New System.Drawing.Point(1, 21)
        Me.tabImpostazioni.Name = "tabImpostazioni"
        Me.tabImpostazioni.Size = New System.Drawing.Size(622, 109)
        Me.tabImpostazioni.TabStop = True
        Me.tabImpostazioni.Text = "&Principale"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.Label1)
        Me.UiGroupBox3.Controls.Add(Me.nazione)
        Me.UiGroupBox3.Controls.Add(Me.periodo)
        Me.UiGroupBox3.Controls.Add(Me.Label30)
        Me.UiGroupBox3.Controls.Add(Me.tipologiaComunicazione)
        Me.UiGroupBox3.Controls.Add(Me.Label15)
        Me.UiGroupBox3.Controls.Add(Me.anno)
        Me.UiGroupBox3.Controls.Add(Me.Label9)
        Me.UiGroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(622, 109)
        Me.UiGroupBox3.TabIndex = 0
        Me.UiGroupBox3.Text = "Estremi della fornitura"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'periodo
        '
        Me.periodo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.periodo.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.periodo.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.periodo.Location = New System.Drawing.Point(158, 48)
        Me.periodo.Name = "periodo"
        Me.periodo.Size = New System.Drawing.Size(134, 21)
        Me.periodo.TabIndex = 1
        Me.periodo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(13, 53)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(136, 13)
        Me.Label30.TabIndex = 152
        Me.Label30.Text = "Periodo di riferimento:"
        '
        'tipologiaComunicazione
        '
        Me.tipologiaComunicazione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.tipologiaComunicazione.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.tipologiaComunicazione.Font = New System.Drawing.Font("Verdana", 8.25!)
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Fatture emesse"
        UiComboBoxItem1.Value = CType(0S, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Fatture ricevute"
        UiComboBoxItem2.Value = CType(1S, Short)
        Me.tipologiaComunicazione.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.tipologiaComunicazione.Location = New System.Drawing.Point(158, 75)
        Me.tipologiaComunicazione.Name = "tipologiaComunicazione"
        Me.tipologiaComunicazione.Size = New System.Drawing.Size(134, 21)
        Me.tipologiaComunicazione.TabIndex = 2
        Me.tipologiaComunicazione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(15, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 13)
        Me.Label15.TabIndex = 132
        Me.Label15.Text = "Comunicazione:"
        '
        'anno
        '
        Me.anno.DecimalDigits = 0
        Me.anno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anno.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.D
        Me.anno.Location = New System.Drawing.Point(158, 21)
        Me.anno.Name = "anno"
        Me.anno.Size = New System.Drawing.Size(38, 21)
        Me.anno.TabIndex = 0
        Me.anno.Text = "0"
        Me.anno.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.anno.Value = CType(0S, Short)
        Me.anno.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
        Me.anno.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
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
        'mnuElenco
        '
        Me.mnuElenco.CommandManager = Me.cmdManager
        Me.mnuElenco.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdApri1, Me.cmdSalva1, Me.Separator1, Me.cmdElabora1, Me.Separator2, Me.cmdEsporta1})
        Me.mnuElenco.Key = "Elenco"
        Me.mnuElenco.UseThemes = Janus.Windows.UI.InheritableBoolean.[True]
        Me.mnuElenco.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'cmdManager
        '
        Me.cmdManager.AlwaysShowFullMenus = True
        Me.cmdManager.BottomRebar = Me.BottomRebar1
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdApri, Me.cmdSalva, Me.cmdElabora, Me.cmdEsporta})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.mnuElenco})
        Me.cmdManager.EditContextMenu.Key = ""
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
        'nazione
        '
        Me.nazione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.nazione.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.nazione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.nazione.Location = New System.Drawing.Point(479, 48)
        Me.nazione.Name = "nazione"
        Me.nazione.Size = New System.Drawing.Size(134, 21)
        Me.nazione.TabIndex = 3
        Me.nazione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(343, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 13)
        Me.Label1.TabIndex = 154
        Me.Label1.Text = "Nazione di residenza:"
        '
        'SpesometroDataControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbBackground)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "SpesometroDataControl"
        Me.Size = New System.Drawing.Size(624, 591)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.tabSpesometro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSpesometro.ResumeLayout(False)
        Me.tabDocumenti.ResumeLayout(False)
        CType(Me.grdDocumenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabGenerale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGenerale.ResumeLayout(False)
        Me.tabImpostazioni.ResumeLayout(False)
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.mnuElenco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabGenerale As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents tabImpostazioni As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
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
    Friend WithEvents tipologiaComunicazione As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents anno As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents salva As Janus.Windows.EditControls.UIButton
    Friend WithEvents carica As Janus.Windows.EditControls.UIButton
    Friend WithEvents elabora As Janus.Windows.EditControls.UIButton
    Friend WithEvents tabSpesometro As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents tabDocumenti As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdDocumenti As Janus.Windows.GridEX.GridEX
    Friend WithEvents periodo As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents nazione As Janus.Windows.EditControls.UIComboBox
End Class
End Namespace
