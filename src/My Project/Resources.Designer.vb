Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Advanced_Savings_Management.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Apps_themes_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Apps_themes_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Flat_Icon_19() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Flat_Icon_19"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SECUREENCRYPT() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SECUREENCRYPT"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
