' Exposes the key's three base function properties under the TPV enum types, converting each value
' with CType on set and back on get, so the base class keeps the stored value. The designer lists
' them under "Mireto", with Funcion as the default property.
Imports System.ComponentModel

<DefaultProperty("Funcion")> _
Public Class zLaTecla
    Inherits zTeclaBase

    <Category("Mireto")> _
    <Description("Devuelve o establece la función de la tecla (mesa, cajón, ...).")> _
    Public Shadows Property Funcion() As ModTiposTpv.FuncionesTpv
        Get
            Return CType(MyBase.Funcion, ModTiposTpv.FuncionesTpv)
        End Get

        Set(ByVal value As ModTiposTpv.FuncionesTpv)
            ' Enum-to-enum CType keeps the numeric value, so a member maps to whichever member
            ' shares its number.
            MyBase.Funcion = CType(value, zModTiposTPV.FuncionesTecla)
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Devuelve o establece la función alternativa de la tecla (comillas, dolar, ampersand, ...).")> _
    Public Shadows Property FuncionAlt() As ModTiposTpv.FuncionesTpv
        Get
            Return CType(MyBase.FuncionAlt, ModTiposTpv.FuncionesTpv)
        End Get

        Set(ByVal value As ModTiposTpv.FuncionesTpv)
            MyBase.FuncionAlt = CType(value, zModTiposTPV.FuncionesTecla)
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Devuelve o establece la función especial hecha a medida para algún cliente.")> _
    Public Shadows Property FuncionEspecial() As ModTiposTpv.UtilidadesEspecialesTpv
        Get
            Return CType(MyBase.FuncionEspecial, ModTiposTpv.UtilidadesEspecialesTpv)
        End Get

        Set(ByVal value As ModTiposTpv.UtilidadesEspecialesTpv)
            MyBase.FuncionEspecial = CType(value, zModTiposTPV.UtilidadesEspecialesTecla)
        End Set
    End Property
End Class
