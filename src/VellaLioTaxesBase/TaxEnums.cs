namespace VellaLio.Taxes
{
	public enum IdDocumentTypeID
	{
		NIF = 0,
		EU_VAT = 1,
		PASSPORT = 2,
		RESIDENCE_CERT = 3,
		FOREIGN_OFFICIAL_ID = 4,
		NO_ID = 5,
		OTHER = 99,
		// Members the tax model (VellaLioTaxes) names, from its newer version.
		IDType02,
		NONE,
		NIF_IVA,
		VAT,
		Passport,
		DocumentoOficialPaisEmisor,
		Visa,
		DocumentoIdentificativoPaisResidencia,
		CertificadoResidencia,
	}

	/*** Tipo emisor factura (FC) ***/
	public enum InvoiceIssuerType
	{
		LegalEntity = 0,       /* Sociedad */
		Person = 1, /* Persona física */
		CommunityOfGoods = 2,  /* Comunidad de bienes / Herencia yacente */
		// Members the tax model (VellaLioTaxes) names, from its newer version.
		NaturalPersonNIF,
		NIF,
		NIE,
		NIF_IVA,
		FISICA,
		Undefined,
		DefinedByCustomer,
		Normal,
	}

	public enum ProductOrService
	{
		Product =  0,  //Product, Good
		Service = 1   //Service
	}

}
