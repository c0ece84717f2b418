Namespace My.Resources

    ''' <summary>
    ''' The project's images, read from Resources.resx. The art is missing, so each is a blank
    ''' placeholder.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("JalreRix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property HeadZil() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HeadZil"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Settings_Info_icon_64_pixel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Settings_Info_icon_64_pixel"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Volume3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Volume3"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
