Namespace Forms
Partial Class BancheInConti
    Inherits GenericForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.btnImportaBanca = New Janus.Windows.EditControls.UIButton()
        Me.ElencoBanche = New DataGridWithViews()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.Controls.Add(Me.btnImportaBanca)
        Me.gbBackground.Controls.Add(Me.ElencoBanche)
        Me.gbBackground.Size = New System.Drawing.Size(456, 376)
        '
        'btnImportaBanca
        '
        Me.btnImportaBanca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportaBanca.Location = New System.Drawing.Point(130, 336)
        Me.btnImportaBanca.Name = "btnImportaBanca"
        Me.btnImportaBanca.Size = New System.Drawing.Size(210, 23)
        Me.btnImportaBanca.TabIndex = 9
        Me.btnImportaBanca.Text = "&Aggiungi la banca al conto"
        Me.btnImportaBanca.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'ElencoBanche
        '
        Me.ElencoBanche.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElencoBanche.DataSource = Nothing
        Me.ElencoBanche.Location = New System.Drawing.Point(0, 0)
        Me.ElencoBanche.Name = "ElencoBanche"
        Me.ElencoBanche.ReadOnly = False
        Me.ElencoBanche.Size = New System.Drawing.Size(456, 330)
        Me.ElencoBanche.TabIndex = 8
        Me.ElencoBanche.ViewsTag = Nothing
        '
        'BancheInConti
        '
        Me.ClientSize = New System.Drawing.Size(456, 376)
        Me.Name = "BancheInConti"
        Me.Text = "Associa banca al conto"
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnImportaBanca As Janus.Windows.EditControls.UIButton
    Friend WithEvents ElencoBanche As DataGridWithViews
End Class
End Namespace
