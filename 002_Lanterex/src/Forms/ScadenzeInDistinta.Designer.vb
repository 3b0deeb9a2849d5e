Namespace Forms
Partial Class ScadenzeInDistinta
    Inherits GenericForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ElencoScadenze As DataGridWithViews
    Friend WithEvents btnImportaScadenze As Janus.Windows.EditControls.UIButton

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        ElencoScadenze = New DataGridWithViews()
        btnImportaScadenze = New Janus.Windows.EditControls.UIButton()
        CType(gbBackground, ComponentModel.ISupportInitialize).BeginInit()
        gbBackground.SuspendLayout()
        SuspendLayout()
        ' 
        ' gbBackground
        ' 
        gbBackground.Controls.Add(btnImportaScadenze)
        gbBackground.Controls.Add(ElencoScadenze)
        gbBackground.Size = New Size(432, 358)
        ' 
        ' ElencoScadenze
        ' 
        ElencoScadenze.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        ElencoScadenze.DataSource = Nothing
        ElencoScadenze.Location = New Point(0, 0)
        ElencoScadenze.Name = "ElencoScadenze"
        ElencoScadenze.ReadOnly = False
        ElencoScadenze.Size = New Size(432, 304)
        ElencoScadenze.TabIndex = 0
        ElencoScadenze.ViewsTag = Nothing
        ' 
        ' btnImportaScadenze
        ' 
        btnImportaScadenze.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnImportaScadenze.Location = New Point(112, 320)
        btnImportaScadenze.Name = "btnImportaScadenze"
        btnImportaScadenze.Size = New Size(200, 25)
        btnImportaScadenze.TabIndex = 7
        btnImportaScadenze.Text = "&Aggiungi scadenze alla distinta"
        btnImportaScadenze.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        ' 
        ' ScadenzeInDistinta
        ' 
        AutoScaleBaseSize = New Size(6, 14)
        ClientSize = New Size(432, 358)
        Name = "ScadenzeInDistinta"
        Text = "Aggiungi scadenze"
        CType(gbBackground, ComponentModel.ISupportInitialize).EndInit()
        gbBackground.ResumeLayout(False)
        ResumeLayout(False)

    End Sub

End Class
End Namespace
