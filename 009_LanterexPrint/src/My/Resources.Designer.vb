' My.Resources of Lanterex.Print (part 009): the messages and names the print engine reads.
Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Lanterex.Print.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property DataSoucePropertyMissing() As String
            Get
                Return ResourceManager.GetString("DataSoucePropertyMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FormPropertyMissing() As String
            Get
                Return ResourceManager.GetString("FormPropertyMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoDataToPrint() As String
            Get
                Return ResourceManager.GetString("NoDataToPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintInProgress() As String
            Get
                Return ResourceManager.GetString("PrintInProgress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintOptions() As String
            Get
                Return ResourceManager.GetString("PrintOptions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ProjectFilePropertyMissing() As String
            Get
                Return ResourceManager.GetString("ProjectFilePropertyMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ProjectFilesDir() As String
            Get
                Return ResourceManager.GetString("ProjectFilesDir", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UserAbort() As String
            Get
                Return ResourceManager.GetString("UserAbort", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WordNotSet() As String
            Get
                Return ResourceManager.GetString("WordNotSet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WrongRelation() As String
            Get
                Return ResourceManager.GetString("WrongRelation", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
