' Declares per-instance state for this partial form class: a TallaColorCopa value, three Boolean
' flags and an article row.
Partial Public Class LabelSelectionForm2

    Private Talla_Color_Copa_UsuarioModificado As CapaUtil.ModTiposTpv.TallaColorCopa

    Private UsuarioHaHechoCambiosEnElDS As Boolean
    Private UsuarioHaPulsadoCancelar As Boolean
    Private UsuarioHaDadoAceptar As Boolean
    ''' <summary>
    ''' Dim at class level makes this field Private, and it holds Nothing until assigned.
    ''' </summary>
    Dim ObjArt As CapaDatos.DsArticulos.ArticulosRow

End Class
