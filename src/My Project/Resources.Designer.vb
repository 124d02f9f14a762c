Namespace My.Resources

    'Reads the images of My Project/Resources.resx.
    Friend Module Resources

        Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("AppInventorLauncher.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property delete_sign_512px() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("delete_sign_512px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property main() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("main"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minimize_window_512px() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("minimize_window_512px"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
