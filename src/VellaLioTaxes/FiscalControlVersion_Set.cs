/*
 * Declares the five fiscal control versions as static instances and indexes them by
 * FiscalControlVersionID in a read-only dictionary. Versions and _versions are the same dictionary
 * object, exposed publicly only through the read-only interface. FiscalControl_Set reuses these
 * same instances, so a lookup here and a control's Versions list yield identical objects.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.TicketBAI;
using VellaLio.Taxes.Validators;
using VellaLio.Taxes.VeriFactu;
using VellaLio.Taxes.X509Certificate;

namespace VellaLio.Taxes;

public class FiscalControlVersion_Set
{
	/// <summary>
	/// Filled once by the static constructor; the indexer throws KeyNotFoundException for an ID
	/// absent from the five versions, so TryGetValue suits IDs that may be unknown.
	/// </summary>
	public static readonly IReadOnlyDictionary<FiscalControlVersionID, FiscalControlVersion> Versions;

	/// <summary>
	/// Backing dictionary built by ToDictionary, so each version must carry a unique
	/// FiscalControlVersionID.
	/// </summary>
	private static readonly Dictionary<FiscalControlVersionID, FiscalControlVersion> _versions;

	/// <summary>
	/// Version for FiscalControlID.NONE: empty certificate, sending-mode and error lists, OTROS
	/// invoice number rules, and no seller validator or VeriFactu or TicketBAI config.
	/// FiscalDocumentValidator holds null, as null! only silences the nullable warning on the
	/// required field, so code must check the control before calling it.
	/// </summary>
	public static FiscalControlVersion NOCONTROL_1_0 =
		new()
		{
			ID = FiscalControlVersionID.NONE,
			FiscalControlID = FiscalControlID.NONE,
			Version = "1.0",
			EndOfValidity = new DateOnly(2100, 1, 1),
			LineBreakdown = true,
			Tax_Decimals = 2,
			RealQuantity_Decimals = 3,
			FiscalQuantity_Decimals = 8,
			UnitPrice_Decimals = 8,
			LineDiscount_Decimals = 8,
			LineTotal_Decimals = 8,
			FiscalDocumentValidator = null!,
			InvoiceNumberRules = InvoiceNumberRules_Set.OTROS,
			ValidCertificateTypes = [],
			ValidTaxSendingModes = [],
			UncorrectableErrorsAndWarnings = [],
			DuplicateRegisterErrorCode = $"",
		};

	/// <summary>
	/// VeriFactu version: SPAIN invoice number rules, SellerInfoExt.Validate for seller data, three
	/// certificate types and two sending modes without Baliogabe. The QR strings have no $ prefix,
	/// so {ValoresQR} stays literal for later substitution; only the non-VeriFactu test template
	/// differs from the other three. DuplicateRegisterErrorCode 4123 also appears in
	/// UncorrectableErrorsAndWarnings.
	/// </summary>
	public static FiscalControlVersion VERIFACTU_1_0 =
		new()
		{
			ID = FiscalControlVersionID.VERIFACTU_1_0,
			FiscalControlID = FiscalControlID.VERIFACTU,
			Version = "1.0",
			EndOfValidity = new DateOnly(2100, 1, 1),
			LineBreakdown = true,
			Tax_Decimals = 2,
			RealQuantity_Decimals = 3,
			FiscalQuantity_Decimals = 8,
			UnitPrice_Decimals = 8,
			LineDiscount_Decimals = 8,
			LineTotal_Decimals = 8,
			InvoiceNumberRules = InvoiceNumberRules_Set.SPAIN,
			SellerInfoValidator = SellerInfoExt.Validate,
			ValidCertificateTypes =
			[
				CertificateType.CompanySeal,
				CertificateType.RepresentationOfLegalEntity,
				CertificateType.Person,
			],
			ValidTaxSendingModes =
			[
				TaxSendingMode.Produccion,
				TaxSendingMode.Pruebas,
			],
			FiscalDocumentValidator = new VeriFactuValidator(),
			VeriFactuVersionConfig = new VeriFactuVersionConfig
			{
				TipoHuella = VeriFactuTipoHuella.SHA_256,
				QR_VeriFactuPruebas = "https://www2.agenciatributaria.gob.es/wlpl/TIKE-CONT/ValidarQR?{ValoresQR}",
				QR_VeriFactuProduccion = "https://www2.agenciatributaria.gob.es/wlpl/TIKE-CONT/ValidarQR?{ValoresQR}",
				QR_NoVeriFactuPruebas = "https://prewww2.aeat.es/wlpl/TIKE-CONT/ValidarQR?{ValoresQR}",
				QR_NoVeriFactuProduccion = "https://www2.agenciatributaria.gob.es/wlpl/TIKE-CONT/ValidarQR?{ValoresQR}",
				MaxSendingItems = 1000,
				SignaturePolicyIdentifier = "urn:oid:2.16.724.1.3.1.1.2.1.9",
				SignaturePolicyHash = "G7roucf600+f03r/o0bAOQ6WAs0=",
				SignaturePolicyHashAlgorithm = "http://www.w3.org/2000/09/xmldsig#sha1",
				SignaturePolicyURLQualifier = "https://sede.administracion.gob.es/politica_de_firma_anexo_1.pdf",
			},
			UncorrectableErrorsAndWarnings =
			[
				"4102",
				"4123",
				"4124",
				"4121",
				"4125",
				"4126"
			],
			DuplicateRegisterErrorCode = "4123"
		};

	/// <summary>
	/// TicketBAI Araba version: TICKETBAI invoice number rules, five certificate types including
	/// Device and SelfEmployed, and three sending modes adding Baliogabe; SellerInfoValidator stays
	/// null. Its QR template takes two literal placeholders, {ValorTBAi} and {ValorControl}, where
	/// the others take one. Its single CodigosAviso entry 4102 is also uncorrectable, beside the
	/// duplicate code R100.
	/// </summary>
	public static FiscalControlVersion TBAI_ARABA_1_2_2 =
		new()
		{
			ID = FiscalControlVersionID.TBAI_ARABA_1_2_2,
			FiscalControlID = FiscalControlID.TBAI_ARABA,
			Version = "1.2.2",
			EndOfValidity = new DateOnly(2100, 1, 1),
			LineBreakdown = true,
			Tax_Decimals = 2,
			RealQuantity_Decimals = 3,
			FiscalQuantity_Decimals = 8,
			UnitPrice_Decimals = 8,
			LineDiscount_Decimals = 8,
			LineTotal_Decimals = 8,
			InvoiceNumberRules = InvoiceNumberRules_Set.TICKETBAI,
			ValidCertificateTypes =
			[
				CertificateType.Device,
				CertificateType.Person,
				CertificateType.CompanySeal,
				CertificateType.RepresentationOfLegalEntity,
				CertificateType.SelfEmployed
			],
			ValidTaxSendingModes =
			[
				TaxSendingMode.Produccion,
				TaxSendingMode.Baliogabe,
				TaxSendingMode.Pruebas
			],
			FiscalDocumentValidator = new TicketBaiValidator(),
			TicketBaiVersionConfig = new TicketBaiVersionConfig()
			{
				URL_LROE_AltaPruebas = "https://web.araba.eus/QRBoroa/LROESUSHLTBALARABASN820/api/anadirMicroDatosResilienteSinExe",
				URL_LROE_AltaProduccion = "https://e-hazkunde.araba.eus/QRFaktura/LROESIGNTBANETPUBFACT130/api/anadirMicroDatosResilienteSinExe",
				URL_LROE_CorreccionPruebas = "https://web.araba.eus/QRBoroa/LROESUSHLTBALARABASN820/api/anularMicroDatosSinExe",
				URL_LROE_CorreccionProduccion = "https://e-hazkunde.araba.eus/QRFaktura/LROESIGNTBANETPUBFACT130/api/anularMicroDatosSinExe",
				QR_TicketBaiPruebas = "https://web.araba.eus/es/tributuak/site-recursolocal/contenidos/aytoE/20081231_tbai_qr/es_qr/gip_d0_arabatbai_{ValorTBAi}_{ValorControl}.html",
				QR_TicketBaiProduccion = "https://e-hazkunde.araba.eus/es/tributuak/site-recursolocal/contenidos/aytoE/20081231_tbai_qr/es_qr/gip_d0_arabatbai_{ValorTBAi}_{ValorControl}.html",
				SignaturePolicyHash = "0GA6YASSCS1D8+234XfWzs+Ck7o=",
				SignaturePolicyHashAlgorithm = "http://www.w3.org/2000/09/xmldsig#sha1",
				SignaturePolicyIdentifier = "http://www.facturae.es/politica_de_firma_formato_facturae/politica_de_firma_formato_facturae_v3_1.pdf",
				CodigosAviso = 
				[
                    "4102"
                ],
			},
			UncorrectableErrorsAndWarnings =
			[
				"R100",
				"4102",
			],
			DuplicateRegisterErrorCode = "R100",
		};

	/// <summary>
	/// TicketBAI Bizkaia version: the only one of the five with LineBreakdown false, and the only
	/// TicketBAI one with a seller validator. Its CodigosAviso entry OK is also uncorrectable, next
	/// to the duplicate code R100.
	/// </summary>
	public static FiscalControlVersion TBAI_BIZKAIA_1_2_2 =
		new()
		{
			ID = FiscalControlVersionID.TBAI_BIZKAIA_1_2_2,
			FiscalControlID = FiscalControlID.TBAI_BIZKAIA,
			Version = "1.2.2",
			EndOfValidity = new DateOnly(2100, 1, 1),
			LineBreakdown = false,
			Tax_Decimals = 2,
			RealQuantity_Decimals = 3,
			FiscalQuantity_Decimals = 8,
			UnitPrice_Decimals = 8,
			LineDiscount_Decimals = 8,
			LineTotal_Decimals = 8,
			InvoiceNumberRules = InvoiceNumberRules_Set.TICKETBAI,
			SellerInfoValidator = FunctionExtensions.ValidateAgentIxverentorIdentification,
			ValidCertificateTypes =
			[
				CertificateType.Device,
				CertificateType.Person,
				CertificateType.CompanySeal,
				CertificateType.RepresentationOfLegalEntity,
				CertificateType.SelfEmployed
			],
			ValidTaxSendingModes =
			[
				TaxSendingMode.Produccion,
				TaxSendingMode.Baliogabe,
				TaxSendingMode.Pruebas
			],
			FiscalDocumentValidator = new TicketBaiValidator(),
			TicketBaiVersionConfig = new TicketBaiVersionConfig()
			{
				URL_LROE_AltaPruebas = "https://pruesarrerak.bizkaia.eus/N3B4000M/aunthenticService/TicketBAIService/tbai-service_soap/services/tbai",
				URL_LROE_AltaProduccion = "https://sarrerak.bizkaia.eus/N3B4000M/aunthenticService/TicketBAIService/tbai-service_soap/services/tbai",
				URL_LROE_CorreccionPruebas = "",
				URL_LROE_CorreccionProduccion = "",
				QR_TicketBaiPruebas = "https://pruesarrerak.bizkaia.eus/N3B4000M/aunthenticService/TicketBAIService/tbai-qr_es.jsp?{ValoresQR}",
				QR_TicketBaiProduccion = "https://sarrerak.bizkaia.eus/N3B4000M/aunthenticService/TicketBAIService/tbai-qr_es.jsp?{ValoresQR}",
				SignaturePolicyHash = "qkWx1/ZqnSX0VDbqdSSuK8KBOSE=",
				SignaturePolicyHashAlgorithm = "http://www.w3.org/2000/09/xmldsig#sha1",
				SignaturePolicyIdentifier = "http://www.tbai.bizkaia.eus/politica_de_firma/politica_de_firma_formato_facturae_v3_1.pdf",
				CodigosAviso = [
					"OK"
				],
			},
			UncorrectableErrorsAndWarnings =
			[
				"R100",
				"OK"
			],
			DuplicateRegisterErrorCode = "R100",
		};

	/// <summary>
	/// TicketBAI Gipuzkoa version, shaped like Araba with no seller validator. Its nine
	/// CodigosAviso entries form the same set as its nine UncorrectableErrorsAndWarnings, in
	/// another order, including the duplicate code R100.
	/// </summary>
	public static FiscalControlVersion TBAI_GIPUZKOA_1_2_2 =
		new()
		{
			ID = FiscalControlVersionID.TBAI_GIPUZKOA_1_2_2,
			FiscalControlID = FiscalControlID.TBAI_GIPUZKOA,
			Version = "1.2.2",
			EndOfValidity = new DateOnly(2100, 1, 1),
			LineBreakdown = true,
			Tax_Decimals = 2,
			RealQuantity_Decimals = 3,
			FiscalQuantity_Decimals = 8,
			UnitPrice_Decimals = 8,
			LineDiscount_Decimals = 8,
			LineTotal_Decimals = 8,
			InvoiceNumberRules = InvoiceNumberRules_Set.TICKETBAI,
			ValidCertificateTypes =
			[
				CertificateType.Device,
				CertificateType.Person,
				CertificateType.CompanySeal,
				CertificateType.RepresentationOfLegalEntity,
				CertificateType.SelfEmployed
			],
			ValidTaxSendingModes =
			[
				TaxSendingMode.Produccion,
				TaxSendingMode.Baliogabe,
				TaxSendingMode.Pruebas
			],
			FiscalDocumentValidator = new TicketBaiValidator(),
			TicketBaiVersionConfig = new TicketBaiVersionConfig()
			{
				URL_LROE_AltaPruebas = "https://egoeragarriahiber.gipuzkoa.eus/Etiketaketatxartela/LROESIGNTBANETPUBCNL140/api/anadirMicroDatosSinExe",
				URL_LROE_AltaProduccion = "https://egoeragarriahimo.gipuzkoa.eus/LROE/LROESIGNTBANETPUBCNL140/api/anadirMicroDatosSinExe",
				URL_LROE_CorreccionPruebas = "https://egoeragarriahiber.gipuzkoa.eus/hLROE/LROESIGNTBANETPUBCNL140/api/anularMicroDatosSinExe",
				URL_LROE_CorreccionProduccion = "https://egoeragarriahimo.gipuzkoa.eus/LROE/LROESIGNTBANETPUBCNL140/api/anularMicroDatosSinExe",
				QR_TicketBaiPruebas = "https://eGoeragarriaHiBer.gipuzkoa.eus/Etiketaketatxartela/END530TicketProd.aspx?{ValoresQR}",
				QR_TicketBaiProduccion = "https://eGoeragarriaHiBer.gipuzkoa.eus/Etiketaketatxartela/END530TicketProd.aspx?{ValoresQR}",
				SignaturePolicyHash = "+bKNXa4XBxjgjXw3ON9PP6I5sIU=",
				SignaturePolicyHashAlgorithm = "http://www.w3.org/2000/09/xmldsig#sha1",
				SignaturePolicyIdentifier = "http://www.fo_80.eus/files/criterios/ConfPolitFirm_CALIDAD/politica_de_firma_formato_facturae_v3_1.pdf",
				CodigosAviso = [
					"0000",
					"OK",
					"R102",
					"R101",
					"R103",
					"R104",
					"R100",
					"R105",
                    "R106"
                ],
			},
			UncorrectableErrorsAndWarnings =
			[
				"R100",
				"0000",
				"OK",
				"R102",
				"R101",
				"R103",
				"R104",
				"R105",
				"R106"
			],
			DuplicateRegisterErrorCode = "R100",
		};

	/// <summary>
	/// Runs after all five field initializers above, because static field initializers execute in
	/// textual order before the static constructor body; a field initializer listing the versions
	/// placed above them would capture nulls.
	/// </summary>
	static FiscalControlVersion_Set()
	{
		// A version missing from this list is absent from Versions. All five share one
		// EndOfValidity and the same decimal counts: 2 for tax, 3 for real quantity, 8 for the
		// rest.
		List<FiscalControlVersion> versions =
		[
			NOCONTROL_1_0,
			VERIFACTU_1_0,
			TBAI_ARABA_1_2_2,
			TBAI_BIZKAIA_1_2_2,
			TBAI_GIPUZKOA_1_2_2
		];

		// A repeated ID makes ToDictionary throw ArgumentException, surfacing as
		// TypeInitializationException on first use of the class.
		_versions = versions.ToDictionary(c => c.ID);
		// The version fields are not readonly, so reassigning one later leaves the dictionary
		// holding the old instance.
		Versions = _versions;
	}
}
