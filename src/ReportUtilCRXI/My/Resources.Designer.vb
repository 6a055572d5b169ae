'------------------------------------------------------------------------------
' Strongly typed resources of ReportUtilCRXI: the names its form uses, without
' the resource files; the images are blank placeholders (see README).
'------------------------------------------------------------------------------
Namespace My.Resources
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ReportUtilCRXI.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        Friend ReadOnly Property Esc() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Esc"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property F3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F3"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ico_estadisticas_g2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_estadisticas_g2"), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ico_export_g() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ico_export_g"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
