/*
 * Carries an installation and seller identity together with the type, the date-time-zone text and
 * the hash of the previous tax event.
 */
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class ChainingTaxEventDTO
    {
        #region Variables

        public int ID;
        public string InstallationID;
        public string SellerNIF;
        public TaxEventType PreviousEventType;
        public string PreviousEventDateTimeZone;
        public string PreviousEventHash;

        #endregion Variables
    }
}
