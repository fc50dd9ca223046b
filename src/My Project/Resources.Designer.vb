Namespace My.Resources

    'The images of Resources.resx, read through its ResourceManager.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("dino__6.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property e() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("e"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
