<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblScadenza As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblScadenza = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(20, 30)
        Me.lblTitle.Size = New System.Drawing.Size(440, 40)
        Me.lblVersion.Location = New System.Drawing.Point(22, 75)
        Me.lblVersion.Size = New System.Drawing.Size(440, 20)
        Me.lblScadenza.Location = New System.Drawing.Point(22, 150)
        Me.lblScadenza.Size = New System.Drawing.Size(440, 20)
        Me.lblStatus.Location = New System.Drawing.Point(22, 180)
        Me.lblStatus.Size = New System.Drawing.Size(440, 20)
        Me.lblCopyright.Location = New System.Drawing.Point(22, 230)
        Me.lblCopyright.Size = New System.Drawing.Size(440, 20)
        Me.ClientSize = New System.Drawing.Size(480, 260)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTitle, Me.lblVersion, Me.lblScadenza, Me.lblStatus, Me.lblCopyright})
        Me.BackColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "SplashScreen"
        Me.ResumeLayout(False)
    End Sub

End Class
