Namespace My.Resources

    ''' <summary>
    ''' The project's own images, read from My Project/Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New System.Resources.ResourceManager("MyCommandButton_VB_Sample.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _258() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_258"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _269() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_269"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cam() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cam"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fond_office2010() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fond_office2010"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer_ready() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer_ready"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
