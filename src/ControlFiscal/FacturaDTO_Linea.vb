''' <summary>
''' Immutable snapshot of one invoice line, copied from a FacturaInfo_Linea. FacturaDTO builds one
''' per kept line, then validates them and groups them into VAT breakdowns keyed by
''' TipoOperacionIVA.
''' </summary>
Public Class FacturaDTO_Linea
	' **********************************
	' VARIABLES DE DATOS DE INSERCION DE LA FACTURA
	Public ReadOnly Descripcion As String
	Public ReadOnly Cantidad As Decimal
	Public ReadOnly ImporteUnitarioSinIVA As Decimal
	Public ReadOnly ImporteDescuentoSinIVA As Decimal
	Public ReadOnly ImporteTotalConIvaRe As Decimal

	Public ReadOnly TipoItem As EnumeracionesFiscales.TipoItemLinea
	Public ReadOnly TipoOperacionIVA As EnumeracionesFiscales.TipoOperacionIVA

	Public ReadOnly BaseImponible As Decimal
	Public ReadOnly PorcentajeIVA As Decimal
	Public ReadOnly CuotaIVA As Decimal
	Public ReadOnly PorcentajeRE As Decimal
	Public ReadOnly CuotaRE As Decimal

#Region "Propiedades"
	''' <summary>
	''' The plain and the forced-general-regime variants both count as product. EsServicio mirrors
	''' this, so a TipoItem outside these four values makes both false.
	''' </summary>
	Public ReadOnly Property EsProducto As Boolean
		Get
			If TipoItem = EnumeracionesFiscales.TipoItemLinea.Producto OrElse TipoItem = EnumeracionesFiscales.TipoItemLinea.ProductoConRegimenGeneralForzado Then Return True
			Return False
		End Get
	End Property

	Public ReadOnly Property EsServicio As Boolean
		Get
			If TipoItem = EnumeracionesFiscales.TipoItemLinea.Servicio OrElse TipoItem = EnumeracionesFiscales.TipoItemLinea.ServicioConRegimenGeneralForzado Then Return True
			Return False
		End Get
	End Property

	Public ReadOnly Property TieneRegimenGeneralForzado As Boolean
		Get
			If TipoItem = EnumeracionesFiscales.TipoItemLinea.ProductoConRegimenGeneralForzado OrElse TipoItem = EnumeracionesFiscales.TipoItemLinea.ServicioConRegimenGeneralForzado Then Return True
			Return False
		End Get
	End Property
#End Region

	Public Sub New(InfoLinea As FacturaInfo_Linea, PlataformaFiscal As PlataformaFiscal)
		Descripcion = InfoLinea.Descripcion
		Cantidad = InfoLinea.Cantidad
		ImporteTotalConIvaRe = InfoLinea.ImporteTotalConIvaRe
		ImporteDescuentoSinIVA = InfoLinea.ImporteDescuentoSinIVA
		ImporteUnitarioSinIVA = InfoLinea.ImporteUnitarioSinIVA

		TipoItem = InfoLinea.TipoItem
		' Taken from the source's ExencionIVA. FacturaDTO uses it to pick the exempt, non-exempt
		' or non-subject breakdown, and rejects the line when PorcentajeIVA is above zero but the
		' mode is not SujetaNoExenta.
		TipoOperacionIVA = InfoLinea.ExencionIVA

        ' Copied without recalculation, so these already hold the corrections FacturaDTO applies
        ' before it builds the lines.
        BaseImponible = InfoLinea.BaseImponible
        PorcentajeIVA = InfoLinea.PorcentajeIVA
        CuotaIVA = InfoLinea.CuotaIVA
        PorcentajeRE = InfoLinea.PorcentajeRE
        CuotaRE = InfoLinea.CuotaRE

    End Sub

End Class
