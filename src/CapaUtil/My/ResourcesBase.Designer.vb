'------------------------------------------------------------------------------
' Strongly typed resources ResourcesBase of CapaUtil: the names its callers use
' but not the resource files; the images are blank placeholders (see README).
'------------------------------------------------------------------------------
Namespace My.Resources
    Friend Module ResourcesBase
        Private resourceMan As Global.System.Resources.ResourceManager
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("CapaUtil.ResourcesBase", GetType(ResourcesBase).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        Friend ReadOnly Property Anterior() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Anterior"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property Esc() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Esc"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F1"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F11"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F12"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F2"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F3"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F4"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F5"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F6"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F7"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F8"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F9"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property Inicio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Inicio"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property Siguiente() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Siguiente"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property Ultimo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ultimo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
