' The strings of My/Resources.resx, as My.Resources.
Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCode(), _
     Global.System.Runtime.CompilerServices.CompilerGenerated(), _
     Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Lanterex.Maintenance.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo

        ''' <summary>
        ''' Notice shown before every utility operation.
        ''' </summary>
        Friend ReadOnly Property Utility() As String
            Get
                Return ResourceManager.GetString("Utility", Culture)
            End Get
        End Property
    End Module
End Namespace
