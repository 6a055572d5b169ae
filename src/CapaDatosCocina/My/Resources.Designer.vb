'------------------------------------------------------------------------------
' Strongly typed resources of CapaDatosCocina: the names its callers use, without
' their resource files; the images are blank placeholders (see README).
'------------------------------------------------------------------------------
Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("CapaDatosCocina.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        Friend ReadOnly Property tick_ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tick_ok"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property estadodesconocido() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("estadodesconocido"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ico_impresora() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_impresora"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property AVISO_COCINA32x32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AVISO_COCINA32x32"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property IrAComanda() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IrAComanda"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
