Namespace Features
Partial Class FeaturesControl
  Inherits System.Windows.Forms.UserControl

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  Friend WithEvents FeaturesList As Lanterex.Forms.ListViewBase

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.FeaturesList = New Lanterex.Forms.ListViewBase()
    Me.SuspendLayout()
    '
    'FeaturesList
    '
    Me.FeaturesList.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.FeaturesList.Dock = System.Windows.Forms.DockStyle.Fill
    Me.FeaturesList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FeaturesList.FullRowSelect = True
    Me.FeaturesList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
    Me.FeaturesList.HideSelection = False
    Me.FeaturesList.Location = New System.Drawing.Point(0, 0)
    Me.FeaturesList.MultiSelect = False
    Me.FeaturesList.Name = "FeaturesList"
    Me.FeaturesList.Size = New System.Drawing.Size(150, 150)
    Me.FeaturesList.Sorting = System.Windows.Forms.SortOrder.Ascending
    Me.FeaturesList.TabIndex = 1
    Me.FeaturesList.View = System.Windows.Forms.View.SmallIcon
    '
    'FeaturesControl
    '
    Me.Controls.Add(Me.FeaturesList)
    Me.Name = "FeaturesControl"
    Me.ResumeLayout(False)

  End Sub

End Class
End Namespace
