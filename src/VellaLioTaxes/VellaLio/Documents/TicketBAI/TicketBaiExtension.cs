// The TicketBAI extension of a record, which the Bizkaia engine appends (AppendTicketBaiExtension) and reads back
// when it builds a model 140 submission (TaxRegistry.ExtensionGet(...).InfoEpigrafes), but no file of Back end
// holds. Written from those callers and from ControlFiscal's InfoFraAEmitir.GetInfoEpigrafes: the income of the invoice
// under the seller's activity heading (epígrafe), the income being the bases plus the VAT quota, and the
// income for IRPF the bases alone, or the same as the income under the equivalence surcharge regime. VellaLioTaxes's
// lines carry no department, so all of an invoice goes under the seller's default heading.
using VellaLio.Taxes;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.Shared;

namespace VellaLio.Documents.TicketBAI
{
    public static class TicketBaiExtension
    {
        public static void AppendTicketBaiExtension(this ICmdSerialization serialization, TaxRegistry taxRegistry, FiscalDocument fiscalDocument, SellerInfo sellerInfo)
        {
            if (string.IsNullOrWhiteSpace(sellerInfo.ES_BI_EpigrafePorDefecto)) return;

            decimal ingreso = fiscalDocument.GrossTotal + fiscalDocument.FeeTotalMainTax;
            decimal ingresoIRPF = sellerInfo.RegimenIvaID == RegimenIvaID.T51_OperacionesEnRecargoDeEquivalencia ? ingreso : fiscalDocument.GrossTotal;
            taxRegistry.ExtensionEdit(serialization, extension => extension.InfoEpigrafes = new List<InfoEpigrafe>
            {
                new InfoEpigrafe { Epigrafe = sellerInfo.ES_BI_EpigrafePorDefecto, ImporteIngreso = ingreso, ImporteIngresoIRPF = ingresoIRPF },
            });
        }
    }
}
