Option Strict On
Option Explicit On

Imports System


Namespace My.Resources
'''<summary>
'''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Class ResourcesBotonNaranja
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    Friend Sub New()
    End Sub
    
    '''<summary>
    '''  Devuelve la instancia de ResourceManager almacenada en caché utilizada por esta clase.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("CapaRecursos.ResourcesBotonNaranja", GetType(ResourcesBotonNaranja).Assembly)
            End If
            Return resourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
    '''  búsquedas de recursos mediante esta clase de recurso fuertemente tipado.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_ayuda() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_ayuda", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_cancelar() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_cancelar", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_cursor_abajo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_cursor_abajo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_cursor_arriba() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_cursor_arriba", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_cursor_derecha() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_cursor_derecha", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_cursor_fin_horizontal() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_cursor_fin_horizontal", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_cursor_fin_vertical() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_cursor_fin_vertical", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_cursor_inicio_horizontal() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_cursor_inicio_horizontal", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_cursor_inicio_vertical() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_cursor_inicio_vertical", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_cursor_izquierda() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_cursor_izquierda", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_ok() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_ok", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_nrnj_salir() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_nrnj_salir", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_centr() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_centr", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_der", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_hov_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_hov_der", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_hov_inf() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_hov_inf", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_hov_inf_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_hov_inf_der", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_hov_inf_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_hov_inf_izq", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_hov_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_hov_izq", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_hov_sup() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_hov_sup", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_hov_sup_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_hov_sup_der", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_hov_sup_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_hov_sup_izq", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_inf() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_inf", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_inf_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_inf_der", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_inf_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_inf_izq", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_izq", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_sup() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_sup", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_sup_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_sup_der", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_nrnj_sup_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_nrnj_sup_izq", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Class
End Namespace
