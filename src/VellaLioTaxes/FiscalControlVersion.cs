/*
 * Describes one version of a fiscal control: decimal places per kind of quantity, allowed
 * certificate types and sending modes, invoice number rules, validators and the codes treated as
 * uncorrectable. The instances in FiscalControlVersion_Set each set at most one of the VeriFactu
 * or TicketBAI configs.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.TicketBAI;
using VellaLio.Taxes.Validators;
using VellaLio.Taxes.VeriFactu;
using VellaLio.Taxes.X509Certificate;

namespace VellaLio.Taxes;

public class FiscalControlVersion
{
	public required FiscalControlVersionID ID;

	public required FiscalControlID FiscalControlID;

	public required string Version;

	public required DateOnly EndOfValidity;

	public required bool LineBreakdown;

	public required int Tax_Decimals;

	public required int RealQuantity_Decimals;

	public required int FiscalQuantity_Decimals;

	public required int UnitPrice_Decimals;

	public required int LineDiscount_Decimals;

	public required int LineTotal_Decimals;

	public required List<CertificateType> ValidCertificateTypes;

	public required List<TaxSendingMode> ValidTaxSendingModes;

	/// <summary>
	/// Left null by versions that set no seller check, so callers must test it before invoking.
	/// </summary>
	public Func<SellerInfo, Result>? SellerInfoValidator;

	public required InvoiceNumberRules InvoiceNumberRules;

	public required FiscalDocumentValidator FiscalDocumentValidator;

	#region VeriFactu
	public VeriFactuVersionConfig? VeriFactuVersionConfig;
	#endregion VeriFactu

	#region Tbai
	public TicketBaiVersionConfig? TicketBaiVersionConfig;
	#endregion Tbai

	public required List<string> UncorrectableErrorsAndWarnings;

	public required string DuplicateRegisterErrorCode;
}
