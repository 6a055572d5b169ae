Namespace My.Resources
'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
Friend Class ResourcesBotonGris
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New()
    End Sub

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CapaRecursos.ResourcesBotonGris", GetType(ResourcesBotonGris).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_ayuda() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_ayuda", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_cancelar() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_cancelar", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_cursor_abajo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_cursor_abajo", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_cursor_arriba() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_cursor_arriba", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_cursor_derecha() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_cursor_derecha", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_cursor_fin_horizontal() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_cursor_fin_horizontal", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_cursor_fin_vertical() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_cursor_fin_vertical", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_cursor_inicio_horizontal() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_cursor_inicio_horizontal", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_cursor_inicio_vertical() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_cursor_inicio_vertical", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_cursor_izquierda() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_cursor_izquierda", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_ok() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_ok", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ico_btn_gris_salir() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ico_btn_gris_salir", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_centr() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_centr", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_der", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_hov_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_hov_der", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_hov_inf() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_hov_inf", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_hov_inf_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_hov_inf_der", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_hov_inf_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_hov_inf_izq", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_hov_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_hov_izq", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_hov_sup() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_hov_sup", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_hov_sup_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_hov_sup_der", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_hov_sup_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_hov_sup_izq", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_inf() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_inf", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_inf_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_inf_der", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_inf_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_inf_izq", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_izq", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_sup() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_sup", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_sup_der() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_sup_der", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property zbtn_gris_sup_izq() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zbtn_gris_sup_izq", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Class
End Namespace
