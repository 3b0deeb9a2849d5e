Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrimaNotaImportaScadenza
    Inherits GenericForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim cboScadenze_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrimaNotaImportaScadenza))
        Me.cboScadenze = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.btnImporta = New Janus.Windows.EditControls.UIButton()
        Me.btnAnnulla = New Janus.Windows.EditControls.UIButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSoggetto = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DaPagare = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Documento = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.cboScadenze, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.Controls.Add(Me.Documento)
        Me.gbBackground.Controls.Add(Me.DaPagare)
        Me.gbBackground.Controls.Add(Me.Label5)
        Me.gbBackground.Controls.Add(Me.Label4)
        Me.gbBackground.Controls.Add(Me.Label3)
        Me.gbBackground.Controls.Add(Me.Label2)
        Me.gbBackground.Controls.Add(Me.lblSoggetto)
        Me.gbBackground.Controls.Add(Me.Label1)
        Me.gbBackground.Controls.Add(Me.btnAnnulla)
        Me.gbBackground.Controls.Add(Me.btnImporta)
        Me.gbBackground.Controls.Add(Me.cboScadenze)
        Me.gbBackground.Size = New System.Drawing.Size(278, 206)
        '
        'cboScadenze
        '
        cboScadenze_DesignTimeLayout.LayoutString = resources.GetString("cboScadenze_DesignTimeLayout.LayoutString")
        Me.cboScadenze.DesignTimeLayout = cboScadenze_DesignTimeLayout
        Me.cboScadenze.Location = New System.Drawing.Point(87, 68)
        Me.cboScadenze.Name = "cboScadenze"
        Me.cboScadenze.SelectedIndex = -1
        Me.cboScadenze.SelectedItem = Nothing
        Me.cboScadenze.Size = New System.Drawing.Size(100, 21)
        Me.cboScadenze.TabIndex = 0
        Me.cboScadenze.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'btnImporta
        '
        Me.btnImporta.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnImporta.Location = New System.Drawing.Point(107, 176)
        Me.btnImporta.Name = "btnImporta"
        Me.btnImporta.Size = New System.Drawing.Size(75, 23)
        Me.btnImporta.TabIndex = 1
        Me.btnImporta.Text = "&OK"
        Me.btnImporta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnAnnulla
        '
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(188, 176)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(75, 23)
        Me.btnAnnulla.TabIndex = 2
        Me.btnAnnulla.Text = "&Annulla"
        Me.btnAnnulla.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Indicare la scadenza desiderata:"
        '
        'lblSoggetto
        '
        Me.lblSoggetto.BackColor = System.Drawing.Color.Transparent
        Me.lblSoggetto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoggetto.Location = New System.Drawing.Point(12, 16)
        Me.lblSoggetto.Name = "lblSoggetto"
        Me.lblSoggetto.Size = New System.Drawing.Size(251, 36)
        Me.lblSoggetto.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(251, 29)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "La scadenza verrà importata in prima nota e considerata 'pagata'"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(12, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Data:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Da pagare:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(12, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Documento:"
        '
        'DaPagare
        '
        Me.DaPagare.Location = New System.Drawing.Point(87, 92)
        Me.DaPagare.Name = "DaPagare"
        Me.DaPagare.ReadOnly = True
        Me.DaPagare.Size = New System.Drawing.Size(100, 21)
        Me.DaPagare.TabIndex = 10
        Me.DaPagare.TabStop = False
        Me.DaPagare.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Documento
        '
        Me.Documento.Location = New System.Drawing.Point(87, 115)
        Me.Documento.Name = "Documento"
        Me.Documento.ReadOnly = True
        Me.Documento.Size = New System.Drawing.Size(176, 21)
        Me.Documento.TabIndex = 11
        Me.Documento.TabStop = False
        Me.Documento.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'PrimaNotaImportaScadenza
        '
        Me.AcceptButton = Me.btnImporta
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(278, 206)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrimaNotaImportaScadenza"
        Me.ShowInTaskbar = False
        Me.Text = "Importa Scadenza in Prima Nota"
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.gbBackground.PerformLayout()
        CType(Me.cboScadenze, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cboScadenze As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents lblSoggetto As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAnnulla As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnImporta As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DaPagare As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Documento As Janus.Windows.GridEX.EditControls.EditBox
End Class
End Namespace
