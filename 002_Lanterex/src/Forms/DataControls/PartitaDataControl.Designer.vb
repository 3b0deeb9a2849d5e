Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PartitaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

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
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editImporto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editPartita = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabPartite = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabRegistrazioni = New Janus.Windows.UI.Tab.UITabPage()
        Me.Registrazioni = New Lanterex.Forms.DataGridWithViews()
        Me.tabScadenze = New Janus.Windows.UI.Tab.UITabPage()
        Me.Scadenze = New Lanterex.Forms.DataGridWithViews()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editRagioneSociale = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.editconto = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.tabPartite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPartite.SuspendLayout()
        Me.tabRegistrazioni.SuspendLayout()
        Me.tabScadenze.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.UiGroupBox3)
        Me.gbBackground.Controls.Add(Me.UiGroupBox2)
        Me.gbBackground.Controls.Add(Me.UiGroupBox1)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(659, 345)
        Me.gbBackground.TabIndex = 5
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox3.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox3.Controls.Add(Me.editImporto)
        Me.UiGroupBox3.Controls.Add(Me.Label2)
        Me.UiGroupBox3.Controls.Add(Me.editPartita)
        Me.UiGroupBox3.Controls.Add(Me.Label3)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(426, 3)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(228, 69)
        Me.UiGroupBox3.TabIndex = 2
        Me.UiGroupBox3.Text = "Partita"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editImporto
        '
        Me.editImporto.DecimalDigits = 2
        Me.editImporto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editImporto.Location = New System.Drawing.Point(85, 38)
        Me.editImporto.Name = "editImporto"
        Me.editImporto.ReadOnly = True
        Me.editImporto.Size = New System.Drawing.Size(140, 21)
        Me.editImporto.TabIndex = 147
        Me.editImporto.Text = "0,00"
        Me.editImporto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editImporto.Value = 0
        Me.editImporto.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.editImporto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Partita:"
        '
        'editPartita
        '
        Me.editPartita.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editPartita.Location = New System.Drawing.Point(142, 15)
        Me.editPartita.MaxLength = 30
        Me.editPartita.Name = "editPartita"
        Me.editPartita.ReadOnly = True
        Me.editPartita.Size = New System.Drawing.Size(83, 21)
        Me.editPartita.TabIndex = 13
        Me.editPartita.TabStop = False
        Me.editPartita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPartita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(8, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 16)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Importo:"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox2.Controls.Add(Me.tabPartite)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox2.Location = New System.Drawing.Point(3, 78)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(653, 261)
        Me.UiGroupBox2.TabIndex = 1
        Me.UiGroupBox2.Text = "Dettagli"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabPartite
        '
        Me.tabPartite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPartite.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.tabPartite.Location = New System.Drawing.Point(0, 18)
        Me.tabPartite.Name = "tabPartite"
        Me.tabPartite.Size = New System.Drawing.Size(653, 240)
        Me.tabPartite.TabIndex = 0
        Me.tabPartite.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabRegistrazioni, Me.tabScadenze})
        Me.tabPartite.TabStop = False
        Me.tabPartite.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabRegistrazioni
        '
        Me.tabRegistrazioni.Controls.Add(Me.Registrazioni)
        Me.tabRegistrazioni.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.tabRegistrazioni.Key = "Registrazioni"
        Me.tabRegistrazioni.Location = New System.Drawing.Point(1, 21)
        Me.tabRegistrazioni.Name = "tabRegistrazioni"
        Me.tabRegistrazioni.Size = New System.Drawing.Size(651, 218)
        Me.tabRegistrazioni.TabStop = True
        Me.tabRegistrazioni.Text = "&Registrazioni"
        '
        'Registrazioni
        '
        Me.Registrazioni.DataSource = Nothing
        Me.Registrazioni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Registrazioni.Location = New System.Drawing.Point(0, 0)
        Me.Registrazioni.Name = "Registrazioni"
        Me.Registrazioni.ReadOnly = False
        Me.Registrazioni.Size = New System.Drawing.Size(651, 218)
        Me.Registrazioni.TabIndex = 0
        Me.Registrazioni.TabStop = False
        Me.Registrazioni.ViewsTag = Nothing
        '
        'tabScadenze
        '
        Me.tabScadenze.Controls.Add(Me.Scadenze)
        Me.tabScadenze.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.tabScadenze.Key = "Scadenze"
        Me.tabScadenze.Location = New System.Drawing.Point(1, 22)
        Me.tabScadenze.Name = "tabScadenze"
        Me.tabScadenze.Size = New System.Drawing.Size(651, 217)
        Me.tabScadenze.TabStop = True
        Me.tabScadenze.Text = "&Scadenze"
        '
        'Scadenze
        '
        Me.Scadenze.DataSource = Nothing
        Me.Scadenze.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scadenze.Location = New System.Drawing.Point(0, 0)
        Me.Scadenze.Name = "Scadenze"
        Me.Scadenze.ReadOnly = False
        Me.Scadenze.Size = New System.Drawing.Size(651, 217)
        Me.Scadenze.TabIndex = 0
        Me.Scadenze.ViewsTag = Nothing
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.editRagioneSociale)
        Me.UiGroupBox1.Controls.Add(Me.lblNome)
        Me.UiGroupBox1.Controls.Add(Me.editconto)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(425, 69)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Dati generali"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(8, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Ragione soc.:"
        '
        'editRagioneSociale
        '
        Me.editRagioneSociale.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editRagioneSociale.Location = New System.Drawing.Point(104, 38)
        Me.editRagioneSociale.MaxLength = 60
        Me.editRagioneSociale.Name = "editRagioneSociale"
        Me.editRagioneSociale.ReadOnly = True
        Me.editRagioneSociale.Size = New System.Drawing.Size(310, 21)
        Me.editRagioneSociale.TabIndex = 12
        Me.editRagioneSociale.TabStop = False
        Me.editRagioneSociale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editRagioneSociale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'lblNome
        '
        Me.lblNome.AutoSize = True
        Me.lblNome.BackColor = System.Drawing.Color.Transparent
        Me.lblNome.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblNome.Location = New System.Drawing.Point(8, 18)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(46, 13)
        Me.lblNome.TabIndex = 11
        Me.lblNome.Text = "Conto:"
        '
        'editconto
        '
        Me.editconto.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.editconto.Location = New System.Drawing.Point(104, 15)
        Me.editconto.MaxLength = 30
        Me.editconto.Name = "editconto"
        Me.editconto.ReadOnly = True
        Me.editconto.Size = New System.Drawing.Size(145, 21)
        Me.editconto.TabIndex = 10
        Me.editconto.TabStop = False
        Me.editconto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editconto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'PartitaDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "PartitaDataControl"
        Me.Size = New System.Drawing.Size(659, 345)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        CType(Me.tabPartite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPartite.ResumeLayout(False)
        Me.tabRegistrazioni.ResumeLayout(False)
        Me.tabScadenze.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents editconto As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editRagioneSociale As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents tabPartite As TabControlWithAutoFocus
    Friend WithEvents tabRegistrazioni As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabScadenze As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Registrazioni As DataGridWithViews
    Friend WithEvents Scadenze As DataGridWithViews
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editPartita As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editImporto As Janus.Windows.GridEX.EditControls.NumericEditBox
End Class
End Namespace
