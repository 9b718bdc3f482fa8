Namespace My.Resources

    'Strongly typed access to the resources in Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("QuanoVex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property search32px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("search32px"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
