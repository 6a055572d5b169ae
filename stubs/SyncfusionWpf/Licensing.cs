// Stand-in for Syncfusion's licence registration (not served by any registry).
// Written from SelreTia's caller: it keeps the key the program registers; it grants nothing.
namespace Syncfusion.Licensing
{
    public static class SyncfusionLicenseProvider
    {
        /// <summary>The last key the program registered.</summary>
        static string licenseKey;

        public static void RegisterLicense(string licenseKey)
        {
            SyncfusionLicenseProvider.licenseKey = licenseKey;
        }
    }
}
