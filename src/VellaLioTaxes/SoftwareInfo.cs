using VellaLio.Taxes.Records;

namespace VellaLio.Taxes;

public class SoftwareInfo
{
    /// <summary>
    /// Software Name
    /// </summary>
    public required string SoftwareName;

    /// <summary>
    /// ID de desarrollo en VeriFactu
    /// </summary>
    public required string VeriFactuID;

    /// <summary>
    /// Version of the software
    /// </summary>
    public required string Version;

    /// <summary>
    /// Only usable for VeriFactu
    /// </summary>
    public required bool VerifactuModeOnly;

    /// <summary>
    /// Can be used by multiple sellers
    /// </summary>
    public required bool VerifactuAllowMultipleSellers;

    /// <summary>
    /// TicketBAI Licence
    /// </summary>
    public required string TicketBaiSoftwareLicense;

    /// <summary>
    /// Test mode for Araba region
    /// </summary>
    public required string TicketBaiSoftwareLicenseTestAraba;

    /// <summary>
    /// Test mode for Bizkaia region
    /// </summary>
    public required string TicketBaiSoftwareLicenseTestBizkaia;

    /// <summary>
    /// Test mode for Gipuzkoa region
    /// </summary>
    public required string TicketBaiSoftwareLicenseTestGipuzkoa;

    /// <summary>
    /// Tax rounding mode to use on the computation of invoice amounts.
    /// </summary>
    public required TaxRoundingModeID TaxRoundingModeID;

    public (string SoftwareName, string Licence) GetTicketBaiSoftwareNameAndLicence(TaxRegionID taxRegionID, bool testMode)
    {
        if (testMode == false)
        {
            return (SoftwareName, TicketBaiSoftwareLicense);
        }

        switch (taxRegionID)
        {
            case TaxRegionID.FORAL_ARABA:
                return (SoftwareName, TicketBaiSoftwareLicenseTestAraba);
            case TaxRegionID.FORAL_BIZKAIA:
                if (TicketBaiSoftwareLicenseTestBizkaia == TicketBaiLicenses.NoUsar)
                {
                    return (TicketBaiLicenses.TicketBaiBizkaiaSoftwareNameConst, TicketBaiLicenses.NoUsar);
                }

                return (SoftwareName, TicketBaiSoftwareLicenseTestBizkaia);
            case TaxRegionID.FORAL_GIPUZKOA:
                return (SoftwareName, TicketBaiSoftwareLicenseTestGipuzkoa);
            default:
                return ("", ""); // We should never reach this point             
        }
    }
}
