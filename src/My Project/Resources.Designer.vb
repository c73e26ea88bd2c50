Namespace My.Resources
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("DALVITOR.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _208_2086552_picture_library_bin_trash_can_svg_png_icon_removebg_preview() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("208-2086552_picture-library-bin-trash-can-svg-png-icon-removebg-preview"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
