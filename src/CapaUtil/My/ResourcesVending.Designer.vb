'------------------------------------------------------------------------------
' Strongly typed resources ResourcesVending of CapaUtil: the names its callers use
' but not the resource files; the images are blank placeholders (see README).
'------------------------------------------------------------------------------
Namespace My.Resources
    Friend Module ResourcesVending
        Private resourceMan As Global.System.Resources.ResourceManager
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("CapaUtil.ResourcesVending", GetType(ResourcesVending).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        Friend ReadOnly Property ic_delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ic_delete"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ic_logout_negro() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ic_logout_negro"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ic_mas_verde() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ic_mas_verde"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ic_menos_rojo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ic_menos_rojo"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ic_pen_verde() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ic_pen_verde"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ic_tick_negro() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ic_tick_negro"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ic_tick_on_negro() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ic_tick_on_negro"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
