''' <summary>
''' A contract returning CapaUtil's ClsPruebaDeDisenyos print data, DatosImpresion.
''' </summary>
Public Interface IPrintableDesign
    Function GetPrintData() As CapaUtil.ClsPruebaDeDisenyos.PruebaDisenyo.DatosImpresion
End Interface
