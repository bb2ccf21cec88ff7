Namespace My.Resources

    'Reads the images of Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Flip_Flopper.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DefaultImage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DefaultImage"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PleaseWait() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PleaseWait"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Prinodor_Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Prinodor_Logo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
