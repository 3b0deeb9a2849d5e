Namespace Forms

    Partial Class NumericMultiColumnCombo

        Private Sub InitializeComponent()
            Dim layout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NumericMultiColumnCombo))
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'NumericMultiColumnCombo_DesignTimeLayout
            '
            layout1.LayoutString = resources.GetString("NumericMultiColumnCombo_DesignTimeLayout.LayoutString")
            Me.DesignTimeLayout = layout1
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

    End Class

End Namespace
