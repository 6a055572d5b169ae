' Declares a factory subclass of PruebasFactory and two private PruebaDisenyo subclasses: one maps
' enumMascaraNombreDisenyo values to TiposDocumento and keeps a current TiposDocumento, and the
' other holds an IPrintableDesign.
Imports CapaUtil
Imports CapaUtil.ClsPruebaDeDisenyos

Public Class DesignTests
    Public Class DesignTestFactory
        Inherits PruebasFactory
    End Class

    Private Class MaskedDesignTest
        Inherits PruebaDisenyo
        Private binding As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, ModTiposTpv.TiposDocumento)
        Private _tipoTicket As ModTiposTpv.TiposDocumento
    End Class

    Private Class LayoutDesignTest
        Inherits PruebaDisenyo
        Private _tipoTicket As IPrintableDesign
    End Class
End Class
