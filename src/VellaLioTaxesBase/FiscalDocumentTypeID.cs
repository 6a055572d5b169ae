namespace VellaLio.Taxes
{
	public enum FiscalDocumentTypeID
	{
		//Documentos rectificativos y sustitutivos
		FacturaCompleta = 0,  //Ordinaria, Normal, Completa, Completa No Simplificada, Completa Factura Normal
		FacturaSimplificadaNoIdentificada = 1,
		FacturaSimplificadaIdentificada = 2,
		FacturaSustitutiva = 3,       //t_str_FiscalDocumentTypeID = 3  t_int_InvoiceTypeCodeAEAT = 8_0(Art 80 1 y 2), 8_5, 8_6, 8_7
		FacturaRectif = 4,                    //t_str_FiscalDocumentTypeID = 4  t_int_InvoiceTypeCodeAEAT = null
		FacturaRectifArt80_3 = 5,        //t_str_FiscalDocumentTypeID = 5  t_int_InvoiceTypeCodeAEAT = 8_3
		FacturaRectifArt80_4 = 6,        //t_str_FiscalDocumentTypeID = 6  t_int_InvoiceTypeCodeAEAT = 8_4
		FacturaRectifResto = 7,       //t_str_FiscalDocumentTypeID = 7   t_int_InvoiceTypeCodeAEAT = 8_0(Art 80 resto), 8_1, 8_2, 8_7
        FacturaRectifDeFraSimplif = 8,     //t_str_FiscalDocumentTypeID = 7   t_int_InvoiceTypeCodeAEAT = R5
		// Members the tax model (VellaLioTaxes) names, from its newer version.
		F1_Completa,
		F2_Simplificada,
		F2_2_Simplificada_Sustitutiva,
		F3_Sustituyente_Simplificada_Art,
		Retified_A,
		Retified_I,
		Retified_S,
		Factura,
		FacturaRectificativa,
		FacturaRectificativaSimplificada,
		FacturaSimplificada,
		FacturaSimplificadaRectificativa,
		FacturaSimplificadaSustitutiva,
		CreditNote_QuotaWriteOff,
		CreditNote_SimplifiedInvoice,
		CreditNote_RectificationByDifference,
		Invoice,
		InvoiceSimplified,
		InvoiceSubstitutive,
		InvoiceRectifySustitutive,
		CreditNote_RectificationByIncrease,
		CreditNote_Bankruptcy,
    }
}
