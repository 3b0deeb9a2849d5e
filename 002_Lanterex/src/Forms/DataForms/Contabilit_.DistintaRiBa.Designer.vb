Namespace Forms.DataForms

    Partial Public Class DistintaRiBaDataForm
        Inherits DataForm

        Private components As System.ComponentModel.IContainer

        Friend WithEvents DistintaRiBaDataControl As Lanterex.Forms.DataControls.DistintaRiBaDataControl

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If

            MyBase.Dispose(disposing)
        End Sub

        'Nota: la procedura che segue è richiesta da Progettazione Windows Form
        'Può essere modificata in Progettazione Windows Form.  
        'Non modificarla mediante l'editor del codice.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.DistintaRiBaDataControl = New Lanterex.Forms.DataControls.DistintaRiBaDataControl()
            CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'uiBackground
            '
            Me.uiBackground.Location = New System.Drawing.Point(0, 26)
            Me.uiBackground.Name = "uiBackground"
            Me.uiBackground.Size = New System.Drawing.Size(632, 372)
            '
            'DistintaRiBaDataControl
            '
            Me.DistintaRiBaDataControl.AllowEdit = True
            Me.DistintaRiBaDataControl.BackColor = System.Drawing.SystemColors.ControlLight
            Me.DistintaRiBaDataControl.Dock = System.Windows.Forms.DockStyle.Fill
            Me.DistintaRiBaDataControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DistintaRiBaDataControl.IsAddNew = False
            Me.DistintaRiBaDataControl.Location = New System.Drawing.Point(0, 26)
            Me.DistintaRiBaDataControl.Name = "DistintaRiBaDataControl"
            Me.DistintaRiBaDataControl.Size = New System.Drawing.Size(632, 372)
            Me.DistintaRiBaDataControl.TabIndex = 3
            Me.DistintaRiBaDataControl.UseTabBackground = False
            '
            'DistintaRiBaDataForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(632, 398)
            Me.Controls.Add(Me.DistintaRiBaDataControl)
            Me.Name = "DistintaRiBaDataForm"
            Me.Controls.SetChildIndex(Me.uiBackground, 0)
            Me.Controls.SetChildIndex(Me.DistintaRiBaDataControl, 0)
            CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub

    End Class

End Namespace
