''' <summary>
''' Form deriving from CapaUtil.FormBaseVisualConPie, holding a zClsFoco helper and an
''' Articulos_Coeficientes table.
''' </summary>
Public Class PrePedidosForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private FocoHelper As CapaUtil.zClsFoco
    Private dtCoeficientes As CapaDatos.DsArticulos.Articulos_CoeficientesDataTable

End Class
