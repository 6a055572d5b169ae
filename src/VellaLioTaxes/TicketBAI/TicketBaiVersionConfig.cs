/*
 * Holds the per-version TicketBAI settings: LROE registration and correction URLs and QR bases for
 * test and production, the signature policy values, and the warning codes.
 */
namespace VellaLio.Taxes.TicketBAI
{
    public class TicketBaiVersionConfig
    {
        #region Public Fields
        public required string URL_LROE_AltaPruebas;
        public required string URL_LROE_AltaProduccion;
        public required string URL_LROE_CorreccionPruebas;
        public required string URL_LROE_CorreccionProduccion;
        public required string QR_TicketBaiPruebas;
        public required string QR_TicketBaiProduccion;
        public required string SignaturePolicyHash;
        public required string SignaturePolicyHashAlgorithm;
        public required string SignaturePolicyIdentifier;
        /// <summary>
        /// Uses a set, so each warning code can be looked up without duplicates.
        /// </summary>
        public required HashSet<string> CodigosAviso;
        #endregion
    }
}
