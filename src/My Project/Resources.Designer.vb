Namespace My.Resources

    'Strongly-typed access to the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ValreVia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property icons8_system_information_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_system_information_32"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
