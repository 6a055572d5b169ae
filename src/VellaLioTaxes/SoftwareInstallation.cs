/*
 * Records an installation's owner and identifier with a mutable seller count that starts at zero.
 */
namespace VellaLio.Taxes
{
    public class SoftwareInstallation
    {
        public readonly string OwnerID;
        public readonly string InstallationIdentifier;
        public int NumTaxSellers;

        /// <summary>
        /// True only for two or more sellers; zero or one gives false.
        /// </summary>
        public bool InstallationHasMultipleSellers => NumTaxSellers > 1;

        public SoftwareInstallation(string ownerID, string installationID)
        {
            this.OwnerID = ownerID;
            this.InstallationIdentifier = installationID;
            this.NumTaxSellers = 0;
        }
    }
}
