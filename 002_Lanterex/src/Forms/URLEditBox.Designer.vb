Namespace Forms
	Partial Class URLEditBox

#Region " Windows Form Designer generated code "

		'Form overrides dispose to clean up the component list.
		Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
			If disposing Then
				If Not (components Is Nothing) Then
					components.Dispose()
				End If
			End If
			MyBase.Dispose(disposing)
		End Sub

		'Required by the Windows Form Designer
		Private components As System.ComponentModel.IContainer

		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.  
		'Do not modify it using the code editor.
		Friend WithEvents imgList As System.Windows.Forms.ImageList
		<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
			Me.components = New System.ComponentModel.Container
			Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(URLEditBox))
			Me.imgList = New System.Windows.Forms.ImageList(Me.components)
			' 
			' imgList
			' 
			Me.imgList.ImageSize = New System.Drawing.Size(16, 16)
			Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
			Me.imgList.TransparentColor = System.Drawing.Color.Transparent
			' 
			' URLEditBox
			' 
			Me.ButtonImageIndex = 0
			Me.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Image
			Me.ImageList = Me.imgList
			Me.Size = New System.Drawing.Size(0, 22)
			Me.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003

		End Sub

#End Region

	End Class
End Namespace
