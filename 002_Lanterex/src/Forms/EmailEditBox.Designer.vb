Namespace Forms
Partial Public Class EmailEditBox
    Inherits Janus.Windows.GridEX.EditControls.EditBox

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents imgList As System.Windows.Forms.ImageList

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EmailEditBox))
		Me.imgList = New System.Windows.Forms.ImageList(Me.components)
		'
		'imgList
		'
		Me.imgList.ImageSize = New System.Drawing.Size(16, 16)
		Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.imgList.TransparentColor = System.Drawing.Color.Transparent
		'
		'EmailEditBox
		'
		Me.ButtonImageIndex = 0
		Me.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Image
		Me.ImageList = Me.imgList
		Me.Size = New System.Drawing.Size(0, 22)
		Me.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007

	End Sub

End Class
End Namespace
