Namespace My.Resources
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("NorroDex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property blue_checkmark_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue_checkmark_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property red_x_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red_x_icon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
