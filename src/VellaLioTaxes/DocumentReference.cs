/*
 * Holds an invoice series, number, issue date and tax base, fee and surcharge; only
 * InvoiceNumberSeries is not required.
 */
namespace VellaLio.Taxes;

public class DocumentReference
{
	public required string InvoiceSeries;
	public required int InvoiceNumber;
	public required DateOnly IssueDate;
	public required decimal TaxBase;
	public required decimal TaxFee;
	public required decimal TaxSurcharge;

	public InvoiceNumber InvoiceNumberSeries;
}
