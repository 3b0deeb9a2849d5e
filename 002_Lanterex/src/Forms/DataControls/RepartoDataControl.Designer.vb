Namespace Forms.DataControls
Partial Class RepartoDataControl
    Inherits DataControl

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

    Friend WithEvents gbBackGround As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents gbCondizioni As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editSconto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents editPrezzo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents gbImpostazioni As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboCausaleIVA As Lanterex.Forms.DataBoundCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editReparto As Janus.Windows.GridEX.EditControls.NumericEditBox

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbBackGround = New Janus.Windows.EditControls.UIGroupBox
        Me.gbCondizioni = New Janus.Windows.EditControls.UIGroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.editSconto = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.editPrezzo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.gbImpostazioni = New Janus.Windows.EditControls.UIGroupBox
        Me.cboCausaleIVA = New Lanterex.Forms.DataBoundCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.editReparto = New Janus.Windows.GridEX.EditControls.NumericEditBox
        CType(Me.gbBackGround, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbCondizioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCondizioni.SuspendLayout()
        CType(Me.gbImpostazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbImpostazioni.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackGround
        '
        Me.gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackGround.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackGround.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackGround.Location = New System.Drawing.Point(0, 0)
        Me.gbBackGround.Name = "gbBackGround"
        Me.gbBackGround.Size = New System.Drawing.Size(368, 160)
        Me.gbBackGround.TabIndex = 0
        Me.gbBackGround.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
        '
        'gbCondizioni
        '
        Me.gbCondizioni.BackColor = System.Drawing.SystemColors.Control
        Me.gbCondizioni.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbCondizioni.Controls.Add(Me.Label10)
        Me.gbCondizioni.Controls.Add(Me.editSconto)
        Me.gbCondizioni.Controls.Add(Me.Label9)
        Me.gbCondizioni.Controls.Add(Me.editPrezzo)
        Me.gbCondizioni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbCondizioni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCondizioni.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbCondizioni.Location = New System.Drawing.Point(0, 72)
        Me.gbCondizioni.Name = "gbCondizioni"
        Me.gbCondizioni.Size = New System.Drawing.Size(368, 88)
        Me.gbCondizioni.TabIndex = 77
        Me.gbCondizioni.Text = "Condizioni:"
        Me.gbCondizioni.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 16)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "Sconto fisso:"
        '
        'editSconto
        '
        Me.editSconto.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.editSconto.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.editSconto.DecimalDigits = 2
        Me.editSconto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSconto.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editSconto.Location = New System.Drawing.Point(106, 38)
        Me.editSconto.Name = "editSconto"
        Me.editSconto.Size = New System.Drawing.Size(80, 21)
        Me.editSconto.TabIndex = 1
        Me.editSconto.Text = "0,00%"
        Me.editSconto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSconto.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.editSconto.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 16)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "Prezzo fisso:"
        '
        'editPrezzo
        '
        Me.editPrezzo.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.editPrezzo.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.editPrezzo.DecimalDigits = 2
        Me.editPrezzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPrezzo.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.editPrezzo.Location = New System.Drawing.Point(106, 15)
        Me.editPrezzo.Name = "editPrezzo"
        Me.editPrezzo.Size = New System.Drawing.Size(80, 21)
        Me.editPrezzo.TabIndex = 0
        Me.editPrezzo.Text = "€ 0,00"
        Me.editPrezzo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editPrezzo.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.editPrezzo.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'gbImpostazioni
        '
        Me.gbImpostazioni.BackColor = System.Drawing.SystemColors.Control
        Me.gbImpostazioni.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbImpostazioni.Controls.Add(Me.cboCausaleIVA)
        Me.gbImpostazioni.Controls.Add(Me.Label1)
        Me.gbImpostazioni.Controls.Add(Me.Label2)
        Me.gbImpostazioni.Controls.Add(Me.editReparto)
        Me.gbImpostazioni.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbImpostazioni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbImpostazioni.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbImpostazioni.Location = New System.Drawing.Point(0, 0)
        Me.gbImpostazioni.Name = "gbImpostazioni"
        Me.gbImpostazioni.Size = New System.Drawing.Size(368, 72)
        Me.gbImpostazioni.TabIndex = 0
        Me.gbImpostazioni.Text = "Impostazioni:"
        Me.gbImpostazioni.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.VS2005
        '
        'cboCausaleIVA
        '
        Me.cboCausaleIVA.Feature = Nothing
        Me.cboCausaleIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausaleIVA.Location = New System.Drawing.Point(106, 38)
        Me.cboCausaleIVA.Name = "cboCausaleIVA"
        Me.cboCausaleIVA.Size = New System.Drawing.Size(184, 21)
        Me.cboCausaleIVA.Sorted = True
        Me.cboCausaleIVA.TabIndex = 1
        Me.cboCausaleIVA.UpdateDataBase = True
        Me.cboCausaleIVA.VisualStyle = Janus.Windows.UI.VisualStyle.Windows7
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 16)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "Causale IVA:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 16)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Reparto n°:"
        '
        'editReparto
        '
        Me.editReparto.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.editReparto.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.editReparto.DecimalDigits = 0
        Me.editReparto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editReparto.Location = New System.Drawing.Point(106, 15)
        Me.editReparto.Name = "editReparto"
        Me.editReparto.Size = New System.Drawing.Size(22, 21)
        Me.editReparto.TabIndex = 0
        Me.editReparto.Text = "0"
        Me.editReparto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editReparto.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editReparto.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'RepartoDataControl
        '
        Me.Controls.Add(Me.gbCondizioni)
        Me.Controls.Add(Me.gbImpostazioni)
        Me.Controls.Add(Me.gbBackGround)
        Me.Name = "RepartoDataControl"
        Me.Size = New System.Drawing.Size(368, 160)
        Me.Controls.SetChildIndex(Me.gbBackGround, 0)
        Me.Controls.SetChildIndex(Me.gbImpostazioni, 0)
        Me.Controls.SetChildIndex(Me.gbCondizioni, 0)
        CType(Me.gbBackGround, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbCondizioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCondizioni.ResumeLayout(False)
        CType(Me.gbImpostazioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbImpostazioni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
