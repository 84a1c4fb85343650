Namespace My.Resources

    'The strongly typed resource module for Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SKUModels.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property PS3UPDAT() As Byte()
            Get
                Return CType(ResourceManager.GetObject("PS3UPDAT"), Byte())
            End Get
        End Property

        Friend ReadOnly Property update() As Byte()
            Get
                Return CType(ResourceManager.GetObject("update"), Byte())
            End Get
        End Property
    End Module
End Namespace
