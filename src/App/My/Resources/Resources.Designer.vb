Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property Manager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FormsUtilidades.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Drag_Vertical", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property IconResource() As System.Drawing.Icon
            Get
                Dim obj As Object = Manager.GetObject("IcoGestor", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModificarMovimiento", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloArticulos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloCarta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloCierreCaja", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloCliente", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloGenerico", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloGenericos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloHidden", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloHost", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloImpresoras", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloInventario", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloMovimientos_Facturacion", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloProveedor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloSalon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ModuloUsuarioConfig", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("MontarGrid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("MoverOpcion", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("MoverSalon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("NuevoTramo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("OpcionesCarta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Practicas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("primero", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("RenombrarTramo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("sub-modulos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("TonoTablet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("TonoTablet2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar4_Tool1_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar5_Tool1_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar5_Tool3_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar6_Tool1_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar6_Tool2_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar6_Tool3_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar6_Tool4_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar6_Tool5_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar7_Tool1_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar7_Tool2_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar7_Tool3_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar7_Tool4_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("UltraToolbarsManager1_Toolbar7_Tool5_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image49", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Image52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Image52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CUP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("CUP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CUP_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("CUP_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CUP_2_ventanas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("CUP_2_ventanas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CUP_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("CUP_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Menos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Menos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Mas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Mas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property userIcon2020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("userIcon2020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_es_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_es_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_de_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_de_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_cn_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_cn_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_gb_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_gb_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_fr_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_fr_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_it_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_it_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_jp_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_jp_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_no_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_no_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_rusia_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_rusia_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_ch_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_ch_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_us_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("flag_us_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property back_executive_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("back_executive_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property btn_orange() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("btn_orange", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property btn_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("btn_blue", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property remove_logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("remove_logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property back_executive_img_fix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("back_executive_img_fix", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property imgFondoCapital() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("imgFondoCapital", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cln() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cln", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cks() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cks", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ckt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ckt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cku() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cku", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ckv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ckv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ckw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ckw", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ckx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ckx", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cky() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cky", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ckz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("ckz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cla() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cla", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cld() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cld", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clj() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clj", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clq", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cls() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cls", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clw", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clx", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cly() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cly", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property clz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("clz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cma", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cmb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cmb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cmc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cmc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cmd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cmd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cme() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cme", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cmf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cmf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cmg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("cmg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources.Recursos.Imagenes

    Friend Module Imagenes_PNG

        Friend ReadOnly Property FondoGrid32x32GrisAzulado() As System.Drawing.Bitmap
            Get
                Return CType(Global.My.Resources.Resources.Manager.GetObject("FondoGrid32x32GrisAzulado", Global.My.Resources.Resources.Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property balanza() As System.Drawing.Bitmap
            Get
                Return CType(Global.My.Resources.Resources.Manager.GetObject("balanza", Global.My.Resources.Resources.Culture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
