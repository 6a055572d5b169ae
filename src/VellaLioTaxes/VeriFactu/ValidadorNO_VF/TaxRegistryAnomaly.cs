/*
 * Mutable description of an invoice anomaly: the anomaly type, the seller NIF, the
 * series-and-number and the issue date-time. Every property must be set in the object initializer
 * but can be reassigned afterwards.
 */
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.VeriFactu.ValidadorNO_VF
{
    public class TaxRegistryAnomaly
    {
        private TaxAnomalyType taxAnomaly = TaxAnomalyType.None;
        public required TaxAnomalyType TaxAnomaly { get => taxAnomaly; set => taxAnomaly = value; }

        private string sellerNIF = "";
        public required string SellerNIF { get => sellerNIF; set => sellerNIF = value; }

        private string serieNumero = "";
        public required string SerieNumero { get => serieNumero; set => serieNumero = value; }

        private DateTime fechaHoraExpedicion;
        public required DateTime FechaHoraExpedicion { get => fechaHoraExpedicion; set => fechaHoraExpedicion = value; }
    }
}
