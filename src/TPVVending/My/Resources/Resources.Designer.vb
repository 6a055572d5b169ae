Option Strict On
Option Explicit On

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
        Friend ReadOnly Property ResourceSource() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TPVVending.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Image01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("bloqueo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("key1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("key2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("Fondo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("naranja", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("Azy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("Selector", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("slot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("dispensando", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("loading_gif", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("barra", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("desplegable", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("img_fondoTeclado", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("img_fondoTeclado_spain", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("img_fondoTeclado_Pinpad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgCantidadPulsada", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgCantidadNormal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("PluSelected", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupDown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupTitulo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupPestanhaCerrar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupPestanha", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupPestanhaPasivaCerrar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupPestanhaPasiva", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupPestanhaScrollDown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupPestanhaPasivaScrollDown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgPopupCerrarPestanhas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgAtras", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgAtrasPres", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgOk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgOkPres", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgBotonFinalizarVenta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgElegirModoTrabajoVendingBase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgCanalDispensando", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgLoginUsuarios", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgLoginUsuariosCodigo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgFondoAdivisosHorizontalesYVerticales", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgIconoLoginUsuarios", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgLoginUsuariosContrasegna", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgBotonCerrarSesion", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgBotonCerrarSesionPres", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgCabeceraListaArt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Image44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceSource.GetObject("imgBackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
