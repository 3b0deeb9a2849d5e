Namespace Forms
Partial Class BilancioCEE
    Inherits GenericForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesta da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tvBilancio = New System.Windows.Forms.TreeView()
        Me.btnCollega = New Janus.Windows.EditControls.UIButton()
        Me.btnAnnulla = New Janus.Windows.EditControls.UIButton()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BorderColor = System.Drawing.Color.White
        Me.gbBackground.Controls.Add(Me.btnAnnulla)
        Me.gbBackground.Controls.Add(Me.btnCollega)
        Me.gbBackground.Controls.Add(Me.tvBilancio)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(480, 446)
        '
        'tvBilancio
        '
        Me.tvBilancio.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvBilancio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tvBilancio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tvBilancio.ImageIndex = -1
        Me.tvBilancio.Location = New System.Drawing.Point(11, 13)
        Me.tvBilancio.Name = "tvBilancio"
        Me.tvBilancio.SelectedImageIndex = -1
        Me.tvBilancio.Size = New System.Drawing.Size(381, 427)
        Me.tvBilancio.TabIndex = 0
        '
        'btnCollega
        '
        Me.btnCollega.Location = New System.Drawing.Point(400, 16)
        Me.btnCollega.Name = "btnCollega"
        Me.btnCollega.Size = New System.Drawing.Size(75, 23)
        Me.btnCollega.TabIndex = 1
        Me.btnCollega.Text = "&Collega"
        Me.btnCollega.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnAnnulla
        '
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Location = New System.Drawing.Point(400, 44)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(75, 23)
        Me.btnAnnulla.TabIndex = 2
        Me.btnAnnulla.Text = "&Annulla"
        Me.btnAnnulla.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'BilancioCEE
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(480, 446)
        Me.Name = "BilancioCEE"
        Me.Text = "Collegamento dei conti al Bilancio CEE"
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tvBilancio As System.Windows.Forms.TreeView
    Friend WithEvents btnCollega As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnAnnulla As Janus.Windows.EditControls.UIButton
End Class
End Namespace
