Namespace My.Resources
    Friend Module Resources
        Private ReadOnly ResourceManager As New Global.System.Resources.ResourceManager("MoH_Batch.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property text() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("text"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property menu1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("menu1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property config() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("config"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property game() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("game"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ook() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ook"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rm"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bl() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bl"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mm"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lm"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tr() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tr"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tl() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tl"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property br() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("br"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bm"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tm"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
