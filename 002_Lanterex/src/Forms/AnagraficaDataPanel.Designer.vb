Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnagraficaDataPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents cboAnagrafica As Lanterex.Forms.AnagraficaMultiColumnCombo
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblDati As System.Windows.Forms.Label

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnagraficaDataPanel))
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnNote = New System.Windows.Forms.Button()
        Me.lblDati = New System.Windows.Forms.Label()
        Me.cboAnagrafica = New Lanterex.Forms.AnagraficaMultiColumnCombo()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.cboAnagrafica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gbBackground.AutoScroll = True
        Me.gbBackground.BackColor = System.Drawing.SystemColors.Info
        Me.gbBackground.BorderColor = System.Drawing.Color.White
        Me.gbBackground.Controls.Add(Me.btnNote)
        Me.gbBackground.Controls.Add(Me.lblDati)
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 21)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(176, 51)
        Me.gbBackground.TabIndex = 16
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnNote
        '
        Me.btnNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNote.BackColor = System.Drawing.SystemColors.Control
        Me.btnNote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNote.Location = New System.Drawing.Point(131, 28)
        Me.btnNote.Name = "btnNote"
        Me.btnNote.Size = New System.Drawing.Size(44, 22)
        Me.btnNote.TabIndex = 18
        Me.btnNote.Text = "Note"
        Me.btnNote.UseVisualStyleBackColor = True
        Me.btnNote.Visible = False
        '
        'lblDati
        '
        Me.lblDati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDati.AutoEllipsis = True
        Me.lblDati.BackColor = System.Drawing.SystemColors.Info
        Me.lblDati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDati.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDati.Location = New System.Drawing.Point(0, -1)
        Me.lblDati.Name = "lblDati"
        Me.lblDati.Size = New System.Drawing.Size(176, 52)
        Me.lblDati.TabIndex = 17
        '
        'cboAnagrafica
        '
        Me.cboAnagrafica.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.cboAnagrafica.DesignTimeLayout = GridEXLayout1
        Me.cboAnagrafica.Feature = Nothing
        Me.cboAnagrafica.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnagrafica.GridEX = Nothing
        Me.cboAnagrafica.Location = New System.Drawing.Point(0, 0)
        Me.cboAnagrafica.Name = "cboAnagrafica"
        Me.cboAnagrafica.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboAnagrafica.SelectedIndex = -1
        Me.cboAnagrafica.SelectedItem = Nothing
        Me.cboAnagrafica.ShouldUpdateDataBase = True
        Me.cboAnagrafica.ShowBorders = True
        Me.cboAnagrafica.ShowEditButton = True
        Me.cboAnagrafica.Size = New System.Drawing.Size(176, 21)
        Me.cboAnagrafica.TabIndex = 15
        Me.cboAnagrafica.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboAnagrafica.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'AnagraficaDataPanel
        '
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.Controls.Add(Me.cboAnagrafica)
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "AnagraficaDataPanel"
        Me.Size = New System.Drawing.Size(176, 72)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.cboAnagrafica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNote As System.Windows.Forms.Button

End Class
End Namespace
