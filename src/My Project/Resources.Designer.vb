Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Typed access to the resources of My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication_PST.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The logo on the settings tab.
        ''' </summary>
        Friend ReadOnly Property ValdeNia_Logo_wp3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ValdeNia_Logo_wp3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
