Namespace Forms
	Partial Class TabControlWithAutoFocus

#Region " Component Designer generated code "

		'Component overrides dispose to clean up the component list.
		Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
			If disposing Then

				If Not (components Is Nothing) Then
					components.Dispose()
				End If

			End If

			MyBase.Dispose(disposing)
		End Sub

		'Required by the Component Designer
		Private components As System.ComponentModel.IContainer

		'NOTE: the following procedure is required by the Component Designer
		'It can be modified using the Component Designer.  Do not modify it
		'using the code editor.
		<System.Diagnostics.DebuggerStepThrough()> _
		Private Sub InitializeComponent()
			CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
			' 
			' TabControlWithAutoFocus
			' 
			Me.TabStop = False
			Me.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
			CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

		End Sub

#End Region

	End Class
End Namespace
