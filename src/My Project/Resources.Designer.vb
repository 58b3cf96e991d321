Namespace My.Resources

    ''' <summary>The resources of My Project/Resources.resx that the player form reads.</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property intro() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("intro")
            End Get
        End Property

        Friend ReadOnly Property XNOFULLSCN() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("XNOFULLSCN"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FULLSCN() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FULLSCN"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NOSCRN() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NOSCRN"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Compress() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Compress"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Expand() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Expand"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XNOCompress() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("XNOCompress"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XPSCHAT1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("XPSCHAT1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PSCHAT() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PSCHAT"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Loaingcodecs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Loaingcodecs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PSBorder5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PSBorder5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hlpnew() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hlpnew"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
