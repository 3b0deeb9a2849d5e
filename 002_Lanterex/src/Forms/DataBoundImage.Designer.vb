Namespace Forms
Partial Class DataBoundImage
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Private WithEvents gbImage As Janus.Windows.EditControls.UIGroupBox
    Private WithEvents picImage As System.Windows.Forms.PictureBox
    Private WithEvents btnClearPhoto As Janus.Windows.EditControls.UIButton
    Private WithEvents btnSelectPhoto As Janus.Windows.EditControls.UIButton

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbImage = New Janus.Windows.EditControls.UIGroupBox
        Me.picImage = New System.Windows.Forms.PictureBox
        Me.btnClearPhoto = New Janus.Windows.EditControls.UIButton
        Me.btnSelectPhoto = New Janus.Windows.EditControls.UIButton
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.gbImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbImage.SuspendLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbImage
        '
        Me.gbImage.BackColor = System.Drawing.SystemColors.Control
        Me.gbImage.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbImage.Controls.Add(Me.picImage)
        Me.gbImage.Controls.Add(Me.btnClearPhoto)
        Me.gbImage.Controls.Add(Me.btnSelectPhoto)
        Me.gbImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbImage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbImage.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbImage.Location = New System.Drawing.Point(0, 0)
        Me.gbImage.Name = "gbImage"
        Me.gbImage.Size = New System.Drawing.Size(176, 211)
        Me.gbImage.TabIndex = 5
        Me.gbImage.Text = "Immagine"
        Me.gbImage.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'picImage
        '
        Me.picImage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picImage.BackColor = System.Drawing.Color.Transparent
        Me.picImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picImage.Location = New System.Drawing.Point(4, 17)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(168, 164)
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picImage.TabIndex = 89
        Me.picImage.TabStop = False
        '
        'btnClearPhoto
        '
        Me.btnClearPhoto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearPhoto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearPhoto.Location = New System.Drawing.Point(108, 184)
        Me.btnClearPhoto.Name = "btnClearPhoto"
        Me.btnClearPhoto.Size = New System.Drawing.Size(64, 21)
        Me.btnClearPhoto.TabIndex = 27
        Me.btnClearPhoto.Text = "&Pulisci"
        Me.btnClearPhoto.ToolTipText = "elimina immagine"
        Me.btnClearPhoto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnSelectPhoto
        '
        Me.btnSelectPhoto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectPhoto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectPhoto.Location = New System.Drawing.Point(4, 184)
        Me.btnSelectPhoto.Name = "btnSelectPhoto"
        Me.btnSelectPhoto.Size = New System.Drawing.Size(60, 21)
        Me.btnSelectPhoto.TabIndex = 26
        Me.btnSelectPhoto.Text = "&Sfoglia..."
        Me.btnSelectPhoto.ToolTipText = "seleziona immagine"
        Me.btnSelectPhoto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'DataBoundImage
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.gbImage)
        Me.Name = "DataBoundImage"
        Me.Size = New System.Drawing.Size(176, 211)
        CType(Me.gbImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbImage.ResumeLayout(False)
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
