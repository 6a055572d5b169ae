Partial Public Class PriceChangeForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "DECLARACIONES"

    ''' <summary>
    ''' Private to this form; stays Nothing until assigned, since the declaration has no
    ''' initializer.
    ''' </summary>
    Private FocusHandler As CapaUtil.zClsFoco

    '6. Tablas de Datos
    Private WithEvents ProductTable As CapaDatosProcesos.DsEntradaMasivaArticulos.ArticulosDataTable


#End Region

#Region "PROPIEDADES"

#End Region


End Class
