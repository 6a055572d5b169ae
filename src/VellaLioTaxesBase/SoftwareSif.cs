namespace VellaLio.Taxes
{
	public enum FiscalControlVersionID
	{
		NONE               	= 0,
		TBAI_ARABA_1_2_2   = 1,
		TBAI_BIZKAIA_1_2_2 = 2,
		TBAI_GIPUZKOA_1_2_2= 3,
		VERIFACTU_1_0      = 4,
		// Members the tax model (VellaLioTaxes) names, from its newer version.
		NO_VERI_FACTU,
	}

	public enum TaxSendingMode
	{
		Manual               	= 0, //No se envian automáticamente, el usuario lo hará manualmente
		ShiftClosing   			= 1, //Envío automático al cierre del turno
		Immediate 				= 2, //Envío automático a la grabación del documento
		OnDemand          		= 3,
		// Members the tax model (VellaLioTaxes) names, from its newer version.
		None,
		Hash,
		Cloud,
		EmailRequest,
		Produccion,
		Pruebas,
		Baliogabe,
		VeriFactu,
		NoVeriFactu,
		VeriFactu_NoVerifactu,
		UnderRequirement,
		Spontaneous,
	}

	public enum TaxRegionID
	{
		NONE               	= 0,
		AEAT_PENINSULA_BALEARES   = 1,  //Península y Baleares
		AEAT_CANARIAS             = 2,  //Canarias
		AEAT_CEUTA_MELILLA        = 3,  //Ceuta y Melilla
		FORAL_ARABA               = 4,  //Régimen Foral de Álava
		FORAL_BIZKAIA             = 5,  //Régimen Foral de Bizkaia
		FORAL_GIPUZKOA            = 6,  //Régimen Foral de Guipúzcoa
		FORAL_NAVARRA               = 7,  //Régimen Foral de Navarra
		ANDORRA            		= 8, 
		OTROS                   = 99
	}
}
