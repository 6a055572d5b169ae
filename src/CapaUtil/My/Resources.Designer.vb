'------------------------------------------------------------------------------
' Strongly typed resources Resources of CapaUtil: the names its callers use
' but not the resource files; the images are blank placeholders (see README).
'------------------------------------------------------------------------------
Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("CapaUtil.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        Friend ReadOnly Property FRADemo080() As Byte()
            Get
                Return CType(ResourceManager.GetObject("FRADemo080"), Byte())
            End Get
        End Property
        Friend ReadOnly Property FREDemo080() As Byte()
            Get
                Return CType(ResourceManager.GetObject("FREDemo080"), Byte())
            End Get
        End Property
        Friend ReadOnly Property FRVDemo210() As Byte()
            Get
                Return CType(ResourceManager.GetObject("FRVDemo210"), Byte())
            End Get
        End Property
        Friend ReadOnly Property FSUSDemo080() As Byte()
            Get
                Return CType(ResourceManager.GetObject("FSUSDemo080"), Byte())
            End Get
        End Property
        Friend ReadOnly Property LorberiaApp() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("LorberiaApp"), System.Drawing.Icon)
            End Get
        End Property
        Friend ReadOnly Property RENVEREL_logo_med() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RENVEREL_logo_med"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property TIBDemo080() As Byte()
            Get
                Return CType(ResourceManager.GetObject("TIBDemo080"), Byte())
            End Get
        End Property
        Friend ReadOnly Property TSDDemo080() As Byte()
            Get
                Return CType(ResourceManager.GetObject("TSDDemo080"), Byte())
            End Get
        End Property
        Friend ReadOnly Property bdpappnew() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("bdpappnew"), System.Drawing.Icon)
            End Get
        End Property
        Friend ReadOnly Property ic_error() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ic_error"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ic_tick_on_verde() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ic_tick_on_verde"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ico_export_n() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_export_n"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property linea_h() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("linea_h"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property linea_v() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("linea_v"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property maderamesabdp() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("maderamesabdp"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property msgbox_info() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("msgbox_info"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property msgbox_interrogante() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("msgbox_interrogante"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property msgbox_stop() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("msgbox_stop"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_bd_enlace() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_bd_enlace"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_bd_enlace_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_bd_enlace_32"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_center_p() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_center_p"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_clearformat_p() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_clearformat_p"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_codbarras_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_codbarras_32"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_cuadrado_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_cuadrado_32"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_justify_p() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_justify_p"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_left_p() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_left_p"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_ol() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_ol"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_res_bmp_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_res_bmp_32"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_right_p() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_right_p"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property old_ico_ul() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_ico_ul"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property simbol_cancel_mini_rojo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("simbol_cancel_mini_rojo"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property suelo13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("suelo13"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property suelo44() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("suelo44"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
