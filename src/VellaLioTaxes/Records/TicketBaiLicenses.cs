// SoftwareInfo.cs imports VellaLio.Taxes.Records for TicketBaiLicenses, which no file of Back end holds.
// Written from SoftwareInfo.GetTicketBaiSoftwareNameAndLicence: NoUsar marks a test licence that is not to be
// used; for Bizkaia the software is then declared under TicketBaiBizkaiaSoftwareNameConst. No licence value is
// held here: the licences come from the caller's SoftwareInfo.
namespace VellaLio.Taxes.Records;

public static class TicketBaiLicenses
{
    public const string NoUsar = "NO_USAR";
    public const string TicketBaiBizkaiaSoftwareNameConst = "";
}
