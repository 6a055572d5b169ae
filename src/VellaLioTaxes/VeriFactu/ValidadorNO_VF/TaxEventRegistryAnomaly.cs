/*
 * Immutable description of one anomaly found in an event registry: the anomaly type, the event
 * type, the event's date-time-zone string and its hash string.
 */
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.VeriFactu.ValidadorNO_VF
{
    public class TaxEventRegistryAnomaly
    {
        /// <summary>
        /// Every property is required and init-only, so an object initializer must supply each
        /// value; the field defaults are always overwritten and cannot change after construction.
        /// </summary>
        private readonly TaxAnomalyType taxAnomaly = TaxAnomalyType.None;
        public required TaxAnomalyType TaxAnomaly { get => taxAnomaly; init => taxAnomaly = value; }

        private readonly TaxEventType tipoEvento = TaxEventType.Sistema;
        public required TaxEventType TipoEvento { get => tipoEvento; init => tipoEvento = value; }

        private readonly string fechaHoraHusoEvento = "";
        public required string FechaHoraHusoEvento { get => fechaHoraHusoEvento; init => fechaHoraHusoEvento = value; }

        private readonly string huella = "";
        public required string Huella { get => huella; init => huella = value; }
    }
}
