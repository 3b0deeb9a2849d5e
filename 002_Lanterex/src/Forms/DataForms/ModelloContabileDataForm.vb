' Written for part 002 from its callers (the Feature that opens it): the edit form of this feature, made like the
' other DataForms (SimpleDataForm, TagliaDataForm): the DataForm's toolbar over its data control.
Namespace Forms.DataForms

    ''' <summary>
    ''' Hosts one ModelloContabileDataControl, docked to fill and sized 504x296 at a 26-pixel top
    ''' offset, giving a 504x322 client area.
    ''' </summary>
    Public Class ModelloContabileDataForm
        Inherits DataForm

        Friend WithEvents myDataControl As Lanterex.Forms.DataControls.ModelloContabileDataControl
        Private components As System.ComponentModel.IContainer

        Public Sub New()
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' The base Dispose runs whatever the value of disposing.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        Private Sub InitializeComponent()
            Me.myDataControl = New Lanterex.Forms.DataControls.ModelloContabileDataControl()
            CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            Me.uiBackground.Location = New System.Drawing.Point(0, 26)
            Me.uiBackground.Name = "uiBackground"
            Me.uiBackground.Size = New System.Drawing.Size(504, 296)
            Me.myDataControl.AllowEdit = True
            Me.myDataControl.BackColor = System.Drawing.SystemColors.ControlLight
            Me.myDataControl.Dock = System.Windows.Forms.DockStyle.Fill
            Me.myDataControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.myDataControl.IsAddNew = False
            Me.myDataControl.Location = New System.Drawing.Point(0, 26)
            Me.myDataControl.Name = "myDataControl"
            Me.myDataControl.Size = New System.Drawing.Size(504, 296)
            Me.myDataControl.TabIndex = 3
            Me.myDataControl.UseTabBackground = False
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(504, 322)
            Me.Controls.Add(Me.myDataControl)
            Me.Name = "ModelloContabileDataForm"
            Me.Controls.SetChildIndex(Me.uiBackground, 0)
            Me.Controls.SetChildIndex(Me.myDataControl, 0)
            CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
        End Sub

    End Class

End Namespace
