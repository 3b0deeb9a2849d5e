' NumeroSerieA3Form: the dialog RegistrazioneForm.GetA3Serial opens when an upgrade licence is activated,
' asking for the serial number of the earlier installation. OK returns the typed serial in Serial; Cancel
' returns no serial.
Namespace Licensing
Friend Class NumeroSerieA3Form
    Inherits System.Windows.Forms.Form

    Private ReadOnly lblSerial As New System.Windows.Forms.Label
    Private ReadOnly editSerial As New System.Windows.Forms.TextBox
    Private ReadOnly btnOK As New System.Windows.Forms.Button
    Private ReadOnly btnAnnulla As New System.Windows.Forms.Button

    Public Sub New()
        Me.Text = "Numero di serie"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ClientSize = New System.Drawing.Size(360, 100)

        lblSerial.Text = "Numero di serie della versione precedente:"
        lblSerial.AutoSize = True
        lblSerial.Location = New System.Drawing.Point(10, 12)
        editSerial.Location = New System.Drawing.Point(10, 32)
        editSerial.Size = New System.Drawing.Size(340, 21)
        editSerial.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        btnOK.Text = "OK"
        btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        btnOK.Location = New System.Drawing.Point(194, 66)
        btnAnnulla.Text = "Annulla"
        btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        btnAnnulla.Location = New System.Drawing.Point(275, 66)

        Me.Controls.AddRange(New System.Windows.Forms.Control() {lblSerial, editSerial, btnOK, btnAnnulla})
        Me.AcceptButton = btnOK
        Me.CancelButton = btnAnnulla
    End Sub

    ''' <summary>
    ''' The serial typed by the user, trimmed.
    ''' </summary>
    Public ReadOnly Property Serial() As String
        Get
            Return editSerial.Text.Trim()
        End Get
    End Property

End Class
End Namespace
