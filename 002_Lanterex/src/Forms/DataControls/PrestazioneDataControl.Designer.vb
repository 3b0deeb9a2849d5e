Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrestazioneDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim cboIVA_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrestazioneDataControl))
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabPrestazioni = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabPrestazione = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkAttivo = New Janus.Windows.EditControls.UICheckBox()
        Me.gbPrincipale = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboIVA = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.editPrestazione = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboGruppo = New Lanterex.Forms.DataBoundCombo()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboCategoria = New Lanterex.Forms.DataBoundCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editBarcode = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editCodice = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.tabNote = New Janus.Windows.UI.Tab.UITabPage()
        Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabPrestazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPrestazioni.SuspendLayout()
        Me.tabPrestazione.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.gbPrincipale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPrincipale.SuspendLayout()
        CType(Me.cboIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNote.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ExplorerBarBackground
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(624, 368)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
        '
        'tabPrestazioni
        '
        Me.tabPrestazioni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPrestazioni.Location = New System.Drawing.Point(0, 0)
        Me.tabPrestazioni.Name = "tabPrestazioni"
        Me.tabPrestazioni.Size = New System.Drawing.Size(624, 368)
        Me.tabPrestazioni.TabIndex = 5
        Me.tabPrestazioni.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabPrestazione, Me.tabNote})
        Me.tabPrestazioni.TabStop = False
        Me.tabPrestazioni.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabPrestazione
        '
        Me.tabPrestazione.Controls.Add(Me.UiGroupBox3)
        Me.tabPrestazione.Controls.Add(Me.gbPrincipale)
        Me.tabPrestazione.Key = "Prestazione"
        Me.tabPrestazione.Location = New System.Drawing.Point(1, 21)
        Me.tabPrestazione.Name = "tabPrestazione"
        Me.tabPrestazione.Size = New System.Drawing.Size(622, 346)
        Me.tabPrestazione.TabStop = True
        Me.tabPrestazione.Text = "&Prestazione"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.chkAttivo)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(475, 3)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(141, 71)
        Me.UiGroupBox3.TabIndex = 1
        Me.UiGroupBox3.Text = "Flags"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
        '
        'chkAttivo
        '
        Me.chkAttivo.Checked = True
        Me.chkAttivo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAttivo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAttivo.Location = New System.Drawing.Point(8, 18)
        Me.chkAttivo.Name = "chkAttivo"
        Me.chkAttivo.Size = New System.Drawing.Size(56, 16)
        Me.chkAttivo.TabIndex = 0
        Me.chkAttivo.Text = "Attivo"
        Me.chkAttivo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'gbPrincipale
        '
        Me.gbPrincipale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbPrincipale.BackColor = System.Drawing.Color.Transparent
        Me.gbPrincipale.Controls.Add(Me.cboIVA)
        Me.gbPrincipale.Controls.Add(Me.Label3)
        Me.gbPrincipale.Controls.Add(Me.editPrestazione)
        Me.gbPrincipale.Controls.Add(Me.Label15)
        Me.gbPrincipale.Controls.Add(Me.cboGruppo)
        Me.gbPrincipale.Controls.Add(Me.Label12)
        Me.gbPrincipale.Controls.Add(Me.cboCategoria)
        Me.gbPrincipale.Controls.Add(Me.Label11)
        Me.gbPrincipale.Controls.Add(Me.Label1)
        Me.gbPrincipale.Controls.Add(Me.editBarcode)
        Me.gbPrincipale.Controls.Add(Me.Label2)
        Me.gbPrincipale.Controls.Add(Me.editCodice)
        Me.gbPrincipale.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbPrincipale.Location = New System.Drawing.Point(3, 2)
        Me.gbPrincipale.Name = "gbPrincipale"
        Me.gbPrincipale.Size = New System.Drawing.Size(466, 344)
        Me.gbPrincipale.TabIndex = 0
        Me.gbPrincipale.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
        '
        'cboIVA
        '
        cboIVA_DesignTimeLayout.LayoutString = resources.GetString("cboIVA_DesignTimeLayout.LayoutString")
        Me.cboIVA.DesignTimeLayout = cboIVA_DesignTimeLayout
        Me.cboIVA.Feature = Nothing
        Me.cboIVA.GridEX = Nothing
        Me.cboIVA.Location = New System.Drawing.Point(105, 85)
        Me.cboIVA.Name = "cboIVA"
        Me.cboIVA.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
        Me.cboIVA.ProcessUpDownArrowKeys = True
        Me.cboIVA.SelectedIndex = -1
        Me.cboIVA.SelectedItem = Nothing
        Me.cboIVA.ShouldUpdateDataBase = True
        Me.cboIVA.ShowBorders = True
        Me.cboIVA.ShowEditButton = True
        Me.cboIVA.Size = New System.Drawing.Size(141, 21)
        Me.cboIVA.TabIndex = 4
        Me.cboIVA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboIVA.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 29)
        Me.Label3.TabIndex = 121
        Me.Label3.Text = "Descrizione del servizio:"
        '
        'editPrestazione
        '
        Me.editPrestazione.AcceptsReturn = True
        Me.editPrestazione.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editPrestazione.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPrestazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPrestazione.Location = New System.Drawing.Point(105, 110)
        Me.editPrestazione.Multiline = True
        Me.editPrestazione.Name = "editPrestazione"
        Me.editPrestazione.Size = New System.Drawing.Size(358, 228)
        Me.editPrestazione.TabIndex = 5
        Me.editPrestazione.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPrestazione.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 17)
        Me.Label15.TabIndex = 119
        Me.Label15.Text = "Causale IVA:"
        '
        'cboGruppo
        '
        Me.cboGruppo.Feature = Nothing
        Me.cboGruppo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGruppo.Location = New System.Drawing.Point(320, 61)
        Me.cboGruppo.Name = "cboGruppo"
        Me.cboGruppo.Size = New System.Drawing.Size(141, 21)
        Me.cboGruppo.Sorted = True
        Me.cboGruppo.TabIndex = 3
        Me.cboGruppo.UpdateDataBase = True
        Me.cboGruppo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(264, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 17)
        Me.Label12.TabIndex = 112
        Me.Label12.Text = "Gruppo:"
        '
        'cboCategoria
        '
        Me.cboCategoria.Feature = Nothing
        Me.cboCategoria.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCategoria.Location = New System.Drawing.Point(105, 61)
        Me.cboCategoria.Name = "cboCategoria"
        Me.cboCategoria.Size = New System.Drawing.Size(141, 21)
        Me.cboCategoria.Sorted = True
        Me.cboCategoria.TabIndex = 2
        Me.cboCategoria.UpdateDataBase = True
        Me.cboCategoria.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 17)
        Me.Label11.TabIndex = 111
        Me.Label11.Text = "Categoria:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 16)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Barcode:"
        '
        'editBarcode
        '
        Me.editBarcode.Location = New System.Drawing.Point(105, 37)
        Me.editBarcode.MaxLength = 128
        Me.editBarcode.Name = "editBarcode"
        Me.editBarcode.Size = New System.Drawing.Size(358, 21)
        Me.editBarcode.TabIndex = 1
        Me.editBarcode.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editBarcode.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "Codice:"
        '
        'editCodice
        '
        Me.editCodice.Location = New System.Drawing.Point(105, 13)
        Me.editCodice.MaxLength = 30
        Me.editCodice.Name = "editCodice"
        Me.editCodice.Size = New System.Drawing.Size(141, 21)
        Me.editCodice.TabIndex = 0
        Me.editCodice.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodice.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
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
        Me.editNote.Size = New System.Drawing.Size(610, 322)
        Me.editNote.TabIndex = 0
        Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'PrestazioneDataControl
        '
        Me.Controls.Add(Me.tabPrestazioni)
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "PrestazioneDataControl"
        Me.Size = New System.Drawing.Size(624, 368)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabPrestazioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrestazioni.ResumeLayout(False)
        Me.tabPrestazione.ResumeLayout(False)
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        CType(Me.gbPrincipale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPrincipale.ResumeLayout(False)
        Me.gbPrincipale.PerformLayout()
        CType(Me.cboIVA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNote.ResumeLayout(False)
        Me.tabNote.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabPrestazioni As Lanterex.Forms.TabControlWithAutoFocus
    Friend WithEvents tabPrestazione As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkAttivo As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents gbPrincipale As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents editPrestazione As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboGruppo As Lanterex.Forms.DataBoundCombo
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboCategoria As Lanterex.Forms.DataBoundCombo
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editBarcode As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editCodice As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents tabNote As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents cboIVA As Lanterex.Forms.MultiColumnDataBoundCombo
End Class
End Namespace
