' Written for part 002 from its caller (BilancioDataControl): the dialog of the year-end closing, which hosts the
' closing control without persistence (the balance sheet counts the closing, then rejects its pending rows); the
' control's accounting close ends the dialog with OK, Chiudi with Cancel.
Namespace Forms.DataForms

    Public Class ChiusuraAnnualeDataForm
        Inherits System.Windows.Forms.Form

        Friend WithEvents ChiusureAnnualiDataControl1 As Lanterex.Forms.DataControls.ChiusureAnnualiDataControl
        Friend WithEvents btnChiudi As System.Windows.Forms.Button

        Public Sub New()
            Me.ChiusureAnnualiDataControl1 = New Lanterex.Forms.DataControls.ChiusureAnnualiDataControl()
            Me.btnChiudi = New System.Windows.Forms.Button()
            Me.SuspendLayout()
            Me.ChiusureAnnualiDataControl1.Dock = DockStyle.Fill
            Me.ChiusureAnnualiDataControl1.Name = "ChiusureAnnualiDataControl1"
            Me.ChiusureAnnualiDataControl1.AllowEdit = True
            Me.ChiusureAnnualiDataControl1.PersistData = False
            Me.btnChiudi.Dock = DockStyle.Bottom
            Me.btnChiudi.Text = "Chiudi"
            Me.btnChiudi.DialogResult = DialogResult.Cancel
            Me.Controls.Add(Me.ChiusureAnnualiDataControl1)
            Me.Controls.Add(Me.btnChiudi)
            Me.CancelButton = Me.btnChiudi
            Me.ClientSize = New System.Drawing.Size(624, 394)
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.StartPosition = FormStartPosition.CenterParent
            Me.Text = "Chiusure annuali"
            Me.Name = "ChiusuraAnnualeDataForm"
            Me.ResumeLayout(False)
        End Sub

    End Class

End Namespace
