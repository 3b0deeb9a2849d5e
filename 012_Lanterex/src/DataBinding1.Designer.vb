<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataBinding1
    Inherits System.Windows.Forms.Form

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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkVettori = New System.Windows.Forms.CheckBox()
        Me.chkAgenti = New System.Windows.Forms.CheckBox()
        Me.chkFornitori = New System.Windows.Forms.CheckBox()
        Me.chkClienti = New System.Windows.Forms.CheckBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(2, 33)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(700, 354)
        Me.DataGridView1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-1, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(318, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Mostrare le Anagrafiche in una DataGridView con 1 riga di codice."
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.chkVettori)
        Me.GroupBox1.Controls.Add(Me.chkAgenti)
        Me.GroupBox1.Controls.Add(Me.chkFornitori)
        Me.GroupBox1.Controls.Add(Me.chkClienti)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 393)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(700, 44)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Condizioni"
        '
        'chkVettori
        '
        Me.chkVettori.AutoSize = True
        Me.chkVettori.Checked = True
        Me.chkVettori.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVettori.Location = New System.Drawing.Point(203, 19)
        Me.chkVettori.Name = "chkVettori"
        Me.chkVettori.Size = New System.Drawing.Size(56, 17)
        Me.chkVettori.TabIndex = 3
        Me.chkVettori.Text = "Vettori"
        Me.chkVettori.UseVisualStyleBackColor = True
        '
        'chkAgenti
        '
        Me.chkAgenti.AutoSize = True
        Me.chkAgenti.Checked = True
        Me.chkAgenti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAgenti.Location = New System.Drawing.Point(141, 19)
        Me.chkAgenti.Name = "chkAgenti"
        Me.chkAgenti.Size = New System.Drawing.Size(56, 17)
        Me.chkAgenti.TabIndex = 2
        Me.chkAgenti.Text = "Agenti"
        Me.chkAgenti.UseVisualStyleBackColor = True
        '
        'chkFornitori
        '
        Me.chkFornitori.AutoSize = True
        Me.chkFornitori.Checked = True
        Me.chkFornitori.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFornitori.Location = New System.Drawing.Point(72, 19)
        Me.chkFornitori.Name = "chkFornitori"
        Me.chkFornitori.Size = New System.Drawing.Size(63, 17)
        Me.chkFornitori.TabIndex = 1
        Me.chkFornitori.Text = "Fornitori"
        Me.chkFornitori.UseVisualStyleBackColor = True
        '
        'chkClienti
        '
        Me.chkClienti.AutoSize = True
        Me.chkClienti.Checked = True
        Me.chkClienti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClienti.Location = New System.Drawing.Point(12, 19)
        Me.chkClienti.Name = "chkClienti"
        Me.chkClienti.Size = New System.Drawing.Size(54, 17)
        Me.chkClienti.TabIndex = 0
        Me.chkClienti.Text = "Clienti"
        Me.chkClienti.UseVisualStyleBackColor = True
        '
        'DataBinding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(705, 443)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DataBinding"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DataProvider: Data Binding"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkVettori As System.Windows.Forms.CheckBox
    Friend WithEvents chkAgenti As System.Windows.Forms.CheckBox
    Friend WithEvents chkFornitori As System.Windows.Forms.CheckBox
    Friend WithEvents chkClienti As System.Windows.Forms.CheckBox
End Class
